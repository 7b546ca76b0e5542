Imports System.Data.Odbc
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms as its users meet them: on a UI thread of their own, with the modal
''' dialogs they open answered by the test, against the AS/400 stand-in.
''' </summary>
Public Module Ui
    Public Const User As String = "CAMUSER"
    Public Const Password As String = "cam400"

    ''' <summary>
    ''' Runs body on a new thread, so each test gets fresh default form instances.
    ''' </summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        ' The program starts from its output folder: it finds its pictures and parameters there.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim uiThread As New Thread(Sub()
                                       Try
                                           body()
                                       Catch ex As Exception
                                           failure = ExceptionDispatchInfo.Capture(ex)
                                       Finally
                                           ' Forms left open, or dialogs only hidden, would be painted or
                                           ' finalized after their thread ends.
                                           Dim forms As Object = ActAcctMaint.My.MyProject.Forms
                                           Dim hidden = forms.GetType().GetFields(BindingFlags.Public Or BindingFlags.Instance).Select(Function(fi) fi.GetValue(forms))
                                           For Each f As Form In Application.OpenForms.Cast(Of Form)().Concat(hidden.OfType(Of Form)()).ToList()
                                               f.Dispose()
                                           Next
                                       End Try
                                   End Sub)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        If Not uiThread.Join(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("A dialog was left waiting.")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Writes Company-Parms.xml in the layout UserPrefs writes, with the update check off.
    ''' </summary>
    Public Sub WriteParms(Optional ByVal AS400Name As String = "S1", Optional ByVal Email As String = "cs@example.com")
        Dim values() As String = {AS400Name, "", "CAMLIB", "Telco", "5551234567", Email, "0", "", "N/A", "N/A", "N"}
        Dim children As String = String.Join("", values.Select(Function(v, i) String.Format("<P{0}>{1}</P{0}>", i, v)))
        For i As Integer = values.Length To 19
            children &= String.Format("<P{0}>Y</P{0}>", i)
        Next
        File.WriteAllText("Company-Parms.xml", "<?xml version=""1.0""?><Defaults><CAM>" & children & "</CAM></Defaults>")
    End Sub

    Public Sub LogOn(ByVal dialog As Form, ByVal id As String, ByVal pwd As String)
        Dim screen As Signon = CType(dialog, Signon)
        screen.UserIDInput.Text = id
        screen.PwdInput.Text = pwd
        screen.AS400Logon.PerformClick()
    End Sub

    ''' <summary>
    ''' Starts the main window as the program does, past the sign-on of the test user.
    ''' </summary>
    Public Function SignedOn(ByVal dialogs As Dialogs) As Form1
        WriteParms()
        Return Start(dialogs)
    End Function

    ''' <summary>
    ''' Runs body on a UI thread of its own with the main window signed on, then closes it.
    ''' </summary>
    Public Sub RunSignedOn(ByVal body As Action(Of Form1, Dialogs))
        Run(Sub()
                Using ui As New Dialogs
                    Dim main As Form1 = SignedOn(ui)
                    body(main, ui)
                    If Not main.IsDisposed Then main.Close()
                End Using
            End Sub)
    End Sub

    Public Function Start(ByVal dialogs As Dialogs) As Form1
        dialogs.Answer("Signon", Sub(f) LogOn(f, User, Password))
        Dim main As New Form1
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' Raises a control's event as Windows Forms does for the user's action, through its On method.
    ''' </summary>
    Public Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    Public Sub DoubleClick(ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(0)
        Raise(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, row))
    End Sub

    Public Function Connect() As OdbcConnection
        Dim conn As New OdbcConnection("Driver={iSeries Access ODBC Driver};uid=" & User & ";pwd=" & Password)
        conn.Open()
        Return conn
    End Function

    Public Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Using conn As OdbcConnection = Connect(), cmd As New OdbcCommand(sql, conn)
            For Each value As Object In values
                cmd.Parameters.AddWithValue("p", value)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using conn As OdbcConnection = Connect(), cmd As New OdbcCommand(sql, conn)
            For Each value As Object In values
                cmd.Parameters.AddWithValue("p", value)
            Next
            Dim table As New DataTable
            table.Load(cmd.ExecuteReader())
            Return table
        End Using
    End Function
End Module

''' <summary>
''' Answers the modal dialogs opened on this thread: a message box is read and closed, any other
''' dialog gets the next answer queued under its name, and one with no answer is closed.
''' </summary>
Public Class Dialogs
    Implements IDisposable
    Private ReadOnly Answers As New Dictionary(Of String, Queue(Of Action(Of Form)))
    Private ReadOnly Answering As New HashSet(Of Form)
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Unanswered As New List(Of String)
    ''' <summary>
    ''' What the forms' event handlers threw: Windows Forms hands it to Application.ThreadException.
    ''' </summary>
    Public ReadOnly Errors As New List(Of Exception)
    Private WithEvents Clock As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New()
        AddHandler Application.ThreadException, AddressOf Failed
        Clock.Start()
    End Sub

    Private Sub Failed(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        Errors.Add(e.Exception)
    End Sub

    ''' <summary>
    ''' Queues a reply for the next dialog of that name; "InputBox" names Visual Basic's input box.
    ''' </summary>
    Public Sub Answer(ByVal name As String, ByVal reply As Action(Of Form))
        If Not Answers.ContainsKey(name) Then Answers(name) = New Queue(Of Action(Of Form))
        Answers(name).Enqueue(reply)
    End Sub

    Public Function MessagesText() As String
        Return String.Join(vbLf, Messages)
    End Function

    Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible OrElse Not Answering.Add(f) Then Continue For
            AddHandler f.VisibleChanged, AddressOf Hidden
            Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' Visual Basic's input box is a plain Form.
            Dim name As String = If(f.GetType() Is GetType(Form), "InputBox", f.Name)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(f)))
                f.Close()
            ElseIf Answers.ContainsKey(name) AndAlso Answers(name).Count > 0 Then
                ' Posted, so that a dialog the answer opens is answered by a later tick: Mono does
                ' not tick a timer again while its Tick handler runs.
                Dim reply As Action(Of Form) = Answers(name).Dequeue()
                f.BeginInvoke(Sub()
                                  Try
                                      reply(f)
                                  Catch ex As Exception
                                      Errors.Add(ex)
                                      f.Close()
                                  End Try
                              End Sub)
            Else
                Unanswered.Add(name)
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' A dialog shown again, as a default instance is, is answered again.
    ''' </summary>
    Private Sub Hidden(ByVal sender As Object, ByVal e As EventArgs)
        Dim f As Form = CType(sender, Form)
        If f.Visible Then Return
        RemoveHandler f.VisibleChanged, AddressOf Hidden
        Answering.Remove(f)
    End Sub

    ''' <summary>
    ''' Types text into an input box and presses OK.
    ''' </summary>
    Public Shared Sub Reply(ByVal box As Form, ByVal text As String)
        Dim controls = box.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)().Concat({c}))
        controls.OfType(Of TextBox)().First().Text = text
        controls.OfType(Of Button)().First(Function(b) b.Text.Contains("OK")).PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveHandler Application.ThreadException, AddressOf Failed
        Clock.Dispose()
    End Sub
End Class
