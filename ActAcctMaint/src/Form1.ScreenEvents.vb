' Resets the account screen, switches between its panels, drives the progress bar, exports a grid
' to an Excel file and writes new remarks to the database. A search starts when one of the search
' boxes gets focus: when StartIndc is 0 the whole screen is cleared through ClearAllData, and
' exactly one of SearchByTel, SearchByAcct or SearchByName is set. Pressing Return or Button1 then
' clears the grids and calls GetSearchVar. Double-clicking a lookup row loads that master account,
' and AcctType then chooses which remark grid WriteNewRemarks refreshes. The methods share
' form-level state such as CAMInfoPnlIndc, AcctArray, TelNbrNPA/TelNbrNXX and the search flags.
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Office.Interop
Imports Excel = Microsoft.Office.Interop.Excel
Imports System
Imports System.Linq
Imports System.Diagnostics

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blanks every account field on the form before a new lookup. Amount fields get 0 instead of
    ''' Nothing, so they show "0" through implicit conversion.
    ''' </summary>
    Sub ClearAllData()
        TelNbr.Text = Nothing
        AcctNmbr.Clear()
        CustName.Text = Nothing
        CustStNo.Text = Nothing
        CustStNm.Text = Nothing
        CustCity.Text = Nothing
        CustSt.Text = Nothing
        CustZip.Text = Nothing
        ServStNo.Text = Nothing
        ServStNm.Text = Nothing
        ServCity.Text = Nothing
        ServStat.Text = Nothing
        ServZip.Text = Nothing
        EMailAddr.Text = Nothing
        ContactNbr.Text = Nothing
        KeyWord.Text = Nothing
        BillCycle1.Text = Nothing
        BillDate.Text = Nothing
        PrevBill.Text = 0
        Payments.Text = 0
        Adjustments.Text = 0
        BalForward.Text = 0
        CurCharges.Text = 0
        TotAmtDue.Text = 0
        PaidToDate.Text = 0
        CurAmtDue.Text = 0
        NetAmtDue.Text = 0
        DueDate.Text = Nothing
        Label96.Text = Nothing
        Label97.Text = Nothing
        Label98.Text = Nothing
        Label99.Text = Nothing
        Label100.Text = Nothing
        Label101.Text = Nothing
        Label102.Text = Nothing
        Label103.Text = Nothing
        Label104.Text = Nothing
        OrigSvcDate.Text = Nothing
        CrClass.Text = Nothing
        BNSCode.Text = Nothing
        Directories.Text = Nothing
        BillCycle.Text = Nothing
        LineStat.Text = Nothing
        ServType.Text = Nothing
        OfficialNbr.Text = Nothing
        TaxDist.Text = Nothing
        InsideWrMaint.Text = Nothing
        TelMktg.Text = Nothing
        InterPic.Text = Nothing
        InterPicDate.Text = Nothing
        IntraPic.Text = Nothing
        IntraPicDate.Text = Nothing
        UncollIndc.Text = Nothing
        CapitalCr.Text = Nothing
        BankDesc.Text = Nothing
        BnkDrft.Text = Nothing
        CCDraft.Text = Nothing
        PPayInd.Text = Nothing
        DepRecDate.Text = Nothing
        DepRecAmt.Text = 0
        IntAppDate.Text = Nothing
        IntPaidAmt.Text = 0
        DepRefDate.Text = Nothing
        DepRefAmt1.Text = 0
        TreatHdr1.Text = Nothing
        TreatHdr2.Text = Nothing
        TreatHist.Text = Nothing
        EstmToll.Text = Nothing
        InterLtIndc.Text = Nothing
        IntraLtIndc.Text = Nothing
        CustTax1.Text = Nothing
        CustTax2.Text = Nothing
        CustTax3.Text = Nothing
        CustTax4.Text = Nothing
        CustTax5.Text = Nothing
        PPayAmt.Text = Nothing
        OCCType.Text = Nothing
        ChrgCredit.Text = Nothing
        LoopNbr.Text = Nothing
        PONbr.Text = Nothing
        OCCFedTxInd.Text = Nothing
        OCCStTaxInd.Text = Nothing
        OCCCtyTaxInd.Text = Nothing
        OCCLclTaxInd.Text = Nothing
        OCCMunTaxInd.Text = Nothing
        DirListName.Text = Nothing
        DirListStNbr.Text = Nothing
        DirListStName.Text = Nothing
        DirListNbr.Text = Nothing
        DirListFmt.Text = Nothing
        Employer.Text = Nothing
        EmployDate.Text = Nothing
        EmpPos.Text = Nothing
        EmpPhone.Text = Nothing
        SSN.Text = Nothing
        DLNbr.Text = Nothing
        TaxIDNbr.Text = Nothing
        TaxExpNbr.Text = Nothing
        MaStatus.Text = Nothing
        SpouseName.Text = Nothing
        SpouseEmp.Text = Nothing
        SpouseBusPh.Text = Nothing
        SpouseSSN.Text = Nothing
        LocName.Text = Nothing
        LocStNo.Text = Nothing
        LocStNoSuf.Text = Nothing
        LocStNm.Text = Nothing
        LocCommNm.Text = Nothing
        LocAptNbr.Text = Nothing
        LocAptNm.Text = Nothing
        LocPrim.Text = Nothing
        LocSec.Text = Nothing
        BLocName.Text = Nothing
        BLocStNo.Text = Nothing
        BLocStNoSuf.Text = Nothing
        BLocStNm.Text = Nothing
        BLocCommNm.Text = Nothing
        BLocAptNbr.Text = Nothing
        BLocAptNm.Text = Nothing
        BLocPrim.Text = Nothing
        BLocSec.Text = Nothing
        EBPPPasswd.Text = Nothing
        EBPPBirthMo.Text = Nothing
        EBPPSignUpDate.Text = Nothing
        EBPPMomName.Text = Nothing
        EBPPAcctNM.Text = Nothing
        EBPPLoginID.Text = Nothing
        EBPPBillReady.Text = Nothing
        EBPPCustType.Text = Nothing
        EBPPSiteAgmt.Text = Nothing
        EBPPIndc1.Text = Nothing
        EBPPIndc2.Text = Nothing
        EBPPIndc3.Text = Nothing
        EBPPIndc4.Text = Nothing
        EBPPIndc5.Text = Nothing

        ' These must be Nothing after a reset, because the lookup double-click tests them for
        ' Nothing to decide when to put in the default telephone parts.
        TelNbrNPA = Nothing
        TelNbrNXX = Nothing

        ' With the panel hidden and the indicator back at 0, the next SetCAMInfoPnlDisplay call
        ' shows the panel.
        CAMInfoPnl.Visible = False
        CAMInfoPnlIndc = 0
        ClearAllDGV()
        ClearAcctArray()

        ' Assigning 0 to Visible converts to False, which hides both search-result grids until a
        ' search shows one again.
        CustServDGV.Visible = 0
        CustlookupDGV.Visible = 0
        ' Masks the password field again in case it was unmasked for the previous account.
        EBPPPasswd.UseSystemPasswordChar = True
        BadNbrSw.Visible = 0
    End Sub

    ''' <summary>
    ''' Clears only the bill-on grids and the B location fields, and leaves the master account data
    ''' on screen.
    ''' </summary>
    Sub ClearBillOnData()

        BUsecDGV.Rows.Clear()
        BOCCHistDGV.Rows.Clear()
        BRmkDGV.Rows.Clear()
        BLocName.Text = Nothing
        BLocStNo.Text = Nothing
        BLocStNoSuf.Text = Nothing
        BLocStNm.Text = Nothing
        BLocCommNm.Text = Nothing
        BLocAptNbr.Text = Nothing
        BLocAptNm.Text = Nothing
        BLocPrim.Text = Nothing
        BLocSec.Text = Nothing
    End Sub

    ''' <summary>
    ''' Empties the rows of all ten grids, covering both the master (M) and bill (B) versions.
    ''' ClearAllData and both search triggers rely on it, so a grid added to the form should also be
    ''' added here.
    ''' </summary>
    Sub ClearAllDGV()

        OCCHistDGV.Rows.Clear()
        PayHistDGV.Rows.Clear()
        CustlookupDGV.Rows.Clear()
        CustServDGV.Rows.Clear()
        MRepRmkDGV.Rows.Clear()
        MUsecDGV.Rows.Clear()
        CAMInfoDGV.Rows.Clear()
        BUsecDGV.Rows.Clear()
        BOCCHistDGV.Rows.Clear()
        BRmkDGV.Rows.Clear()

    End Sub
    Sub ClearAcctArray()

        ' Clears from index 0 for 6000 elements. AcctArray must hold at least 6000 elements, or
        ' Array.Clear throws an ArgumentException.
        Array.Clear(AcctArray, 0, 6000)

    End Sub
    ''' <summary>
    ''' Resets the step counter and bar value to 0 before showing them. Minimum and Maximum are kept
    ''' from earlier setup, such as the 0 to 200 range set when Return is pressed.
    ''' </summary>
    Sub ProgressBarOn()
        'clear and set-up progress bar 
        PB1Step = 0
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True
        ProgressBar1.Show()

        DataLoadingLbl.Visible = True
        DataLoadingLbl.Show()

    End Sub
    Sub ProgressBarOff()
        ProgressBar1.Visible = False
        DataLoadingLbl.Visible = False

    End Sub
    ''' <summary>
    ''' Toggles the panel on each call: hide and send back when the indicator is True, otherwise
    ''' show and bring to front so it overlays the other controls. The indicator must change
    ''' together with Visible, or the next call would do the same thing again.
    ''' </summary>
    Sub SetCAMInfoPnlDisplay()
        If CAMInfoPnlIndc = True Then
            CAMInfoPnl.Visible = False
            CAMInfoPnl.SendToBack()
            CAMInfoPnlIndc = False
        Else
            CAMInfoPnl.Visible = True
            CAMInfoPnl.BringToFront()
            CAMInfoPnlIndc = True

        End If

    End Sub

    ''' <summary>
    ''' Stores the AutoUpdateChk state through UserPrefs.UpdateXMLData.
    ''' </summary>
    Sub SaveChkState()

        UserPrefs.UpdateXMLData(AutoUpdateChk, 10)
    End Sub
    'Original Sub added to save Grid as Excel Spreadsheet
    Sub LoadExcelData(ByRef SelectedDGV As Object)

        ' SelectedDGV is late bound, so any grid with Columns, Rows and Cells works. An empty grid
        ' returns here before Excel is started.
        If SelectedDGV.Columns.Count = 0 OrElse SelectedDGV.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim dt = New DataSet
        dt.Tables.Add()
        Dim c2 As Integer
        ' Header texts become the DataTable column names. Two grid columns with the same header
        ' text make Columns.Add throw a DuplicateNameException.
        For c2 = 0 To SelectedDGV.ColumnCount - 1
            dt.Tables(0).Columns.Add(SelectedDGV.Columns(c2).HeaderText)
        Next
        ' Cells are copied by position, so column c3 of the grid fills column c3 of the table row.
        For c2 = 0 To SelectedDGV.RowCount - 1
            Dim dr1 = dt.Tables(0).NewRow
            For c3 As Integer = 0 To SelectedDGV.Columns.Count - 1
                dr1(c3) = SelectedDGV.Rows(c2).Cells(c3).Value
            Next
            dt.Tables(0).Rows.Add(dr1)
        Next

        ' Starts an Excel instance through COM and writes into the active sheet of a new workbook.
        ' xlApp.Cells below addresses that same active sheet.
        Dim xlApp As New Excel.ApplicationClass
        Dim xlWorkBook As Excel.Workbook
        Dim xlWorkSheet As Excel.Worksheet
        xlWorkBook = xlApp.Workbooks.Add()
        xlWorkSheet = xlWorkBook.ActiveSheet
        Dim k As Integer
        Dim dr As DataRow
        Dim dtstr As DataTable
        dtstr = dt.Tables(0)
        k = 0
        Dim l As Integer
        l = 0
        ' Excel cells are 1-based, so the headers fill row 1 from column 1.
        For Each dc As DataColumn In dtstr.Columns
            k = k + 1
            xlApp.Cells(1, k) = dc.ColumnName
        Next

        ' Data row l goes to Excel row l+1 under the header. For example, the first table row
        ' (l=1) fills row 2, columns 1 to k.
        For Each dr In dtstr.Rows
            l = l + 1
            k = 0
            For Each dc As DataColumn In dtstr.Columns
                k = k + 1
                xlApp.Cells(l + 1, k) = dr(dc.ColumnName)
            Next
        Next
        xlWorkSheet.Columns.AutoFit()
        Dim sFilePath As String
        ' The file goes to the C: drive root with a 24-hour timestamp to the second. Two exports
        ' in the same second produce the same name, which is why any existing file is deleted
        ' below.
        sFilePath = "c:\File_Exported_" & Format(Now(), "MM-dd-yyyy_HH-mm-ss") & ".xls"
        Dim IsFileOpen As Boolean
        IsFileOpen = False
        ' Opening and closing the path creates it when it is absent. Any exception here is caught,
        ' and the export goes on.
        Try
            Dim str As Stream
            ' Open the file.
            str = File.OpenWrite(sFilePath)
            str.Close()
        Catch ex As Exception
            IsFileOpen = False
        End Try
        ' Removes the file so that SaveAs writes to a path that no longer exists.
        If File.Exists(sFilePath) Then
            File.Delete(sFilePath)
        End If
        xlWorkBook.SaveAs(sFilePath)
        ' Only "Y" or "y" opens the file. Any other answer, including an empty result from Cancel,
        ' skips viewing.
        ExcelPrompt = InputBox("Do you want to view this file in Excel now? (Y or N)", "Run Excel", "N")
        If ExcelPrompt = "Y" Or ExcelPrompt = "y" Then
            Dim ExcelTest As Object
            ' ExcelTest is used only as a presence check. The saved workbook is reopened in the
            ' existing xlApp instance, which is then made visible.
            ExcelTest = CreateObject("Excel.Application")
            If ExcelTest Is Nothing Then
                MsgBox("It appears that Excel is not installed on this machine. This operation requires MS Excel to be installed on this machine.", MsgBoxStyle.Critical)
            Else
                xlApp.Workbooks.Open(sFilePath)
                xlApp.Visible = True
            End If
        End If
        MsgBox("Data has been exported to an Excel File Succesfully in '" & sFilePath & "'", MsgBoxStyle.Information)
        ' Ends every process named EXCEL. That includes the instance started here, the one just
        ' made visible for viewing, and any other Excel window open on the machine.
        Dim processes() As Process
        processes = Process.GetProcessesByName("EXCEL")
        For Each proc As Process In processes
            proc.Kill()
        Next

    End Sub

    ''' <summary>
    ''' Inserts one SOMPFLM230 row per parsed remark line and then reloads the remark grid. The date
    ''' is fixed before the loop, so every line of one remark shares one REPDATE.
    ''' </summary>
    Sub WriteNewRemarks()

        ' The date is taken once before the loop, so all lines of one remark share one REPDATE.
        CurDbDate1 = CurDbDate
        ' Sequence numbers continue from LastRmkNbr, with one added per line.
        NextRmkSeq = LastRmkNbr
        OrderNmbr = Nothing
        NewRmkType = AddRemarks.RemarksType
        ' The loop runs from 0 to RmkLineCnt inclusive and reads NotesArray backwards. With
        ' RmkLineCnt = 2, RevCnt is 2, 1, 0, so NotesArray(2) gets LastRmkNbr+1 and NotesArray(0)
        ' gets LastRmkNbr+3.
        For RmkLine = 0 To ParseNotes.RmkLineCnt
            RevCnt = ParseNotes.RmkLineCnt - RmkLine
            NewAddRmks = ParseNotes.NotesArray(RevCnt)
            NextRmkSeq = NextRmkSeq + 1
            ' Single quotes in text values are doubled for SQL literals, and OrderNmbr, which is
            ' Nothing here, concatenates as an empty string. ACCTSTAT is always 'AA'.
            QryStr = "INSERT into SOMPFLM230" & _
                "(ACCTNMBR, REPRMKS, ORDRNMBR, REPDATE, ACCTSTAT, SEQNMBR,RMKSTYPE, USERID)" & "Values('" & _
                Replace(RmkAcctNbr, "'", "''") & "', '" & Replace(NewAddRmks, "'", "''") & "', '" & Replace(OrderNmbr, "'", "''") & "', '" & CurDbDate1 & "', 'AA', '" & _
                NextRmkSeq & "', '" & Replace(NewRmkType, "'", "''") & "', '" & Replace(Signon.AS400UsrId, "'", "''") & "')"
            WriteRecord.WriteRec(QryStr)
        Next

        ' Clears the grid that matches AcctType so LoadRmksDGV refills it with the new lines
        ' included. Any other AcctType clears neither grid, but the grid is still reloaded.
        If AcctType = "M" Then
            MRepRmkDGV.Rows.Clear()

        End If
        If AcctType = "B" Then
            BRmkDGV.Rows.Clear()

        End If
        LoadRmksDGV(RmkAcctNbr, AcctType)

    End Sub

    ''' <summary>
    ''' Each of the five M-panel buttons shows its own panel and hides the other four, so one panel
    ''' of this group is visible at a time. A new panel in this group needs a line in every handler.
    ''' </summary>
    Private Sub MUsecsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MUsecsBtn.Click
        MUsecPnl.Visible = True
        MBillPayPnl.Visible = False
        MCurChgsPnl.Visible = False
        MHoldRelPnl.Visible = False
        MDraftPnl.Visible = False
    End Sub

    Private Sub HistPartPayBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistPartPayBtn.Click
        MUsecPnl.Visible = False
        MBillPayPnl.Visible = True
        MCurChgsPnl.Visible = False
        MHoldRelPnl.Visible = False
        MDraftPnl.Visible = False
    End Sub

    Private Sub CurChrgsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurChrgsBtn.Click
        MUsecPnl.Visible = False
        MBillPayPnl.Visible = False
        MCurChgsPnl.Visible = True
        MHoldRelPnl.Visible = False
        MDraftPnl.Visible = False

    End Sub
    Private Sub HoldRelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoldRelBtn.Click
        MUsecPnl.Visible = False
        MBillPayPnl.Visible = False
        MCurChgsPnl.Visible = False
        MHoldRelPnl.Visible = True
        MDraftPnl.Visible = False
    End Sub
    Private Sub DraftsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DraftsBtn.Click
        MUsecPnl.Visible = False
        MBillPayPnl.Visible = False
        MCurChgsPnl.Visible = False
        MHoldRelPnl.Visible = False
        MDraftPnl.Visible = True
    End Sub
    ''' <summary>
    ''' The Dir, Emp, Loc, EBPP and bill-remarks panels form a second group that works the same way.
    ''' </summary>
    Private Sub DirBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirBtn.Click
        DirPanel.Visible = True
        EmpPanel.Visible = False
        LocPanel.Visible = False
        BRmkPnl.Visible = False
        EBPPPanel.Visible = False
    End Sub
    Private Sub EmpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmpBtn.Click
        DirPanel.Visible = False
        EmpPanel.Visible = True
        LocPanel.Visible = False
        BRmkPnl.Visible = False
        EBPPPanel.Visible = False
    End Sub
    Private Sub LocBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocBtn.Click
        DirPanel.Visible = False
        EmpPanel.Visible = False
        LocPanel.Visible = True
        BRmkPnl.Visible = False
        EBPPPanel.Visible = False
    End Sub
    ''' <summary>
    ''' Switches between master and bill remarks. BRmkPnl is also hidden by the buttons of the Dir
    ''' group.
    ''' </summary>
    Private Sub MRmksBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MRmksBtn.Click
        MRmkPnl.Visible = True
        BRmkPnl.Visible = False
    End Sub

    Private Sub BRmksBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BRmksBtn.Click
        MRmkPnl.Visible = False
        BRmkPnl.Visible = True
    End Sub
    Private Sub RmksBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DirPanel.Visible = False
        EmpPanel.Visible = False
        LocPanel.Visible = False
        BRmkPnl.Visible = True
        EBPPPanel.Visible = False
    End Sub

    Private Sub EBPPValBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EBPPValBtn.Click
        DirPanel.Visible = False
        EmpPanel.Visible = False
        LocPanel.Visible = False
        BRmkPnl.Visible = False
        EBPPPanel.Visible = True
    End Sub
    Private Sub OCCHistBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OCCHistBtn.Click
        OCCHistPnl.Visible = True
        OCCDescPnl.Visible = False
    End Sub

    ''' <summary>
    ''' Descriptions are loaded on every click, before the panel is shown.
    ''' </summary>
    Private Sub OCCDescBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OCCDescBtn.Click
        LoadOCCDesc()
        OCCHistPnl.Visible = False
        OCCDescPnl.Visible = True
    End Sub
    ''' <summary>
    ''' Unlike the Return key path, this does not set up the progress bar range before searching.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ClearAllDGV()
        GetSearchVar()
    End Sub
    ''' <summary>
    ''' Return in any of the three search boxes or on Button1 starts a search. The bar is set to 0
    ''' to 200 with step 1 and advanced once by PB1Plus before the grids are cleared.
    ''' </summary>
    Private Sub Button1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TelNbr.KeyDown, CustName.KeyDown, Button1.KeyDown, AcctNmbr.KeyDown
        If e.KeyCode = Keys.Return Then
            TempCounter = 200
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = TempCounter
            ProgressBar1.Step = 1
            PB1Step = 0
            ProgressBar1.Value = 0
            ProgressBar1.Value = PB1Step
            PB1Plus()
            ClearAllDGV()
            GetSearchVar()
        End If
    End Sub

    ''' <summary>
    ''' ProgressBarOn followed by DoEvents lets the bar paint before the long account load starts.
    ''' </summary>
    Private Sub CustlookupDGV_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustlookupDGV.CellDoubleClick
        ProgressBarOn()
        System.Windows.Forms.Application.DoEvents()
        Dim MasterAcctlkUpRow = CustlookupDGV.CurrentRow.Index
        ' Column index 3 of the chosen lookup row holds the master account number, which is passed
        ' on in Var1.
        Var1 = CustlookupDGV.Item(3, MasterAcctlkUpRow).Value
        GetMasterAcct()
        AcctNmbr.Text = Var1
        AcctType = "M"
        TelNbrRevLookup(Var1, AcctType)
        ' When the reverse lookup leaves no area code, "000" and "0000000" are used so FmtTelNbr
        ' still gets values.
        If TelNbrNPA = Nothing Then
            TelNbrNPA = "000"
            TelNbrNXX = "0000000"
        End If
        FmtTelNbr(TelNbrNPA, TelNbrNXX)
        LoadAcctData()
        ' Swaps the lookup grid for the services grid once an account is loaded.
        CustServDGV.Visible = True
        CustlookupDGV.Visible = False
        GroupBox2.Text = "Current Services"

    End Sub
    ''' <summary>
    ''' Each search-box focus handler clears the screen when StartIndc is 0, sets exactly one search
    ''' flag and highlights its own box.
    ''' </summary>
    Private Sub TelNbr_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TelNbr.Enter
        If StartIndc = 0 Then
            ClearAllData()
        End If
        SearchByTel = True
        SearchByAcct = False
        SearchByName = False
        TelNbr.BackColor = Color.LightSkyBlue
        AcctNmbr.BackColor = Color.WhiteSmoke
        CustName.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub AcctNmbr_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctNmbr.Enter
        If StartIndc = 0 Then
            ClearAllData()
        End If
        SearchByTel = False
        SearchByAcct = True
        SearchByName = False
        ' Empties the account box, then queues a backspace keystroke to the focused control.
        AcctNmbr.Clear()
        SendKeys.Send("{BS}")
        TelNbr.BackColor = Color.WhiteSmoke
        AcctNmbr.BackColor = Color.LightSkyBlue
        CustName.BackColor = Color.WhiteSmoke
    End Sub
    ''' <summary>
    ''' Repeats the Enter logic, so clicking an already focused account box still resets it.
    ''' </summary>
    Private Sub AcctNmbr_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AcctNmbr.MouseClick
        If StartIndc = 0 Then
            ClearAllData()
        End If
        SearchByTel = False
        SearchByAcct = True
        SearchByName = False
        AcctNmbr.Clear()
        SendKeys.Send("{BS}")
        TelNbr.BackColor = Color.WhiteSmoke
        AcctNmbr.BackColor = Color.LightSkyBlue
        CustName.BackColor = Color.WhiteSmoke
    End Sub
    Private Sub CustName_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustName.Enter
        If StartIndc = 0 Then
            ClearAllData()
        End If
        SearchByTel = False
        SearchByAcct = False
        SearchByName = True
        TelNbr.BackColor = Color.WhiteSmoke
        AcctNmbr.BackColor = Color.WhiteSmoke
        CustName.BackColor = Color.LightSkyBlue

    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        AboutCAM.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()

    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        UpdateController1.UpdateInteractive()

    End Sub

    ''' <summary>
    ''' XMLFunc is set before the dialog opens to give UserPrefs its mode. After an update, company
    ''' parameters are reloaded so the changes take effect at once.
    ''' </summary>
    Private Sub ChangeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeToolStripMenuItem.Click
        XMLFunc = "U"
        UserPrefs.ShowDialog()
        LoadCompanyParms()
    End Sub

    Private Sub ViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewToolStripMenuItem.Click
        ' View mode changes nothing, so no reload follows.
        XMLFunc = "V"
        UserPrefs.ShowDialog()

    End Sub


End Class
