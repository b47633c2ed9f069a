'*******************************************************************************
'*  Stand-in for the company's common layer (clsCommDB): terminal settings,     *
'*  the database connection, the message master and the CSV/PDF file dialogs.   *
'*  The settings are read from INI\初期設定.xml under mstrPATH; the database is  *
'*  the data file the settings name (see Oracle.DataAccess.Client).             *
'*******************************************************************************
Imports System.IO
Imports System.Text
Imports System.Xml.Serialization
Imports Oracle.DataAccess.Client

Namespace clsCommDB

    ''' <summary>The terminal settings file (INI\初期設定.xml).</summary>
    Public Class clsXml初期設定
        Public Xml会社 As String = "1"
        Public Xml店舗 As String = "0"
        Public Xml名称 As String = ""
        Public Xml端末 As String = "0"
        Public Xml端末名称 As String = ""
        Public Xml担当者 As String = "0"
        Public Xml複数起動 As String = "0"
        Public Xmlオラクル As String = ""
        Public XmlCSV_READ_PATH As String = ""
        Public XmlCSV_READ_PATHLast As String = ""
        Public XmlCSV_READ_Last As String = "0"
        Public XmlCSV_WRITE_PATH As String = ""
        Public XmlCSV_WRITE_PATHLast As String = ""
        Public XmlCSV_WRITE_Last As String = "0"
        Public XmlEXCEL_PATH As String = ""
        Public XmlPDF_PATH As String = ""
        Public XmlLOG_PATH As String = ""
        Public XmlLOG As String = ""
        Public Xml端末Level As String = "0"
        Public Xml担当Level As String = "0"
        Public XmlメンテMode As String = "0"
        Public Xml実行チェック As String = "0"
        Public XmlSuperPassWord As String = "0"
        Public XmlPrintNo As String = "0"
        Public Xml検索 As String = "0"
        Public Xml処理店舗 As String = "0"
        Public Xmlプリンター As String = ""
        Public Xml週開始曜日 As String = "0"
        Public Xml下代表示 As String = "0"
        Public XmlTotalPage As String = "0"
        '  the stand-in's own: system type and data file (relative to mstrPATH)
        Public XmlSYS_TYPE As String = "0"
        Public XmlDATA_FILE As String = ""
    End Class

    Public Class mclsCommDB

        Public mstrPATH As String = ""
        Public Xml初期設定 As New clsXml初期設定
        Public gintSYS_TYPE As Integer
        Public mbln起動終了No_Log As Boolean

        Public mcnnMate As New OracleConnection
        Public mintSYSDATE As Integer
        Public mintSYSDATE_Time As Integer
        Public mstrMsg_1 As String = ""

        Public mstrCSV_Read_Title As String = ""
        Public mstrCSV_Read_Path As String = ""
        Public mstrCSV_Read_File_Name As String = ""
        Public mstrCSV_Raed_Name As String = ""
        Public mintCSV_Read_Status As Integer

        Public mstrCSV_Write_Title As String = ""
        Public mstrCSV_Write_Path As String = ""
        Public mstrCSV_Write_Name As String = ""
        Public mstrCSV_Write_Filter As String = ""
        Public mstrCSV_Write_Filter_Chk As String = ""
        Public mstrCSV_Write_File_Name As String = ""
        Public mintCSV_Write_Status As Integer

        Private ReadOnly mobjSerializer As New XmlSerializer(GetType(clsXml初期設定))

        Private ReadOnly Property IniFile As String
            Get
                Return Path.Combine(mstrPATH, "INI", "初期設定.xml")
            End Get
        End Property

        ''' <summary>Reads the terminal settings; False when they can't be read.</summary>
        Public Function pfc共通開始(ByVal objCaller As Object) As Boolean
            Try
                Using sr As New StreamReader(IniFile, Encoding.UTF8)
                    Xml初期設定 = DirectCast(mobjSerializer.Deserialize(sr), clsXml初期設定)
                End Using
                gintSYS_TYPE = CInt(Val(Xml初期設定.XmlSYS_TYPE))
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>Writes the terminal settings back.</summary>
        Public Sub psb共通終了()
            Using sw As New StreamWriter(IniFile, False, Encoding.UTF8)
                mobjSerializer.Serialize(sw, Xml初期設定)
            End Using
        End Sub

        ''' <summary>Opens mcnnMate on the data file; False when it can't be opened.</summary>
        Public Function pfcDBOpen() As Boolean
            Try
                mcnnMate = New OracleConnection
                ' The connection string here is a file path, and this stub's Open reads that file
                ' as DataSet XML into Tables. Oracle's client instead takes connection keywords,
                ' connects to a database server, and has no Tables property.
                mcnnMate.ConnectionString = Path.Combine(mstrPATH, Xml初期設定.XmlDATA_FILE)
                mcnnMate.Open()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Sub pfcGetSysdate()
            Dim dtmNow As DateTime = DateTime.Now
            mintSYSDATE = CInt(dtmNow.ToString("yyyyMMdd"))
            mintSYSDATE_Time = CInt(dtmNow.ToString("HHmmss"))
        End Sub

        ''' <summary>Puts the first message numbered intFrom to intTo into mstrMsg_1.</summary>
        Public Function FncGET_MSG(ByVal intFrom As Integer, ByVal intTo As Integer) As Boolean
            Dim dtb As DataTable = mcnnMate.Tables?.Tables("MSG")
            If dtb Is Nothing Then Return False
            For Each drw As DataRow In dtb.Rows
                Dim intNo As Integer = CInt(drw("NO"))
                If intNo >= intFrom AndAlso intNo <= intTo Then
                    mstrMsg_1 = CStr(drw("TEXT"))
                    Return True
                End If
            Next
            Return False
        End Function

        Private Function StartFolder(ByVal strPath As String) As String
            If String.IsNullOrEmpty(strPath) OrElse Not Directory.Exists(strPath) Then Return mstrPATH
            Return strPath
        End Function

        ''' <summary>Open-file dialog: status 0 chosen, 1 cancelled, 2 error.</summary>
        Public Sub pfcCSV_READ_Main()
            Try
                Using dlg As New OpenFileDialog
                    dlg.Title = mstrCSV_Read_Title
                    dlg.InitialDirectory = StartFolder(mstrCSV_Read_Path)
                    dlg.Filter = mstrCSV_Raed_Name & "|" & mstrCSV_Raed_Name & ";" & mstrCSV_Raed_Name.ToLower()
                    If dlg.ShowDialog() = DialogResult.OK Then
                        mstrCSV_Read_File_Name = dlg.FileName
                        mstrCSV_Read_Path = Path.GetDirectoryName(dlg.FileName)
                        mintCSV_Read_Status = 0
                    Else
                        mintCSV_Read_Status = 1
                    End If
                End Using
            Catch ex As Exception
                mintCSV_Read_Status = 2
            End Try
        End Sub

        ''' <summary>Save-file dialog: status 0 chosen, 1 cancelled, 2 error.</summary>
        Public Sub pfcCSV_Write_Main()
            Try
                Using dlg As New SaveFileDialog
                    dlg.Title = mstrCSV_Write_Title
                    dlg.InitialDirectory = StartFolder(mstrCSV_Write_Path)
                    dlg.FileName = mstrCSV_Write_Name
                    dlg.Filter = mstrCSV_Write_Filter
                    dlg.OverwritePrompt = False
                    If dlg.ShowDialog() = DialogResult.OK Then
                        Dim strFile As String = dlg.FileName
                        If Not strFile.EndsWith(mstrCSV_Write_Filter_Chk, StringComparison.OrdinalIgnoreCase) Then
                            strFile = strFile & mstrCSV_Write_Filter_Chk
                        End If
                        mstrCSV_Write_File_Name = strFile
                        mstrCSV_Write_Path = Path.GetDirectoryName(strFile)
                        mintCSV_Write_Status = 0
                    Else
                        mintCSV_Write_Status = 1
                    End If
                End Using
            Catch ex As Exception
                mintCSV_Write_Status = 2
            End Try
        End Sub

        ''' <summary>Writes one line to mstrCSV_Write_File_Name: a new file unless blnAppend.</summary>
        Public Function pfcCSV_Write_Item(ByVal strPGMID As String, ByVal blnAppend As Boolean, ByVal strLine As String) As Boolean
            Try
                Dim bytLine() As Byte = Encoding.Default.GetBytes(strLine & vbCrLf)
                Using fs As New FileStream(mstrCSV_Write_File_Name, If(blnAppend, FileMode.Append, FileMode.Create))
                    fs.Write(bytLine, 0, bytLine.Length)
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

    End Class

End Namespace
