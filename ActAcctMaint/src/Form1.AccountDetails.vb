' Loads one account's details from ODBC tables into this form's controls: the customer master and
' billing address, tax descriptions, general and deposit data, credit indicators, and a grouped
' history of other charges and credits. Each routine gets a connection from
' ConnToDB.GetDbConnection and runs queries with positional ? placeholders. It copies columns into
' text boxes or grid rows, then closes the connection. An AcctType of "M" fills the main-account
' controls, and any other value fills the B-prefixed ones. LoadGenInfo and LoadCreditClass read
' the class-level Var1, while LoadCustMstr and LoadOCCHist take a parameter of that name that
' hides it, so the field must already hold the account number.
Imports System.Data.Odbc
Imports System
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Drawing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Var1 here is the parameter, not the class field. BadAcctIndc is set only when the first
    ''' lookup finds nothing, and it is never reset here, so callers must clear it before calling.
    ''' </summary>
    Public Sub LoadCustMstr(ByRef Var1, ByVal AcctType)
        If AcctType = "M" Then
            TelNbr.Text = TelNbrRef
        Else
            BTelNbr.Text = TelNbrRef
        End If
        ' Only rows whose ACCTSTAT is "AA" are read. Var2 is a shared field, and LoadGenInfo sets
        ' it to the same value again.
        Var2 = "AA"
        Var3 = "    "

        QryStr = "Select * from SOMLFLM00A where ACCTNMBR = ? AND ACCTSTAT = ?"
        QryStr1 = "Select * from SOMPFLM010 where ACCOUNT_NUMBER = ? AND ACCTSTAT = ?"

        Dim ObjDbConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim ObjCmd As OdbcCommand = New OdbcCommand(QryStr, ObjDbConn)
        ' ODBC binds ? placeholders by position, so these AddWithValue calls must stay in the same
        ' order as the placeholders in QryStr; the names given are not used for matching.
        ObjCmd.Parameters.AddWithValue("ACCTNMBR", Var1)
        ObjCmd.Parameters.AddWithValue("ACCTSTAT", Var2)
        Dim ObjCmd1 As OdbcCommand = New OdbcCommand(QryStr1, ObjDbConn)
        ObjCmd1.Parameters.AddWithValue("ACCOUNT_NUMBER", Var1)
        ObjCmd1.Parameters.AddWithValue("ACCTSTAT", Var2)
        Dim Objrdr As OdbcDataReader = ObjCmd.ExecuteReader(CommandBehavior.SingleRow)
        Dim Objrdr1 As OdbcDataReader = ObjCmd1.ExecuteReader(CommandBehavior.SingleRow)

        ' At most one row is read because of CommandBehavior.SingleRow. The B branch fills only
        ' the location boxes and skips tax data.
        If Objrdr.Read Then
            If AcctType = "M" Then

                CustName.Text = Objrdr("DIRCNAME")
                DirListName.Text = Objrdr("DIRCNAME")
                DirListStNbr.Text = Objrdr("DIRCSTNO")
                DirListStName.Text = Objrdr("DIRCSTNM")
                BillCycle.Text = Objrdr("BILCYCLE")
                BillCycle1.Text = Objrdr("BILCYCLE")
                OfficialNbr.Text = Objrdr("OFNMINDC")
                InsideWrMaint.Text = Objrdr("LEASAGMT")

                LocName.Text = Objrdr("DIRCNAME")
                LocStNo.Text = Objrdr("SERVSTNO")
                ServStNo.Text = Objrdr("SERVSTNO")
                LocStNoSuf.Text = Objrdr("SNSUFFIX")
                LocStNm.Text = Objrdr("SERVSTNM")
                ServStNm.Text = Objrdr("SERVSTNM")
                LocCommNm.Text = Objrdr("COMMNAME")
                LocAptNbr.Text = Objrdr("APTNMBR")
                LocAptNm.Text = Objrdr("COMPLEX")
                CustTax1.Text = Objrdr("TAXIND1")
                CustTax2.Text = Objrdr("TAXIND2")
                CustTax3.Text = Objrdr("TAXIND3")
                CustTax4.Text = Objrdr("TAXIND4")
                CustTax5.Text = Objrdr("TAXIND5")
                ' Runs only for main accounts, after the five tax indicator boxes are filled.
                LoadTaxDesc()

            Else

                BLocName.Text = Objrdr("DIRCNAME")
                BLocStNo.Text = Objrdr("SERVSTNO")
                BLocStNoSuf.Text = Objrdr("SNSUFFIX")
                BLocStNm.Text = Objrdr("SERVSTNM")
                BLocCommNm.Text = Objrdr("COMMNAME")
                BLocAptNbr.Text = Objrdr("APTNMBR")
                BLocAptNm.Text = Objrdr("COMPLEX")

            End If
        Else
            ' Returning here leaves the billing address boxes with whatever they held before.
            BadAcctIndc = 1
            ObjDbConn.Close()
            Exit Sub
        End If

        ' A missing billing row is silently ignored, and for non-"M" accounts this reader's data
        ' is never used.
        If Objrdr1.Read Then
            If AcctType = "M" Then
                CustStNo.Text = Objrdr1("BILLSTNO")
                CustStNm.Text = Objrdr1("BILLSTNM")
                CustCity.Text = Objrdr1("BILLCITY")
                ' The Serv* city, state and zip boxes take the billing values from this second
                ' table, while ServStNo and ServStNm came from the first one.
                ServCity.Text = Objrdr1("BILLCITY")
                CustSt.Text = Objrdr1("BILLSTAT")
                ServStat.Text = Objrdr1("BILLSTAT")
                CustZip.Text = Objrdr1("BILLZPCD")
                ServZip.Text = Objrdr1("BILLZPCD")
            End If
        End If
        ObjDbConn.Close()

    End Sub

    ''' <summary>
    ''' Fills TaxDesc1 to TaxDesc5 in the order the first query returns its rows. A description is
    ''' taken from the first CBGPFM113 row with the same TAXTYPE.
    ''' </summary>
    Public Sub LoadTaxDesc()
        QryStr3 = "Select * from CBGPFM112"
        QryStr4 = "Select * from CBGPFM113"

        Dim ObjDbConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim ObjCmd As OdbcCommand = New OdbcCommand(QryStr3, ObjDbConn)
        Dim ObjCmd1 As OdbcCommand = New OdbcCommand(QryStr4, ObjDbConn)
        Dim Objrdr As OdbcDataReader = ObjCmd.ExecuteReader()
        Dim Objrdr1 As OdbcDataReader
        ' x is the next description box to fill. It advances only when a match is found, so an
        ' unmatched type leaves no gap: if the 2nd type has no match, the 3rd type's text goes
        ' into TaxDesc2.
        x = 1

        Do While Objrdr.Read()

            TaxRef = Objrdr("TAXREFER")
            TaxType = Objrdr("TAXTYPE")

            ' CBGPFM113 is read from its first row for each tax type, up to the row of that type.
            Objrdr1 = ObjCmd1.ExecuteReader()
            Do While Objrdr1.Read
                ' Rows of other tax types are skipped until the first matching one.
                If TaxType <> Objrdr1("TAXTYPE") Then Continue Do
                If x = 1 Then
                    TaxDesc1.Text = Objrdr1("TAXDESCR")
                End If
                If x = 2 Then
                    TaxDesc2.Text = Objrdr1("TAXDESCR")
                End If
                If x = 3 Then
                    TaxDesc3.Text = Objrdr1("TAXDESCR")
                End If
                If x = 4 Then
                    TaxDesc4.Text = Objrdr1("TAXDESCR")
                End If
                If x = 5 Then
                    TaxDesc5.Text = Objrdr1("TAXDESCR")
                End If
                ' After five matches x goes past 5, and later matches change no box.
                x = x + 1
                Exit Do
            Loop
            Objrdr1.Close()
        Loop
        ObjDbConn.Close()

    End Sub

    ''' <summary>
    ''' Uses the class-level Var1, so LoadCustMstr's parameter does not supply the account here.
    ''' </summary>
    Public Sub LoadGenInfo()
        Var2 = "AA"
        QryStr = "Select * from SOMPFLM020 where ACCTNMBR = ? AND ACCTSTAT = ?"

        Dim ObjDbConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim ObjCmd As OdbcCommand = New OdbcCommand(QryStr, ObjDbConn)
        ObjCmd.Parameters.AddWithValue("ACCTNMBR", Var1)
        ObjCmd.Parameters.AddWithValue("ACCTSTAT", Var2)
        Dim Objrdr As OdbcDataReader = ObjCmd.ExecuteReader(CommandBehavior.SingleRow)

        If Objrdr.Read Then
            OrigSvcDate.Text = Objrdr("ORIGSERV")
            ' Each date box is passed to FmtDate right after it is filled.
            FmtDate(OrigSvcDate.Text)
            Directories.Text = Objrdr("NUMBRDIR")
            LineStat.Text = Objrdr("LINESTAT")
            ServType.Text = Objrdr("TYPESERV")
            TaxDist.Text = Objrdr("TAXCODE")
            TelMktg.Text = Objrdr("ALLOWTM")
            IntraPic.Text = Objrdr("INTRPIC")
            IntraPicDate.Text = Objrdr("INTRDATE")
            FmtDate(IntraPicDate.Text)
            IntraLtIndc.Text = Objrdr("INTRCODE")
            InterPic.Text = Objrdr("PINNMBR")
            InterPicDate.Text = Objrdr("SELDATE")
            FmtDate(InterPicDate.Text)
            InterLtIndc.Text = Objrdr("SELCODE")
            TreatHist.Text = Objrdr("TRETHIST")
            Tparm1 = Objrdr("SECDEPAM")
            ' The format gives grouping and two decimals, e.g. 1234.5 shows as "1,234.50" and 0 as
            ' "0.00".
            DepRecAmt.Text = Tparm1.ToString("###,##0.00")
            DepRecDate.Text = Objrdr("SECDEPDT")
            ' A date column of eight blanks is turned into "00000000" before FmtDate sees it.
            If DepRecDate.Text = "        " Then
                DepRecDate.Text = "00000000"
            End If
            FmtDate(DepRecDate.Text)
            Tparm4 = Objrdr("SECDEPLI")
            IntPaidAmt.Text = Tparm4.ToString("###,##0.00")
            IntAppDate.Text = Objrdr("SECDEPID")
            If IntAppDate.Text = "        " Then
                IntAppDate.Text = "00000000"
            End If
            FmtDate(IntAppDate.Text)
            Tparm2 = Objrdr("SECDEPTI")
            DepRefDate.Text = Objrdr("SECDEPRD")
            ' A non-blank refund date means a refund amount is shown: SECDEPAM plus SECDEPTI, e.g.
            ' 100 + 2.35 gives "102.35". Otherwise the amount is shown as "0.00".
            If DepRefDate.Text <> "        " Then
                Tparm3 = Tparm1 + Tparm2
                DepRefAmt1.Text = (Tparm3.ToString("###,##0.00"))
            Else
                DepRefDate.Text = "00000000"
                Tparm2 = Objrdr("SECDEPTI")
                DepRefAmt1.Text = "0.00"
            End If
            FmtDate(DepRefDate.Text)
            BankDesc.Text = Objrdr("BANKNAME")
            ContactNbr.Text = Objrdr("CONTACTNBR")
            BNSCode.Text = Objrdr("LNGDISCR")
            CapitalCr.Text = Objrdr("CCNBR")
            ' CapCNmbr keeps the raw CCNBR value in a field outside this form control.
            CapCNmbr = Objrdr("CCNBR")
            Tparm5 = Objrdr("ESTMTOLL")
            EstmToll.Text = Tparm5.ToString("###,##0.00")
        End If
        ObjDbConn.Close()
    End Sub

    ''' <summary>
    ''' Runs four single-row lookups on one connection, all keyed only by account number, with no
    ''' status filter.
    ''' </summary>
    Public Sub LoadCreditClass()
        QryStr = "Select * from SOMPFLM040 where ACCTNMBR = ?"
        Dim ObjDbConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim ObjCmd As OdbcCommand = New OdbcCommand(QryStr, ObjDbConn)
        ObjCmd.Parameters.AddWithValue("ACCTNMBR", Var1)
        Dim Objrdr As OdbcDataReader = ObjCmd.ExecuteReader(CommandBehavior.SingleRow)
        If Objrdr.Read Then
            CrClass.Text = Objrdr("CREDCLAS")
            UncollIndc.Text = Objrdr("PRVUNCOL")
        Else
            CrClass.Text = "No Record"
        End If

        QryStr = "Select * from SOMPFLM046 where ACCTNMBR = ?"
        Dim ObjCmd1 As OdbcCommand = New OdbcCommand(QryStr, ObjDbConn)
        ObjCmd1.Parameters.AddWithValue("ACCTNMBR", Var1)
        Dim Objrdr1 As OdbcDataReader = ObjCmd1.ExecuteReader(CommandBehavior.SingleRow)
        ' CCDraft and BnkDrft only show whether any row exists; no column is read.
        If Objrdr1.Read Then
            CCDraft.Text = "Y"
        Else
            CCDraft.Text = "N"
        End If

        QryStr = "Select * from SOMPFLM051 where ACCTNMBR = ?"
        Dim ObjCmd2 As OdbcCommand = New OdbcCommand(QryStr, ObjDbConn)
        ObjCmd2.Parameters.AddWithValue("ACCTNMBR", Var1)
        Dim Objrdr2 As OdbcDataReader = ObjCmd2.ExecuteReader(CommandBehavior.SingleRow)

        If Objrdr2.Read Then
            BnkDrft.Text = "Y"
        Else
            BnkDrft.Text = "N"
        End If

        QryStr = "Select * from CMRPFLM080 where ACCTNMBR = ?"
        Dim ObjCmd3 As OdbcCommand = New OdbcCommand(QryStr, ObjDbConn)
        ObjCmd3.Parameters.AddWithValue("ACCTNMBR", Var1)
        Dim Objrdr3 As OdbcDataReader = ObjCmd3.ExecuteReader(CommandBehavior.SingleRow)

        If Objrdr3.Read Then
            ' PPayInd is "Y" only when a row exists and its CASHTIME is eight blanks. A filled
            ' CASHTIME or no row gives "N". Every branch closes the connection before leaving.
            If Objrdr3("CASHTIME") = "        " Then
                PPayInd.Text = "Y"
                ObjDbConn.Close()
                Exit Sub
            Else
                PPayInd.Text = "N"
                ObjDbConn.Close()
                Exit Sub
            End If

        Else
            PPayInd.Text = "N"
            ObjDbConn.Close()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Builds the history grid ordered by WORKDATE. Rows are grouped by runs of equal BILLDATE,
    ''' each group is followed by a total row, and a one-time pending header appears when BILLDATE
    ''' is "0".
    ''' </summary>
    Public Sub LoadOCCHist(ByRef Var1, ByVal AcctType)
        QryStr = "Select * from CMRPFLM065 where ACCTNMBR = ? ORDER BY WORKDATE"

        Dim ObjDbConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim ObjCmd As OdbcCommand = New OdbcCommand(QryStr, ObjDbConn)
        ObjCmd.Parameters.AddWithValue("ACCTNMBR", Var1)
        Dim Objrdr As OdbcDataReader = ObjCmd.ExecuteReader()
        ' These totals and the pending flag are shared fields, reset on each call so earlier
        ' accounts do not carry over.
        TotBilled = 0
        PendBilIndc = 0
        OCCGrandTot = 0

        ' An empty result adds no rows at all, not even a total.
        If Objrdr.Read Then
            BillDate1 = Objrdr("BILLDATE")
            If BillDate1 = "0" And PendBilIndc = 0 Then
                If AcctType = "M" Then
                    OCCHistDGV.Rows.Add("Pending Billing *****************", OCCPendDate, "**********", "**********", TotBilled)
                    PendBilIndc = 1
                Else
                    BOCCHistDGV.Rows.Add("Pending Billing *****************", OCCPendDate, "**********", "**********", TotBilled)
                    PendBilIndc = 1
                End If
            End If
            'transfers record if Pending or next bill
            GoTo PB1
        Else
            ObjDbConn.Close()
            Exit Sub
        End If

' Loop body, entered from PB1 for each row whose ACCTNMBR matches Var1.
CalBil:
        WorkDate1 = Objrdr("BILLDATE")
        ' All 84 elements of TaxArray are cleared so that values from the previous row cannot leak
        ' into this one. Then columns 0 and 1 of the first 20 rows get each tax code and its "Y"
        ' flag as 1 or 0.
        Array.Clear(TaxArray, 0, 84)
        For j As Integer = 1 To 20
            Var4 = "OCCTAX" & j.ToString
            Var5 = "OCTAXIND" & j.ToString
            TaxArray(j - 1, 0) = Objrdr(Var4)
            If Objrdr(Var5) = "Y" Then
                TaxArray(j - 1, 1) = 1
            Else
                TaxArray(j - 1, 1) = 0
            End If
        Next j

        If BillDate1 = Objrdr("BILLDATE") Then
            OCCBilAmt = Objrdr("OTHRAMNT")
            ' CalcTax is expected to leave each row's tax in column 3, which the loop adds up. For
            ' example, an amount of 10.00 with taxes summing to 0.80 gives TotBilled 10.80.
            CalcTax(TaxDist.Text)
            TotTax = 0
            For j As Integer = 1 To 20
                TotTax = TotTax + TaxArray(j - 1, 3)
            Next j
            ' OCCGrandTot builds the group total. Rows of 10.80 and 5.40 with the same BILLDATE
            ' give 16.20.
            TotBilled = TotTax + OCCBilAmt
            OCCGrandTot = OCCGrandTot + TotBilled

            OCCBilDate = Objrdr("WORKDATE")
            OCCDesc1 = Objrdr("OTHEDESC")
            FmtDate1(OCCBilDate)
            If AcctType = "M" Then
                OCCHistDGV.Rows.Add(OCCDesc1, OCCBilDate, Objrdr("ORDRNMBR"), Objrdr("COSRNMBR"), TotBilled)
            Else
                BOCCHistDGV.Rows.Add(OCCDesc1, OCCBilDate, Objrdr("ORDRNMBR"), Objrdr("COSRNMBR"), TotBilled)
            End If
        Else
            ' A changed BILLDATE closes the previous group: its total row uses the old BillDate1,
            ' then the new row starts a fresh group.
            FmtDate1(BillDate1)
            If AcctType = "M" Then
                OCCHistDGV.Rows.Add("            Total Billed on : ", BillDate1, " ", " ", OCCGrandTot)
            Else
                BOCCHistDGV.Rows.Add("            Total Billed on : ", BillDate1, " ", " ", OCCGrandTot)
            End If
            BillDate1 = Objrdr("BILLDATE")
            OCCGrandTot = 0
            TotBilled = 0
            ' PendBilIndc keeps the pending header to a single appearance, even if several "0"
            ' groups occur because the sort is by WORKDATE.
            If BillDate1 = "0" And PendBilIndc = 0 Then
                If AcctType = "M" Then
                    OCCHistDGV.Rows.Add("Pending OC&C Billing on the next bill ***", OCCPendDate, "**********", "**********", TotBilled)
                    PendBilIndc = 1
                Else
                    BOCCHistDGV.Rows.Add("Pending OC&C Billing on the next bill ***", OCCPendDate, "**********", "**********", TotBilled)
                    PendBilIndc = 1
                End If
            End If


            OCCBilAmt = Objrdr("OTHRAMNT")
            CalcTax(TaxDist.Text)
            TotTax = 0
            For j As Integer = 1 To 20
                TotTax = TotTax + TaxArray(j - 1, 3)
            Next j
            TotBilled = TotTax + OCCBilAmt
            OCCGrandTot = OCCGrandTot + TotBilled
            OCCBilDate = Objrdr("WORKDATE")
            OCCDesc1 = Objrdr("OTHEDESC")
            FmtDate1(OCCBilDate)
            If AcctType = "M" Then
                OCCHistDGV.Rows.Add(OCCDesc1, OCCBilDate, Objrdr("ORDRNMBR"), Objrdr("COSRNMBR"), TotBilled)
            Else
                BOCCHistDGV.Rows.Add(OCCDesc1, OCCBilDate, Objrdr("ORDRNMBR"), Objrdr("COSRNMBR"), TotBilled)
            End If
        End If

        ' After a successful read and the PB1Plus call, control falls through to PB1, which tests
        ' the new row and loops back to CalBil.
        If Objrdr.Read() Then
            PB1Plus()
        Else
            FmtDate1(BillDate1)
            If AcctType = "M" Then
                ' Once a pending header has been added, the closing row is labelled as pending
                ' and dated OCCPendDate.
                If PendBilIndc = 1 Then
                    OCCHistDGV.Rows.Add("  Total Pending OC&C Billing as of :", OCCPendDate, " ", " ", OCCGrandTot)
                Else
                    OCCHistDGV.Rows.Add("            Total Billed on : ", BillDate1, " ", " ", OCCGrandTot)
                End If
            Else
                If PendBilIndc = 1 Then
                    BOCCHistDGV.Rows.Add("  Total Pending OC&C Billing as of    : ", OCCPendDate, " ", " ", OCCGrandTot)
                Else
                    BOCCHistDGV.Rows.Add("            Total Billed on : ", BillDate1, " ", " ", OCCGrandTot)
                End If
            End If


            ' Only rows whose first cell exactly matches the "Total Billed on" label, including
            ' its leading spaces, are shaded. Pending totals use other text and stay unshaded.
            TotBilled = 0
            If AcctType = "M" Then
                For RowNo As Integer = 0 To OCCHistDGV.Rows.Count - 1
                    If OCCHistDGV.Rows(RowNo).Cells(0).Value = "            Total Billed on : " Then
                        OCCHistDGV.Rows(RowNo).DefaultCellStyle.BackColor = Color.LightSteelBlue
                    End If
                Next
            Else
                For RowNo As Integer = 0 To BOCCHistDGV.Rows.Count - 1
                    If BOCCHistDGV.Rows(RowNo).Cells(0).Value = "            Total Billed on : " Then
                        BOCCHistDGV.Rows(RowNo).DefaultCellStyle.BackColor = Color.LightSteelBlue
                    End If
                Next
            End If
            If AcctType = "M" Then
                ObjDbConn.Close()
                Exit Sub
            Else
                ObjDbConn.Close()
                Exit Sub
            End If
        End If
' A row for another account ends the loop without adding a closing total row.
PB1:

        If Objrdr("ACCTNMBR") = Var1 Then
            GoTo CalBil
        End If
        ObjDbConn.Close()
    End Sub

End Class
