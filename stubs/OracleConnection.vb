'*******************************************************************************
'*  Stand-in for the Oracle client (Oracle.DataAccess.Client): no Oracle server *
'*  runs here. The connection opens a DataSet XML file (its ConnectionString)   *
'*  whose tables are the masters, the messages and the products.               *
'*******************************************************************************
Namespace Oracle.DataAccess.Client

    Public Class OracleConnection

        Private mintState As ConnectionState = ConnectionState.Closed

        Public Property ConnectionString As String = ""

        ''' <summary>The tables of the data file while the connection is open.</summary>
        Public ReadOnly Property Tables As DataSet

        Public ReadOnly Property State As ConnectionState
            Get
                Return mintState
            End Get
        End Property

        Public Sub Open()
            Dim dst As New DataSet
            dst.ReadXml(ConnectionString)
            _Tables = dst
            mintState = ConnectionState.Open
        End Sub

        Public Sub Close()
            _Tables = Nothing
            mintState = ConnectionState.Closed
        End Sub

    End Class

End Namespace
