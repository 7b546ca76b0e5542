''' <summary>
''' Test data on the AS/400 stand-in: master account 10000001 (Smith John, 555-123-4567) with the
''' bill-on account 10000002 (Smith Farm, 555-765-4321), and the master account 10000003
''' (Smithers Ann) with no telephone number.
''' </summary>
Public Module Accounts
    Public Const Master As String = "10000001"
    Public Const BillOn As String = "10000002"
    Public Const Other As String = "10000003"

    ''' <summary>
    ''' These are all the tables Clear empties, and every table Load writes to is among them. A
    ''' table added to Load must also be listed here, or its rows would carry over from one test to
    ''' the next.
    ''' </summary>
    Private ReadOnly Files() As String = {"SOMPFL0810", "SOMPFLM010", "SOMPFLM021", "SOMPFLM020", "SOMPFLM030",
        "SOMPFLM040", "SOMPFLM046", "SOMPFLM051", "SOMPFLM070", "SOMPFLM075", "SOMPFLM230", "SOMPFLTHDR", "SOMPFM09",
        "CMRPFLM000", "CMRPFLM065", "CMRPFLM080", "CMRPFLM210", "CMRLFLM052", "CMRLFLHIST", "CBGPFM51", "CBGPFM60",
        "CBGPFM99", "CBGPFM112", "CBGPFM113", "CTLPFLM000", "CTLPFLM001", "CTLPFLM003", "EBPPFTVAL"}

    ''' <summary>
    ''' Inserts one record: the fields are given as name, value, name, value, ...
    ''' </summary>
    Public Sub Insert(ByVal file As String, ByVal ParamArray fields() As Object)
        ' The fields alternate between name and value: even indexes are column names and odd
        ' indexes are their values. With an odd count, fields(i + 1) runs past the end and throws
        ' IndexOutOfRangeException.
        Dim names As New List(Of String)
        Dim values As New List(Of Object)
        For i As Integer = 0 To fields.Length - 1 Step 2
            names.Add(CStr(fields(i)))
            values.Add(fields(i + 1))
        Next
        ' For example, Insert("X", "A", 1, "B", 2) runs "INSERT INTO X (A, B) VALUES (?, ?)" with
        ' 1 and 2 as positional parameters. Only the table and column names are put into the SQL
        ' text.
        Exec("INSERT INTO " & file & " (" & String.Join(", ", names) & ") VALUES (" &
             String.Join(", ", names.Select(Function(n) "?")) & ")", values.ToArray())
    End Sub

    Public Sub Clear()
        ' A single TRUNCATE statement empties every table in Files.
        Exec("TRUNCATE " & String.Join(", ", Files))
    End Sub

    Public Sub Load()
        ' Clearing first means each test starts from exactly the rows below, whatever earlier
        ' tests wrote.
        Clear()
        ' The phone number is stored as area code (NPA) plus seven digits, which the form shows as
        ' 555-123-4567.
        Insert("SOMPFL0810", "ACCOUNT_NUMBER", Master, "NPA", "555", "TELNO", "1234567")
        Insert("SOMPFL0810", "ACCOUNT_NUMBER", BillOn, "NPA", "555", "TELNO", "7654321")
        ' The master account has separate service (12 Main St) and billing (40 Oak Ave) addresses.
        ' The street double-click test checks both.
        Insert("SOMPFLM010", "ACCOUNT_NUMBER", Master, "DIRCNAME", "Smith John", "DIRCSTNO", "12", "DIRCSTNM", "Main St",
               "BILCYCLE", "03", "SERVSTNO", "12", "SERVSTNM", "Main St", "COMMNAME", "Springfield", "TAXIND1", "Y",
               "BILLSTNO", "40", "BILLSTNM", "Oak Ave", "BILLCITY", "Springfield", "BILLSTAT", "IL", "BILLZPCD", "62701")
        Insert("SOMPFLM010", "ACCOUNT_NUMBER", BillOn, "DIRCNAME", "Smith Farm", "SERVSTNO", "7", "SERVSTNM", "Mill Rd",
               "COMMNAME", "Riverton")
        Insert("SOMPFLM010", "ACCOUNT_NUMBER", Other, "DIRCNAME", "Smithers Ann", "DIRCSTNO", "3", "DIRCSTNM", "Elm St")
        ' This row makes BillOn a bill-on account of Master, so both accounts' services appear on
        ' the master.
        Insert("SOMPFLM021", "ACCOUNT_NUMBER", Master, "BLONNMBR", BillOn)
        ' The codes here (R1, RES, T001, B01, CCNBR 123456789) each have a matching lookup row
        ' further down, which the code-box test reads.
        Insert("SOMPFLM020", "ACCTNMBR", Master, "ORIGSERV", 20100301, "NUMBRDIR", 2, "LINESTAT", "R1", "TYPESERV", "RES",
               "TAXCODE", "T001", "SECDEPAM", 100, "SECDEPDT", "20200115", "SECDEPTI", 2.5, "BANKNAME", "First Bank",
               "LNGDISCR", "B01", "CCNBR", "123456789", "ESTMTOLL", 25.5)
        Insert("SOMPFLM020", "ACCTNMBR", BillOn, "TYPESERV", "FRM")
        Insert("SOMPFLM075", "TYPESERV", "RES", "TPSVDESC", "Residential")
        Insert("SOMPFLM075", "TYPESERV", "FRM", "TPSVDESC", "Farm line")
        Insert("SOMPFLM040", "ACCTNMBR", Master, "CREDCLAS", "A1", "PRVUNCOL", "N")
        Insert("SOMPFLM051", "ACCTNMBR", Master)
        Insert("CMRPFLM080", "ACCTNMBR", Master)
        Insert("SOMPFLM030", "ACCTNMBR", Master, "EMPLPLCE", "Acme Mill", "DOB", "19700512", "DRVLICEXP", "00000000")
        Insert("SOMPFLTHDR", "TRTHDR1", "final notice", "TRTHDR2", "Disconnect")
        Insert("CMRPFLM000", "ACCOUNT_NUMBER", Master, "BILLDATE", 20261101, "PREVSERV", 100, "PREVPAID", 100,
               "BALFORWD", 0, "TOTLSERV", 120, "PAYAMNT1", 50, "LATEDATE", 20261120)
        Insert("CMRLFLM052", "ACCOUNT_NUMBER", Master, "BILLDATE", "20261101", "TOTLSERV", 120)
        Insert("CMRPFLM210", "BILLDATE", "20261101", "CUTDATE", "20261025", "BEGCYCLE", "20260925")
        ' These are two payments in history. The 60 paid on 20261010 is the one the double-click
        ' test selects.
        Insert("CMRLFLHIST", "ACCOUNT_NUMBER", Master, "DIRCNAME", "Smith John", "PAYAMNT1", 60, "PAIDDATE", "20261010",
               "CASHTIME", "0930", "CASHUSER", "TELLER1", "COLLTYPE", "C", "PMTTYPE", 1)
        Insert("CMRLFLHIST", "ACCOUNT_NUMBER", Master, "DIRCNAME", "Smith John", "PAYAMNT1", 50, "PAIDDATE", "20261105",
               "CASHTIME", "1415", "CASHUSER", "TELLER2", "COLLTYPE", "C", "PMTTYPE", 1)
        Insert("CBGPFM99", "LOC_CODE", "T001", "LOCDESC", "Springfield", "TAXRATE1", 6, "TAXRATE2", 2.5)
        Insert("CBGPFM112", "TAXREFER", 1, "TAXTYPE", 1)
        Insert("CBGPFM112", "TAXREFER", 3, "TAXTYPE", 1)
        Insert("CBGPFM112", "TAXREFER", 2, "TAXTYPE", 2)
        Insert("CBGPFM113", "TAXTYPE", 1, "TAXDESCR", "State tax")
        Insert("CBGPFM113", "TAXTYPE", 2, "TAXDESCR", "City tax")
        ' Two charges billed on 2026/11/01 and two pending for the next bill.
        Insert("CMRPFLM065", "ACCTNMBR", Master, "BILLDATE", 20261101, "WORKDATE", 20261015, "OTHEDESC", "Jack install",
               "OTHRAMNT", 40, "OCCTAX1", 40, "OCTAXIND1", "Y", "OCCTAX2", 40, "OCTAXIND2", "Y")
        Insert("CMRPFLM065", "ACCTNMBR", Master, "BILLDATE", 20261101, "WORKDATE", 20261020, "OTHEDESC", "Service call",
               "OTHRAMNT", 10, "OCCTAX1", 10, "OCTAXIND1", "Y")
        Insert("CMRPFLM065", "ACCTNMBR", Master, "BILLDATE", 0, "WORKDATE", 20261201, "OTHEDESC", "Move line",
               "OTHRAMNT", 20)
        Insert("CMRPFLM065", "ACCTNMBR", Master, "BILLDATE", 0, "WORKDATE", 20261203, "OTHEDESC", "Call waiting",
               "OTHRAMNT", 5)
        ' The bill-on account's pending charge is the "Farm drop" row shown in its charge history.
        Insert("CMRPFLM065", "ACCTNMBR", BillOn, "BILLDATE", 0, "WORKDATE", 20261202, "OTHEDESC", "Farm drop", "OTHRAMNT", 30)
        ' The usage codes of the two accounts are resolved by RATETABLE RT1 and USEC in CBGPFM60
        ' to the descriptions below.
        Insert("SOMPFLM070", "ACCTNMBR", Master, "CONTRACT", "RT1", "USECCODE", "1FR", "USECQUAN", 1)
        Insert("SOMPFLM070", "ACCTNMBR", BillOn, "CONTRACT", "RT1", "USECCODE", "FRM", "USECQUAN", 2)
        Insert("CBGPFM60", "RATETABLE", "RT1", "USEC", "1FR", "USEC_DESC_1", "One party line")
        Insert("CBGPFM60", "RATETABLE", "RT1", "USEC", "FRM", "USEC_DESC_1", "Farm line")
        ' The only remark before a test runs has SEQNMBR 1, so the remarks added by a test are
        ' numbered from 2.
        Insert("SOMPFLM230", "ACCTNMBR", Master, "REPRMKS", "Called about bill", "REPDATE", 20261102, "SEQNMBR", 1,
               "USERID", "CLERK")
        Insert("EBPPFTVAL", "VALACTNBR", Master, "VALPASWRD", "secret7", "VALSGNUPDT", 20250301, "VALLOGINID", "jsmith")
        ' EFFDATE 20100301 is the value the capital credit display shows as 03/01/2010.
        Insert("CBGPFM51", "CCNBR", "123456789", "CC_MEMBER", "Smith John", "MBRCODE", "01", "EFFDATE", 20100301,
               "SSN1", 123456789, "MBRFEE", 5)
        Insert("CTLPFLM000", "LINESTAT", "R1", "LINESTAT1", "Regular")
        Insert("CTLPFLM001", "CREDCLAS", "A1", "CREDCLAS1", "Good credit")
        Insert("CTLPFLM003", "BNSCODE", "B01", "BNSCODE1", "Business")
        Insert("SOMPFM09", "OCC_TYPE", "JKI", "GL_ACCOUNT", "4100", "NOMEN", "Jack install")
        Insert("SOMPFM09", "OCC_TYPE", "HDR", "GL_ACCOUNT", "", "NOMEN", "Header")
    End Sub
End Module
