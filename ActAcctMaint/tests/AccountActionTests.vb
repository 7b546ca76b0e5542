''' <summary>
''' What a user does on a loaded account: remarks, the Bill-On tab, File > New, the payment
''' history, the code lookups, EBPP, the export and the street-name double-click.
''' </summary>
Public Class AccountActionTests

    ''' <summary>
    ''' Registers the reply for the next AddRemarks dialog through ui.Answer: the typed remark and
    ''' its type are filled in, then the dialog is closed by its add or cancel button. The tests
    ''' call it before clicking MRmksAddBtn, so the reply is in place when that click opens the
    ''' dialog.
    ''' </summary>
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
        RunSignedOn(Sub(main, ui)
                        SearchTests.Search(main, main.AcctNmbr, Master)
                        DisplayTests.ShowTabOf(main, main.MRmksAddBtn)
                        ' The remark holds one line break and then 65 characters, so it splits
                        ' into three stored lines: "Called back", the first 60 x's, and the 5 that
                        ' are left over.
                        AddRemark(ui, "Called back" & vbCrLf & New String("x"c, 65), "GEN", True)
                        main.MRmksAddBtn.PerformClick()
                        ' The seeded remark has SEQNMBR 1, so SEQNMBR > 1 picks out only the rows
                        ' this test added.
                        Dim rows As DataTable = Query("SELECT SEQNMBR, REPRMKS, REPDATE, ACCTSTAT, RMKSTYPE, USERID FROM SOMPFLM230 WHERE ACCTNMBR = ? AND SEQNMBR > 1 ORDER BY SEQNMBR DESC", Master)
                        ' Read in descending order, the new rows are 4, 3 and 2. The first line
                        ' typed gets the highest number and the last line typed gets 2, so
                        ' newest-first sorting still shows the lines in the order typed.
                        Assert.Equal({"4 Called back", "3 " & New String("x"c, 60), "2 xxxxx"},
                                     rows.Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString() & " " & r(1).ToString()))
                        For Each row As DataRow In rows.Rows
                            ' Every added line carries today's date as yyyyMMdd, status "AA", the
                            ' type chosen in the dialog and the signed-on user.
                            Assert.Equal({Now.ToString("yyyyMMdd"), "AA", "GEN", User}, {row(2).ToString(), row(3).ToString(), row(4).ToString(), row(5).ToString()})
                        Next
                        ' Column 3 of the remarks grid lists the three new lines before the seeded
                        ' remark, which is the same newest-first order.
                        Assert.Equal({"Called back", New String("x"c, 60), "xxxxx", "Called about bill"}, SearchTests.Column(main.MRepRmkDGV, 3))
                        AddRemark(ui, "Not this one", "GEN", False)
                        main.MRmksAddBtn.PerformClick()
                        ' The table still holds four rows, the seeded one plus the three added, so
                        ' the cancelled remark wrote nothing.
                        Assert.Equal(4, Query("SELECT * FROM SOMPFLM230").Rows.Count)
                    End Sub)
    End Sub

    <Fact>
    Public Sub BillOnButtonsShowTheBillOnAccountOfTheSelectedService()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        SearchTests.Search(main, main.AcctNmbr, Master)
                        ' Row 1 of the services grid is the bill-on account's service, Smith Farm
                        ' in the export test. Selecting it lets the Bill-On buttons load that
                        ' account.
                        main.CustServDGV.CurrentCell = main.CustServDGV.Rows(1).Cells(0)
                        DisplayTests.ShowTabOf(main, main.BUsecPnl)
                        main.BUsecBtn.PerformClick()
                        ' Each Bill-On button shows only its own panel, so all three panels are
                        ' checked after every click.
                        Assert.Equal({True, False, False}, {main.BUsecPnl.Visible, main.BOCCHistPnl.Visible, main.BLocPnl.Visible})
                        ' The FRM usage code of the bill-on account is shown with its CBGPFM60
                        ' description.
                        Assert.Equal({"Farm line"}, SearchTests.Column(main.BUsecDGV, 2))
                        ' NPA 555 and TELNO 7654321 from SOMPFL0810 are shown as "(555)-765-4321".
                        Assert.Equal("(555)-765-4321", main.BTelNbr.Text)
                        main.BOCCHistBtn.PerformClick()
                        Assert.Equal({False, True, False}, {main.BUsecPnl.Visible, main.BOCCHistPnl.Visible, main.BLocPnl.Visible})
                        Assert.Equal("Farm drop", main.BOCCHistDGV.Rows(1).Cells(0).Value)
                        main.BLocBtn.PerformClick()
                        Assert.Equal({False, False, True}, {main.BUsecPnl.Visible, main.BOCCHistPnl.Visible, main.BLocPnl.Visible})
                        Assert.Equal({"Smith Farm", "Mill Rd"}, {main.BLocName.Text, main.BLocStNm.Text})
                        ' The master account's own display stays.
                        Assert.Equal("Smith John", main.CustName.Text)
                        ' The master's usage code keeps its trailing blanks: "1FR" is shown padded
                        ' to six characters.
                        Assert.Equal({"1FR   "}, SearchTests.Column(main.MUsecDGV, 0))
                    End Sub)
    End Sub

    <Fact>
    Public Sub FileNewClearsTheScreenAndTheBillOnButtonsThenOnlySwitchPanels()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        SearchTests.Search(main, main.AcctNmbr, Master)
                        main.NewToolStripMenuItem.PerformClick()
                        ' After File > New the amount due shows "0" rather than an empty box.
                        Assert.Equal({"", "", "", "0"}, {main.AcctNmbr.Text, main.CustName.Text, main.CustStNm.Text, main.CurAmtDue.Text})
                        Assert.Equal(0, main.CustServDGV.Rows.Count + main.PayHistDGV.Rows.Count + main.OCCHistDGV.Rows.Count + main.MUsecDGV.Rows.Count)
                        DisplayTests.ShowTabOf(main, main.BLocPnl)
                        ' With nothing loaded, the Bill-On location button still switches panels
                        ' and leaves the fields empty.
                        main.BLocBtn.PerformClick()
                        Assert.Equal({False, False, True}, {main.BUsecPnl.Visible, main.BOCCHistPnl.Visible, main.BLocPnl.Visible})
                        Assert.Equal("", main.BLocName.Text)
                        Assert.Equal(0, main.BUsecDGV.Rows.Count)
                    End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickOnAPaymentSelectsItsTransaction()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        SearchTests.Search(main, main.AcctNmbr, Master)
                        DoubleClick(main.PayHistDGV, 3)
                        ' The payment picked is the 60 paid on 20261010. Its paid date is copied
                        ' to SelBillDate as yyyy/MM/dd.
                        Assert.Equal("60", main.PPayAmt.Text)
                        Assert.Equal("2026/10/10", Form1.SelBillDate)
                        Assert.Equal(" ", Form1.SelTransAct)
                    End Sub)
    End Sub

    <Fact>
    Public Sub CodeBoxesShowTheirTableAndASecondClickHidesIt()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        SearchTests.Search(main, main.AcctNmbr, Master)
                        ' Each pair names a code box and the first row its lookup should show,
                        ' written as "label=value". The values come from the lookup rows that
                        ' Accounts.Load seeds for the codes on the master account.
                        Dim tables = {(main.CapitalCr, "Capital Credit Member=Smith John"), (main.CrClass, "A1=Good credit"),
                                      (main.BNSCode, "B01=Business"), (main.LineStat, "R1=Regular"),
                                      (main.ServType, "RES=Residential"), (main.TaxDist, "T001=Springfield")}
                        For Each table In tables
                            ' The first click opens CAMInfoPnl and fills CAMInfoDGV. The second
                            ' click on the same box hides it again.
                            Raise(table.Item1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                            Assert.True(main.CAMInfoPnl.Visible)
                            Assert.Equal(table.Item2, CStr(main.CAMInfoDGV.Rows(0).Cells(0).Value) & "=" & CStr(main.CAMInfoDGV.Rows(0).Cells(1).Value))
                            Raise(table.Item1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                            Assert.False(main.CAMInfoPnl.Visible)
                        Next
                        ' Capital Credit shows the member record of the account's CCNBR.
                        Raise(main.CapitalCr, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                        ' For Capital Credit, column 0 lists the nine fields of the CBGPFM51
                        ' member record found by the account's CCNBR.
                        Assert.Equal({"Capital Credit Member", "Member Code", "Effective Date", "Refund Date", "Social Security - 1",
                                      "Social Security - 2", "CO-OP Code", "Member Fee", "Disconnect Date"}, SearchTests.Column(main.CAMInfoDGV, 0))
                        ' EFFDATE 20100301 is shown as MM/dd/yyyy, giving "03/01/2010".
                        Assert.Equal("03/01/2010", main.CAMInfoDGV.Rows(2).Cells(1).Value)
                    End Sub)
    End Sub

    <Fact>
    Public Sub EbppShowRevealsThePasswordAndANewSearchMasksIt()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        SearchTests.Search(main, main.AcctNmbr, Master)
                        DisplayTests.ShowTabOf(main, main.EBPPPanel)
                        main.EBPPValBtn.PerformClick()
                        ' Loading the EBPP values keeps the password masked until Button7 reveals
                        ' it.
                        Assert.True(main.EBPPPasswd.UseSystemPasswordChar)
                        main.Button7.PerformClick()
                        Assert.False(main.EBPPPasswd.UseSystemPasswordChar)
                        SearchTests.Search(main, main.AcctNmbr, Master)
                        ' A new search masks the password again, even though it was revealed
                        ' before.
                        Assert.True(main.EBPPPasswd.UseSystemPasswordChar)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ExportWritesTheCurrentServicesAndAnEmptyGridNothing()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        SearchTests.Search(main, main.AcctNmbr, Master)
                        ' The export asks a question through an InputBox. Replying "Y" lets it go
                        ' on and write the file.
                        ui.Answer("InputBox", Sub(f) Dialogs.Reply(f, "Y"))
                        main.CurrentServicesToolStripMenuItem.PerformClick()
                        Dim message As String = ui.Messages.Single()
                        Assert.StartsWith("Data has been exported to an Excel File Succesfully in '", message)
                        ' The file path is the text between the first pair of single quotes in the
                        ' success message.
                        Dim file As String = message.Split("'"c)(1)
                        ' The output has a header line and then one tab-separated line per
                        ' service. A column that does not apply to a row holds a single blank, so
                        ' the master row has " " under Bill On Account and the bill-on row has " "
                        ' under Master Account. Phone numbers are written as 555-123-4567.
                        Assert.Equal({"Service Name" & vbTab & "Service Type" & vbTab & "Service Description" & vbTab & "Master Account" & vbTab & "Bill On Account" & vbTab & "Telephone Number",
                                      "Smith John" & vbTab & "RES" & vbTab & "Residential" & vbTab & Master & vbTab & " " & vbTab & "555-123-4567",
                                      "Smith Farm" & vbTab & "FRM" & vbTab & "Farm line" & vbTab & " " & vbTab & BillOn & vbTab & "555-765-4321"},
                                     IO.File.ReadAllLines(file))
                        ' The file is deleted so the check for leftover export files below only
                        ' sees what the second export writes.
                        IO.File.Delete(file)
                        main.NewToolStripMenuItem.PerformClick()
                        main.CurrentServicesToolStripMenuItem.PerformClick()
                        ' After File > New the grid is empty. Exporting again adds no message and
                        ' writes no "File_Exported_" file to the working folder.
                        Assert.Single(ui.Messages)
                        Assert.Empty(IO.Directory.GetFiles(".", "*File_Exported_*"))
                        Assert.Empty(ui.Unanswered)
                    End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickOnAStreetNameOpensWebDataOnThatAddress()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        SearchTests.Search(main, main.AcctNmbr, Master)
                        Raise(main.ServStNm, "OnDoubleClick", EventArgs.Empty)
                        ' The service address, street number, street name and community, is sent
                        ' with spaces encoded as %20, followed by " IL 62701".
                        Assert.Equal("https://maps.google.com/maps?q=12%20Main%20St%20Springfield%20IL%2062701", Form1.WebInfo)
                        Dim web As WebData = Application.OpenForms.OfType(Of WebData)().Single()
                        Assert.True(web.Visible)
                        web.Close()
                        ' Double-clicking the customer street name builds the query from the
                        ' billing address, 40 Oak Ave.
                        Raise(main.CustStNm, "OnDoubleClick", EventArgs.Empty)
                        Assert.Equal("https://maps.google.com/maps?q=40%20Oak%20Ave%20Springfield%20IL%2062701", Form1.WebInfo)
                        ' Only one WebData form is open after the second double-click, because the
                        ' first one was closed before it.
                        Assert.Single(Application.OpenForms.OfType(Of WebData)())
                    End Sub)
    End Sub
End Class
