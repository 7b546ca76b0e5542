''' <summary>
''' Reads an AS400 user ID and password from a sign-on form into shared fields, then calls
''' ConnToDB.GetDbConnection and closes the form.
''' </summary>
Public Class Signon
  Public Shared AS400UsrId As String
  Public Shared AS400Pwd As String
  Public Shared AS400 As String
  Public Shared Libl As String
  Public Shared badpass As String
  Public Shared logon As String
  Public Shared CurDate As String

  Public Sub AS400Logon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AS400Logon.Click
    logon = "1"
    AS400UsrId = ""
    AS400Pwd = ""

    ' A blank user ID or password shows a message and returns before connecting, so the form stays
    ' open.
    AS400UsrId = UserIDInput.Text
    If AS400UsrId = vbNullString Then
      MsgBox("AS400 User ID can not be Blank. Please enter a valid User ID.")
      Exit Sub
    End If
    AS400Pwd = PwdInput.Text
    If AS400Pwd = vbNullString Then
      MsgBox("AS400 Password can not be Blank. Please enter a valid Password.")
      Exit Sub
    End If

    ActAcctMaint.ConnToDB.GetDbConnection()

    Me.Close()
  End Sub

  ''' <summary>
  ''' The End statement stops the whole application, not just this form.
  ''' </summary>
  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    End
  End Sub

  Private Sub Signon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' The relative path resolves against the current working directory.
    BackgroundImage = Image.FromFile("Company-Signon.jpg")
  End Sub
End Class
