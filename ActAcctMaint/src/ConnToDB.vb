' Opens an ODBC connection to the AS/400 from the driver and attribute text in ConnDBDtails, then
' reports the outcome through Signon.badpass: 0 after a good open, 1 after a logon error and 2
' when the host does not answer. The connection is returned on every path and is closed after the
' CWBSY and timeout errors, so callers act on badpass rather than on the returned object.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel

Module ConnToDB

    Private myDBConn As ConnDBDtails
    Public badPass As Integer
    Private errMsg As String

    Public conn As OdbcConnection

    Public Function GetDbConnection() As OdbcConnection

        myDBConn = New ConnDBDtails

        Dim connStr As String = myDBConn.connDriver & myDBConn.connAttributes
        Dim conn As OdbcConnection = New OdbcConnection(connStr)

        Try
            conn.Open()
            ' When Signon.logon is already "0", the open connection is returned at once and
            ' badpass keeps its earlier value; the first good open falls through and sets both
            ' flags.
            If (Signon.logon = "0") Then
                Return conn
            End If
        Catch ex As System.Exception
            If ex.Message.Contains("CWBSY0001") Then
                ' The text is cut at fixed character positions, so the driver message must reach
                ' position 144 here (157 below), or Substring throws from inside the Catch.
                errMsg = ex.Message.Substring(0, 47) + vbCrLf + ex.Message.Substring(47, 27) + vbCrLf + "Your AS/400 Logon was not Established due to the following Error:" + vbCrLf + ex.Message.Substring(102, 42)
                MessageBox.Show(errMsg)
                Signon.badpass = 1
                conn.Close()
                Return conn
            ElseIf ex.Message.Contains("CWBSY0002") Then
                errMsg = ex.Message.Substring(0, 47) + vbCrLf + ex.Message.Substring(47, 27) + vbCrLf + "Your AS/400 Logon was not Established due to the following Error:" + vbCrLf + ex.Message.Substring(102, 55)
                MessageBox.Show(errMsg)
                Signon.badpass = 1
                conn.Close()
                Return conn
            ElseIf ex.Message.Contains("[HYT00]") Then
                errMsg = ex.Message.Substring(0, 47) + vbCrLf + ex.Message.Substring(47, 27) + vbCrLf + "Check your connection to the AS400 to be sure it is up." + vbCrLf + "The Customer Account Maintenance program will now close. Start CAM again when your connection is established."
                MessageBox.Show(errMsg)
                Signon.badpass = 2
                conn.Close()
                Return conn
            Else
                ' Any other error is shown as raw text, and badpass 1 asks for the sign-on again.
                MessageBox.Show(ex.Message)
                Signon.badpass = 1
                Return conn
            End If

        End Try

        Signon.badpass = 0
        Signon.logon = "0"
        Return conn

    End Function

End Module
