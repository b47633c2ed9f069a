'*******************************************************************************
'*  Stand-ins for the company's master access classes (clsTENPO, clsBUMON, ...).*
'*  Each reads its table of the data file behind mcnnMate (see                  *
'*  Oracle.DataAccess.Client) for the company mintKAISYA.                       *
'*******************************************************************************
Imports Oracle.DataAccess.Client

Namespace clsCommDB

    ''' <summary>What every master class holds: the connection, the common layer and the company.</summary>
    Public MustInherit Class mclsMaster

        Public mcnnMate As OracleConnection
        Public mobjcommDB As mclsCommDB
        Public mintKAISYA As Integer

        Protected MustOverride ReadOnly Property TableName As String

        ''' <summary>The rows of this master for the company mintKAISYA.</summary>
        Protected Function CompanyRows(Optional ByVal strTable As String = Nothing) As DataRow()
            ' Tables exists only on this stub's connection. Oracle's OracleConnection exposes no
            ' loaded DataSet of tables.
            Dim dtb As DataTable = mcnnMate.Tables.Tables(If(strTable, TableName))
            If dtb Is Nothing Then Return New DataRow() {}
            Return dtb.Rows.Cast(Of DataRow)().Where(Function(r) CInt(r("KAISYA")) = mintKAISYA).ToArray()
        End Function

        ''' <summary>Fills the caller's keyed table with the company's codes, column by column name.</summary>
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbIndex As DataTable) As Boolean
            For Each drwSrc As DataRow In CompanyRows()
                Dim drwNew As DataRow = dtbIndex.NewRow()
                For Each dcl As DataColumn In dtbIndex.Columns
                    drwNew(dcl.ColumnName) = drwSrc(dcl.ColumnName)
                Next
                dtbIndex.Rows.Add(drwNew)
            Next
            Return True
        End Function

    End Class

End Namespace

Namespace clsTENPO
    Public Class mclsTENPO
        Inherits clsCommDB.mclsMaster
        Protected Overrides ReadOnly Property TableName As String = "TENPO"
    End Class
End Namespace

Namespace clsBUMON
    Public Class mclsBUMON
        Inherits clsCommDB.mclsMaster
        Protected Overrides ReadOnly Property TableName As String = "BUMON"
    End Class
End Namespace

Namespace clsMAKER
    Public Class mclsMAKER
        Inherits clsCommDB.mclsMaster
        Protected Overrides ReadOnly Property TableName As String = "MAKER"
    End Class
End Namespace

Namespace clsCLASS
    Public Class mclsCLASS
        Inherits clsCommDB.mclsMaster
        Protected Overrides ReadOnly Property TableName As String = "CLASS"
    End Class
End Namespace

Namespace clsSIIRE
    Public Class mclsSIIRE
        Inherits clsCommDB.mclsMaster
        Protected Overrides ReadOnly Property TableName As String = "SIIRE"
    End Class
End Namespace

Namespace clsHINBAN
    Public Class mclsHINBAN
        Inherits clsCommDB.mclsMaster
        Protected Overrides ReadOnly Property TableName As String = "HINBAN_M"
    End Class
End Namespace

Namespace clsSYSTM
    Public Class mclsSYSTM
        Inherits clsCommDB.mclsMaster
        Protected Overrides ReadOnly Property TableName As String = "SYSTM"
    End Class
End Namespace

Namespace clsSYOHNPR
    Public Class mclsSYOHNPR
        Inherits clsCommDB.mclsMaster
        Protected Overrides ReadOnly Property TableName As String = "SYOHNPR"
    End Class
End Namespace

Namespace ClsLASTSIIRE
    Public Class mclsLastSiire
        Inherits clsCommDB.mclsMaster
        Protected Overrides ReadOnly Property TableName As String = "LASTSIIRE"
    End Class
End Namespace

Namespace clsTANTO
    Public Class mclsTANTO
        Inherits clsCommDB.mclsMaster
        Protected Overrides ReadOnly Property TableName As String = "TANTO"

        Public mlngCD As Long
        Public mstrTANTO_Name As String = ""
        Public mintLevel As Integer
        Public mintPassWord As Integer

        ''' <summary>Looks up company + code; True with name, level and password when found.</summary>
        Public Function fncTANTO_Check() As Boolean
            For Each drw As DataRow In CompanyRows()
                If CLng(drw("CD")) = mlngCD Then
                    mstrTANTO_Name = CStr(drw("NAME"))
                    mintLevel = CInt(drw("LEVEL"))
                    mintPassWord = CInt(drw("PASSWORD"))
                    Return True
                End If
            Next
            Return False
        End Function
    End Class
End Namespace

Namespace clsSNAME
    Public Class mclsSNAME
        Inherits clsCommDB.mclsMaster
        Protected Overrides ReadOnly Property TableName As String = "SNAME"

        Public Structure udtSNAME
            Dim mintKAISYA As Integer
            Dim mintMAIN As Integer
            Dim mlngSUB As Long
            Dim mdecVALUE1 As Decimal
        End Structure

        Public mudtSNAME(0) As udtSNAME

        ''' <summary>Looks up company, main and sub of mudtSNAME(0); True with mdecVALUE1 when found.</summary>
        Public Function fncその他名_get() As Boolean
            mintKAISYA = mudtSNAME(0).mintKAISYA
            For Each drw As DataRow In CompanyRows()
                If CInt(drw("MAIN")) = mudtSNAME(0).mintMAIN AndAlso CLng(drw("SUB")) = mudtSNAME(0).mlngSUB Then
                    mudtSNAME(0).mdecVALUE1 = CDec(drw("VALUE1"))
                    Return True
                End If
            Next
            Return False
        End Function
    End Class
End Namespace

Namespace clsSYOHN
    Public Class mclsSYOHN
        Inherits clsCommDB.mclsMaster
        Protected Overrides ReadOnly Property TableName As String = "SYOHN"

        Public mbln有効(100) As Boolean
        Private mlngLast As Long

        ''' <summary>The next free 13-digit product code starting with the head's digits.</summary>
        Public Function FncAuto_JAN_Get(ByVal intHead As Integer) As Long
            Dim strHead As String = If(intHead > 0, CStr(intHead), "")
            Dim lngMax As Long = CLng(10 ^ (12 - strHead.Length)) - 1
            Dim used As New HashSet(Of Long)(CompanyRows().Select(Function(r) CLng(r("CD"))))
            Do While mlngLast < lngMax
                mlngLast += 1
                Dim strBody As String = strHead & mlngLast.ToString().PadLeft(12 - strHead.Length, "0"c)
                Dim lngCD As Long = CLng(strBody & cls共通.mClsＪＡＮ管理.CheckDigit(strBody))
                If Not used.Contains(lngCD) Then Return lngCD
            Loop
            Return 0
        End Function
    End Class
End Namespace
