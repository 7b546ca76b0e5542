' Handles form startup and customer searches. Load sets the date fields and work arrays, and reads
' company parameters from an XML file, opening the preferences dialog first when that file is
' absent. It then toggles the saved auto-update flag and shows the sign-on dialog again and again
' until it is either passed or cancelled. GetSearchVar sends telephone, account-number and name
' searches to their ODBC lookups. Those routines pass results through shared form fields such as
' Var1, TelNbrNPA, TelNbrNXX and Tparm1 rather than return values, so the order of calls matters.
' Telephone and account searches end in LoadAcctData, which runs a fixed series of loaders and
' steps the progress bar between them.
Imports System.Xml
Imports System.Data.Odbc
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order matters here: dates are set first, then the parameters that the labels and Signon
    ''' read, and sign-on finishes before the search grids are reset and the form is shown.
    ''' </summary>
    Public Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' VB upper bounds are inclusive, so AcctArray gets 1000 by 6 slots and TaxArray 21 by 4.
        ReDim AcctArray(999, 5)
        ReDim TaxArray(20, 3)
        'Set Current Date
        Dim [cdate] As DateTime = DateTime.Now
        CurDate = [cdate].ToShortDateString
        CurDbDate = 0
        ' CurDbDate is zeroed and then passed with CurDate to CnvtDate; OCCPendDate copies
        ' whatever CurDbDate holds afterwards.
        ConvertDateTime.CnvtDate(CurDate, CurDbDate)
        OCCPendDate = CurDbDate
        TodaysDate.Text = CurDate
        ' FmtDate1 works ByRef, so a YYYYMMDD value in OCCPendDate becomes YYYY/MM/DD in place;
        ' "0" or Nothing is left as it is.
        FmtDate1(OCCPendDate)
        ' AS400Name and AS400Lib are filled only by this call, so it must come before the labels
        ' and Signon use them.
        CheckForPrefs()
        AS400NameLbl.Text = AS400Name
        AS400LibLbl.Text = AS400Lib
        ' Starting with "Y", the flag is saved as "U" while the update check runs, and the block
        ' below then saves it back as "Y". Starting with "U", it is saved as "Y" and no check runs
        ' on this start, and the menu item's check state is not changed.
        If AutoUpdateChk = "U" Then
            AutoUpdateChk = "Y"
            SaveChkState()
        ElseIf AutoUpdateChk = "Y" Then
            AutoUpdateChk = "U"
            SaveChkState()
            ChkForUpdates()
            AutomaticUpdatesFromCTAServerToolStripMenuItem.CheckState = CheckState.Checked
        Else : AutomaticUpdatesFromCTAServerToolStripMenuItem.CheckState = CheckState.Unchecked
        End If
        ' Only the "Y" branch above leaves the flag at "U" here, so this restores "Y". For the
        ' other branches it does nothing.
        If AutoUpdateChk = "U" Then
            AutoUpdateChk = "Y"
            SaveChkState()
        End If

        'Set up for tooltips
        Dim t As New ToolTip()
        t.Active = True
        ' Signon is given the server and library before the dialog opens, and GetUserID also
        ' refreshes its labels on every pass.
        Signon.AS400 = AS400Name
        Signon.Libl = AS400Lib
        SignonScreen()
        ' A badpass of 2 means sign-on was abandoned and SignonScreen has already called Me.Close,
        ' so the rest of the setup is skipped.
        If Signon.badpass = 2 Then Exit Sub
        CustServDGV.Visible = False
        CustlookupDGV.Visible = False
        ClearAllData()
        StartIndc = 1
        ' The file name is relative, so it resolves against the current working directory;
        ' Image.FromFile throws if the file is not there.
        Me.BackgroundImage = System.Drawing.Image.FromFile("BRANELOR-Main.jpg")
        Me.Show()
    End Sub
    Public Sub ChkForUpdates()
        UpdateController1.UpdateInteractive()
    End Sub
    ''' <summary>
    ''' LoadCompanyParms loads the file unconditionally, so the preferences dialog must leave
    ''' Company-Parms.xml in place, or XmlDocument.Load throws.
    ''' </summary>
    Public Sub CheckForPrefs()
        Dim XMLFileName As String
        XMLFileName = "Company-Parms.xml"
        If Not IO.File.Exists(XMLFileName) Then
            InitParms()
        End If
        LoadCompanyParms()
    End Sub
    Public Sub InitParms()
        ' XMLFunc is a shared field set before the modal dialog opens, so "I" is the mode
        ' UserPrefs sees while it is shown.
        XMLFunc = "I"
        UserPrefs.ShowDialog()
    End Sub
    ''' <summary>
    ''' Values are taken by child position under the first CAM element, not by element name.
    ''' Children 0 to 19 map in fixed order, so adding, removing or reordering elements shifts every
    ''' later value or throws. When /Defaults/CAM is absent, nothing is assigned and the fields keep
    ''' their earlier values.
    ''' </summary>
    Public Sub LoadCompanyParms()
        'Read XML for Search Parms
        Dim Xmldoc As XmlDocument = New XmlDocument()
        Xmldoc.Load("Company-Parms.xml")
        Dim Institution As XmlNode = Xmldoc.SelectSingleNode("/Defaults/CAM")
        If Not Institution Is Nothing Then
            Dim DefaultsList As XmlNodeList = Xmldoc.GetElementsByTagName("CAM")
            AS400Name = DefaultsList(0).ChildNodes.Item(0).InnerText.Trim()
            AS400IP = DefaultsList(0).ChildNodes.Item(1).InnerText.Trim()
            AS400Lib = DefaultsList(0).ChildNodes.Item(2).InnerText.Trim()
            CompName = DefaultsList(0).ChildNodes.Item(3).InnerText.Trim()
            CompTelEntry = DefaultsList(0).ChildNodes.Item(4).InnerText.Trim()
            CompEmailEntry = DefaultsList(0).ChildNodes.Item(5).InnerText.Trim()
            SmtpAuthIndc = DefaultsList(0).ChildNodes.Item(6).InnerText.Trim()
            SmtpMailSrv = DefaultsList(0).ChildNodes.Item(7).InnerText.Trim()
            XMLUserIdEMail = DefaultsList(0).ChildNodes.Item(8).InnerText.Trim()
            ' The stored email password is passed through UserPrefs.UnprotectPasswd before it is
            ' kept.
            XMLPasswdEmail = UserPrefs.UnprotectPasswd(DefaultsList(0).ChildNodes.Item(9).InnerText.Trim())
            AutoUpdateChk = DefaultsList(0).ChildNodes.Item(10).InnerText.Trim()
            Future1 = DefaultsList(0).ChildNodes.Item(11).InnerText.Trim()
            Future2 = DefaultsList(0).ChildNodes.Item(12).InnerText.Trim()
            Future3 = DefaultsList(0).ChildNodes.Item(13).InnerText.Trim()
            Future4 = DefaultsList(0).ChildNodes.Item(14).InnerText.Trim()
            Future5 = DefaultsList(0).ChildNodes.Item(15).InnerText.Trim()
            Future6 = DefaultsList(0).ChildNodes.Item(16).InnerText.Trim()
            Future7 = DefaultsList(0).ChildNodes.Item(17).InnerText.Trim()
            Future8 = DefaultsList(0).ChildNodes.Item(18).InnerText.Trim()
            Future9 = DefaultsList(0).ChildNodes.Item(19).InnerText.Trim()
        End If
    End Sub
    Public Sub SignonScreen()
        ' Setting badpass to 1 starts the loop in GetUserID; any other value the dialog leaves
        ' ends it.
        Signon.badpass = 1
        GetUserID()
        If Signon.badpass = 2 Then
            Me.Close()
        End If
    End Sub
    Public Sub GetUserID()
        ' Each pass refreshes the dialog's labels before showing it again; Signon is disposed only
        ' once badpass stops being 1.
        While Signon.badpass = 1
            Signon.AS400NameLbl.Text = AS400Name
            Signon.AS400LibLbl.Text = AS400Lib
            Signon.TodaysDate.Text = CurDate
            Signon.ShowDialog()
        End While
        Signon.Dispose()
    End Sub
    ''' <summary>
    ''' Single quotes in the parts are doubled before they are concatenated into the SQL. ReadRec is
    ''' expected to put the ACCOUNT_NUMBER of a match into Var1, and when there is no row Var1 stays
    ''' Nothing, which is also the caller's signal.
    ''' </summary>
    Public Sub TelNbrLookup()
        '.................................................................
        QryStr = "Select * from SOMPFL0810 " & _
        "where NPA = '" & TelNbrNPA.Replace("'", "''") & "' AND  TELNO = '" & TelNbrNXX.Replace("'", "''") & "'"
        Parm1 = "ACCOUNT_NUMBER"
        Var1 = Nothing
        ReadDbRecord.ReadRec(QryStr, Var1, Parm1)
        If Var1 = Nothing Then
            Dim Temp As String
            ' TelNbrNXX is 7 characters here because GetSearchVar takes it from a 10-character
            ' entry, so both substrings are in range.
            Temp = "The Telephone Number you entered : " & TelNbrNPA & "-" & TelNbrNXX.Substring(0, 3) & "-" & TelNbrNXX.Substring(3, 4) & " was not found." & vbCrLf & "Please check the number and try again."
            MsgBox(Temp)
            Exit Sub
        End If
        MstrIndc = 0
        ' GetMasterAcct always sets MstrIndc to 1, so this loop runs exactly once.
        While MstrIndc = 0
            PB1Plus()
            GetMasterAcct()
        End While
        ' GetMasterAcct may have replaced Var1 with the ACCOUNT_NUMBER of the SOMLFLM021 row whose
        ' BLONNMBR matched, so the box shows the resolved number.
        AcctNmbr.Text = Var1
        '.................................................................
    End Sub
    Public Sub TelNbrRevLookup(ByRef Var1, ByVal AcctType)
        '.................................................................
        'this sub routine is also used in modTransfer. If changes 
        'are required, it is importane to consider modTransfer and
        'make changes there also.  Especailly important to NOTE
        'is any hardcoded statuses (such as 'A' below.) and
        'any BadNbr assignments.
        Var4 = "A"
        ' Clearing TelNbrNPA lets callers detect "no active number found"; GetSearchVar tests it
        ' right after the call.
        TelNbrNPA = Nothing
        BadNbrSw.Visible = False
        BadNbrSw1.Visible = False
        QryStr = "Select * from SOMPFL0810 " & _
        "where ACCTNMBR = ?" & _
        "  AND PSTATUS = " & "'" & Var4 & "'"
        Dim odbcConnection As OdbcConnection
        Dim OdbcCmd As OdbcCommand
        Dim odbcReader As OdbcDataReader
        odbcConnection = ConnToDB.GetDbConnection()
        OdbcCmd = New OdbcCommand(QryStr, odbcConnection)
        ' If(Var1, "") binds an empty string when Var1 is Nothing, so the parameter never carries
        ' a null.
        OdbcCmd.Parameters.Add(New OdbcParameter("ACCTNMBR", If(Var1, "")))
        odbcReader = OdbcCmd.ExecuteReader()
        If odbcReader.Read() Then
            ' Only the first matching row with status A is used. Exit While ends the loop once the
            ' number is shown. With no row, TelNbrNPA stays Nothing.
            While Var1 = odbcReader("ACCOUNT_NUMBER")
                If odbcReader("PSTATUS") = "A" Then
                    TelNbrNPA = odbcReader("NPA")
                    TelNbrNXX = odbcReader("TELNO")
                    ' The following code is to allow for partial TelePhone Numbers
                    ' which should not be called but maintained
                    '_________________
                    If TelNbrNXX.Length <> 7 Then
                        If AcctType = "M" Then
                            BadNbrSw.Visible = True
                        Else : BadNbrSw1.Visible = True
                        End If
                        Tparm1 = TelNbrNXX.Length
                        Tparm2 = 7 - Tparm1
                        TelNbrNXX = TelNbrNXX.Substring(0, Tparm1)
                        For XX As Double = 1 To Tparm2 Step 1
                            TelNbrNXX = TelNbrNXX & "?"
                        Next
                    End If
                    ' FmtTelNbr only reads its ByRef arguments and writes the "(NPA)-NNN-NNNN"
                    ' form into the shared TelNbrRef.
                    FmtTelNbr(TelNbrNPA, TelNbrNXX)
                    ' AcctType "M" sends the number to DirListNbr and BadNbrSw; any other type
                    ' uses BTelNbr and BadNbrSw1.
                    If AcctType = "M" Then
                        DirListNbr.Text = TelNbrNXX.Substring(0, 3) & "-" & TelNbrNXX.Substring(3, 4)
                    Else : BTelNbr.Text = TelNbrNXX.Substring(0, 3) & "-" & TelNbrNXX.Substring(3, 4)
                    End If
                    Exit While
                Else
                    odbcReader.Read()
                End If
            End While
        End If
        PB1Plus()
        odbcConnection.Close()
    End Sub
    Public Sub AcctNmbrLookup()
        '.........................................................
        MstrIndc = 0
        While MstrIndc = 0
            PB1Plus()
            GetMasterAcct()
        End While
        '.........................................................
    End Sub
    Public Sub CustNameLookup()
        '...................................................................
        'This logic also requires a special AS400 sequencial file to be 
        'built by using the same logic as the customer master file load
        'but selecting only the Account Number where the Name = ' '.  It
        'should be sequenced but by the Account Number.

        '..................................
        Var4 = "A"
        ' Var5 is the prefix as typed, with trailing spaces removed.
        Var5 = CustName.Text.TrimEnd
        If Var5 = "" Then
            MsgBox("Customer Name entered is not valid. Please re-enter the name")
            Exit Sub
        End If
        ' Only the first letter is upper-cased.
        Var5 = Var5.Substring(0, 1).ToUpper & Var5.Substring(1, Var5.Length - 1)
        ' Var6 is the upper bound of the range query, so "Smith" searches DIRCNAME from "Smith" to
        ' "Smithz".
        Var6 = Var5 & "z"
        Var7 = Nothing  'indicator if there is a blank name
        Tparm1 = 0
        QryStr = "Select DIRCNAME, ACCOUNT_NUMBER, DIRCSTNO, DIRCSTNM from SOMLFLNAMA" & _
        " where (DIRCNAME >= ? AND DIRCNAME <=  ? ) ORDER BY DIRCNAME"
        '...........
        QryStr1 = "Select * from SOMLFLM021" & _
        " where BLONNMBR = ?"
        '...........
        QryStr2 = "Select NPA, TELNO from SOMPFL0810 " & _
        "where ACCTNMBR = ?  AND PSTATUS = '" & Var4 & "'"
        '.............
        Dim odbcConnection As OdbcConnection
        Dim OdbcCmd As OdbcCommand
        Dim OdbcCmd1 As OdbcCommand
        Dim OdbcCmd2 As OdbcCommand
        Dim odbcReader As OdbcDataReader
        Dim odbcReader1 As OdbcDataReader
        Dim odbcReader2 As OdbcDataReader
        odbcConnection = ConnToDB.GetDbConnection()
        OdbcCmd = New OdbcCommand(QryStr, odbcConnection)
        ' Parameters bind by position to the two "?" markers, low bound first.
        OdbcCmd.Parameters.Add(New OdbcParameter("DIRCNAME1", Var5))
        OdbcCmd.Parameters.Add(New OdbcParameter("DIRCNAME2", Var6))
        OdbcCmd1 = New OdbcCommand(QryStr1, odbcConnection)
        OdbcCmd2 = New OdbcCommand(QryStr2, odbcConnection)
        odbcReader = OdbcCmd.ExecuteReader()
        While odbcReader.Read()
            ' Tparm1 becomes 1 on any row read, so the "No Matches Found" row at the end is
            ' skipped.
            Tparm1 = 1
            Var6 = odbcReader("DIRCNAME")
            Var8 = odbcReader("ACCOUNT_NUMBER")
            ' StartsWith compares case-sensitively and again limits the range results to names
            ' that really begin with the entered prefix.
            If Var6.StartsWith(Var5) Then
                ' The child commands are reused on every row, so their parameters are added here
                ' and cleared below, which keeps exactly one parameter per run.
                OdbcCmd1.Parameters.Add(New OdbcParameter("ACCOUNT_NUMBER", Var8))
                odbcReader1 = OdbcCmd1.ExecuteReader(CommandBehavior.SingleRow)
                ' Var7 becomes a blank when SOMLFLM021 has a row for this account, and the padded
                ' "Y" flag when it has none.
                If odbcReader1.Read Then
                    Var7 = " "
                    PB1Plus()
                Else : Var7 = "      Y      "
                End If
                OdbcCmd2.Parameters.Add(New OdbcParameter("ACCTNMBR", Var8))
                odbcReader2 = OdbcCmd2.ExecuteReader
                If odbcReader2.Read Then
                    ' An NPA of three spaces means there is no usable number, so the phone column
                    ' is filled with blanks instead.
                    If odbcReader2("NPA") = "   " Then
                        Var12 = "            "
                    Else
                        TelNbrNPA = odbcReader2("NPA").ToString
                        TelNbrNXX = odbcReader2("TELNO").ToString
                        If TelNbrNXX.Length <> 7 Then
                            Tparm1 = TelNbrNXX.Length
                            Tparm2 = 7 - Tparm1
                            TelNbrNXX = TelNbrNXX.Substring(0, Tparm1)
                            For XX As Double = 1 To Tparm2 Step 1
                                TelNbrNXX = TelNbrNXX & "?"
                            Next
                        End If
                        Var12 = TelNbrNPA & "-" & TelNbrNXX.Substring(0, 3) & "-" & TelNbrNXX.Substring(3, 4)
                    End If
                End If
                ' The grid's columns take name, street number, street name, account, master flag
                ' and phone, in that order.
                CustlookupDGV.Rows.Add(New Object() {odbcReader("DIRCNAME"), odbcReader("DIRCSTNO"), odbcReader("DIRCSTNM"), odbcReader("ACCOUNT_NUMBER"), Var7, Var12})
                Var7 = Nothing
                ' Var7 and Var12 are reset so the next row does not inherit this row's flag or
                ' phone when its lookups return nothing.
                Var12 = "            "
                OdbcCmd1.Parameters.Clear()
                OdbcCmd2.Parameters.Clear()
                odbcReader1.Close()
                odbcReader2.Close()
            End If
        End While
        If Tparm1 = 0 Then
            CustlookupDGV.Rows.Add(New Object() {"No Matches Found ......", " ", " ", " "})
        End If
        Tparm1 = 0
        PB1Plus()
        odbcConnection.Close()
    End Sub

    Public Sub GetMasterAcct()
        '......................................................
        'This sub routine also used in modTransfer.
        '......................................................
        QryStr = "Select * from SOMLFLM021" & _
        " where BLONNMBR = ?"
        Dim odbcConnection As OdbcConnection
        Dim OdbcCmd As OdbcCommand
        Dim odbcReader As OdbcDataReader
        odbcConnection = ConnToDB.GetDbConnection()
        OdbcCmd = New OdbcCommand(QryStr, odbcConnection)
        ' Var1 is both input and output: a matching BLONNMBR row replaces it with that row's
        ' ACCOUNT_NUMBER, and with no row it keeps its value. SingleRow means at most one row is
        ' read.
        OdbcCmd.Parameters.Add(New OdbcParameter("BLONNMBR", Var1))
        odbcReader = OdbcCmd.ExecuteReader(CommandBehavior.SingleRow)
        While odbcReader.Read()
            Var1 = odbcReader("ACCOUNT_NUMBER")
            PB1Plus()
        End While
        ' It is set to 1 whether or not a row was found, which ends the callers' While loops.
        MstrIndc = 1
        odbcConnection.Close()
    End Sub

    Public Sub FmtDate(ByRef DateRef)
        '===============================================================
        'Routine expects YYYYMMDD => rearranges and adds slashes...
        '===============================================================
        If DateRef = "0" Then
            Exit Sub
        End If
        ' This needs at least 8 characters, and YYYYMMDD becomes MM/DD/YYYY; "0" is returned
        ' unchanged.
        DateRef = DateRef.Substring(4, 2) & "/" & DateRef.Substring(6, 2) & "/" & DateRef.Substring(0, 4)
    End Sub
    '=====================
    Public Sub FmtDate1(ByRef DateRef)
        '===============================================================
        'Routine expects YYYYMMDD => adds slashes...
        '===============================================================
        If DateRef = "0" Or DateRef = Nothing Then
            Exit Sub
        End If
        ' The order is kept, so YYYYMMDD becomes YYYY/MM/DD.
        DateRef = DateRef.Substring(0, 4) & "/" & DateRef.Substring(4, 2) & "/" & DateRef.Substring(6, 2)
    End Sub
    '=============
    Public Sub FmtDate2(ByRef DateRef)
        '===============================================================
        'Routine expects YYYY-MM-DD => rearranges and adds slashes...
        '===============================================================
        DateRef = DateRef.Substring(5, 5) & "/" & DateRef.Substring(0, 4)
    End Sub
    Public Sub FmtTelNbr(ByRef TelNbrNPA, ByRef TelNbrNXX)
        '===============================================================
        'Routine expects NPA (separate-previously stored of length 3 and
        'NXX Nbr of length 7 => rearranges and adds slashes...
        '===============================================================
        TelNbrRef = "(" & TelNbrNPA & ")" & "-" & TelNbrNXX.Substring(0, 3) & "-" & TelNbrNXX.Substring(3, 4)
    End Sub
    '=====================
    Public Sub GetSearchVar()
        '===============================================================
        'This routine handles AccountNumber Lookups, Telephone Number
        'Lookups and Customer Name Lookups.  The Static Indicators are
        'initially set in the decision/select parts of those events.
        'This routine also clears the Initial (First Cycle Indicator)
        'so that on the 2nd cycle and on all other cycles, all of the 
        'text boxes must be checked and the associated Class Module(s)
        'and associated routine(s) do not need to check for 2nd and so
        'on cycles.
        '===============================================================
        'Start progress bar with Loading Data message
        ProgressBarOn()
        ' DoEvents lets the progress bar and its message paint before the blocking database calls
        ' start.
        Application.DoEvents()

        StartIndc = 0
        ' The search flags are tested in a fixed order: telephone, then account, then name. Only
        ' the first flag that is set is acted on.
        If SearchByTel = True Then
            CustServDGV.Visible = True
            CustlookupDGV.Visible = False
            GroupBox2.Text = "Current Services"
            ' A 10-character entry splits into a 3-character NPA and a 7-character number; for
            ' example, "5551234567" gives NPA "555" and shows "123-4567".
            If TelNbr.Text.Length = 10 Then
                TelNbrNPA = TelNbr.Text.Substring(0, 3)
                TelNbrNXX = TelNbr.Text.Substring(3, 7)
                FmtTelNbr(TelNbrNPA, TelNbrNXX)
                DirListNbr.Text = TelNbrNXX.Substring(0, 3) & "-" & TelNbrNXX.Substring(3, 4)
                TelNbrLookup()
                ' TelNbrLookup has already shown the not-found message, so this path only clears
                ' the form and stops the bar.
                If Var1 = Nothing Then
                    ClearAllData()
                    ProgressBarOff()
                    Exit Sub
                Else
                    PB1Plus()
                    LoadAcctData()
                End If
            Else
                MsgBox("Telephone Number entered is not valid. Please re-enter the number")
                ProgressBarOff()
                Exit Sub
            End If
        ElseIf SearchByAcct = True Then
            CustServDGV.Visible = True
            CustlookupDGV.Visible = False
            GroupBox2.Text = "Current Services"
            Var1 = AcctNmbr.Text.TrimEnd
            ' The account number must be exactly 8 characters after trailing spaces are trimmed;
            ' SendKeys sends a backspace to whichever control has focus.
            If Var1.Length <> 8 Then
                MsgBox("Incorrect Account Number Entered. Account number must be 8 digits. Please Re-Enter the Account Number")
                System.Windows.Forms.SendKeys.Send("{BS}")
                ProgressBarOff()
                Exit Sub
            End If
            AcctNmbrLookup()
            ' AcctNmbrLookup may have replaced Var1 with the master account, so the box is
            ' refreshed to show it.
            AcctNmbr.Text = Var1
            PB1Plus()
            AcctType = "M"
            TelNbrRevLookup(Var1, AcctType)
            ' With no active number on file, zero placeholders keep the substring formatting valid
            ' and show "000-0000".
            If TelNbrNPA = Nothing Then  'Set if no Master Account (SetBadNbr)
                TelNbrNPA = "000"
                TelNbrNXX = "0000000"
            End If
            FmtTelNbr(TelNbrNPA, TelNbrNXX)
            DirListNbr.Text = TelNbrNXX.Substring(0, 3) & "-" & TelNbrNXX.Substring(3, 4)
            LoadAcctData()
        ElseIf SearchByName = True Then
            ' Name search fills the lookup grid instead of loading an account, so it stops the bar
            ' here; LoadAcctData is never reached on this path.
            CustlookupDGV.Rows.Clear()
            CustServDGV.Visible = False
            CustlookupDGV.Visible = True
            GroupBox2.Text = "Customer Name Selection"
            PB1Plus()
            CustNameLookup()
            ProgressBarOff()
            Exit Sub
        Else
            If CustStNm.Text.Length > 2 Then
            End If
        End If
    End Sub
    Public Sub PB1Plus()
        ProgressBar1.PerformStep()
        ' The wrap to 0 happens only when Value lands exactly on 200 after a step.
        If ProgressBar1.Value = 200 Then
            PB1Step = 0
            ProgressBar1.Value = 0
        End If
    End Sub
    Public Sub LoadAcctData()
        AcctType = "M"
        PB1Plus()
        ' LoadCustMstr reports an unknown account by setting BadAcctIndc to 1, and it is reset
        ' here so the next search starts clean.
        LoadCustMstr(Var1, AcctType)
        If BadAcctIndc = 1 Then
            BadAcctIndc = 0
            Dim Temp As String
            Temp = "The Account number you entered : " & Var1 & " was not found. Please check the number and try again."
            MsgBox(Temp)
            AcctNmbr.Clear()
            AcctNmbr.Update()
            ' The account box is cleared and a backspace is sent to the focused control before the
            ' form data is reset.
            System.Windows.Forms.SendKeys.Send("{BS}")
            ClearAllData()
            ProgressBarOff()
            Exit Sub
        End If
        ' The remaining loaders run in this fixed order, with a progress step before each, and all
        ' of them work from the Var1 and AcctType set above.
        PB1Plus()
        LoadGenInfo()
        PB1Plus()
        LoadCreditClass()
        PB1Plus()
        LoadCurBill()
        PB1Plus()
        LoadTreatHist()
        PB1Plus()
        BillPayHist()
        PB1Plus()
        LoadOCCHist(Var1, AcctType)
        PB1Plus()
        LoadEmpData()
        PB1Plus()
        LoadCurServ()
        PB1Plus()
        LoadCurServ2()
        PB1Plus()
        GetServTypes()
        PB1Plus()
        LoadCurSvcDGV()
        PB1Plus()
        LoadRmksDGV(Var1, AcctType)
        PB1Plus()
        ' EBPP data is loaded only when EBPPInd is not 1.
        If EBPPInd <> 1 Then
            LoadEBPPData()
        End If
        PB1Plus()
        LoadUsecs(Var1, AcctType)
        ' The bar and its label are hidden directly here rather than through ProgressBarOff.
        TabControl1.SelectTab(Details)
        ProgressBar1.Visible = False
        DataLoadingLbl.Visible = False
    End Sub
End Class
