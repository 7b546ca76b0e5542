Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CustServDGV = New System.Windows.Forms.DataGridView
        Me.ServName1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ServCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ServDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SvcAcctNbr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Billon = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CUSTTELNUM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustlookupDGV = New System.Windows.Forms.DataGridView
        Me.SearchNAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIRCSTNO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIRCSTNM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ACCOUNT_NUMBER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MstrAcct = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CUSTTELNBR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Details = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label139 = New System.Windows.Forms.Label
        Me.CCDraft = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.IntraLtIndc = New System.Windows.Forms.TextBox
        Me.InterLtIndc = New System.Windows.Forms.TextBox
        Me.EstmToll = New System.Windows.Forms.TextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.PPayInd = New System.Windows.Forms.TextBox
        Me.BankDesc = New System.Windows.Forms.TextBox
        Me.CapitalCr = New System.Windows.Forms.TextBox
        Me.UncollIndc = New System.Windows.Forms.TextBox
        Me.IntraPicDate = New System.Windows.Forms.TextBox
        Me.IntraPic = New System.Windows.Forms.TextBox
        Me.InterPicDate = New System.Windows.Forms.TextBox
        Me.InterPic = New System.Windows.Forms.TextBox
        Me.TelMktg = New System.Windows.Forms.TextBox
        Me.InsideWrMaint = New System.Windows.Forms.TextBox
        Me.TaxDist = New System.Windows.Forms.TextBox
        Me.OfficialNbr = New System.Windows.Forms.TextBox
        Me.ServType = New System.Windows.Forms.TextBox
        Me.LineStat = New System.Windows.Forms.TextBox
        Me.BillCycle = New System.Windows.Forms.TextBox
        Me.Directories = New System.Windows.Forms.TextBox
        Me.BnkDrft = New System.Windows.Forms.TextBox
        Me.BNSCode = New System.Windows.Forms.TextBox
        Me.CrClass = New System.Windows.Forms.TextBox
        Me.OrigSvcDate = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TreatHist = New System.Windows.Forms.Label
        Me.TreatHdr1 = New System.Windows.Forms.Label
        Me.TreatHdr2 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.IntPaidAmt = New System.Windows.Forms.TextBox
        Me.DepRefAmt1 = New System.Windows.Forms.TextBox
        Me.DepRecAmt = New System.Windows.Forms.TextBox
        Me.DepRefDate = New System.Windows.Forms.TextBox
        Me.DepRecDate = New System.Windows.Forms.TextBox
        Me.IntAppDate = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.CAMInfoPnl = New System.Windows.Forms.Panel
        Me.CAMInfoDGV = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label140 = New System.Windows.Forms.Label
        Me.Remarks = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.BRmksBtn = New System.Windows.Forms.Button
        Me.MRmksBtn = New System.Windows.Forms.Button
        Me.MRmkPnl = New System.Windows.Forms.Panel
        Me.MRmksAddBtn = New System.Windows.Forms.Button
        Me.Label159 = New System.Windows.Forms.Label
        Me.MRepRmkDGV = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BRmkPnl = New System.Windows.Forms.Panel
        Me.BRmksAddBtn = New System.Windows.Forms.Button
        Me.Label163 = New System.Windows.Forms.Label
        Me.BRmkDGV = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Billing = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.MUsecsBtn = New System.Windows.Forms.Button
        Me.DraftsBtn = New System.Windows.Forms.Button
        Me.CurChrgsBtn = New System.Windows.Forms.Button
        Me.HoldRelBtn = New System.Windows.Forms.Button
        Me.HistPartPayBtn = New System.Windows.Forms.Button
        Me.MUsecPnl = New System.Windows.Forms.Panel
        Me.MUsecDGV = New System.Windows.Forms.DataGridView
        Me.MUsec = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MUsecQty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MUsecDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MUsecRTbl = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label138 = New System.Windows.Forms.Label
        Me.MHoldRelPnl = New System.Windows.Forms.Panel
        Me.Label93 = New System.Windows.Forms.Label
        Me.MDraftPnl = New System.Windows.Forms.Panel
        Me.Label95 = New System.Windows.Forms.Label
        Me.MBillPayPnl = New System.Windows.Forms.Panel
        Me.PPayAmt = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.PayHistDGV = New System.Windows.Forms.DataGridView
        Me.TransType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHECKNBR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TOTLSERV = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PAYAMNT1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PAIDDATE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CASHTIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CASHREPI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLLTYPE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PMTTYPE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCurChgsPnl = New System.Windows.Forms.Panel
        Me.CustTax5 = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.MCurChgsDGV = New System.Windows.Forms.DataGridView
        Me.CCDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CCCityTax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CCStTAx = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CCFedTax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CCAmt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustTax4 = New System.Windows.Forms.TextBox
        Me.CustTax1 = New System.Windows.Forms.TextBox
        Me.TaxDesc5 = New System.Windows.Forms.Label
        Me.CustTax2 = New System.Windows.Forms.TextBox
        Me.CustTax3 = New System.Windows.Forms.TextBox
        Me.TaxDesc4 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.TaxDesc1 = New System.Windows.Forms.Label
        Me.TaxDesc3 = New System.Windows.Forms.Label
        Me.TaxDesc2 = New System.Windows.Forms.Label
        Me.OCC = New System.Windows.Forms.TabPage
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.OCCDescBtn = New System.Windows.Forms.Button
        Me.OCCHistBtn = New System.Windows.Forms.Button
        Me.OCCHistPnl = New System.Windows.Forms.Panel
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.OCCMunTaxInd = New System.Windows.Forms.TextBox
        Me.OCCLclTaxInd = New System.Windows.Forms.TextBox
        Me.OCCCtyTaxInd = New System.Windows.Forms.TextBox
        Me.OCCStTaxInd = New System.Windows.Forms.TextBox
        Me.OCCFedTxInd = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.PONbr = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.LoopNbr = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.ChrgCredit = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.OCCType = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.OCCHistDGV = New System.Windows.Forms.DataGridView
        Me.OTHEDESC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WORKDATE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BATCHNO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COSRNMBR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OTHRAMNT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OCCDescPnl = New System.Windows.Forms.Panel
        Me.OCCDescDGV = New System.Windows.Forms.DataGridView
        Me.OCCDspType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OCCDspAcct = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OCCDESC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label54 = New System.Windows.Forms.Label
        Me.General = New System.Windows.Forms.TabPage
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.EBPPValBtn = New System.Windows.Forms.Button
        Me.LocBtn = New System.Windows.Forms.Button
        Me.EmpBtn = New System.Windows.Forms.Button
        Me.DirBtn = New System.Windows.Forms.Button
        Me.DirPanel = New System.Windows.Forms.Panel
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.DirListFmt = New System.Windows.Forms.TextBox
        Me.DirListNbr = New System.Windows.Forms.TextBox
        Me.DirListStName = New System.Windows.Forms.TextBox
        Me.DirListStNbr = New System.Windows.Forms.TextBox
        Me.DirListName = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.LocPanel = New System.Windows.Forms.Panel
        Me.LocSec = New System.Windows.Forms.TextBox
        Me.LocPrim = New System.Windows.Forms.TextBox
        Me.LocAptNm = New System.Windows.Forms.TextBox
        Me.LocAptNbr = New System.Windows.Forms.TextBox
        Me.LocCommNm = New System.Windows.Forms.TextBox
        Me.LocStNm = New System.Windows.Forms.TextBox
        Me.LocStNoSuf = New System.Windows.Forms.TextBox
        Me.LocStNo = New System.Windows.Forms.TextBox
        Me.LocName = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.EBPPPanel = New System.Windows.Forms.Panel
        Me.Button7 = New System.Windows.Forms.Button
        Me.EBPPLoginID = New System.Windows.Forms.TextBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.EBPPAcctNM = New System.Windows.Forms.TextBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.EBPPMomName = New System.Windows.Forms.TextBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.EBPPIndc = New System.Windows.Forms.GroupBox
        Me.EBPPIndc4 = New System.Windows.Forms.TextBox
        Me.EBPPIndc3 = New System.Windows.Forms.TextBox
        Me.EBPPIndc2 = New System.Windows.Forms.TextBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.EBPPIndc1 = New System.Windows.Forms.TextBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.EBPPIndc5 = New System.Windows.Forms.TextBox
        Me.EBPPSiteAgmt = New System.Windows.Forms.TextBox
        Me.EBPPCustType = New System.Windows.Forms.TextBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.EBPPBillReady = New System.Windows.Forms.TextBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.EBPPSignUpDate = New System.Windows.Forms.TextBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.EBPPBirthMo = New System.Windows.Forms.TextBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.EBPPPasswd = New System.Windows.Forms.TextBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.EmpPanel = New System.Windows.Forms.Panel
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.SpouseSSN = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.SpouseBusPh = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.SpouseEmp = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.SpouseName = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.MaStatus = New System.Windows.Forms.ComboBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.TaxExpNbr = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.TaxIDNbr = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.DLNbr = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.SSN = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.EmpPhone = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.EmpPos = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.EmployDate = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Employer = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.BillOnTab = New System.Windows.Forms.TabPage
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.BLocBtn = New System.Windows.Forms.Button
        Me.BOCCHistBtn = New System.Windows.Forms.Button
        Me.BUsecBtn = New System.Windows.Forms.Button
        Me.BUsecPnl = New System.Windows.Forms.Panel
        Me.BadNbrSw1 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.BTelNbr = New System.Windows.Forms.TextBox
        Me.BUsecDGV = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label144 = New System.Windows.Forms.Label
        Me.BOCCHistPnl = New System.Windows.Forms.Panel
        Me.BOCCHistDGV = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label143 = New System.Windows.Forms.Label
        Me.BLocPnl = New System.Windows.Forms.Panel
        Me.BLocSec = New System.Windows.Forms.TextBox
        Me.BLocPrim = New System.Windows.Forms.TextBox
        Me.BLocAptNm = New System.Windows.Forms.TextBox
        Me.BLocAptNbr = New System.Windows.Forms.TextBox
        Me.BLocCommNm = New System.Windows.Forms.TextBox
        Me.BLocStNm = New System.Windows.Forms.TextBox
        Me.BLocStNoSuf = New System.Windows.Forms.TextBox
        Me.BLocStNo = New System.Windows.Forms.TextBox
        Me.BLocName = New System.Windows.Forms.TextBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Other = New System.Windows.Forms.TabPage
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.BillCycle1 = New System.Windows.Forms.TextBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.DueDate = New System.Windows.Forms.TextBox
        Me.BillDate = New System.Windows.Forms.TextBox
        Me.NetAmtDue = New System.Windows.Forms.TextBox
        Me.PrevBill = New System.Windows.Forms.TextBox
        Me.Payments = New System.Windows.Forms.TextBox
        Me.Adjustments = New System.Windows.Forms.TextBox
        Me.BalForward = New System.Windows.Forms.TextBox
        Me.CurCharges = New System.Windows.Forms.TextBox
        Me.TotAmtDue = New System.Windows.Forms.TextBox
        Me.PaidToDate = New System.Windows.Forms.TextBox
        Me.CurAmtDue = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TodaysDate = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.TelNbr = New System.Windows.Forms.TextBox
        Me.CustName = New System.Windows.Forms.TextBox
        Me.CustStNo = New System.Windows.Forms.TextBox
        Me.CustStNm = New System.Windows.Forms.TextBox
        Me.CustCity = New System.Windows.Forms.TextBox
        Me.CustSt = New System.Windows.Forms.TextBox
        Me.CustZip = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ContactNbr = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.KeyWord = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BadNbrSw = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.ServZip = New System.Windows.Forms.TextBox
        Me.ServStat = New System.Windows.Forms.TextBox
        Me.ServCity = New System.Windows.Forms.TextBox
        Me.ServStNm = New System.Windows.Forms.TextBox
        Me.ServStNo = New System.Windows.Forms.TextBox
        Me.AcctNmbr = New System.Windows.Forms.MaskedTextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.EMailAddr = New System.Windows.Forms.TextBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportToExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CurrentServicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutomaticUpdatesFromCTAServerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DataLoadingLbl = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.AS400NameLbl = New System.Windows.Forms.Label
        Me.AS400LibLbl = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.UpdateController1 = New Kjs.AppLife.Update.Controller.UpdateController(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label160 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.Label182 = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label191 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label192 = New System.Windows.Forms.Label
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label193 = New System.Windows.Forms.Label
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.DataGridView4 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label194 = New System.Windows.Forms.Label
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Label195 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Label196 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label197 = New System.Windows.Forms.Label
        Me.Label198 = New System.Windows.Forms.Label
        Me.Label199 = New System.Windows.Forms.Label
        Me.DataGridView5 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label200 = New System.Windows.Forms.Label
        Me.DataGridView6 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Label201 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label212 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label213 = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Label214 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.Label215 = New System.Windows.Forms.Label
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.Label216 = New System.Windows.Forms.Label
        Me.DataGridView7 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.DataGridView8 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label217 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.Label220 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label235 = New System.Windows.Forms.Label
        Me.Label236 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.Button18 = New System.Windows.Forms.Button
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.Label239 = New System.Windows.Forms.Label
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.Label240 = New System.Windows.Forms.Label
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.Label241 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label244 = New System.Windows.Forms.Label
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.Label245 = New System.Windows.Forms.Label
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.Label249 = New System.Windows.Forms.Label
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.Label250 = New System.Windows.Forms.Label
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.Label251 = New System.Windows.Forms.Label
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.Label252 = New System.Windows.Forms.Label
        Me.Label253 = New System.Windows.Forms.Label
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.Label254 = New System.Windows.Forms.Label
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.Label255 = New System.Windows.Forms.Label
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.Label256 = New System.Windows.Forms.Label
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.Label257 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label258 = New System.Windows.Forms.Label
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.Label259 = New System.Windows.Forms.Label
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label261 = New System.Windows.Forms.Label
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.Label262 = New System.Windows.Forms.Label
        Me.Label263 = New System.Windows.Forms.Label
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.Label264 = New System.Windows.Forms.Label
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.Label265 = New System.Windows.Forms.Label
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.Label266 = New System.Windows.Forms.Label
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.Label267 = New System.Windows.Forms.Label
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.Label268 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.DataGridView9 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label272 = New System.Windows.Forms.Label
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.DataGridView10 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label273 = New System.Windows.Forms.Label
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.Label274 = New System.Windows.Forms.Label
        Me.Label275 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Label278 = New System.Windows.Forms.Label
        Me.Label279 = New System.Windows.Forms.Label
        Me.Label280 = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.Panel33 = New System.Windows.Forms.Panel
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.SOEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox2.SuspendLayout()
        CType(Me.CustServDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustlookupDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Details.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.CAMInfoPnl.SuspendLayout()
        CType(Me.CAMInfoDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Remarks.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MRmkPnl.SuspendLayout()
        CType(Me.MRepRmkDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BRmkPnl.SuspendLayout()
        CType(Me.BRmkDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Billing.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.MUsecPnl.SuspendLayout()
        CType(Me.MUsecDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MHoldRelPnl.SuspendLayout()
        Me.MDraftPnl.SuspendLayout()
        Me.MBillPayPnl.SuspendLayout()
        CType(Me.PayHistDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MCurChgsPnl.SuspendLayout()
        CType(Me.MCurChgsDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OCC.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.OCCHistPnl.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.OCCHistDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OCCDescPnl.SuspendLayout()
        CType(Me.OCCDescDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.General.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.DirPanel.SuspendLayout()
        Me.LocPanel.SuspendLayout()
        Me.EBPPPanel.SuspendLayout()
        Me.EBPPIndc.SuspendLayout()
        Me.EmpPanel.SuspendLayout()
        Me.BillOnTab.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.BUsecPnl.SuspendLayout()
        CType(Me.BUsecDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BOCCHistPnl.SuspendLayout()
        CType(Me.BOCCHistDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BLocPnl.SuspendLayout()
        Me.Other.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel22.SuspendLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel30.SuspendLayout()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel31.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBox2.Controls.Add(Me.CustServDGV)
        Me.GroupBox2.Controls.Add(Me.CustlookupDGV)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 279)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(916, 191)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Current Services"
        '
        'CustServDGV
        '
        Me.CustServDGV.AllowUserToAddRows = False
        Me.CustServDGV.AllowUserToDeleteRows = False
        Me.CustServDGV.AllowUserToOrderColumns = True
        Me.CustServDGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.CustServDGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.CustServDGV.BackgroundColor = System.Drawing.SystemColors.Info
        Me.CustServDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustServDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ServName1, Me.ServCode, Me.ServDesc, Me.SvcAcctNbr, Me.Billon, Me.CUSTTELNUM})
        Me.CustServDGV.Location = New System.Drawing.Point(11, 19)
        Me.CustServDGV.Name = "CustServDGV"
        Me.CustServDGV.ReadOnly = True
        Me.CustServDGV.Size = New System.Drawing.Size(895, 166)
        Me.CustServDGV.TabIndex = 19
        '
        'ServName1
        '
        Me.ServName1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        Me.ServName1.DefaultCellStyle = DataGridViewCellStyle1
        Me.ServName1.HeaderText = "Service Name"
        Me.ServName1.Name = "ServName1"
        Me.ServName1.ReadOnly = True
        Me.ServName1.Width = 91
        '
        'ServCode
        '
        Me.ServCode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServCode.DefaultCellStyle = DataGridViewCellStyle2
        Me.ServCode.HeaderText = "Service Type"
        Me.ServCode.Name = "ServCode"
        Me.ServCode.ReadOnly = True
        Me.ServCode.Width = 88
        '
        'ServDesc
        '
        Me.ServDesc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServDesc.DefaultCellStyle = DataGridViewCellStyle3
        Me.ServDesc.HeaderText = "Service Description"
        Me.ServDesc.Name = "ServDesc"
        Me.ServDesc.ReadOnly = True
        Me.ServDesc.Width = 114
        '
        'SvcAcctNbr
        '
        Me.SvcAcctNbr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SvcAcctNbr.DefaultCellStyle = DataGridViewCellStyle4
        Me.SvcAcctNbr.HeaderText = "Master Account"
        Me.SvcAcctNbr.Name = "SvcAcctNbr"
        Me.SvcAcctNbr.ReadOnly = True
        Me.SvcAcctNbr.Width = 98
        '
        'Billon
        '
        Me.Billon.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Info
        Me.Billon.DefaultCellStyle = DataGridViewCellStyle5
        Me.Billon.HeaderText = "Bill On Account"
        Me.Billon.Name = "Billon"
        Me.Billon.ReadOnly = True
        Me.Billon.Width = 97
        '
        'CUSTTELNUM
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Info
        Me.CUSTTELNUM.DefaultCellStyle = DataGridViewCellStyle6
        Me.CUSTTELNUM.HeaderText = "Telephone Number"
        Me.CUSTTELNUM.Name = "CUSTTELNUM"
        Me.CUSTTELNUM.ReadOnly = True
        Me.CUSTTELNUM.Width = 113
        '
        'CustlookupDGV
        '
        Me.CustlookupDGV.AllowUserToAddRows = False
        Me.CustlookupDGV.AllowUserToDeleteRows = False
        Me.CustlookupDGV.AllowUserToOrderColumns = True
        Me.CustlookupDGV.BackgroundColor = System.Drawing.SystemColors.Info
        Me.CustlookupDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustlookupDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SearchNAME, Me.DIRCSTNO, Me.DIRCSTNM, Me.ACCOUNT_NUMBER, Me.MstrAcct, Me.CUSTTELNBR})
        Me.CustlookupDGV.Location = New System.Drawing.Point(11, 19)
        Me.CustlookupDGV.Name = "CustlookupDGV"
        Me.CustlookupDGV.ReadOnly = True
        Me.CustlookupDGV.Size = New System.Drawing.Size(895, 166)
        Me.CustlookupDGV.TabIndex = 20
        '
        'SearchNAME
        '
        Me.SearchNAME.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Info
        Me.SearchNAME.DefaultCellStyle = DataGridViewCellStyle7
        Me.SearchNAME.HeaderText = "Customer Name"
        Me.SearchNAME.Name = "SearchNAME"
        Me.SearchNAME.ReadOnly = True
        Me.SearchNAME.Width = 98
        '
        'DIRCSTNO
        '
        Me.DIRCSTNO.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Info
        Me.DIRCSTNO.DefaultCellStyle = DataGridViewCellStyle8
        Me.DIRCSTNO.HeaderText = "Street Number"
        Me.DIRCSTNO.Name = "DIRCSTNO"
        Me.DIRCSTNO.ReadOnly = True
        Me.DIRCSTNO.Width = 92
        '
        'DIRCSTNM
        '
        Me.DIRCSTNM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        InitializeDetailsAndRemarksTabs()
        InitializeBillingAndOCCTabs()
        InitializeGeneralTab()
        InitializeBillOnAndOtherTabs()
        InitializeCustomerBoxAndMenu()
        InitializeSpareDetailsAndRemarksPages()
        InitializeSpareBillingAndOCCPages()
        InitializeSpareGeneralAndBillOnPages()
        InitializeSpareOtherPagesAndForm()
    End Sub

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CurAmtDue As System.Windows.Forms.TextBox
    Friend WithEvents Payments As System.Windows.Forms.TextBox
    Friend WithEvents Adjustments As System.Windows.Forms.TextBox
    Friend WithEvents BalForward As System.Windows.Forms.TextBox
    Friend WithEvents CurCharges As System.Windows.Forms.TextBox
    Friend WithEvents TotAmtDue As System.Windows.Forms.TextBox
    Friend WithEvents PaidToDate As System.Windows.Forms.TextBox
    Friend WithEvents DueDate As System.Windows.Forms.TextBox
    Friend WithEvents BillDate As System.Windows.Forms.TextBox
    Friend WithEvents NetAmtDue As System.Windows.Forms.TextBox
    Friend WithEvents PrevBill As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Details As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PPayInd As System.Windows.Forms.TextBox
    Friend WithEvents BankDesc As System.Windows.Forms.TextBox
    Friend WithEvents CapitalCr As System.Windows.Forms.TextBox
    Friend WithEvents UncollIndc As System.Windows.Forms.TextBox
    Friend WithEvents IntraPicDate As System.Windows.Forms.TextBox
    Friend WithEvents IntraPic As System.Windows.Forms.TextBox
    Friend WithEvents InterPicDate As System.Windows.Forms.TextBox
    Friend WithEvents InterPic As System.Windows.Forms.TextBox
    Friend WithEvents TelMktg As System.Windows.Forms.TextBox
    Friend WithEvents InsideWrMaint As System.Windows.Forms.TextBox
    Friend WithEvents TaxDist As System.Windows.Forms.TextBox
    Friend WithEvents OfficialNbr As System.Windows.Forms.TextBox
    Friend WithEvents ServType As System.Windows.Forms.TextBox
    Friend WithEvents LineStat As System.Windows.Forms.TextBox
    Friend WithEvents BillCycle As System.Windows.Forms.TextBox
    Friend WithEvents Directories As System.Windows.Forms.TextBox
    Friend WithEvents BnkDrft As System.Windows.Forms.TextBox
    Friend WithEvents BNSCode As System.Windows.Forms.TextBox
    Friend WithEvents CrClass As System.Windows.Forms.TextBox
    Friend WithEvents OrigSvcDate As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Billing As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ContactNbr As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents KeyWord As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents EMailAddr As System.Windows.Forms.TextBox
    Friend WithEvents EmpPos As System.Windows.Forms.TextBox
    Friend WithEvents SSN As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents EmpPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents DLNbr As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TaxIDNbr As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TaxExpNbr As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents MaStatus As System.Windows.Forms.ComboBox
    Friend WithEvents SpouseName As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents SpouseEmp As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents SpouseSSN As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents SpouseBusPh As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents DirListName As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents DirListFmt As System.Windows.Forms.TextBox
    Friend WithEvents DirListNbr As System.Windows.Forms.TextBox
    Friend WithEvents DirListStName As System.Windows.Forms.TextBox
    Friend WithEvents DirListStNbr As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents CustServDGV As System.Windows.Forms.DataGridView
    Friend WithEvents CustlookupDGV As System.Windows.Forms.DataGridView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataLoadingLbl As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents OCCDescPnl As System.Windows.Forms.Panel
    Friend WithEvents OCCDescDGV As System.Windows.Forms.DataGridView
    Friend WithEvents OCCDspType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OCCDspAcct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OCCDESC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents InterLtIndc As System.Windows.Forms.TextBox
    Friend WithEvents EstmToll As System.Windows.Forms.TextBox
    Friend WithEvents IntraLtIndc As System.Windows.Forms.TextBox
    Friend WithEvents CCDraft As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents LocPanel As System.Windows.Forms.Panel
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents LocName As System.Windows.Forms.TextBox
    Friend WithEvents LocAptNm As System.Windows.Forms.TextBox
    Friend WithEvents LocAptNbr As System.Windows.Forms.TextBox
    Friend WithEvents LocCommNm As System.Windows.Forms.TextBox
    Friend WithEvents LocStNm As System.Windows.Forms.TextBox
    Friend WithEvents LocStNoSuf As System.Windows.Forms.TextBox
    Friend WithEvents LocStNo As System.Windows.Forms.TextBox
    Friend WithEvents LocSec As System.Windows.Forms.TextBox
    Friend WithEvents LocPrim As System.Windows.Forms.TextBox
    Friend WithEvents BillOnTab As System.Windows.Forms.TabPage
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents BLocBtn As System.Windows.Forms.Button
    Friend WithEvents BOCCHistBtn As System.Windows.Forms.Button
    Friend WithEvents BUsecBtn As System.Windows.Forms.Button
    Friend WithEvents EBPPValBtn As System.Windows.Forms.Button
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutomaticUpdatesFromCTAServerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents AS400NameLbl As System.Windows.Forms.Label
    Friend WithEvents AS400LibLbl As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents EBPPPanel As System.Windows.Forms.Panel
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents EBPPPasswd As System.Windows.Forms.TextBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents EBPPSignUpDate As System.Windows.Forms.TextBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents EBPPBirthMo As System.Windows.Forms.TextBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents EBPPMomName As System.Windows.Forms.TextBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents EBPPIndc As System.Windows.Forms.GroupBox
    Friend WithEvents EBPPAcctNM As System.Windows.Forms.TextBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents EBPPLoginID As System.Windows.Forms.TextBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents EBPPBillReady As System.Windows.Forms.TextBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents EBPPCustType As System.Windows.Forms.TextBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents EBPPIndc4 As System.Windows.Forms.TextBox
    Friend WithEvents EBPPIndc3 As System.Windows.Forms.TextBox
    Friend WithEvents EBPPIndc2 As System.Windows.Forms.TextBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents EBPPIndc1 As System.Windows.Forms.TextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents EBPPIndc5 As System.Windows.Forms.TextBox
    Friend WithEvents EBPPSiteAgmt As System.Windows.Forms.TextBox
    Friend WithEvents OTHEDESC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WORKDATE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BATCHNO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COSRNMBR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OTHRAMNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents AcctNmbr As System.Windows.Forms.MaskedTextBox
    Friend WithEvents UpdateController1 As Kjs.AppLife.Update.Controller.UpdateController
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ServStNo As System.Windows.Forms.TextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents ServZip As System.Windows.Forms.TextBox
    Friend WithEvents ServStat As System.Windows.Forms.TextBox
    Friend WithEvents ServCity As System.Windows.Forms.TextBox
    Friend WithEvents ServStNm As System.Windows.Forms.TextBox
    Friend WithEvents BadNbrSw As System.Windows.Forms.Label
    Friend WithEvents MUsecsBtn As System.Windows.Forms.Button
    Friend WithEvents MUsecPnl As System.Windows.Forms.Panel
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents MUsecDGV As System.Windows.Forms.DataGridView
    Friend WithEvents MUsec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MUsecQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MUsecDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MUsecRTbl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHECKNBR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTLSERV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAYAMNT1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAIDDATE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CASHTIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CASHREPI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLLTYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PMTTYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TreatHist As System.Windows.Forms.Label
    Friend WithEvents TreatHdr1 As System.Windows.Forms.Label
    Friend WithEvents TreatHdr2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents IntPaidAmt As System.Windows.Forms.TextBox
    Friend WithEvents DepRefAmt1 As System.Windows.Forms.TextBox
    Friend WithEvents DepRecAmt As System.Windows.Forms.TextBox
    Friend WithEvents DepRefDate As System.Windows.Forms.TextBox
    Friend WithEvents DepRecDate As System.Windows.Forms.TextBox
    Friend WithEvents IntAppDate As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents CAMInfoPnl As System.Windows.Forms.Panel
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents CAMInfoDGV As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents BUsecPnl As System.Windows.Forms.Panel
    Friend WithEvents BOCCHistPnl As System.Windows.Forms.Panel
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents BLocPnl As System.Windows.Forms.Panel
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents BUsecDGV As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BOCCHistDGV As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BLocSec As System.Windows.Forms.TextBox
    Friend WithEvents BLocPrim As System.Windows.Forms.TextBox
    Friend WithEvents BLocAptNm As System.Windows.Forms.TextBox
    Friend WithEvents BLocAptNbr As System.Windows.Forms.TextBox
    Friend WithEvents BLocCommNm As System.Windows.Forms.TextBox
    Friend WithEvents BLocStNm As System.Windows.Forms.TextBox
    Friend WithEvents BLocStNoSuf As System.Windows.Forms.TextBox
    Friend WithEvents BLocStNo As System.Windows.Forms.TextBox
    Friend WithEvents BLocName As System.Windows.Forms.TextBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents BTelNbr As System.Windows.Forms.TextBox
    Friend WithEvents TaxDesc1 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents CustTax1 As System.Windows.Forms.TextBox
    Friend WithEvents TaxDesc5 As System.Windows.Forms.Label
    Friend WithEvents TaxDesc4 As System.Windows.Forms.Label
    Friend WithEvents TaxDesc3 As System.Windows.Forms.Label
    Friend WithEvents TaxDesc2 As System.Windows.Forms.Label
    Friend WithEvents CustTax2 As System.Windows.Forms.TextBox
    Friend WithEvents CustTax5 As System.Windows.Forms.TextBox
    Friend WithEvents CustTax4 As System.Windows.Forms.TextBox
    Friend WithEvents CustTax3 As System.Windows.Forms.TextBox
    Friend WithEvents CCDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CCCityTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CCStTAx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CCFedTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CCAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MHoldRelPnl As System.Windows.Forms.Panel
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents BadNbrSw1 As System.Windows.Forms.Label
    Friend WithEvents ExportToExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentServicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchNAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIRCSTNO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIRCSTNM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACCOUNT_NUMBER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MstrAcct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CUSTTELNBR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServName1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SvcAcctNbr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Billon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CUSTTELNUM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents BillCycle1 As System.Windows.Forms.TextBox
    Friend WithEvents Remarks As System.Windows.Forms.TabPage
    Friend WithEvents MRmkPnl As System.Windows.Forms.Panel
    Friend WithEvents MRmksAddBtn As System.Windows.Forms.Button
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents MRepRmkDGV As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MRmksBtn As System.Windows.Forms.Button
    Friend WithEvents BRmksBtn As System.Windows.Forms.Button
    Friend WithEvents BRmkPnl As System.Windows.Forms.Panel
    Friend WithEvents BRmksAddBtn As System.Windows.Forms.Button
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents BRmkDGV As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
End Class
