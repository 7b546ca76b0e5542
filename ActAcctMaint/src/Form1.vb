Option Explicit On 

Imports System.ComponentModel
Imports System.Security.Permissions
Imports System.IO.Ports
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Runtime.Serialization.Formatters.Binary
Imports Kjs.AppLife.Update.Controller
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.Math


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declares the controls of a Windows Forms form and the values its code keeps between calls;
    ''' the first field is a component container that stays Nothing until assigned. The control
    ''' fields name panels, tab pages, group boxes, grids, buttons, labels, text boxes and a menu
    ''' item, and code reaches each one by field name instead of searching the Controls collection.
    ''' Each control field is WithEvents, so a method with a Handles clause naming that field is
    ''' bound to its events, and assigning another control to the field moves the binding to the new
    ''' object. The other state falls into two kinds: Shared fields keep one copy for the whole
    ''' application, while Dim and Public instance fields belong to a single Form1 object. No
    ''' declaration here has an initializer, so every String, array and object field starts as
    ''' Nothing, every number as 0 and every Boolean as False until other code sets it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend access lets any class in the same assembly read these control fields or assign a
    ''' different control to them, so code outside Form1 can change what a field points at and which
    ''' object its Handles clauses are bound to.
    ''' </summary>
    Friend WithEvents Panel1 As Panel
    ''' <summary>
    ''' A TabPage shows on screen only after it is added to a TabControl's TabPages collection;
    ''' holding it in a field does not place it anywhere, and removing it from that collection hides
    ''' it without clearing this field.
    ''' </summary>
    Friend WithEvents OCC As TabPage
    Friend WithEvents OCCHistPnl As Panel
    Friend WithEvents OCCMunTaxInd As TextBox
    Friend WithEvents OCCLclTaxInd As TextBox
    Friend WithEvents OCCCtyTaxInd As TextBox
    Friend WithEvents OCCStTaxInd As TextBox
    Friend WithEvents OCCFedTxInd As TextBox
    Friend WithEvents Label65 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents PONbr As TextBox
    Friend WithEvents Label59 As Label
    Friend WithEvents LoopNbr As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents ChrgCredit As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents OCCType As TextBox
    Friend WithEvents Label22 As Label
    ''' <summary>
    ''' A DataGridView takes its rows from DataSource when one is set, and while it is data-bound,
    ''' Rows.Add throws InvalidOperationException, so rows must then be changed through the bound
    ''' source rather than through the grid.
    ''' </summary>
    Friend WithEvents OCCHistDGV As DataGridView
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Other As TabPage
    Friend WithEvents General As TabPage
    Friend WithEvents DirPanel As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents DirBtn As Button
    Friend WithEvents LocBtn As Button
    Friend WithEvents EmpBtn As Button
    Friend WithEvents OCCHistBtn As Button
    Friend WithEvents HistPartPayBtn As Button
    Friend WithEvents OCCDescBtn As Button
    Friend WithEvents DraftsBtn As Button
    Friend WithEvents CurChrgsBtn As Button
    Friend WithEvents HoldRelBtn As Button
    Friend WithEvents MBillPayPnl As Panel
    ''' <summary>
    ''' TextBox.Text is always a String, so turning it into an amount needs a conversion: CDbl("")
    ''' or CDbl("12a") throws InvalidCastException, while Double.TryParse returns False and leaves
    ''' its output at 0, so the two ways differ in how a blank or mistyped entry must be handled.
    ''' </summary>
    Friend WithEvents PPayAmt As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents PayHistDGV As DataGridView
    Friend WithEvents TodaysDate As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents MCurChgsDGV As DataGridView
    Friend WithEvents MDraftPnl As Panel
    Friend WithEvents MCurChgsPnl As Panel
    Friend WithEvents EmpPanel As Panel
    Friend WithEvents Label53 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Employer As TextBox
    Friend WithEvents Label71 As Label
    Friend WithEvents EmployDate As TextBox
    Friend WithEvents TelNbr As TextBox
    Friend WithEvents CustName As TextBox
    Friend WithEvents CustStNo As TextBox
    Friend WithEvents CustStNm As TextBox
    Friend WithEvents CustCity As TextBox
    Friend WithEvents CustSt As TextBox
    Friend WithEvents CustZip As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label162 As Label
    Friend WithEvents Label164 As Label
    Friend WithEvents Label165 As Label
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents Label166 As Label
    Friend WithEvents Label167 As Label
    Friend WithEvents Label168 As Label
    Friend WithEvents Label169 As Label
    Friend WithEvents Label170 As Label
    Friend WithEvents Label171 As Label
    Friend WithEvents Label172 As Label
    Friend WithEvents Label173 As Label
    Friend WithEvents Label174 As Label
    Friend WithEvents Label175 As Label
    Friend WithEvents Label176 As Label
    Friend WithEvents Label177 As Label
    Friend WithEvents Label178 As Label
    Friend WithEvents Label179 As Label
    Friend WithEvents Label180 As Label
    Friend WithEvents Label181 As Label
    Friend WithEvents Label182 As Label
    Friend WithEvents Label183 As Label
    Friend WithEvents Label184 As Label
    Friend WithEvents Label185 As Label
    Friend WithEvents Label186 As Label
    Friend WithEvents Label187 As Label
    Friend WithEvents Label188 As Label
    Friend WithEvents Label189 As Label
    Friend WithEvents Label190 As Label
    Friend WithEvents Panel8 As Panel
    ''' <summary>
    ''' Holding grid columns as fields lets code reach a column by name instead of by its index in
    ''' Columns, which shifts when columns are inserted or removed; a column object can sit in only
    ''' one grid at a time, and adding one that already belongs to another DataGridView throws
    ''' InvalidOperationException.
    ''' </summary>
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents Label191 As Label
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Button4 As Button
    Friend WithEvents Label192 As Label
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Button5 As Button
    Friend WithEvents Label193 As Label
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Button6 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Panel15 As Panel
    Friend WithEvents DataGridView4 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents Label194 As Label
    Friend WithEvents Panel16 As Panel
    Friend WithEvents Label195 As Label
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Label196 As Label
    Friend WithEvents Panel18 As Panel
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents Label197 As Label
    Friend WithEvents Label198 As Label
    Friend WithEvents Label199 As Label
    Friend WithEvents DataGridView5 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As DataGridViewTextBoxColumn
    Friend WithEvents Panel19 As Panel
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents Label200 As Label
    Friend WithEvents DataGridView6 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn41 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As DataGridViewTextBoxColumn
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents Label201 As Label
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents Label202 As Label
    Friend WithEvents Label203 As Label
    Friend WithEvents Label204 As Label
    Friend WithEvents Label205 As Label
    Friend WithEvents Label206 As Label
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Panel20 As Panel
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Panel21 As Panel
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents Label207 As Label
    Friend WithEvents Label208 As Label
    Friend WithEvents Label209 As Label
    Friend WithEvents Label210 As Label
    Friend WithEvents Label211 As Label
    Friend WithEvents Label212 As Label
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents Label213 As Label
    Friend WithEvents TextBox43 As TextBox
    Friend WithEvents Label214 As Label
    Friend WithEvents TextBox44 As TextBox
    Friend WithEvents Label215 As Label
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents Label216 As Label
    Friend WithEvents DataGridView7 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn46 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As DataGridViewTextBoxColumn
    Friend WithEvents Panel22 As Panel
    Friend WithEvents DataGridView8 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn51 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As DataGridViewTextBoxColumn
    Friend WithEvents Label217 As Label
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents Panel23 As Panel
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Panel24 As Panel
    Friend WithEvents Label218 As Label
    Friend WithEvents Label219 As Label
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents TextBox47 As TextBox
    Friend WithEvents TextBox48 As TextBox
    Friend WithEvents TextBox49 As TextBox
    Friend WithEvents TextBox50 As TextBox
    Friend WithEvents Label220 As Label
    Friend WithEvents Label221 As Label
    Friend WithEvents Label222 As Label
    Friend WithEvents Label223 As Label
    Friend WithEvents Label224 As Label
    Friend WithEvents Label225 As Label
    Friend WithEvents Label226 As Label
    Friend WithEvents Panel25 As Panel
    Friend WithEvents TextBox51 As TextBox
    Friend WithEvents TextBox52 As TextBox
    Friend WithEvents TextBox53 As TextBox
    Friend WithEvents TextBox54 As TextBox
    Friend WithEvents TextBox55 As TextBox
    Friend WithEvents TextBox56 As TextBox
    Friend WithEvents TextBox57 As TextBox
    Friend WithEvents TextBox58 As TextBox
    Friend WithEvents TextBox59 As TextBox
    Friend WithEvents Label227 As Label
    Friend WithEvents Label228 As Label
    Friend WithEvents Label229 As Label
    Friend WithEvents Label230 As Label
    Friend WithEvents Label231 As Label
    Friend WithEvents Label232 As Label
    Friend WithEvents Label233 As Label
    Friend WithEvents Label234 As Label
    Friend WithEvents Label235 As Label
    Friend WithEvents Label236 As Label
    Friend WithEvents Label237 As Label
    Friend WithEvents Label238 As Label
    Friend WithEvents Panel26 As Panel
    Friend WithEvents Button18 As Button
    Friend WithEvents TextBox60 As TextBox
    Friend WithEvents Label239 As Label
    Friend WithEvents TextBox61 As TextBox
    Friend WithEvents Label240 As Label
    Friend WithEvents TextBox62 As TextBox
    Friend WithEvents Label241 As Label
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents TextBox63 As TextBox
    Friend WithEvents TextBox64 As TextBox
    Friend WithEvents TextBox65 As TextBox
    Friend WithEvents Label242 As Label
    Friend WithEvents Label243 As Label
    Friend WithEvents Label244 As Label
    Friend WithEvents TextBox66 As TextBox
    Friend WithEvents Label245 As Label
    Friend WithEvents TextBox67 As TextBox
    Friend WithEvents TextBox68 As TextBox
    Friend WithEvents TextBox69 As TextBox
    Friend WithEvents Label246 As Label
    Friend WithEvents Label247 As Label
    Friend WithEvents Label248 As Label
    Friend WithEvents TextBox70 As TextBox
    Friend WithEvents Label249 As Label
    Friend WithEvents TextBox71 As TextBox
    Friend WithEvents Label250 As Label
    Friend WithEvents TextBox72 As TextBox
    Friend WithEvents Label251 As Label
    Friend WithEvents TextBox73 As TextBox
    Friend WithEvents Label252 As Label
    Friend WithEvents Label253 As Label
    Friend WithEvents Panel27 As Panel
    ''' <summary>
    ''' Value on a DateTimePicker is always a DateTime, never Nothing, and setting it outside the
    ''' MinDate to MaxDate range throws ArgumentOutOfRangeException, so a date copied into it from
    ''' the text fields below must first be parsed and checked against that range.
    ''' </summary>
    Friend WithEvents DateTimePicker3 As DateTimePicker
    Friend WithEvents DateTimePicker4 As DateTimePicker
    Friend WithEvents TextBox74 As TextBox
    Friend WithEvents Label254 As Label
    Friend WithEvents TextBox75 As TextBox
    Friend WithEvents Label255 As Label
    Friend WithEvents TextBox76 As TextBox
    Friend WithEvents Label256 As Label
    Friend WithEvents TextBox77 As TextBox
    Friend WithEvents Label257 As Label
    ''' <summary>
    ''' When nothing is chosen, SelectedIndex is -1 and SelectedItem is Nothing, so code that reads
    ''' SelectedItem.ToString() without checking first throws NullReferenceException on a form where
    ''' the user has not yet picked an entry.
    ''' </summary>
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label258 As Label
    Friend WithEvents TextBox78 As TextBox
    Friend WithEvents Label259 As Label
    Friend WithEvents TextBox79 As TextBox
    Friend WithEvents Label260 As Label
    Friend WithEvents Label261 As Label
    Friend WithEvents TextBox80 As TextBox
    Friend WithEvents Label262 As Label
    Friend WithEvents Label263 As Label
    Friend WithEvents TextBox81 As TextBox
    Friend WithEvents Label264 As Label
    Friend WithEvents TextBox82 As TextBox
    Friend WithEvents Label265 As Label
    Friend WithEvents TextBox83 As TextBox
    Friend WithEvents Label266 As Label
    Friend WithEvents TextBox84 As TextBox
    Friend WithEvents Label267 As Label
    Friend WithEvents TextBox85 As TextBox
    Friend WithEvents Label268 As Label
    Friend WithEvents Label269 As Label
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents Panel28 As Panel
    Friend WithEvents Button19 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Panel29 As Panel
    Friend WithEvents Label270 As Label
    Friend WithEvents Label271 As Label
    Friend WithEvents TextBox86 As TextBox
    Friend WithEvents DataGridView9 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn54 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As DataGridViewTextBoxColumn
    Friend WithEvents Label272 As Label
    Friend WithEvents Panel30 As Panel
    Friend WithEvents DataGridView10 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn58 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As DataGridViewTextBoxColumn
    Friend WithEvents Label273 As Label
    Friend WithEvents Panel31 As Panel
    Friend WithEvents TextBox87 As TextBox
    Friend WithEvents TextBox88 As TextBox
    Friend WithEvents TextBox89 As TextBox
    Friend WithEvents TextBox90 As TextBox
    Friend WithEvents TextBox91 As TextBox
    Friend WithEvents TextBox92 As TextBox
    Friend WithEvents TextBox93 As TextBox
    Friend WithEvents TextBox94 As TextBox
    Friend WithEvents TextBox95 As TextBox
    Friend WithEvents Label274 As Label
    Friend WithEvents Label275 As Label
    Friend WithEvents Label276 As Label
    Friend WithEvents Label277 As Label
    Friend WithEvents Label278 As Label
    Friend WithEvents Label279 As Label
    Friend WithEvents Label280 As Label
    Friend WithEvents Label281 As Label
    Friend WithEvents Label282 As Label
    Friend WithEvents Label283 As Label
    Friend WithEvents Label284 As Label
    Friend WithEvents Label285 As Label
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents Panel32 As Panel
    Friend WithEvents Panel33 As Panel
    Friend WithEvents TabPage9 As TabPage
    ''' <summary>
    ''' Declared WithEvents like the buttons, so a method ending in Handles
    ''' SOEntryToolStripMenuItem.Click runs when the item is clicked, whether through the mouse, the
    ''' keyboard or a call to PerformClick.
    ''' </summary>
    Friend WithEvents SOEntryToolStripMenuItem As ToolStripMenuItem

#Region "form variables"
    ''' <summary>
    ''' Shared fields have one copy for the whole application and can be read as Form1.XMLFunc from
    ''' any class without a form instance. A second Form1 opened in the same process reads and
    ''' overwrites the same values, and they keep their values after the form that set them is
    ''' closed. The String fields here are Nothing until assigned, not an empty string.
    ''' </summary>
    Public Shared XMLFunc As String
    Public Shared AS400 As String
    Public Shared Libl As String
    ''' <summary>
    ''' Kept as text, so comparing two such dates with &lt; or &gt; follows character order and
    ''' matches calendar order only when both strings use the same fixed-width, year-first layout;
    ''' with month-first text, "12" sorts after "02" no matter which year each string holds.
    ''' </summary>
    Public Shared CurDate As String
    Public Shared badPass As String
    Public Shared WebInfo As String
    Public Shared SelBillDate As String
    Public Shared SelTransAct As String
    Public Shared SelBillOnNbr As String
    Public Shared DayNight As String
    Public Shared CapCNmbr As String
    Public Shared AcctType As String
    ''' <summary>
    ''' Dim at class level makes a field Private. These are three independent Booleans, each
    ''' starting False, so more than one can be True at the same time.
    ''' </summary>
    Dim SearchByTel As Boolean
    Dim SearchByAcct As Boolean
    Dim SearchByName As Boolean
    ''' <summary>
    ''' Public instance fields, unlike the Shared ones, are reached only through a particular Form1
    ''' object, and each new form starts them at 0.
    ''' </summary>
    Public InvalidTelNbr As Integer
    Dim CAMInfoPnlIndc As Boolean
    ''' <summary>
    ''' Declared with two dimensions and no bounds, so the array is Nothing until a ReDim sizes it,
    ''' and indexing it before then throws NullReferenceException. ReDim Preserve can change only
    ''' the last dimension of a multidimensional array, so a count that grows one row at a time can
    ''' only grow in the second index, not the first.
    ''' </summary>
    Dim AcctArray(,) As String
    ''' <summary>
    ''' Same rules as AcctArray: Nothing until a ReDim sizes it, and only the last dimension can
    ''' grow under ReDim Preserve. New Double elements start at 0.
    ''' </summary>
    Dim TaxArray(,) As Double
    ''' <summary>
    ''' Starts at 0 for each form. ReDim takes upper bounds rather than lengths, so ReDim
    ''' TaxArray(1, ArrayCntr) with ArrayCntr at 4 makes 2 × 5 = 10 elements, indices 0 to 1 and 0
    ''' to 4; a counter used as a bound therefore gives one more slot than its value.
    ''' </summary>
    Dim ArrayCntr As Integer
    Public BadAcctIndc As Integer
    Dim PendBilIndc As Integer
    ''' <summary>
    ''' These running amounts belong to the form instance and start at 0 for each new form. A total
    ''' read before a lookup has set it gives 0, not an error.
    ''' </summary>
    Dim csBalForward As Double
    Dim csPrevBill As Double
    Dim csPrevPaid As Double
    Dim csPayments As Double
    Dim csadjustments As Double
    Dim csCurChrgs As Double
    Dim csTotDue As Double
    Dim csPaidtoDate As Double
    Dim csCurAmtDue As Double
    Dim csNetAmtDue As Double
    Dim VarLength As Integer
    Dim EBPPInd As Integer
    Dim RevCnt As Integer
    ''' <summary>
    ''' Shared, so there is one value for the whole application, unlike the OCC fields around it,
    ''' which belong to each form.
    ''' </summary>
    Public Shared OCCPendDate As String
    ''' <summary>
    ''' An Integer holds at most 2,147,483,647, so any eight-digit number fits here; if a date is
    ''' held as digits, comparing two such numbers orders them by date only when both put the year
    ''' digits first, then month, then day.
    ''' </summary>
    Public Tempdate1 As Integer
    ''' <summary>
    ''' Double stores amounts in binary floating point, so 0.1 + 0.2 gives 0.30000000000000004
    ''' rather than exactly 0.3; comparing a sum with a cent amount, or showing it, needs rounding
    ''' first, such as Round(x, 2), which the System.Math import lets code write without the Math
    ''' prefix.
    ''' </summary>
    Dim OCCBilAmt As Double
    Dim OCCBilDate As String
    Dim OCCGrandTot As Double
    Dim OCCDesc1 As String
    Dim HistPayAmt As Double
    Dim HistPayDate As String
    Dim HistCheckNbr As String
    Dim HistCashRepi As String
    Dim HistCollType As String
    ''' <summary>
    ''' Integer, so a time kept as digits loses a leading zero: "0930" is held as 930.
    ''' </summary>
    Dim HistCashTime As Integer
    Dim HistPmtType As String
    Dim HistBilAmt As Double
    Dim HistDircName As String
    ''' <summary>
    ''' Ten String fields with the same type and default value, each Nothing until assigned; the
    ''' &amp; operator treats Nothing as empty text, so "A" &amp; Future1 gives "A", but calling a
    ''' method such as Future1.Trim() before assignment throws NullReferenceException.
    ''' </summary>
    Dim Future1 As String
    Dim Future2 As String
    Dim Future3 As String
    Dim Future4 As String
    Dim Future5 As String
    Dim Future6 As String
    Dim Future7 As String
    Dim Future8 As String
    Dim Future9 As String
    Dim Future10 As String
    Dim AutoUpdateChk As String
    ''' <summary>
    ''' A Double step beside an Integer counter: converting a Double to Integer rounds a half to the
    ''' even neighbour, so CInt(2.5) gives 2 and CInt(3.5) gives 4, and a progress count built from
    ''' repeated Double steps can land one short of or one past the expected total.
    ''' </summary>
    Dim PB1Step As Double
    Dim PB1Counter As Integer
    Dim CurDbDate1 As String
    Dim AS400Name As String
    Dim AS400IP As String
    Dim AS400Lib As String
    Dim CompName As String
    Dim CompTelEntry As String
    Dim CompEmailEntry As String
    Dim SmtpAuthIndc As String
    Dim SmtpMailSrv As String
    Dim XMLUserIdEMail As String
    Dim XMLPasswdEmail As String
    Dim ExcelPrompt As String
    Public StartIndc As Integer
    Dim CurDbDate As String
    Dim WorkDate1 As String
    Dim BillDate1 As String
    ''' <summary>
    ''' Public, so other classes can reach this connection through the form instance. It is Nothing
    ''' until assigned. An OdbcCommand needs the connection open, or ExecuteReader throws
    ''' InvalidOperationException. An OdbcDataAdapter Fill opens a closed connection itself and
    ''' closes it again afterwards.
    ''' </summary>
    Public conn As OdbcConnection
    Dim myDBConn As ConnDBDtails
    Dim TempCounter As Integer
    Dim x As Integer
    Dim Tparm1 As Double
    Dim Tparm2 As Double
    Dim Tparm3 As Double
    Dim Tparm4 As Double
    Dim Tparm5 As Double
    Dim QryStr As String
    Dim QryStr1 As String
    Dim QryStr2 As String
    Dim QryStr3 As String
    Dim QryStr4 As String
    Dim Parm1 As String
    Dim Var1 As String
    Dim Var2 As String
    Dim Var3 As String
    Dim Var4 As String
    Dim Var5 As String
    Dim Var6 As String
    Dim Var7 As String
    Dim Var8 As String
    Dim Var9 As String
    Dim Var10 As String
    Dim Var11 As String
    Dim Var12 As String
    Dim TelNbrNPA As String
    Dim TelNbrNXX As String
    Dim TelNbrKD As String
    Dim AcctNmbrKD As String
    Dim NameKD As String
    Dim AddressKD As String
    Dim PrevTelNbr As String
    Dim PrevAcctNbr As String
    Dim PrevCustName As String
    Dim PrevCustAddr As String
    Dim BPHBillDate As String
    Dim BPHEndDate As String
    Dim BPHBegDate As String
    Dim BPHBillDate1 As String
    Dim CCSSN As String
    Dim BPHTotlServ As Double
    Dim cntr1 As Integer
    Dim cntr2 As Integer
    ''' <summary>
    ''' An Integer keeps no leading zeros, so text "0042" stored here becomes 42 and converts back
    ''' to fewer digits than it started with. The range ends at 2,147,483,647: every nine-digit
    ''' value fits, but a ten-digit value above that limit overflows.
    ''' </summary>
    Public CCSSN1 As Integer
    Dim TotBilled As Double
    Dim DGVRmkName As String
    ''' <summary>
    ''' Three separate Integers, so building a date with New DateTime(NTempYr, NTempMo, NTempDa)
    ''' throws ArgumentOutOfRangeException while any of them is still 0, since year, month and day
    ''' must each be at least 1; month 2 with day 30 throws in any year as well.
    ''' </summary>
    Public NTempYr As Integer
    Public NTempMo As Integer
    Public NTempDa As Integer
    Dim CustFTaxInd As String
    Dim CustSTaxInd As String
    Dim CustCTaxInd As String
    Dim CustLTaxInd As String
    Dim CustMTaxInd As String
    Dim TotTax As Double
    Dim TelNbrRef As String
    Dim HistCntr As Integer
    ''' <summary>
    ''' These are the String counterparts of the NTemp Integers above: text keeps a leading zero
    ''' such as "07", but CInt("07") gives 7 and 7.ToString() gives "7", so writing a value back as
    ''' two digits needs a format such as 7.ToString("00"), and "7" sorts after "10" as text.
    ''' </summary>
    Dim TempTime As String
    Dim Timehh As String
    Dim Timemm As String
    Dim TempDate As String
    Dim TempYr As String
    Dim TempMo As String
    Dim TempDa As String
    Public TaxRef As Integer
    Public TaxType As Integer
    Public OCCCntr As Integer
    Dim MstrIndc As Integer
    Public FirstPass As Integer
    ''' <summary>
    ''' Same rule as the cs amounts above: they belong to the instance and stay 0 until set.
    ''' </summary>
    Dim BalFor As Double
    Dim CurChg As Double
    Dim PayToDate As Double
    Dim TotDue As Double
    Dim CurDue As Double
    Dim NetDue As Double
    ''' <summary>
    ''' Shared like the fields at the top of this region, so this account number outlives the form
    ''' instance and other forms can read it as Form1.RmkAcctNbr. LastRmkNbr and NextRmkSeq below
    ''' belong to each instance and start at 0 for every new Form1.
    ''' </summary>
    Public Shared RmkAcctNbr As String
    Dim NewAddRmks As String
    Dim NewRmkType As String
    ''' <summary>
    ''' Like the other String fields in this region, this is Nothing until assigned; comparing
    ''' Nothing with = and "" gives True in Visual Basic, while Nothing.Length throws
    ''' NullReferenceException, so the two kinds of check give different results on an unset field.
    ''' </summary>
    Dim OrderNmbr As String
    Public LastRmkNbr As Integer
    Public NextRmkSeq As Integer
#End Region
End Class
