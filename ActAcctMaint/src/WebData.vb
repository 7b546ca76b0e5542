''' <summary>
''' When the form loads, it sends the address held in Form1.WebInfo to the embedded browser, adding
''' an http scheme where none is given.
''' </summary>
Public Class WebData

    Public Shared WebInfo As String
    Private Sub WebData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Navigate(Form1.WebInfo)
    End Sub

    Private Sub Navigate(ByVal address As String)
        ' Empty or about:blank leaves the browser untouched.
        If String.IsNullOrEmpty(address) Then Return
        If address.Equals("about:blank") Then Return
        If Not address.StartsWith("http://") And _
            Not address.StartsWith("https://") Then
            address = "http://" & address
        End If
        Try
            ' Malformed addresses are silently ignored.
            WebBrowser1.Navigate(New Uri(address))
        Catch e As System.UriFormatException
            Return
        End Try
    End Sub

End Class
