''' <summary>
''' The three searches, as a user types them into the Customer Lookup boxes.
''' </summary>
Public Class SearchTests

    ''' <summary>
    ''' Enters the box, as a click does, types the text and presses Search.
    ''' </summary>
    Public Shared Sub Search(ByVal main As Form1, ByVal box As Control, ByVal text As String)
        ' All three searches go through the same button. The box made active here is what tells
        ' them apart, and the text is set after it, as a user types after clicking the box.
        main.ActiveControl = box
        box.Text = text
        main.Button1.PerformClick()
    End Sub

    Public Shared Function Column(ByVal grid As DataGridView, ByVal index As Integer) As String()
        ' The grid's placeholder row for new entries is skipped, so the array holds only rows the
        ' program added.
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(index).Value)).ToArray()
    End Function

    <Fact>
    Public Sub TelephoneNumberLoadsTheAccount()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        Search(main, main.TelNbr, "5551234567")
                        Assert.Empty(ui.Messages)
                        Assert.Equal(Master, main.AcctNmbr.Text)
                        Assert.Equal("Smith John", main.CustName.Text)
                        ' A ten-digit number is accepted, and once the account loads the box is
                        ' rewritten with parentheses and dashes.
                        Assert.Equal("(555)-123-4567", main.TelNbr.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub TelephoneNumberOfAnotherLengthOrUnknownIsRefused()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        ' Nine digits are refused by length before any lookup. Only the first of
                        ' the two messages is about validity.
                        Search(main, main.TelNbr, "555123456")
                        ' Ten digits that match no account are refused after the lookup. The
                        ' message shows the number re-formatted with dashes.
                        Search(main, main.TelNbr, "5559999999")
                        Assert.Equal({"Telephone Number entered is not valid. Please re-enter the number",
                                      "The Telephone Number you entered : 555-999-9999 was not found." & vbCrLf & "Please check the number and try again."}, ui.Messages)
                        ' An empty name box shows that neither refused search loaded an account.
                        Assert.Equal("", main.CustName.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub AccountNumberLoadsTheAccountAndABillOnNumberItsMaster()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        Search(main, main.AcctNmbr, Master)
                        Assert.Equal("Smith John", main.CustName.Text)
                        Assert.Equal("(555)-123-4567", main.TelNbr.Text)
                        ' A bill-on number is not loaded as its own account. The box is replaced
                        ' by its master's number, and the master's customer is shown.
                        Search(main, main.AcctNmbr, BillOn)
                        Assert.Equal(Master, main.AcctNmbr.Text)
                        Assert.Equal("Smith John", main.CustName.Text)
                        ' The next account, searched from the same box, has no telephone number.
                        Search(main, main.AcctNmbr, Other)
                        Assert.Equal("Smithers Ann", main.CustName.Text)
                        ' An account with no telephone number shows zeros in the same formatted
                        ' layout.
                        Assert.Equal("(000)-000-0000", main.TelNbr.Text)
                        Assert.Empty(ui.Messages)
                    End Sub)
    End Sub

    <Fact>
    Public Sub AccountNumberOfAnotherLengthOrUnknownIsRefused()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        ' Four digits fail the eight-digit length rule before any lookup. Eight
                        ' digits that match no account get the not-found message instead.
                        Search(main, main.AcctNmbr, "1000")
                        Search(main, main.AcctNmbr, "19999999")
                        Assert.Equal({"Incorrect Account Number Entered. Account number must be 8 digits. Please Re-Enter the Account Number",
                                      "The Account number you entered : 19999999 was not found. Please check the number and try again."}, ui.Messages)
                        Assert.Equal("", main.CustName.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub CustomerNameListsMatchesAndADoubleClickLoadsOne()
        Accounts.Load()
        RunSignedOn(Sub(main, ui)
                        ' The name search matches partially and ignores case: lower-case "smith"
                        ' finds names that begin with it, and the rows come back sorted by name.
                        Search(main, main.CustName, "smith")
                        Dim grid As DataGridView = main.CustlookupDGV
                        Assert.True(grid.Visible)
                        Assert.Equal({"Smith Farm", "Smith John", "Smithers Ann"}, Column(grid, 0))
                        Assert.Equal({BillOn, Master, Other}, Column(grid, 3))
                        ' The bill-on mark in column 4 is padded with spaces, and a non-marked row
                        ' holds a single space.
                        Assert.Equal({" ", "      Y      ", "      Y      "}, Column(grid, 4))
                        ' A customer with no phone gets twelve spaces, the width of a dashed
                        ' number, rather than an empty cell.
                        Assert.Equal({"555-765-4321", "555-123-4567", "            "}, Column(grid, 5))
                        ' Row 0 is the bill-on account, yet the double-click loads Master.
                        ' Choosing a bill-on customer loads its master, as the account-number
                        ' search does.
                        DoubleClick(grid, 0)
                        Assert.Equal(Master, main.AcctNmbr.Text)
                        Assert.Equal("Smith John", main.CustName.Text)
                        Assert.True(main.CustServDGV.Visible)
                        Search(main, main.CustName, "Zz")
                        ' No match is reported as a row in the grid, not as a message box, which
                        ' is why Messages is still empty after it.
                        Assert.Equal({"No Matches Found ......"}, Column(grid, 0))
                        Assert.Empty(ui.Messages)
                        Search(main, main.CustName, "  ")
                        ' A name made only of spaces is refused with a message, unlike a name that
                        ' simply finds nothing.
                        Assert.Equal({"Customer Name entered is not valid. Please re-enter the name"}, ui.Messages)
                    End Sub)
    End Sub
End Class
