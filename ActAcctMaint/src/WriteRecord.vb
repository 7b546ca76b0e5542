' Runs one non-query SQL statement on the connection GetDbConnection supplies, closes that
' connection, and returns a fixed success string.
Imports System.Data.Odbc

Module WriteRecord
    Function WriteRec(ByVal QryStr)
        Dim OdbConn As OdbcConnection = GetDbConnection()
        Dim WrtRec As New OdbcCommand(QryStr, OdbConn)
        Try
            WrtRec.ExecuteNonQuery()
        Finally
            OdbConn.Close()
            OdbConn.Dispose()
        End Try
        ' Reached only if ExecuteNonQuery did not throw; otherwise the exception propagates after
        ' Finally closes the connection.
        Return "Good Write"
    End Function
End Module
