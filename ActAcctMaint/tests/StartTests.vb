Imports System.IO
Imports System.Xml

''' <summary>
''' Start-up, sign-on and the menus that need no account: Company Parameters, About, updates, Exit.
''' </summary>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test. Deleting the parameters file here makes every
    ''' test start as a first run unless it writes the file itself.
    ''' </summary>
    Public Sub New()
        File.Delete("Company-Parms.xml")
    End Sub

    ''' <summary>
    ''' The file is reread on each call, so a value reflects what the program last wrote. Children
    ''' are picked by position: in the layout WriteParms writes, 0 is the system name, 3 the company
    ''' name, 5 the contact email and 10 the update flag.
    ''' </summary>
    Private Shared Function Parm(ByVal index As Integer) As String
        Dim doc As New XmlDocument
        doc.Load("Company-Parms.xml")
        Return doc.SelectSingleNode("/Defaults/CAM").ChildNodes(index).InnerText
    End Function

    ''' <summary>
    ''' No parameters file exists, so start-up must open UserPrefs before sign-on. The answer queued
    ''' here fills it in and saves.
    ''' </summary>
    <Fact>
    Public Sub FirstRunSavesCompanyParametersChecksForUpdatesAndSignsOn()
        Run(Sub()
                Using ui As New Dialogs
                    ' The reply is queued before Start. The dialog opens while the main window
                    ' loads, and it would be closed as unanswered if nothing were waiting.
                    ui.Answer("UserPrefs", Sub(f)
                                               Dim prefs As UserPrefs = CType(f, UserPrefs)
                                               prefs.AS400Name.Text = "S1"
                                               prefs.AS400Lib.Text = "CAMLIB"
                                               prefs.CompEmailEntry.Text = "cs@example.com"
                                               prefs.CompEmailVal.Text = "cs@example.com"
                                               prefs.SmtpAuth.Checked = True
                                               prefs.SmtpPasswd.Text = "mailpw"
                                               prefs.SavePrefs.PerformClick()
                                           End Sub)
                    Dim main As Form1 = Start(ui)
                    Assert.Equal("S1", Parm(0))
                    ' The mail password typed in must not appear anywhere in the saved file, not
                    ' merely at its own position.
                    Assert.DoesNotContain("mailpw", File.ReadAllText("Company-Parms.xml"))
                    ' The first save turns the update check on. Index 10 holds "Y", the menu item
                    ' is checked, and the check already ran once during start-up.
                    Assert.Equal("Y", Parm(10))
                    Assert.Equal("S1", main.AS400NameLbl.Text)
                    Assert.Contains("No update service could be reached at http://updates.example", ui.MessagesText())
                    Assert.Equal(CheckState.Checked, main.AutomaticUpdatesFromCTAServerToolStripMenuItem.CheckState)
                    Assert.True(main.Visible)
                    ' Every dialog opened found a queued reply, and no event handler threw.
                    Assert.Empty(ui.Unanswered)
                    Assert.Empty(ui.Errors)
                    main.Close()
                End Using
            End Sub)
    End Sub
    <Fact>
    Public Sub FirstRunRefusesAReEnteredEmailThatDiffers()
        Run(Sub()
                Using ui As New Dialogs
                    ' The flag starts True, so the later assert fails if the reply never ran as
                    ' well as if the file was written.
                    Dim writtenWhenRefused As Boolean = True
                    ui.Answer("UserPrefs", Sub(f)
                                               Dim prefs As UserPrefs = CType(f, UserPrefs)
                                               prefs.CompEmailEntry.Text = "cs@example.com"
                                               prefs.CompEmailVal.Text = "sc@example.com"
                                               prefs.SavePrefs.PerformClick()
                                               ' The file is checked between the two clicks. A
                                               ' refused save must write nothing.
                                               writtenWhenRefused = File.Exists("Company-Parms.xml")
                                               ' The second click, with matching addresses, is the
                                               ' save that lets start-up go on.
                                               prefs.CompEmailVal.Text = "cs@example.com"
                                               prefs.SavePrefs.PerformClick()
                                           End Sub)
                    Dim main As Form1 = Start(ui)
                    Assert.False(writtenWhenRefused)
                    Assert.StartsWith("Your Contact Email Address Does not match", ui.Messages(0))
                    ' The address saved is the one entered and confirmed, not the refused
                    ' re-entry.
                    Assert.Equal("cs@example.com", Parm(5))
                    main.Close()
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub SignOnRefusesABlankUserIdOrPassword()
        Run(Sub()
                Using ui As New Dialogs
                    ' A parameters file is written first, so the only dialog start-up opens is
                    ' sign-on.
                    WriteParms()
                    Dim dialog As Form = Nothing
                    ui.Answer("Signon", Sub(f)
                                            dialog = f
                                            ' All three attempts are made in one dialog. It stays
                                            ' open after each blank field is refused and closes
                                            ' once valid values are given.
                                            LogOn(f, "", Password)
                                            LogOn(f, User, "")
                                            LogOn(f, User, Password)
                                        End Sub)
                    ' The main window is created directly, not through Start, because Start would
                    ' queue a second sign-on reply of its own.
                    Dim main As New Form1
                    main.Show()
                    Assert.Equal({"AS400 User ID can not be Blank. Please enter a valid User ID.",
                                  "AS400 Password can not be Blank. Please enter a valid Password."}, ui.Messages)
                    Assert.Equal(User, Signon.AS400UsrId)
                    Assert.True(main.Visible)
                    ' The captured dialog must have been disposed once sign-on succeeded.
                    Assert.True(dialog.IsDisposed)
                    main.Close()
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub SignOnWithAWrongPasswordShowsTheDriversMessageAndAsksAgain()
        Run(Sub()
                Using ui As New Dialogs
                    WriteParms()
                    ' Two replies are queued under one name. The wrong password is refused,
                    ' sign-on is shown again, and the second reply answers it.
                    ui.Answer("Signon", Sub(f) LogOn(f, User, "wrong"))
                    ui.Answer("Signon", Sub(f) LogOn(f, User, Password))
                    Dim main As New Form1
                    main.Show()
                    ' The connection error text appears in the message box. Single fails if a
                    ' second message was shown.
                    Assert.Contains("password authentication failed for user ""CAMUSER""", ui.Messages.Single())
                    Assert.Equal(Password, Signon.AS400Pwd)
                    Assert.True(main.Visible)
                    main.Close()
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub ToolsChangeWritesChangedFieldsAndViewIsReadOnly()
        RunSignedOn(Sub(main, ui)
                        ui.Answer("UserPrefs", Sub(f)
                                                   Dim prefs As UserPrefs = CType(f, UserPrefs)
                                                   Assert.True(prefs.UpdateXML.Visible)
                                                   prefs.CompName.Text = "Valley Telephone"
                                                   ' The validation box is copied from the entry box,
                                                   ' so the email match check passes and only the
                                                   ' company name really changes.
                                                   prefs.CompEmailVal.Text = prefs.CompEmailEntry.Text
                                                   prefs.SmtpPasswd.Text = "mailpw"
                                                   prefs.UpdateXML.PerformClick()
                                               End Sub)
                        main.ChangeToolStripMenuItem.PerformClick()
                        ' Only the changed field is rewritten. The system name written by
                        ' WriteParms stays at index 0.
                        Assert.Equal("Valley Telephone", Parm(3))
                        Assert.Equal("S1", Parm(0))
                        ' The mail password is not stored at its position as typed.
                        Assert.NotEqual("mailpw", Parm(9))
                        ' The file is captured before View, so any write View makes would show as
                        ' a difference.
                        Dim before As String = File.ReadAllText("Company-Parms.xml")
                        ui.Answer("UserPrefs", Sub(f)
                                                   Dim prefs As UserPrefs = CType(f, UserPrefs)
                                                   Assert.Equal("Valley Telephone", prefs.CompName.Text)
                                                   ' View reads the password back as typed, even though
                                                   ' the file's entry differs from it.
                                                   Assert.Equal("mailpw", prefs.SmtpPasswd.Text)
                                                   Assert.True(prefs.CompName.ReadOnly)
                                                   ' Or evaluates both flags, so neither save button
                                                   ' may be showing in View.
                                                   Assert.False(prefs.SavePrefs.Visible Or prefs.UpdateXML.Visible)
                                                   prefs.ExitView.PerformClick()
                                               End Sub)
                        main.ViewToolStripMenuItem.PerformClick()
                        ' The unchanged text proves that opening and leaving View writes nothing.
                        Assert.Equal(before, File.ReadAllText("Company-Parms.xml"))
                        Assert.Empty(ui.Unanswered)
                    End Sub)
    End Sub

    <Fact>
    Public Sub HelpShowsAboutAndChecksForUpdatesAndFileExitCloses()
        RunSignedOn(Sub(main, ui)
                        ' WriteParms stores "N" at index 10, so the update item starts unchecked,
                        ' unlike after a first run.
                        Assert.Equal(CheckState.Unchecked, main.AutomaticUpdatesFromCTAServerToolStripMenuItem.CheckState)
                        Dim version As String = Nothing
                        ui.Answer("AboutCAM", Sub(f)
                                                  ' The version is read inside the reply, before
                                                  ' Button1 closes the form.
                                                  version = CType(f, AboutCAM).VerNbr.Text
                                                  CType(f, AboutCAM).Button1.PerformClick()
                                              End Sub)
                        main.AboutToolStripMenuItem1.PerformClick()
                        Assert.Equal("Version: 1.0.0.0", version)
                        main.CheckForUpdatesToolStripMenuItem.PerformClick()
                        ' Exactly one message is expected: the update check's. The About box shows
                        ' none of its own.
                        Assert.Equal("You are running version 1.0.0.0." & vbCrLf & "No update service could be reached at http://updates.example/downloads/Programs/CAM/Updates.", ui.Messages.Single())
                        main.ExitToolStripMenuItem1.PerformClick()
                        ' Exit disposes the main window, and RunSignedOn then skips closing it.
                        Assert.True(main.IsDisposed)
                    End Sub)
    End Sub

    ''' <summary>
    ''' The file is deleted after each test, so no test's parameters reach the next one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete("Company-Parms.xml")
    End Sub
End Class
