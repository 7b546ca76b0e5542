''' <summary>
''' Dialog that captures a remark and its type into shared fields, which the caller reads after the
''' form closes; the fields keep their values between openings, so a cancel leaves the earlier
''' values in place.
''' </summary>
Public Class AddRemarks

    Public Shared RemarksType As String
    Public Shared NewRemarks As String

    Private Sub AddRemarks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RepRmksTBox.Text = Nothing
        NewRmkType.Text = Nothing
    End Sub

    Private Sub AddRmkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddRmkBtn.Click
        NewRemarks = RepRmksTBox.Text
        RemarksType = NewRmkType.Text
        Me.Close()
    End Sub

    Private Sub CancelAct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelAct.Click

        ' Cancel clears only the text boxes and never touches the shared fields.
        RepRmksTBox.Text = Nothing
        NewRmkType.Text = Nothing
        Me.Close()
    End Sub

End Class
