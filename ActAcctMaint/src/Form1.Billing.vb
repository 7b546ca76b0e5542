' Fills the account-maintenance form's billing, history and employment controls from ODBC queries,
' most of them keyed by the account number held in the shared field Var1. Each loader opens its
' own connection from ConnToDB.GetDbConnection, runs a parameterised query, copies columns into
' form controls or shared fields, then closes the connection. BillPayHist walks the account's
' bills and looks up each bill's cycle dates. Through LoadBillDateDGV it adds bill, cutoff and
' payment rows to PayHistDGV, and on the first bill it calls LoadPayAfterBillDate to add payments
' made after that bill's cutoff. Dates travel as yyyyMMdd strings and cash times as hhmm digit
' strings, which the helpers here reshape for display.
Imports System
Imports System.Data
Imports System.Data.Odbc
Imports System.Math
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Local Code Variables"


#End Region

#Region "Calculate The Tax For A given Tax District"

    ''' <summary>
    ''' Reads the rate row for the given district and walks the 20 rows of TaxArray: column 2
    ''' receives TAXRATE1 through TAXRATE20, and column 3 receives column 0 times rate/100, but only
    ''' where column 1 holds 1; otherwise it gets 0. Columns 0 and 1 must be filled before the call.
    ''' For example, a base of 50 at rate 6 gives 3.00. If no district row matches, TaxArray is left
    ''' unchanged.
    ''' </summary>
    Public Sub CalcTax(ByVal TaxDist)

        QryStr = "Select * from CBGPFM99 where LOCCODE = ?"
        Dim cmdQry1 As Odbc.OdbcCommand
        Dim cnSql1 As OdbcConnection = ConnToDB.GetDbConnection
        cmdQry1 = New Odbc.OdbcCommand(QryStr, cnSql1)
        cmdQry1.Parameters.Add(New OdbcParameter("LOCCODE", TaxDist))
        Dim dr As OdbcDataReader = cmdQry1.ExecuteReader()

        If dr.Read() Then
            For it = 1 To 20

                ' The loop counter is both the suffix of the column name and, minus one, the
                ' zero-based TaxArray row.
                Var4 = "TAXRATE" & it
                TaxArray(it - 1, 2) = dr.Item(Var4)

                If TaxArray(it - 1, 1) = 1 Then
                    TaxArray(it - 1, 3) = TaxArray(it - 1, 0) * (TaxArray(it - 1, 2) / 100)
                    ' FormatNumber returns text with two decimals, digit grouping and parentheses
                    ' for negatives, so 1234.5 is stored as "1,234.50" and -3 as "(3.00)".
                    TaxArray(it - 1, 3) = FormatNumber(TaxArray(it - 1, 3), 2, TriState.True, TriState.True, TriState.True)
                Else
                    TaxArray(it - 1, 3) = 0
                End If

            Next it
        End If


        cnSql1.Close()

    End Sub
#End Region

#Region "Subroutine for LoadCurBill"

    ''' <summary>
    ''' Reads the current-bill row for the account and shows each amount with "###,##0.00", setting
    ''' a neighbouring label to "cr" when the amount counts as a credit. It also leaves BalFor,
    ''' TotDue, PayToDate and CurDue in shared fields for use elsewhere on the form.
    ''' </summary>
    Public Sub LoadCurBill()

        QryStr = "Select * from CMRPFLM000 where ACCOUNT_NUMBER = ?"

        Dim cmdQry1 As Odbc.OdbcCommand
        Dim cnSql1 As OdbcConnection = ConnToDB.GetDbConnection
        cmdQry1 = New Odbc.OdbcCommand(QryStr, cnSql1)
        cmdQry1.Parameters.Add(New OdbcParameter("ACCOUNT_NUMBER", Var1))
        Dim dr As OdbcDataReader = cmdQry1.ExecuteReader(CommandBehavior.SingleRow)

        ' ********************************* LOAD ACCT DATA ****************************************
        If dr.Read() Then
            BillDate.Text = dr.Item("BILLDATE")
            FmtDate(BillDate.Text)

            csPrevBill = dr.Item("PREVSERV")
            PrevBill.Text = csPrevBill.ToString("###,##0.00")
            ' Previous bill, adjustments, balance forward and charges are flagged "cr" only when
            ' negative.
            If csPrevBill < 0 Then
                Label96.Text = "cr"
            Else
                Label96.Text = Nothing
            End If

            csPrevPaid = dr.Item("PREVPAID")
            Payments.Text = csPrevPaid.ToString("###,##0.00")
            ' Payment amounts are flagged "cr" whenever nonzero, whatever their sign, because a
            ' payment always reduces what is owed.
            If csPrevPaid <> 0 Then
                Label97.Text = "cr"
            Else
                Label97.Text = Nothing
            End If

            csadjustments = dr.Item("ADJUSTMT")
            Adjustments.Text = csadjustments.ToString("###,##0.00")
            If csadjustments < 0 Then
                Label98.Text = "cr"
            Else
                Label98.Text = Nothing
            End If

            BalFor = dr.Item("BALFORWD")
            csBalForward = dr.Item("BALFORWD")
            BalForward.Text = csBalForward.ToString("###,##0.00")
            If csBalForward < 0 Then
                Label99.Text = "cr"
            Else
                Label99.Text = Nothing
            End If

            csCurChrgs = dr.Item("TOTLSERV")
            TotDue = csCurChrgs
            CurCharges.Text = csCurChrgs.ToString("###,##0.00")
            If csCurChrgs < 0 Then
                Label100.Text = "cr"
            Else
                Label100.Text = Nothing
            End If

            ' Total due is read from the same TOTLSERV column as current charges, so both boxes
            ' always show the same figure.
            csTotDue = dr.Item("TOTLSERV")
            TotAmtDue.Text = csTotDue.ToString("###,##0.00")
            If csTotDue < 0 Then
                Label101.Text = "cr"
            Else
                Label101.Text = Nothing
            End If

            csPayments = dr.Item("PAYAMNT1")
            PayToDate = dr.Item("PAYAMNT1")
            PaidToDate.Text = csPayments.ToString("###,##0.00")
            If csPayments <> 0 Then
                Label102.Text = "cr"
            Else
                Label102.Text = Nothing
            End If

            DueDate.Text = dr.Item("LATEDATE")
            FmtDate(DueDate.Text)

            ' Current due is charges minus payments to date, e.g. 120.00 - 150.00 = -30.00, which
            ' displays as "-30.00" with the "cr" flag.
            CurDue = TotDue - PayToDate
            CurAmtDue.Text = CurDue.ToString("###,##0.00")
            If CurDue < 0 Then
                Label103.Text = "cr"
            Else
                Label103.Text = Nothing
            End If

            ' Net amount due copies the current amount's text, so it gets the same value and the
            ' same flag rule.
            NetAmtDue.Text = CurAmtDue.Text
            If CurDue < 0 Then
                Label104.Text = "cr"
            Else
                Label104.Text = Nothing
            End If

        End If
        cnSql1.Close()

    End Sub
#End Region

#Region "Subroutine For LoadTreatHist"


    ''' <summary>
    ''' Reads only the first row of the unfiltered header table and shows its two treatment headers,
    ''' the first one upper-cased.
    ''' </summary>
    Public Sub LoadTreatHist()

        QryStr = "Select * from SOMPFLTHDR"
        Dim cmdQry4 As OdbcCommand
        Dim cnSql4 As OdbcConnection = ConnToDB.GetDbConnection
        cmdQry4 = New OdbcCommand(QryStr, cnSql4)
        ' With SequentialAccess, each column can be read only once and only in increasing column
        ' order.
        Dim dr4 As OdbcDataReader = cmdQry4.ExecuteReader(CommandBehavior.SequentialAccess)

        If dr4.Read() Then
            Var5 = dr4.Item("TRTHDR1")
            TreatHdr1.Text = Var5.ToUpper
            TreatHdr2.Text = dr4.Item("TRTHDR2")
        End If

        cnSql4.Close()

    End Sub


#End Region

#Region "Subroutine for Bill/PayHistory"
    ''' <summary>
    ''' Rebuilds PayHistDGV for the account in Var1. For each bill row it fetches that bill's cycle
    ''' begin and cutoff dates, then adds a "Bill" row, a "CutOff" row and one row per payment dated
    ''' within the cycle. Finally it shades the bill rows and sorts the grid by date, newest first.
    ''' </summary>
    Public Sub BillPayHist()

        ' ********************************* LOAD PAYMENT/ADJUSTMENT HISTORY TO DGV ****************************************
        HistPayAmt = 0
        HistBilAmt = 0

        HistPayDate = Nothing
        HistCashTime = Nothing
        HistDircName = Nothing
        HistCheckNbr = Nothing
        HistCashRepi = Nothing
        HistCollType = Nothing
        HistPmtType = Nothing

        ' FirstPass makes LoadPayAfterBillDate run for the first bill row only.
        FirstPass = 0
        QryStr = "Select * from CMRLFLM052 WHERE ACCOUNT_NUMBER = ?"

        ' Get the Bill date

        QryStr1 = "Select CUTDATE, BEGCYCLE from CMRPFLM210 WHERE BILLDATE =?"

        ' Get Prev Payment histories to Bill Date
        QryStr2 = "Select * from CMRLFLHIST where ACCOUNT_NUMBER = ? AND (PAIDDATE <=? AND PAIDDATE >?) ORDER BY PAIDDATE DESC"

        Dim cmdQry1 As Odbc.OdbcCommand
        Dim cnSql1 As OdbcConnection = ConnToDB.GetDbConnection
        cmdQry1 = New Odbc.OdbcCommand(QryStr, cnSql1)

        Dim cmdQry2 As Odbc.OdbcCommand
        cmdQry2 = New Odbc.OdbcCommand(QryStr1, cnSql1)

        Dim cmdQry3 As Odbc.OdbcCommand
        cmdQry3 = New Odbc.OdbcCommand(QryStr2, cnSql1)


        ' Get Payment History records before the Bill Date
        cmdQry1.Parameters.Add(New OdbcParameter("ACCOUNT_NUMBER", Var1))
        Dim dr1 As OdbcDataReader = cmdQry1.ExecuteReader()

        While dr1.Read()
            BPHBillDate = dr1.Item("BILLDATE")
            BPHTotlServ = dr1.Item("TOTLSERV")
            PB1Plus()

            ' The BILLDATE parameter is added on every pass and cleared at the loop's end, so the
            ' command carries exactly one value per bill.
            cmdQry2.Parameters.Add(New OdbcParameter("BILLDATE", BPHBillDate))
            Dim dr2 As OdbcDataReader = cmdQry2.ExecuteReader()

            dr2.Read()
            ' CUTDATE closes the bill's cycle and BEGCYCLE opens it; together they bound the
            ' payment query below, and CUTDATE is also what LoadPayAfterBillDate uses.
            BPHEndDate = dr2.Item("CUTDATE")

            BPHBegDate = dr2.Item("BEGCYCLE")

            ' Get Payment History record after the Bill Date ,Subroutine LoadPaysAfterBillDate moved to after Loading Adjusts prior to bill date in reality
            '                 but after bill date in the loading DGV schedule

            ' ********* Subroutine Added   **********************
            If FirstPass = 0 Then
                ' Adds the payments dated after the first bill's cutoff. HistPayAmt is zeroed
                ' afterwards because that call leaves it holding the last payment, and the bill
                ' row below passes it as its pay amount.
                LoadPayAfterBillDate()
                HistPayAmt = 0
                FirstPass = 1
            End If
            ' *********************************************************

            ' Put out the Bill Total
            TempDate = BPHBillDate
            FmtDate1(TempDate)
            ' A bill row carries "Bill" in column 0, the bill total in column 2, a zero pay amount
            ' in column 3 and the formatted bill date in column 4.
            LoadBillDateDGV("Bill", " ", BPHTotlServ, HistPayAmt, TempDate, " ", " ", " ", " ")

            TempDate = BPHEndDate
            FmtDate1(TempDate)
            LoadBillDateDGV("CutOff", " ", " ", " ", TempDate, " ", " ", " ", " ")

            cmdQry3.Parameters.Add(New OdbcParameter("ACCOUNT_NUMBER", Var1))

            ' ODBC parameters bind by position, so this order must follow the ? marks: account
            ' first, then cutoff as the inclusive upper bound, then cycle begin as the exclusive
            ' lower bound. A payment dated on the cycle's begin date is therefore not shown under
            ' that bill.
            cmdQry3.Parameters.Add(New OdbcParameter("PAIDDATE", BPHEndDate))

            cmdQry3.Parameters.Add(New OdbcParameter("PAIDDATE", BPHBegDate))


            Dim dr3 As OdbcDataReader = cmdQry3.ExecuteReader()
            ' Get Payment History record
            While dr3.Read()

                HistPayAmt = dr3.Item("PAYAMNT1")
                HistBilAmt = dr3.Item("TOTLSERV")
                HistPayDate = dr3.Item("PAIDDATE")
                HistCashTime = dr3.Item("CASHTIME")
                TempTime = (HistCashTime)
                CnvtTime(TempTime)
                HistDircName = dr3.Item("DIRCNAME")

                ' A payer name equal to the location name shown on the form is relabelled
                ' "Payment".
                If HistDircName = LocName.Text Then
                    HistDircName = "Payment"
                End If

                HistCheckNbr = dr3.Item("CHECKNBR")
                HistCashRepi = dr3.Item("CASHUSER")
                HistCollType = dr3.Item("COLLTYPE")
                HistPmtType = dr3.Item("PMTTYPE")
                FmtDate1(HistPayDate)
                LoadBillDateDGV(" ", HistDircName, " ", HistPayAmt, HistPayDate, TempTime, HistCashRepi, HistCollType, HistPmtType)

            End While

            ' Null out the variables
            HistPayAmt = 0
            HistBilAmt = 0
            HistPayDate = Nothing
            HistCashTime = Nothing
            HistDircName = Nothing
            HistCheckNbr = Nothing
            HistCashRepi = Nothing
            HistCollType = Nothing
            HistPmtType = Nothing

            BPHBillDate = Nothing
            BPHBillDate1 = Nothing
            BPHTotlServ = 0
            BPHBegDate = Nothing
            BPHEndDate = Nothing

            ' The readers are closed and the parameters cleared so the same two commands can run
            ' again, with fresh values, for the next bill.
            dr2.Close()
            dr3.Close()

            cmdQry2.Parameters.Clear()
            cmdQry3.Parameters.Clear()

        End While


        ' Bill rows are picked out by the "Bill" marker in column 0 and shaded.
        For iv = 0 To PayHistDGV.Rows.Count - 1
            If PayHistDGV.Rows(iv).Cells(0).Value = "Bill" Then
                PayHistDGV.Rows(iv).DefaultCellStyle.BackColor = Color.LightSteelBlue
            End If
        Next iv

        ' Sorting on column 4, the transaction date, interleaves bill, cutoff and payment rows
        ' newest first; the comparison works on the values as stored in the cells.
        Me.PayHistDGV.Sort(Me.PayHistDGV.Columns(4), System.ComponentModel.ListSortDirection.Descending)


        cnSql1.Close()


    End Sub

    ''' <summary>
    ''' Appends one grid row whose nine values fill the columns in argument order; the ByRef
    ''' arguments are not modified.
    ''' </summary>
    Public Sub LoadBillDateDGV(ByRef HistTransAct, ByRef HistTransType, ByRef HistBilAmt, ByRef HistPayAmt, ByRef HistTransDate, ByRef HistCashTime, ByRef HistCashRepi, ByRef HistCollType, ByRef HistPmtType)

        Me.PayHistDGV.Rows.Add(HistTransAct, HistTransType, HistBilAmt, HistPayAmt, HistTransDate, HistCashTime, HistCashRepi, HistCollType, HistPmtType)

    End Sub


#End Region
    ''' <summary>
    ''' BPHEndDate must already hold a cutoff date. Every payment for the account dated after it is
    ''' added, newest first, and the Hist fields are left holding the last row's values.
    ''' </summary>
    Public Sub LoadPayAfterBillDate()

        Dim cmdQry1 As OdbcCommand
        Dim cnSql1 As OdbcConnection = ConnToDB.GetDbConnection

        '*************  PAYMENTS AFTER BILL DATE  --- USE CUTOFF DATE TO REVEAL
        '*************  PAYMENT HISTORY RECORDS


        QryStr3 = "Select * from CMRLFLHIST where ACCOUNT_NUMBER = ? AND PAIDDATE >? ORDER BY PAIDDATE DESC"
        cmdQry1 = New Odbc.OdbcCommand(QryStr3, cnSql1)
        cmdQry1.Parameters.Add(New OdbcParameter("ACCOUNT_NUMBER", Var1))
        cmdQry1.Parameters.Add(New OdbcParameter("PAIDDATE", BPHEndDate))
        Dim dr4 As OdbcDataReader = cmdQry1.ExecuteReader()

        While dr4.Read()

            HistPayAmt = dr4.Item("PAYAMNT1")
            HistBilAmt = dr4.Item("TOTLSERV")
            HistPayDate = dr4.Item("PAIDDATE")
            HistCashTime = dr4.Item("CASHTIME")
            TempTime = (HistCashTime)
            CnvtTime(TempTime)
            HistDircName = dr4.Item("DIRCNAME")

            If HistDircName = LocName.Text Then
                HistDircName = "Payment"
            End If

            HistCheckNbr = dr4.Item("CHECKNBR")
            HistCashRepi = dr4.Item("CASHUSER")
            HistCollType = dr4.Item("COLLTYPE")
            HistPmtType = dr4.Item("PMTTYPE")
            FmtDate1(HistPayDate)
            LoadBillDateDGV(" ", HistDircName, " ", HistPayAmt, HistPayDate, TempTime, HistCashRepi, HistCollType, HistPmtType)


        End While
        cnSql1.Close()

    End Sub

    ''' <summary>
    ''' Steps the yyyyMMdd value in BPHBillDate back one month, keeping the day, and stores the
    ''' result in BPHBillDate1. Month 1 wraps to month 12 of the previous year, and month and day
    ''' are re-padded to two digits, so month 3 becomes "02".
    ''' </summary>
    Public Sub GetPrevBillDate()

        NTempYr = BPHBillDate.Substring(0, 4)
        NTempMo = BPHBillDate.Substring(4, 2)
        NTempDa = BPHBillDate.Substring(6, 2)

        If NTempMo <> 1 Then
            NTempMo = NTempMo - 1
        Else
            NTempMo = 12
            NTempYr = NTempYr - 1
        End If
        TempYr = NTempYr
        TempMo = NTempMo
        If TempMo.Length <> 2 Then
            TempMo = "0" & TempMo
        End If
        TempDa = NTempDa
        If TempDa.Length <> 2 Then
            TempDa = "0" & TempDa
        End If
        BPHBillDate1 = TempYr & TempMo & TempDa

    End Sub

    ''' <summary>
    ''' Computes the day after the yyyyMMdd value in BPHBillDate. Because the parameter shares the
    ''' field's name, the result at the end goes to the caller's argument. Day 31 of month 12
    ''' becomes day 1 of month 1 of the next year, and day 28 of month 2 becomes day 1 of month 3
    ''' unless it is a leap year.
    ''' </summary>
    Public Sub GetPrevBegDate(ByRef BPHBillDate1)

        NTempYr = BPHBillDate.Substring(0, 4)
        NTempMo = BPHBillDate.Substring(4, 2)
        NTempDa = BPHBillDate.Substring(6, 2)



        ' Thirty-day months roll over after day 30, and the next group rolls over after day 31.
        If NTempMo = 4 Or NTempMo = 6 Or NTempMo = 9 Or NTempMo = 11 Then
            If NTempDa = 30 Then
                NTempDa = 1
                NTempMo += 1
            Else
                NTempDa = NTempDa + 1
            End If
        ElseIf NTempMo = 1 Or NTempMo = 3 Or NTempMo = 5 Or NTempMo = 7 Or NTempMo = 8 Or NTempMo = 10 Then
            If NTempDa = 31 Then
                NTempDa = 1
                NTempMo += 1
            Else
                NTempDa = NTempDa + 1
            End If
        ElseIf NTempMo = 12 Then
            If NTempDa = 31 Then
                NTempDa = 1
                NTempMo = 1
                NTempYr += 1
            Else
                NTempDa = NTempDa + 1
            End If
        ElseIf NTempMo = 2 Then
            ' February rolls over after day 28, or day 29 in a leap year.
            If NTempDa = If(Date.IsLeapYear(NTempYr), 29, 28) Then
                NTempDa = 1
                NTempMo += 1
            Else
                NTempDa = NTempDa + 1
            End If

        End If


        TempYr = NTempYr
        TempMo = NTempMo
        TempDa = NTempDa
        ' Month and day are padded back to two digits so the result keeps the fixed yyyyMMdd
        ' width.
        If TempMo.Length <> 2 Then
            TempMo = "0" & TempMo
        End If
        TempDa = NTempDa
        If TempDa.Length <> 2 Then
            TempDa = "0" & TempDa
        End If

        BPHBillDate1 = TempYr & TempMo & TempDa

    End Sub

#Region "Convert Time - Remove the decimal and convert "


    ''' <summary>
    ''' Turns a digit string such as "1435" or "905" into "14:35 PM" or "9:05 AM" and writes it back
    ''' through the ByRef parameter. The hour stays on the 24-hour clock; only the AM/PM suffix
    ''' depends on whether it is 12 or more.
    ''' </summary>
    Public Sub CnvtTime(ByRef CurTime)

        VarLength = CurTime.Length
        If VarLength = 4 Then
            Timehh = CurTime.Substring(0, 2)
            Timemm = CurTime.Substring(2, 2)
            If Timehh >= 12 Then
                DayNight = "PM"
            Else
                DayNight = "AM"
            End If
        End If
        ' A three-digit time has a one-digit hour, so the minutes start at index 1.
        If VarLength = 3 Then
            Timehh = CurTime.Substring(0, 1)
            Timemm = CurTime.Substring(1, 2)
            If Timehh >= 12 Then
                DayNight = "PM"
            Else
                DayNight = "AM"
            End If
        End If
        CurTime = Timehh & ":" & Timemm & " " & DayNight


    End Sub

#End Region

#Region "Subroutine for LoadEmpData"


    ''' <summary>
    ''' Loads the account's employment and spouse details. When no row exists, every text box shows
    ''' "N/A", and both date pickers keep whatever values they already had.
    ''' </summary>
    Public Sub LoadEmpData()

        ' ********************************* LOAD EMPL INFORMATION  *****************************************************************
        QryStr = "Select * from SOMPFLM030 where ACCTNMBR = ?"
        Dim cmdQry2 As Odbc.OdbcCommand
        Dim cnSql2 As OdbcConnection = ConnToDB.GetDbConnection
        cmdQry2 = New Odbc.OdbcCommand(QryStr, cnSql2)
        cmdQry2.Parameters.Add(New OdbcParameter("ACCTNMBR", Var1))
        Dim dr2 As OdbcDataReader = cmdQry2.ExecuteReader(CommandBehavior.SingleRow)


        If dr2.Read() Then
            Employer.Text = dr2.Item("EMPLPLCE")
            EmployDate.Text = dr2.Item("EMPLTIME")
            EmpPos.Text = dr2.Item("EMPLPOSN")
            EmpPhone.Text = dr2.Item("EMPLBUPH")
            SSN.Text = dr2.Item("EMPLSSNO")
            TempDate = dr2.Item("DOB")

            ' Zero or blank parts of the yyyyMMdd text are replaced so the Date constructor gets
            ' usable numbers; an all-zero date becomes year 1950, month 1, day 1.
            TempYr = TempDate.Substring(0, 4)
            If TempYr = "0000" Or TempYr = "    " Then
                TempYr = "1950"
            End If
            TempMo = TempDate.Substring(4, 2)
            If TempMo = "00" Or TempMo = "  " Then
                TempMo = "01"
            End If
            TempDa = TempDate.Substring(6, 2)
            If TempDa = "00" Or TempDa = "  " Then
                TempDa = "01"
            End If
            DateTimePicker1.Value = New Date(TempYr, TempMo, TempDa)

            DLNbr.Text = dr2.Item("DRVLICNO")

            ' The licence-expiry date goes through the same substitution before it is given to the
            ' second picker.
            TempDate = dr2.Item("DRVLICEXP")
            TempYr = TempDate.Substring(0, 4)
            If TempYr = "0000" Or TempYr = "    " Then
                TempYr = "1950"
            End If
            TempMo = TempDate.Substring(4, 2)
            If TempMo = "00" Or TempMo = "  " Then
                TempMo = "01"
            End If
            TempDa = TempDate.Substring(6, 2)
            If TempDa = "00" Or TempDa = "  " Then
                TempDa = "01"
            End If
            DateTimePicker2.Value = New Date(TempYr, TempMo, TempDa)
            TaxIDNbr.Text = dr2.Item("TAXIDNMBR")
            TaxExpNbr.Text = dr2.Item("TAXEXNMBR")

            MaStatus.Text = dr2.Item("MARTSTAT")

            SpouseName.Text = dr2.Item("SPOUNAME")

            SpouseEmp.Text = dr2.Item("SPOUWORK")

            SpouseBusPh.Text = dr2.Item("SPOUBUPH")

            SpouseSSN.Text = dr2.Item("SPOUSSNO")

        Else
            Employer.Text = "N/A"
            EmployDate.Text = "N/A"
            EmpPos.Text = "N/A"
            EmpPhone.Text = "N/A"
            SSN.Text = "N/A"
            DLNbr.Text = "N/A"
            TaxIDNbr.Text = "N/A"
            TaxExpNbr.Text = "N/A"

            MaStatus.Text = "N/A"
            SpouseName.Text = "N/A"
            SpouseEmp.Text = "N/A"
            SpouseBusPh.Text = "N/A"
            SpouseSSN.Text = "N/A"
        End If
        cnSql2.Close()

    End Sub
#End Region

End Class
