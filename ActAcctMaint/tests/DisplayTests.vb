''' <summary>
''' The account display: what each Load routine puts on its tab, and the panel buttons.
''' </summary>
Public Class DisplayTests

    ''' <summary>
    ''' Brings up the tab that holds the control, as a click on that tab does.
    ''' </summary>
    Public Shared Sub ShowTabOf(ByVal main As Form1, ByVal control As Control)
        ' The control must sit somewhere inside a TabPage of main. The walk climbs parent by
        ' parent until it reaches that page; a control outside any tab page would run past the
        ' form to Nothing, and reading Parent then throws.
        While Not TypeOf control Is TabPage
            control = control.Parent
        End While
        ' Selecting the page matters before any check of Visible. A control reads as not visible
        ' while its tab page is hidden, even if its own flag is set.
        main.TabControl1.SelectedTab = CType(control, TabPage)
    End Sub

    ''' <summary>
    ''' One master-account search has to fill every tab. Each group of asserts below checks one Load
    ''' routine's fields against the account records loaded first.
    ''' </summary>
    <Fact>
    Public Sub EveryTabIsFilled()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        ' The search by account number is the only action taken here. Everything
                        ' asserted afterwards comes from what the load put on the tabs.
                        SearchTests.Search(main, main.AcctNmbr, Master)
                        ' Customer master, billing address and tax descriptions.
                        Assert.Equal("Oak Ave", main.CustStNm.Text)
                        ' The service street is expected to differ from the customer street. This
                        ' shows the two address boxes are filled from separate records rather than
                        ' copied from one another.
                        Assert.Equal("Main St", main.ServStNm.Text)
                        ' The three tax boxes are compared in order, and the repeated description
                        ' is kept. Two taxes can carry the same text without being merged.
                        Assert.Equal({"State tax", "State tax", "City tax"}, {main.TaxDesc1.Text, main.TaxDesc2.Text, main.TaxDesc3.Text})
                        ' General information and deposit.
                        Assert.Equal("03/01/2010", main.OrigSvcDate.Text)
                        Assert.Equal("01/15/2020", main.DepRecDate.Text)
                        Assert.Equal("100.00", main.DepRecAmt.Text)
                        Assert.Equal("123456789", main.CapitalCr.Text)
                        ' Credit class and the draft and part pay marks.
                        Assert.Equal({"A1", "N", "Y", "Y"}, {main.CrClass.Text, main.CCDraft.Text, main.BnkDrft.Text, main.PPayInd.Text})
                        ' Current bill: 120.00 charged, 50.00 paid.
                        Assert.Equal("11/01/2026", main.BillDate.Text)
                        ' The amount due is the bill less the payment: 120.00 charged minus 50.00
                        ' paid gives 70.00.
                        Assert.Equal("70.00", main.CurAmtDue.Text)
                        Assert.Equal("cr", main.Label102.Text)
                        Assert.Equal("FINAL NOTICE", main.TreatHdr1.Text)
                        ' Bill and payment history, newest first: the payment after the cutoff, the
                        ' bill, its cutoff and the payment of the cycle.
                        Assert.Equal({" ", "Bill", "CutOff", " "}, SearchTests.Column(main.PayHistDGV, 0))
                        ' Column 4 holds dates as year/month/day, newest first. The rows are the
                        ' 11/05 payment, the 11/01 bill, the 10/25 cutoff and the 10/10 payment,
                        ' so rows sort by date and not by kind.
                        Assert.Equal({"2026/11/05", "2026/11/01", "2026/10/25", "2026/10/10"}, SearchTests.Column(main.PayHistDGV, 4))
                        ' Row 3 is the payment of the cycle, and its time of day lands in column
                        ' 5.
                        Assert.Equal("9:30 AM", main.PayHistDGV.Rows(3).Cells(5).Value)
                        ' The bill row carries a zero amount in column 3. CDbl lets the check pass
                        ' whether the cell holds a number or its text.
                        Assert.Equal(0, CDbl(main.PayHistDGV.Rows(1).Cells(3).Value))
                        Assert.Equal("Payment", main.PayHistDGV.Rows(3).Cells(1).Value)
                        ' OC&C history with its taxes (6% and 2.5%) and subtotal rows.
                        Dim occ = main.OCCHistDGV.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value).Trim() & "=" & CDbl(r.Cells(4).Value)).ToArray()
                        ' The subtotals follow from the rows above them: 43.4 + 10.6 = 54 billed,
                        ' and 20 + 5 = 25 pending. The pending header row itself carries 0.
                        Assert.Equal({"Jack install=43.4", "Service call=10.6", "Total Billed on :=54",
                                      "Pending OC&C Billing on the next bill ***=0", "Move line=20", "Call waiting=5", "Total Pending OC&C Billing as of :=25"}, occ)
                        ' Employment, current services with the bill-on account, remarks, EBPP, USECs.
                        Assert.Equal("Acme Mill", main.Employer.Text)
                        ' The master number appears only on the first service row, and the bill-on
                        ' number only on the second. The other cell in each column is a single
                        ' space, not empty.
                        Assert.Equal({Master, " "}, SearchTests.Column(main.CustServDGV, 3))
                        Assert.Equal({" ", BillOn}, SearchTests.Column(main.CustServDGV, 4))
                        Assert.Equal({"Residential", "Farm line"}, SearchTests.Column(main.CustServDGV, 2))
                        Assert.Equal({"Called about bill"}, SearchTests.Column(main.MRepRmkDGV, 3))
                        Assert.Equal("secret7", main.EBPPPasswd.Text)
                        ' Single makes the test fail unless exactly one USEC row is listed. Trim
                        ' allows for padding around the code.
                        Assert.Equal("1FR", SearchTests.Column(main.MUsecDGV, 0).Single().Trim())
                        Assert.Equal({"One party line"}, SearchTests.Column(main.MUsecDGV, 2))
                        ' The whole load must finish without raising a single message box.
                        Assert.Empty(ui.Messages)
                    End Sub)
    End Sub

    ''' <summary>
    ''' Bill-on accounts are followed one level further down. An account reached through Master's
    ''' bill-on list adds its own bill-on rows to the service grid.
    ''' </summary>
    <Fact>
    Public Sub EachBillOnAccountListsItsOwnBillOnAccounts()
        Accounts.Load()
        ' These two rows chain Master to 10000004, and 10000004 to 10000005. 10000005 can only
        ' appear through 10000004.
        Insert("SOMPFLM021", "ACCOUNT_NUMBER", Master, "BLONNMBR", "10000004")
        Insert("SOMPFLM021", "ACCOUNT_NUMBER", "10000004", "BLONNMBR", "10000005")
        RunSignedOn(Sub(main, ui)
                        SearchTests.Search(main, main.AcctNmbr, Master)
                        ' Five rows are expected: the master's own row, its two bill-on accounts,
                        ' then a blank row before 10000005, the bill-on of 10000004.
                        Assert.Equal({" ", BillOn, "10000004", " ", "10000005"}, SearchTests.Column(main.CustServDGV, 4))
                    End Sub)
    End Sub

    <Fact>
    Public Sub AnAccountWithNoUsecsSaysSo()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        SearchTests.Search(main, main.AcctNmbr, Other)
                        Assert.Equal("Smithers Ann", main.CustName.Text)
                        ' With no USEC records, the grid shows one text row instead of staying
                        ' empty.
                        Assert.Equal({"No Usecs were found on this account"}, SearchTests.Column(main.MUsecDGV, 0))
                    End Sub)
    End Sub

    <Fact>
    Public Sub PanelButtonsSwitchPanelsAndOccDescriptionsLoad()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        SearchTests.Search(main, main.AcctNmbr, Master)
                        ' Each group pairs its buttons with panels at the same index. Button i of
                        ' a group should leave panel i as the only one of that group shown.
                        Dim groups = {
                            ({main.MUsecsBtn, main.HistPartPayBtn, main.CurChrgsBtn, main.HoldRelBtn, main.DraftsBtn},
                             New Control() {main.MUsecPnl, main.MBillPayPnl, main.MCurChgsPnl, main.MHoldRelPnl, main.MDraftPnl}),
                            ({main.DirBtn, main.EmpBtn, main.LocBtn, main.EBPPValBtn},
                             New Control() {main.DirPanel, main.EmpPanel, main.LocPanel, main.EBPPPanel}),
                            ({main.MRmksBtn, main.BRmksBtn}, New Control() {main.MRmkPnl, main.BRmkPnl}),
                            ({main.OCCHistBtn, main.OCCDescBtn}, New Control() {main.OCCHistPnl, main.OCCDescPnl})}
                        For Each group In groups
                            Dim buttons As Button() = group.Item1
                            Dim panels As Control() = group.Item2
                            ' Only the tab of the first panel is selected. Every panel of a group
                            ' must therefore share that tab, or its Visible reads False whatever
                            ' the button did.
                            ShowTabOf(main, panels(0))
                            For i As Integer = 0 To buttons.Length - 1
                                buttons(i).PerformClick()
                                ' For click i, the expected sequence is True only where j = i. For
                                ' example, the third button of the first group expects False,
                                ' False, True, False, False.
                                Assert.Equal(panels.Select(Function(p, j) j = i), panels.Select(Function(p) p.Visible))
                            Next
                        Next
                        ' Records with no G/L account are passed over.
                        Assert.Equal({"JKI"}, SearchTests.Column(main.OCCDescDGV, 0))
                    End Sub)
    End Sub
End Class
