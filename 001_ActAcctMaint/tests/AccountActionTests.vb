Imports System.Reflection

''' <summary>
''' What a user does on a loaded account: remarks, the Bill-On tab, File > New, the payment
''' history, the code lookups, EBPP, the export and the street-name double-click.
''' </summary>
Public Class AccountActionTests

    Private Shared Function LoadedMaster(ByVal ui As Dialogs) As Form1
        Dim main As Form1 = SignedOn(ui)
        SearchTests.Search(main, main.AcctNmbr, Master)
        Return main
    End Function

    Private Shared Sub DoubleClick(ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(0)
        grid.GetType().GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    Private Shared Sub AddRemark(ByVal ui As Dialogs, ByVal text As String, ByVal type As String, ByVal add As Boolean)
        ui.Answer("AddRemarks", Sub(f)
                                    Dim dialog As AddRemarks = CType(f, AddRemarks)
                                    dialog.RepRmksTBox.Text = text
                                    dialog.NewRmkType.Text = type
                                    If add Then dialog.AddRmkBtn.PerformClick() Else dialog.CancelAct.PerformClick()
                                End Sub)
    End Sub

    <Fact>
    Public Sub AddRemarkWritesEachLineAndCancelWritesNothing()
        Accounts.Load()
        Run(Sub()
                Using ui As New Dialogs
                    Dim main As Form1 = LoadedMaster(ui)
                    DisplayTests.ShowTabOf(main, main.MRmksAddBtn)
                    AddRemark(ui, "Called back" & vbCrLf & New String("x"c, 65), "GEN", True)
                    main.MRmksAddBtn.PerformClick()
                    Dim rows As DataTable = Query("SELECT SEQNMBR, REPRMKS, REPDATE, ACCTSTAT, RMKSTYPE, USERID FROM SOMPFLM230 WHERE ACCTNMBR = ? AND SEQNMBR > 1 ORDER BY SEQNMBR DESC", Master)
                    Assert.Equal({"4 Called back", "3 " & New String("x"c, 60), "2 xxxxx"},
                                 rows.Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString() & " " & r(1).ToString()))
                    For Each row As DataRow In rows.Rows
                        Assert.Equal({Now.ToString("yyyyMMdd"), "AA", "GEN", User}, {row(2).ToString(), row(3).ToString(), row(4).ToString(), row(5).ToString()})
                    Next
                    Assert.Equal({"Called back", New String("x"c, 60), "xxxxx", "Called about bill"}, SearchTests.Column(main.MRepRmkDGV, 3))
                    AddRemark(ui, "Not this one", "GEN", False)
                    main.MRmksAddBtn.PerformClick()
                    Assert.Equal(4, Query("SELECT * FROM SOMPFLM230").Rows.Count)
                    main.Close()
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub BillOnButtonsShowTheBillOnAccountOfTheSelectedService()
        Accounts.Load()
        Run(Sub()
                Using ui As New Dialogs
                    Dim main As Form1 = LoadedMaster(ui)
                    main.CustServDGV.CurrentCell = main.CustServDGV.Rows(1).Cells(0)
                    DisplayTests.ShowTabOf(main, main.BUsecPnl)
                    main.BUsecBtn.PerformClick()
                    Assert.Equal({True, False, False}, {main.BUsecPnl.Visible, main.BOCCHistPnl.Visible, main.BLocPnl.Visible})
                    Assert.Equal({"Farm line"}, SearchTests.Column(main.BUsecDGV, 2))
                    Assert.Equal("(555)-765-4321", main.BTelNbr.Text)
                    main.BOCCHistBtn.PerformClick()
                    Assert.Equal({False, True, False}, {main.BUsecPnl.Visible, main.BOCCHistPnl.Visible, main.BLocPnl.Visible})
                    Assert.Equal("Farm drop", main.BOCCHistDGV.Rows(1).Cells(0).Value)
                    main.BLocBtn.PerformClick()
                    Assert.Equal({False, False, True}, {main.BUsecPnl.Visible, main.BOCCHistPnl.Visible, main.BLocPnl.Visible})
                    Assert.Equal({"Smith Farm", "Mill Rd"}, {main.BLocName.Text, main.BLocStNm.Text})
                    ' The master account's own display stays.
                    Assert.Equal("Smith John", main.CustName.Text)
                    Assert.Equal({"1FR   "}, SearchTests.Column(main.MUsecDGV, 0))
                    main.Close()
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub FileNewClearsTheScreenAndTheBillOnButtonsThenOnlySwitchPanels()
        Accounts.Load()
        Run(Sub()
                Using ui As New Dialogs
                    Dim main As Form1 = LoadedMaster(ui)
                    main.NewToolStripMenuItem.PerformClick()
                    Assert.Equal({"", "", "", "0"}, {main.AcctNmbr.Text, main.CustName.Text, main.CustStNm.Text, main.CurAmtDue.Text})
                    Assert.Equal(0, main.CustServDGV.Rows.Count + main.PayHistDGV.Rows.Count + main.OCCHistDGV.Rows.Count + main.MUsecDGV.Rows.Count)
                    DisplayTests.ShowTabOf(main, main.BLocPnl)
                    main.BLocBtn.PerformClick()
                    Assert.Equal({False, False, True}, {main.BUsecPnl.Visible, main.BOCCHistPnl.Visible, main.BLocPnl.Visible})
                    Assert.Equal("", main.BLocName.Text)
                    Assert.Equal(0, main.BUsecDGV.Rows.Count)
                    main.Close()
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickOnAPaymentSelectsItsTransaction()
        Accounts.Load()
        Run(Sub()
                Using ui As New Dialogs
                    Dim main As Form1 = LoadedMaster(ui)
                    DoubleClick(main.PayHistDGV, 3)
                    Assert.Equal("60", main.PPayAmt.Text)
                    Assert.Equal("2026/10/10", Form1.SelBillDate)
                    Assert.Equal(" ", Form1.SelTransAct)
                    main.Close()
                End Using
            End Sub)
    End Sub
End Class
