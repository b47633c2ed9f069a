Imports System.Diagnostics
Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test body in its own Mono process started from a fresh copy of the test folder, so
''' the program starts as its Main starts it: settings and definitions under
''' Application.StartupPath\INI, module state new.
''' </summary>
Public Module Child

    Private ReadOnly mblnInChild As Boolean = Environment.GetEnvironmentVariable("H1286MT_CHILD") = "1"

    ''' <summary>In the test process: runs the calling test in a child process. In the child: runs body.</summary>
    Public Sub Run(ByVal body As Action)
        If mblnInChild Then
            body()
            Exit Sub
        End If
        Dim mth As MethodBase = New StackFrame(1).GetMethod()
        Dim strDir As String = Path.Combine(Path.GetTempPath(), "h1286mt_" & Guid.NewGuid().ToString("N"))
        CopyFolder(AppDomain.CurrentDomain.BaseDirectory, strDir)
        Dim psi As New ProcessStartInfo("mono", "--debug """ & Path.Combine(strDir, "H1286MT.Tests.exe") & """ " & mth.DeclaringType.FullName & " " & mth.Name)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.RedirectStandardError = True
        psi.WorkingDirectory = strDir
        psi.EnvironmentVariables("H1286MT_CHILD") = "1"
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using prc As Process = Process.Start(psi)
            Dim tskErr = prc.StandardError.ReadToEndAsync()
            Dim strOut As String = prc.StandardOutput.ReadToEnd()
            If Not prc.WaitForExit(120000) Then prc.Kill()
            Assert.True(prc.ExitCode = 0, strOut & tskErr.Result)
        End Using
        Directory.Delete(strDir, True)
    End Sub

    Private Sub CopyFolder(ByVal strFrom As String, ByVal strTo As String)
        Directory.CreateDirectory(strTo)
        For Each strFile As String In Directory.GetFiles(strFrom)
            File.Copy(strFile, Path.Combine(strTo, Path.GetFileName(strFile)))
        Next
        For Each strSub As String In Directory.GetDirectories(strFrom)
            CopyFolder(strSub, Path.Combine(strTo, Path.GetFileName(strSub)))
        Next
    End Sub

    ''' <summary>The child's entry: runs test method args(1) of class args(0).</summary>
    <STAThread>
    Public Function Main(ByVal args() As String) As Integer
        Try
            Dim typ As Type = Assembly.GetExecutingAssembly().GetType(args(0))
            typ.GetMethod(args(1)).Invoke(Activator.CreateInstance(typ), Nothing)
            Console.WriteLine("PASS")
            Return 0
        Catch ex As TargetInvocationException
            Console.WriteLine(ex.InnerException.ToString())
            Return 1
        End Try
    End Function

End Module
