Imports System.Data.Odbc
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' the variables below are tmp vars that pass SQL & IO parameters like NAMES,handles etc


    Sub LoadCurServ()

        ' LoadCurServ2 builds its query from Var2 before it assigns Var2 itself, so it relies on
        ' the "AA" set here, and LoadCurServ must run first.
        Var2 = "AA"
        x = 0
        ' Row 0 holds the searched account in both columns. LoadCurSvcDGV shows any row whose
        ' columns 0 and 1 are equal as an account line, and every other row as a linked line.
        AcctArray(x, 0) = Var1
        AcctArray(x, 1) = Var1

        ' The account number is bound to the ? marker, while the status is written into the SQL
        ' text as a quoted literal.
        QryStr = "Select * from SOMPFLM021 where (ACCOUNT_NUMBER = ? AND ACCTSTAT = '" & Var2 & "')"

        Dim MyConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim MyCommand As New OdbcCommand(QryStr, MyConn)
        MyCommand.Parameters.Add(New OdbcParameter("ACCOUNT_NUMBER", Var1))
        Dim MyReader As OdbcDataReader = MyCommand.ExecuteReader()

        ' When no row matches, x stays 0. LoadCurServ2 then exits at once, and GetServTypes and
        ' LoadCurSvcDGV handle row 0 only.
        If MyReader.Read Then
            x = 1
            ' Each matching row adds the pair (Var1, BLONNMBR) at index x. x is raised only after
            ' a successful Read, so it ends on the last filled index. For example, two matching
            ' rows fill rows 1 and 2 and leave x = 2.
            Do While MyReader("ACCOUNT_NUMBER") = Var1

                AcctArray(x, 0) = Var1
                AcctArray(x, 1) = MyReader("BLONNMBR")
                Call PB1Plus()

                If MyReader.Read Then
                    x += 1
                Else
                    Exit Do
                End If

            Loop

        End If

        MyConn.Close()

    End Sub

    Sub LoadCurServ2()

        ' x is 0 only when LoadCurServ found no linked rows, so there is nothing to expand.
        If x = 0 Then                                                   'moved to beg 06-11-2008
            Exit Sub
        End If
        QryStr = Nothing

        Dim MyConn As OdbcConnection = ConnToDB.GetDbConnection()
        ' Var2 still holds the value left by LoadCurServ here, because the assignment two lines
        ' down comes after this string is built.
        QryStr = "Select * from SOMPFLM021 where ACCOUNT_NUMBER = ? AND ACCTSTAT = '" & Var2 & "'"
        Dim MyCommand As OdbcCommand = New OdbcCommand(QryStr, MyConn)
        Dim MyReader As OdbcDataReader
        Var2 = "AA"
        ' The bound is fixed at the rows LoadCurServ produced. New pairs are appended past it, so
        ' the loop visits only the original rows from 1 to ArrayCntr and never its own additions.
        ArrayCntr = x

        For i As Integer = 1 To ArrayCntr

            ' Column 1 of an original row holds the linked number, which is looked up here as an
            ' account in its own right.
            Var8 = AcctArray(i, 1)
            MyCommand.Parameters.Add(New OdbcParameter("ACCOUNT_NUMBER", Var8))
            MyReader = MyCommand.ExecuteReader()       ' changed from  LoadCustServDGV

            If MyReader.Read Then
                ' A hit first appends a header pair with both columns equal to Var8, then the
                ' child pairs. For example, with ArrayCntr = 2 and one child for i = 1, x goes 2
                ' to 3 for the header and 3 to 4 for the child.
                x += 1                                                   ' went to Array(x,1)not 0 was 0 used as half of pair
                AcctArray(x, 0) = Var8
                AcctArray(x, 1) = Var8
                x += 1
                Do While MyReader("ACCOUNT_NUMBER") = Var8
                    AcctArray(x, 0) = Var8
                    AcctArray(x, 1) = MyReader("BLONNMBR")
                    Call PB1Plus()

                    If MyReader.Read Then
                        x += 1                                                  'went to Array(x,1)not 0 was 0 used as half of pair
                    Else
                        Exit Do
                    End If

                Loop
            End If

            ' Parameters.Add appends, so clearing leaves one value for the single marker on the
            ' next pass. The reader is closed before the command runs again on the same
            ' connection.
            MyCommand.Parameters.Clear()
            MyReader.Close()
        Next
        MyConn.Close()

    End Sub

    ''' <summary>
    ''' Each row from 0 to x is filled in columns 2 to 5 from four lookups, using column 1 as the
    ''' account number. This works for row 0 and for header rows too, because their columns 0 and 1
    ''' are equal.
    ''' </summary>
    Sub GetServTypes()
        QryStr = Nothing
        QryStr1 = Nothing

        Dim MyConn As OdbcConnection = ConnToDB.GetDbConnection()

        ' Both status values are written into the SQL text as literals, while the account numbers
        ' and service type are bound as parameters.
        Var2 = "AA"
        Var4 = "A"

        QryStr = "Select * from SOMPFLM020 where (ACCTNMBR =  ? AND ACCTSTAT = '" & Var2 & "')"     ' was ACCOUNT_NUMBER
        QryStr1 = "Select * from SOMPFLM075 where TYPESERV = ?"                                      'Service type table
        QryStr2 = "Select * from SOMLFLM00A where (ACCTNMBR = ? AND ACCTSTAT =  '" & Var2 & "')"
        QryStr3 = "Select NPA, TELNO from SOMPFL0810 where ACCTNMBR = ?  AND PSTATUS = '" & Var4 & "'"


        ' For Service Type information
        Dim MyCommand As OdbcCommand = New OdbcCommand(QryStr, MyConn)                       '  020 Type of service
        Dim MyCommand1 As OdbcCommand = New OdbcCommand(QryStr1, MyConn)                     '  075 service type desc
        Dim MyCommand2 As OdbcCommand = New OdbcCommand(QryStr2, MyConn)                     '  00A Subdivision Name
        Dim MyCommand3 As OdbcCommand = New OdbcCommand(QryStr3, MyConn)                     ' 0810 telphone

        ' The bound includes x, so the last row appended by LoadCurServ or LoadCurServ2 is
        ' covered.
        For Row As Integer = 0 To x
            Var6 = (AcctArray(Row, 1))                                                       ' Acct number to use to get service data
            MyCommand.Parameters.Add(New OdbcParameter("ACCTNMBR", Var6))
            MyCommand2.Parameters.Add(New OdbcParameter("ACCTNMBR", Var6))
            MyCommand3.Parameters.Add(New OdbcParameter("ACCTNMBR", Var6))

            Dim MyReader As OdbcDataReader = MyCommand.ExecuteReader()
            If MyReader.Read Then
                AcctArray(Row, 2) = MyReader.Item("TYPESERV").ToString                        ' type of service

            Else
                ' The "???" placeholder becomes the TYPESERV parameter of the description lookup
                ' below. If that lookup finds no row, column 3 gets "N/A".
                AcctArray(Row, 2) = "???"
            End If
            ' Get the type of service Description
            Var8 = (AcctArray(Row, 2))
            ' This lookup depends on column 2 written just above, so the service-type step must
            ' come before it.
            MyCommand1.Parameters.Add(New OdbcParameter("TYPESERV", Var8))
            Dim MyReader1 As OdbcDataReader = MyCommand1.ExecuteReader()

            If MyReader1.Read Then
                AcctArray(Row, 3) = MyReader1.Item("TPSVDESC").ToString                      ' service type desc
            Else
                AcctArray(Row, 3) = "N/A"
            End If
            '  Get the Subdivision Name              

            Dim MyReader2 As OdbcDataReader = MyCommand2.ExecuteReader()
            If MyReader2.Read Then
                AcctArray(Row, 4) = MyReader2.Item("DIRCNAME").ToString                      ' Sub Name
            Else
                AcctArray(Row, 4) = "???"
            End If
            '  Get the Phone Number
            Dim MyReader3 As OdbcDataReader = MyCommand3.ExecuteReader()
            ' Column 5 is written only when a phone row exists and NPA is not three blanks.
            ' Otherwise column 5 keeps whatever it already held.
            If MyReader3.Read Then                                                           ' Check for no phone
                If MyReader3.Item("NPA") = "   " Then
                    Var12 = ("            ")                                                 ' Wrong - Changed 03-06-06
                Else

                    TelNbrNPA = MyReader3.Item("NPA").ToString

                    TelNbrNXX = MyReader3.Item("TELNO").ToString

                    ' A short number is padded with ? so the two Substring calls below have 7
                    ' characters. For example, "12345" has length 5, Tparm2 is 2, it becomes
                    ' "12345??", and it is shown as NPA-123-45??. A longer value skips the loop,
                    ' because Tparm2 is negative, and only characters 0 to 6 are shown.
                    If Not TelNbrNXX.Length = 7 Then
                        Tparm1 = TelNbrNXX.Length
                        Tparm2 = (7 - Tparm1)
                        TelNbrNXX = TelNbrNXX.Substring(0, CInt(Tparm1))
                        For i As Double = 1 To Tparm2
                            TelNbrNXX = (TelNbrNXX & "?")
                        Next
                    End If
                    AcctArray(Row, 5) = TelNbrNPA & "-" & TelNbrNXX.Substring(0, 3) & "-" & TelNbrNXX.Substring(3, 4)
                    '  *** END Get the Phone Number

                End If
            End If
            ' All four commands are cleared and all four readers closed on every pass, so each row
            ' binds fresh values on the shared connection.
            MyCommand.Parameters.Clear()
            MyReader.Close()
            MyCommand1.Parameters.Clear()
            MyReader1.Close()
            MyCommand2.Parameters.Clear()
            MyReader2.Close()
            MyCommand3.Parameters.Clear()
            MyReader3.Close()
        Next
        MyConn.Close()                                                                        ' 05-14-2008

    End Sub

    Sub LoadCurSvcDGV()

        ' Grid cells go in this order: subdivision name, service type, description, account,
        ' linked number, phone.
        For i As Integer = 0 To x
            ' Account and header rows show their number in the account cell and leave the linked
            ' cell blank. Linked rows do the reverse.
            If AcctArray(i, 0) = AcctArray(i, 1) Then
                Me.CustServDGV.Rows.Add(AcctArray(i, 4), AcctArray(i, 2), AcctArray(i, 3), AcctArray(i, 0), " ", _
                                        AcctArray(i, 5))
            Else
                Me.CustServDGV.Rows.Add(AcctArray(i, 4), AcctArray(i, 2), AcctArray(i, 3), " ", AcctArray(i, 1), _
                                        AcctArray(i, 5))
            End If

            Call PB1Plus()
        Next

    End Sub
    ''' <summary>
    ''' AcctType "M" fills MRepRmkDGV; any other value fills BRmkDGV. Afterwards, LastRmkNbr holds
    ''' the SEQNMBR of the last row added.
    ''' </summary>
    Sub LoadRmksDGV(ByVal Var1, ByVal AcctType)

        QryStr = "Select * from SOMPFLM230 where ACCOUNT_NUMBER = ?"                 'moved to top 02-17-2010 tweak
        RmkAcctNbr = Var1
        Dim MyConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim MyCommand As New OdbcCommand(QryStr, MyConn)
        MyCommand.Parameters.Add(New OdbcParameter("ACCOUNT_NUMBER", Var1))
        Dim MyReader As OdbcDataReader = MyCommand.ExecuteReader()

        If MyReader.Read Then

            ' The loop runs while the row still belongs to Var1. If that test fails first, the
            ' method falls through to the final Close without sorting.
            Do While MyReader("ACCOUNT_NUMBER") = Var1 ' gets tweaked from var
                TempDate = MyReader("REPDATE")
                ' FmtDate rewrites TempDate in place from YYYYMMDD to MM/DD/YYYY, and leaves "0"
                ' unchanged.
                Call FmtDate(TempDate)
                If AcctType = "M" Then
                    Me.MRepRmkDGV.Rows.Add(MyReader.Item("SEQNMBR"), TempDate, MyReader.Item("USERID"), _
                        MyReader.Item("REPRMKS"))
                    LastRmkNbr = MyReader.Item("SEQNMBR")
                Else
                    Me.BRmkDGV.Rows.Add(MyReader.Item("SEQNMBR"), TempDate, MyReader.Item("USERID"), _
                       MyReader.Item("REPRMKS"))
                    LastRmkNbr = MyReader.Item("SEQNMBR")
                End If
                ' When rows run out, the connection is closed and the grid is sorted on column 0,
                ' the sequence number, in descending order, so the highest number comes first. The
                ' method then returns.
                If MyReader.Read Then

                Else
                    MyConn.Close()
                    If AcctType = "M" Then
                        MRepRmkDGV.Sort(MRepRmkDGV.Columns(0), System.ComponentModel.ListSortDirection.Descending)
                    Else
                        BRmkDGV.Sort(BRmkDGV.Columns(0), System.ComponentModel.ListSortDirection.Descending)

                    End If

                    Exit Sub
                End If
                Call PB1Plus()
            Loop
        End If
        MyConn.Close()

    End Sub

    Sub LoadOCCDesc()

        QryStr = "Select * from SOMPFM09"                                     '  09 Occupation Code table

        Dim MyConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim MyCommand As New OdbcCommand(QryStr, MyConn)
        Dim MyReader As OdbcDataReader = MyCommand.ExecuteReader()

        If MyReader.Read Then

            Do
                ' In VB, comparing a String with Nothing treats Nothing as empty, so a GL_ACCOUNT
                ' that is blank after TrimEnd is skipped.
                Var9 = MyReader.Item("GL_ACCOUNT").ToString                          '02-07-2013
                Var9 = Var9.TrimEnd
                If Var9 = Nothing Then
                    'do nothing
                Else
                    Me.OCCDescDGV.Rows.Add(MyReader.Item("OCC_TYPE"), MyReader.Item("GL_ACCOUNT"), MyReader.Item("NOMEN"))
                End If

            Loop While MyReader.Read
        End If
        MyConn.Close()

    End Sub

    Sub LoadEBPPData()

        QryStr = "Select * from EBPPFTVAL where VALACTNBR = ?"                          'EBPP Data

        Dim MyConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim MyCommand As New OdbcCommand(QryStr, MyConn)
        MyCommand.Parameters.Add(New OdbcParameter("VALACTNBR", Var1))
        ' Only the query and the reads are inside the Try. Any exception leaves the fields as they
        ' were and sets EBPPInd to 1, and LoadAcctData then skips this method on later loads.
        Try                                                                                            ' TRY ADDED 02-06-2014
            Dim MyReader As OdbcDataReader = MyCommand.ExecuteReader()

            If MyReader.Read Then
                EBPPPasswd.Text = MyReader("VALPASWRD")
                EBPPBirthMo.Text = Nothing
                EBPPSignUpDate.Text = MyReader("VALSGNUPDT")
                ' Passing the Text property ByRef makes VB copy the reformatted value back into
                ' the text box after the call.
                Call FmtDate(EBPPSignUpDate.Text)
                EBPPMomName.Text = MyReader("VALMAIDNAM")
                EBPPAcctNM.Text = MyReader("VALACCTNAM")
                EBPPLoginID.Text = MyReader("VALLOGINID")
                EBPPBillReady.Text = MyReader("VALBLRDY")
                EBPPCustType.Text = MyReader("VALCUSTYP")
                EBPPSiteAgmt.Text = MyReader("VALSTEAGR")
                EBPPIndc1.Text = MyReader("VALINDC1")
                EBPPIndc2.Text = MyReader("VALINDC2")
                EBPPIndc3.Text = MyReader("VALINDC3")
                EBPPIndc4.Text = MyReader("VALINDC4")
                EBPPIndc5.Text = MyReader("VALINDC5")
            End If
        Catch ex As Exception
            EBPPInd = 1

        End Try
        MyConn.Close()
    End Sub

    ''' <summary>
    ''' For each usage row, the description is fetched from CBGPFM60 by rate table and usec code.
    ''' Rows go to MUsecDGV when AcctType is "M" and to BUsecDGV otherwise.
    ''' </summary>
    Sub LoadUsecs(ByRef Var1, ByVal AcctType)                                                    ' access Current Record not x

        Var2 = "AA"                                                             '  Account Status
        Var3 = "    "
        Var8 = Nothing
        Var9 = Nothing
        Tparm1 = 0

        QryStr = "Select * from SOMPFLM070 where ACCTNMBR = ? AND ACCTSTAT = " & " '" & Var2 & "'"
        QryStr1 = "Select * from CBGPFM60 where RATETABLE = ? AND USEC = ?"


        Dim MyConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim MyCommand As New OdbcCommand(QryStr, MyConn)
        MyCommand.Parameters.Add(New OdbcParameter("ACCTNMBR", Var1))
        Dim MyCommand1 As New OdbcCommand(QryStr1, MyConn)
        Dim MyReader As OdbcDataReader = MyCommand.ExecuteReader()

        Do While MyReader.Read

            ' Tparm1 records whether at least one usage row was read. The placeholder row below
            ' depends on it.
            Tparm1 = 1
            Var8 = MyReader("CONTRACT")                                           'Get rate table & usec code
            Var9 = MyReader("USECCODE")
            Var10 = MyReader("USECQUAN")

            ' Both markers are bound in order, rate table first, and cleared after each row.
            MyCommand1.Parameters.Add(New OdbcParameter("RATETABLE", Var8))          'Get usec description
            MyCommand1.Parameters.Add(New OdbcParameter("USEC", Var9))
            Dim MyReader1 As OdbcDataReader = MyCommand1.ExecuteReader()
            If MyReader1.Read Then
                Var11 = MyReader1("USEC_DESC_1")
            Else
                ' A missing description still adds the row, with this text in the description
                ' cell.
                Var11 = "No Description was found"
            End If
            If AcctType = "M" Then
                Me.MUsecDGV.Rows.Add(Var9, Var10, Var11, Var8)
            Else
                Me.BUsecDGV.Rows.Add(Var9, Var10, Var11, Var8)
            End If
            MyReader1.Close()

            MyCommand1.Parameters.Clear()


            Call PB1Plus()

        Loop
        ' When rows were found, Tparm1 is reset to 0 for later callers before the early return.
        If Tparm1 = 1 Then
            Tparm1 = 0
            MyConn.Close()
            Exit Sub
        Else
            If AcctType = "M" Then
                ' With no usage rows, one explanatory row is added, padded with blanks in the
                ' other three cells.
                Me.MUsecDGV.Rows.Add("No Usecs were found on this account", " ", " ", " ")
            Else
                Me.BUsecDGV.Rows.Add("No Usecs were found on this account", " ", " ", " ")
            End If
        End If
        MyConn.Close()

    End Sub

    ''' <summary>
    ''' The row keyed by CapCNmbr is shown as label and value pairs in CAMInfoDGV, appended after
    ''' any rows already there.
    ''' </summary>
    Sub LoadCapCredData()

        QryStr = "Select * from CBGPFM51 where CCNBR = ?"

        Dim MyConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim MyCommand As New OdbcCommand(QryStr, MyConn)
        MyCommand.Parameters.Add(New OdbcParameter("CCNBR", CapCNmbr))
        Dim MyReader As OdbcDataReader = MyCommand.ExecuteReader()

        If MyReader.Read() Then

            Me.CAMInfoDGV.Rows.Add("Capital Credit Member", MyReader.Item("CC_MEMBER"))

            Me.CAMInfoDGV.Rows.Add("Member Code", MyReader.Item("MBRCODE"))

            Tempdate1 = MyReader.Item("EFFDATE")                                 'Eff Date

            ' A zero date reads as "0", which FmtDate leaves alone and the next test turns into a
            ' blank cell. An 8-digit YYYYMMDD value becomes MM/DD/YYYY.
            TempDate = Tempdate1.ToString
            Call FmtDate(TempDate)
            If TempDate = "0" Then
                TempDate = Nothing
            End If

            Me.CAMInfoDGV.Rows.Add("Effective Date", TempDate)                                    '10-18-2013

            '=================  Refund/Unassign date 
            Tempdate1 = MyReader.Item("REFUNDDATE")
            TempDate = Tempdate1.ToString
            Call FmtDate(TempDate)
            If TempDate = "0" Then
                TempDate = Nothing
            End If
            Me.CAMInfoDGV.Rows.Add("Refund Date", TempDate)                                      '10-18-2013
            '==============================================================
            CCSSN1 = MyReader.Item("SSN1")
            CCSSN = CCSSN1.ToString
            ' A zero SSN is shown as a blank cell rather than 0.
            If CCSSN = "0" Then
                CCSSN = Nothing
            End If

            Me.CAMInfoDGV.Rows.Add("Social Security - 1", CCSSN)
            '==============================================================
            CCSSN1 = MyReader.Item("SSN2")
            CCSSN = CCSSN1.ToString
            If CCSSN = "0" Then
                CCSSN = Nothing
            End If
            Me.CAMInfoDGV.Rows.Add("Social Security - 2", CCSSN)
            '==============================================================
            Me.CAMInfoDGV.Rows.Add("CO-OP Code", MyReader.Item("COOPCODE"))

            '==============================================================
            Me.CAMInfoDGV.Rows.Add("Member Fee", MyReader.Item("MBRFEE"))

            '==============================================================
            Tempdate1 = MyReader.Item("DISCDATE")
            TempDate = Tempdate1.ToString
            Call FmtDate(TempDate)
            If TempDate = "0" Then
                TempDate = Nothing
            End If
            Me.CAMInfoDGV.Rows.Add("Disconnect Date", TempDate)

            '==============================================================
        End If
        MyConn.Close()

    End Sub

    Sub LoadCreditClassData()                                                      ' Credit Class & Desc new 11-17-2017

        ' This loader and the four after it each append every table row to CAMInfoDGV as a code
        ' and description pair. Nothing clears the grid first.
        QryStr = "Select * from CTLPFLM001"                                     '  GS6 Code Table
        Dim MyConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim MyCommand As New OdbcCommand(QryStr, MyConn)

        ' With SequentialAccess, columns must be read in ascending column order, so the first
        ' named column has to come before the second in the SELECT * row.
        Dim MyReader As OdbcDataReader = MyCommand.ExecuteReader(CommandBehavior.SequentialAccess)

        Do While MyReader.Read

            Me.CAMInfoDGV.Rows.Add(MyReader.Item("CREDCLAS"), MyReader.Item("CREDCLAS1"))
        Loop

        MyConn.Close()

    End Sub

    Sub LoadBNSCodeData()                                                      ' BNS Code & Desc adapted 11-17-2017

        QryStr = "Select * from CTLPFLM003"                                  '  BNSCode Code Table
        Dim MyConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim MyCommand As New OdbcCommand(QryStr, MyConn)

        Dim MyReader As OdbcDataReader = MyCommand.ExecuteReader(CommandBehavior.SequentialAccess)

        Do While MyReader.Read

            Me.CAMInfoDGV.Rows.Add(MyReader.Item("BNSCODE"), MyReader.Item("BNSCODE1"))
        Loop

        MyConn.Close()

    End Sub

    Sub LoadLineStatData()

        QryStr = "Select * from CTLPFLM000"                                     '  GS5 Code Table
        Dim MyConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim MyCommand As New OdbcCommand(QryStr, MyConn)

        Dim MyReader As OdbcDataReader = MyCommand.ExecuteReader(CommandBehavior.SequentialAccess)

        Do While MyReader.Read

            Me.CAMInfoDGV.Rows.Add(MyReader.Item("LINESTAT"), MyReader.Item("LINESTAT1"))
        Loop

        MyConn.Close()

    End Sub

    Sub LoadServTypeData()                                                      ' Grid fix for load to serv type 10-13-2017

        QryStr = "Select * from SOMPFLM075"  ' TYPESERV is name
        Dim MyConn As OdbcConnection = ConnToDB.GetDbConnection()
        Dim MyCommand As New OdbcCommand(QryStr, MyConn)

        Dim MyReader As OdbcDataReader = MyCommand.ExecuteReader(CommandBehavior.SequentialAccess)

        Do While MyReader.Read

            Me.CAMInfoDGV.Rows.Add(MyReader.Item("TYPESERV"), MyReader.Item("TPSVDESC"))
        Loop

        MyConn.Close()

    End Sub

    Sub LoadTaxDistData()                                                   ' Grid fix for load BTAX DIST 03-12-2018

        QryStr = "Select * from CBGPFM99"
        Dim MyConn As OdbcConnection = ConnToDB.GetDbConnection()

        Dim MyCommand As New OdbcCommand(QryStr, MyConn)
        ' Each row adds LOC_CODE and LOCDESC as a pair. When the table is empty, no row is added.
        Dim MyReader As OdbcDataReader = MyCommand.ExecuteReader(CommandBehavior.SequentialAccess)

        Do While MyReader.Read

            Me.CAMInfoDGV.Rows.Add(MyReader.Item("LOC_CODE"), MyReader.Item("LOCDESC"))

        Loop
        MyConn.Close()

    End Sub
End Class
