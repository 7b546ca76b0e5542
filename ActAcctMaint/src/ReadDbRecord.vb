Imports System.Data.Odbc

Module ReadDbRecord
    ''' <summary>
    ''' Sets Var1 to column Parm1 of the first row QryStr returns. With no row, Var1 keeps the
    ''' value it came in with.
    ''' </summary>
    Sub ReadRec(ByVal QryStr, ByRef Var1, ByVal Parm1)
        Dim OdbConn As OdbcConnection = GetDbConnection()
        Dim RdRec As New OdbcCommand(QryStr, OdbConn)
        Dim RdReader As OdbcDataReader = RdRec.ExecuteReader()
        If RdReader.Read() Then
            Var1 = RdReader(Parm1)
        End If
        RdReader.Close()
        OdbConn.Close()
        OdbConn.Dispose()
    End Sub
End Module
