Public Class AboutCAM

    Private Sub AboutCAM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Shows only the first seven characters of the product version string.
        VerNbr.Text = "Version: " & Application.ProductVersion.Substring(0, 7)
        CopyRight.Text = "Copyright © 2009" & Chr(13) & Chr(10) & "Sample Software Group, Inc."
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
