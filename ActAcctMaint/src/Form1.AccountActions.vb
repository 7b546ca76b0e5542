Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The remark typed in AddRemarks is split into lines and written to the account whose
    ''' remarks were loaded last. NewRemarks keeps earlier values and Cancel leaves it, so it is
    ''' cleared first and nothing is written when it comes back empty.
    ''' </summary>
    Private Sub MRmksAddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MRmksAddBtn.Click
        AddRemarks.NewRemarks = Nothing
        AddRemarks.ShowDialog()
        If AddRemarks.NewRemarks = Nothing Then
            Exit Sub
        End If
        ParseNotes.ParseRmks(AddRemarks.NewRemarks)
        WriteNewRemarks()
    End Sub

    ''' <summary>
    ''' Each Bill-On button loads the bill-on account of the selected Current Services row, then
    ''' shows its own panel and hides the other two.
    ''' </summary>
    Private Sub BillOnBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUsecBtn.Click, BOCCHistBtn.Click, BLocBtn.Click
        LoadBillOnAcct()
        BUsecPnl.Visible = sender Is BUsecBtn
        BOCCHistPnl.Visible = sender Is BOCCHistBtn
        BLocPnl.Visible = sender Is BLocBtn
    End Sub

    ''' <summary>
    ''' The row's Bill On Account, or its Master Account where that is blank, is loaded with
    ''' AcctType "B". With no Current Services row nothing is loaded.
    ''' </summary>
    Sub LoadBillOnAcct()
        If CustServDGV.CurrentRow Is Nothing Then
            Exit Sub
        End If
        SelBillOnNbr = CustServDGV.CurrentRow.Cells("Billon").Value
        If SelBillOnNbr.Trim = Nothing Then
            SelBillOnNbr = CustServDGV.CurrentRow.Cells("SvcAcctNbr").Value
        End If
        AcctType = "B"
        ClearBillOnData()
        TelNbrRevLookup(SelBillOnNbr, AcctType)
        LoadCustMstr(SelBillOnNbr, AcctType)
        LoadOCCHist(SelBillOnNbr, AcctType)
        LoadRmksDGV(SelBillOnNbr, AcctType)
        LoadUsecs(SelBillOnNbr, AcctType)
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ClearAllData()
    End Sub

    ''' <summary>
    ''' The double-clicked payment history row becomes the selected transaction, and its amount
    ''' paid goes to the Partial Payment Amount box.
    ''' </summary>
    Private Sub PayHistDGV_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PayHistDGV.CellDoubleClick
        SelTransAct = PayHistDGV.CurrentRow.Cells("TransType").Value
        SelBillDate = PayHistDGV.CurrentRow.Cells("PAIDDATE").Value
        PPayAmt.Text = PayHistDGV.CurrentRow.Cells("PAYAMNT1").Value
    End Sub

    ''' <summary>
    ''' A click on a code box shows its code table in the info panel; as SetCAMInfoPnlDisplay
    ''' toggles, a click while the panel shows hides it.
    ''' </summary>
    Private Sub CodeBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CapitalCr.MouseClick, CrClass.MouseClick, BNSCode.MouseClick, LineStat.MouseClick, ServType.MouseClick, TaxDist.MouseClick
        CAMInfoDGV.Rows.Clear()
        If sender Is CapitalCr Then
            LoadCapCredData()
        ElseIf sender Is CrClass Then
            LoadCreditClassData()
        ElseIf sender Is BNSCode Then
            LoadBNSCodeData()
        ElseIf sender Is LineStat Then
            LoadLineStatData()
        ElseIf sender Is ServType Then
            LoadServTypeData()
        Else
            LoadTaxDistData()
        End If
        SetCAMInfoPnlDisplay()
    End Sub

    ''' <summary>
    ''' Show on the EBPP panel reveals the e-bill password; ClearAllData masks it again.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        EBPPPasswd.UseSystemPasswordChar = False
    End Sub

    Private Sub CurrentServicesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentServicesToolStripMenuItem.Click
        LoadExcelData(CustServDGV)
    End Sub

    ''' <summary>
    ''' A double-click on a street name opens WebData on a Google Maps search for the address of
    ''' that box's group.
    ''' </summary>
    Private Sub StreetName_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustStNm.DoubleClick, ServStNm.DoubleClick
        Dim Address() As TextBox
        If sender Is CustStNm Then
            Address = {CustStNo, CustStNm, CustCity, CustSt, CustZip}
        Else
            Address = {ServStNo, ServStNm, ServCity, ServStat, ServZip}
        End If
        WebInfo = "https://maps.google.com/maps?q=" & Uri.EscapeDataString(String.Join(" ", Address.Select(Function(a) a.Text.Trim)))
        WebData.Show()
    End Sub

End Class
