Imports System.IO
Imports System.Xml
''' <summary>
''' A settings form that loads, shows, edits and saves company and mail-server parameters kept as
''' child elements of /Defaults/CAM in Company-Parms.xml. On load it reads the file into text boxes,
''' then lays out the screen for new entry, update ("U") or view-only ("V") according to
''' Form1.XMLFunc. Save rewrites the whole file from the text boxes, while Update rewrites only the
''' elements whose box text differs from what was read. Both paths depend on the file's child
''' elements staying in one fixed order, because reading and updating address them by position, and
''' the mail password is stored encrypted and read back decrypted.
''' </summary>
Public Class UserPrefs
    ''' <summary>
    ''' xmlParm1 to xmlParm20 keep the values exactly as read from the file, in child-element order,
    ''' so UpdateXML_Click can tell which boxes were changed; only the first ten are ever compared
    ''' or shown.
    ''' </summary>
    Dim xmlParm1 As String, xmlParm2 As String, xmlParm3 As String
    Dim xmlParm4 As String, xmlParm5 As String, xmlParm6 As String
    Dim xmlParm7 As String, xmlParm8 As String, xmlParm9 As String
    ''' <summary>
    ''' parm2 and parmValue are scratch holders for the child position and new value passed to
    ''' UpdateXMLData.
    ''' </summary>
    Dim xmlParm10 As String, parm2 As Integer, parmValue As String
    Dim xmlParm11 As String, xmlParm12 As String, xmlParm13 As String
    Dim xmlParm14 As String, xmlParm15 As String, xmlParm16 As String
    Dim xmlParm17 As String, xmlParm18 As String, xmlParm19 As String
    ''' <summary>
    ''' The CAM fields are working copies of the text boxes, filled by GetChangedParms before
    ''' anything is written.
    ''' </summary>
    Dim xmlParm20 As String, CAMAS400Name As String
    Dim CAMAS400IP As String, CAMAS400Lib As String
    Dim CAMCompName As String, CAMCompTelNbr As String
    Dim CAMCompEmail As String, CAMCompEmailVal As String
    Dim SMTPAuthCheckState As String, CAMSmtpMailSvr As String
    Dim CAMSmtpAuth As String, CAMSmtpUserId As String
    ''' <summary>
    ''' SMTPAuthCheckState is a String that the code compares with and assigns the numbers 1 and 0,
    ''' so it holds "1" or "0" once set; BadEmailMatch is set to 1 by VerifyEmail and must be
    ''' cleared by the caller before each check.
    ''' </summary>
    Dim CAMSmtpPasswd As String, BadEmailMatch As Integer
    Public Shared XMLFunc As String
    Public Sub UserPrefs_Load(ByVal sender As Object, _
  ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tt As New ToolTip()
        tt.Active = True
        ' Image.FromFile takes a relative path, so the image is looked up from the process working
        ' directory.
        Me.BackgroundImage = Image.FromFile("BRANELOR-UsrPref.jpg")
        ' The file must be read before the screen states are set, because SetScrnStates shows or
        ' hides the login fields from the SMTPAuthCheckState value loaded here.
        ReadXMLdefaults()
        SetScrnStates(Form1.XMLFunc)

    End Sub
    ''' <summary>
    ''' Starts from the new-entry layout, with every box editable and only SavePrefs shown; the "U"
    ''' and "V" blocks below then override it, and any other mode value keeps that layout.
    ''' </summary>
    Public Sub SetScrnStates(ByVal Parm1)
        AS400Name.ReadOnly = False
        AS400IP.ReadOnly = False
        AS400Lib.ReadOnly = False
        CompName.ReadOnly = False
        CompTelEntry.ReadOnly = False
        CompEmailEntry.ReadOnly = False
        CompEmailVal.ReadOnly = False
        SmtpMailSvr.ReadOnly = False
        SmtpUserId.ReadOnly = False
        SmtpPasswd.ReadOnly = False

        SmtpPasswd.UseSystemPasswordChar = True
        Label4.Visible = True
        Label5.Visible = False
        SavePrefs.Visible = True
        ExitView.Visible = False
        UpdateXML.Visible = False
        ' A stored "1" shows the user and password fields; any other value is normalised to "0"
        ' here. Changing SmtpAuth.Checked also raises SMTPAuth_CheckedChanged, which sets the same
        ' state again.
        If SMTPAuthCheckState = 1 Then
            SMTPUser.Visible = True
            SmtpUserId.Visible = True
            SMTPPass.Visible = True
            SmtpPasswd.Visible = True
            SmtpAuth.CheckState = CheckState.Checked
            SmtpAuth.Checked = True
        Else
            SMTPAuthCheckState = 0
            SMTPUser.Visible = False
            SmtpUserId.Visible = False
            SMTPPass.Visible = False
            SmtpPasswd.Visible = False
            SmtpAuth.CheckState = CheckState.Unchecked
            SmtpAuth.Checked = False
        End If
        If Form1.XMLFunc = "U" Then
            AS400Name.ReadOnly = False
            AS400IP.ReadOnly = False
            AS400Lib.ReadOnly = False
            SmtpAuth.Enabled = True
            CompName.ReadOnly = False
            CompEmailEntry.ReadOnly = False
            CompTelEntry.ReadOnly = False
            CompEmailVal.ReadOnly = False
            SmtpMailSvr.ReadOnly = False
            SmtpUserId.ReadOnly = False
            SmtpPasswd.ReadOnly = False

            SmtpPasswd.UseSystemPasswordChar = True
            Label4.Visible = False
            Label5.Visible = False
            SavePrefs.Visible = False
            ExitView.Visible = False
            UpdateXML.Visible = True
        End If
        ' View mode makes every box read-only and disables the checkbox, so nothing can change
        ' before ExitView closes the form.
        If Form1.XMLFunc = "V" Then
            AS400Name.ReadOnly = True
            AS400IP.ReadOnly = True
            AS400Lib.ReadOnly = True
            CompName.ReadOnly = True
            CompTelEntry.ReadOnly = True
            CompEmailEntry.ReadOnly = True
            CompEmailVal.ReadOnly = True
            SmtpMailSvr.ReadOnly = True
            SmtpUserId.ReadOnly = True
            SmtpPasswd.ReadOnly = True

            SmtpPasswd.UseSystemPasswordChar = True
            SmtpAuth.Enabled = False
            Label4.Visible = False
            Label5.Visible = True
            SavePrefs.Visible = False
            ExitView.Visible = True
            UpdateXML.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Compares the two email boxes directly rather than through the CAM fields, so it gives the
    ''' same answer whether it runs before or after GetChangedParms; on a match BadEmailMatch is
    ''' left as the caller set it.
    ''' </summary>
    Public Sub VerifyEmail()
        CAMCompEmail = CompEmailEntry.Text
        CAMCompEmailVal = CompEmailVal.Text
        If CAMCompEmail = CAMCompEmailVal Then
            CompEmailEntry.ForeColor = Color.Black
            CompEmailVal.ForeColor = Color.Black
        Else
            CompEmailEntry.ForeColor = Color.Red
            CompEmailVal.ForeColor = Color.Red
            MsgBox("Your Contact Email Address Does not match your Re Entered Email Address." + vbCrLf + _
                   "Please Re Enter your Email address and Press the Save button")
            BadEmailMatch = 1
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Overwrites Company-Parms.xml completely, using the CAM fields and SMTPAuthCheckState as they
    ''' stand, so GetChangedParms must have run first.
    ''' </summary>
    Public Sub SetupPrefs()
        Dim xtwWriter As XmlWriter
        Dim settings As XmlWriterSettings = New XmlWriterSettings()

        settings.Indent = True
        xtwWriter = XmlWriter.Create("Company-Parms.xml", settings)

        With xtwWriter
            ' Start the Document
            .WriteStartDocument()
            ' comment
            .WriteComment("BRANELOR CAM Parameters data file")
            ' root element
            .WriteStartElement("Defaults")
            ' The ten data elements are followed by AutoUpdateChk and Future1 to Future9, for 20
            ' children in all; ReadXMLdefaults reads positions 0 to 19 and UpdateXMLData writes by
            ' position, so inserting or reordering an element shifts every index.
            .WriteStartElement("CAM")
            .WriteStartElement("AS400Name")
            .WriteString(CAMAS400Name)
            .WriteEndElement()
            .WriteStartElement("AS400IP")
            .WriteString(CAMAS400IP)
            .WriteEndElement()
            .WriteStartElement("AS400Lib")
            .WriteString(CAMAS400Lib)
            .WriteEndElement()
            .WriteStartElement("CompName")
            .WriteString(CAMCompName)
            .WriteEndElement()
            .WriteStartElement("CompTel")
            .WriteString(CAMCompTelNbr)
            .WriteEndElement()
            .WriteStartElement("CompEmail")
            .WriteString(CAMCompEmail)
            .WriteEndElement()
            .WriteStartElement("SmtpAuthIndc")
            .WriteString(SMTPAuthCheckState)
            .WriteEndElement()
            .WriteStartElement("SmtpMailSrv")
            .WriteString(CAMSmtpMailSvr)
            .WriteEndElement()
            .WriteStartElement("SmtpId")
            .WriteString(CAMSmtpUserId)
            .WriteEndElement()
            .WriteStartElement("SmtpPw")
            ' The password is stored encrypted, so the SmtpPw text in the file is not the password
            ' itself; ReadXMLdefaults decrypts it at position 9.
            .WriteString(ProtectPasswd(CAMSmtpPasswd))
            .WriteEndElement()
            .WriteStartElement("AutoUpdateChk")
            .WriteString("Y")
            .WriteEndElement()
            .WriteStartElement("Future1")
            .WriteString("Y")
            .WriteEndElement()
            .WriteStartElement("Future2")
            .WriteString("Y")
            .WriteEndElement()
            .WriteStartElement("Future3")
            .WriteString("Y")
            .WriteEndElement()
            .WriteStartElement("Future4")
            .WriteString("Y")
            .WriteEndElement()
            .WriteStartElement("Future5")
            .WriteString("Y")
            .WriteEndElement()
            .WriteStartElement("Future6")
            .WriteString("Y")
            .WriteEndElement()
            .WriteStartElement("Future7")
            .WriteString("Y")
            .WriteEndElement()
            .WriteStartElement("Future8")
            .WriteString("Y")
            .WriteEndElement()
            .WriteStartElement("Future9")
            .WriteString("Y")
            .WriteEndElement()
            ' These two calls close CAM and then Defaults, in that order.
            .WriteEndElement()
            .WriteEndElement()
            ' close the document
            .WriteEndDocument()

            ' Close flushes the writer and releases the file so it can be read or updated again.
            .Close()
        End With
    End Sub
    ''' <summary>
    ''' Clears the saved copies first so that a missing file leaves them as Nothing rather than
    ''' holding values from an earlier read.
    ''' </summary>
    Public Sub ReadXMLdefaults()        ' Load XML Source file
        Dim xDoc As New Xml.XmlDocument
        Dim nodeDefaults As XmlNode
        xmlParm1 = Nothing
        xmlParm2 = Nothing
        xmlParm3 = Nothing
        xmlParm4 = Nothing
        xmlParm5 = Nothing
        xmlParm6 = Nothing
        xmlParm7 = Nothing
        xmlParm8 = Nothing
        xmlParm9 = Nothing
        xmlParm10 = Nothing
        xmlParm11 = Nothing
        xmlParm12 = Nothing
        xmlParm13 = Nothing
        xmlParm14 = Nothing
        xmlParm15 = Nothing
        xmlParm16 = Nothing
        xmlParm17 = Nothing
        xmlParm18 = Nothing
        xmlParm19 = Nothing
        xmlParm20 = Nothing
        Try
            ' A missing or unreadable file is ignored here; the document stays empty, the CAM
            ' lookup below returns Nothing, and the boxes keep whatever they held.
            xDoc.Load("Company-Parms.xml")
        Catch ex As Exception
        End Try
        nodeDefaults = xDoc.SelectSingleNode("/Defaults/CAM")
        If nodeDefaults IsNot Nothing Then
            Dim nodeList As XmlNodeList
            Dim s As Integer
            nodeList = xDoc.GetElementsByTagName("CAM")
            ' Reads children by position, so every CAM element needs at least 20 children or Item
            ' returns Nothing and InnerText fails; if several CAM elements exist, the last one's
            ' values win.
            For s = 0 To nodeList.Count - 1
                xmlParm1 = nodeList(s).ChildNodes.Item(0).InnerText.Trim
                xmlParm2 = nodeList(s).ChildNodes.Item(1).InnerText.Trim
                xmlParm3 = nodeList(s).ChildNodes.Item(2).InnerText.Trim
                xmlParm4 = nodeList(s).ChildNodes.Item(3).InnerText.Trim
                xmlParm5 = nodeList(s).ChildNodes.Item(4).InnerText.Trim
                xmlParm6 = nodeList(s).ChildNodes.Item(5).InnerText.Trim
                xmlParm7 = nodeList(s).ChildNodes.Item(6).InnerText.Trim
                xmlParm8 = nodeList(s).ChildNodes.Item(7).InnerText.Trim
                xmlParm9 = nodeList(s).ChildNodes.Item(8).InnerText.Trim
                xmlParm10 = UnprotectPasswd(nodeList(s).ChildNodes.Item(9).InnerText.Trim)
                xmlParm11 = nodeList(s).ChildNodes.Item(10).InnerText.Trim
                xmlParm12 = nodeList(s).ChildNodes.Item(11).InnerText.Trim
                xmlParm13 = nodeList(s).ChildNodes.Item(12).InnerText.Trim
                xmlParm14 = nodeList(s).ChildNodes.Item(13).InnerText.Trim
                xmlParm15 = nodeList(s).ChildNodes.Item(14).InnerText.Trim
                xmlParm16 = nodeList(s).ChildNodes.Item(15).InnerText.Trim
                xmlParm17 = nodeList(s).ChildNodes.Item(16).InnerText.Trim
                xmlParm18 = nodeList(s).ChildNodes.Item(17).InnerText.Trim
                xmlParm19 = nodeList(s).ChildNodes.Item(18).InnerText.Trim
                xmlParm20 = nodeList(s).ChildNodes.Item(19).InnerText.Trim

            Next
            AS400Name.Text = xmlParm1
            AS400IP.Text = xmlParm2
            AS400Lib.Text = xmlParm3
            CompName.Text = xmlParm4
            CompTelEntry.Text = xmlParm5
            CompEmailEntry.Text = xmlParm6
            ' The auth flag has no text box; the string read from the file goes straight into
            ' SMTPAuthCheckState for SetScrnStates to act on.
            SMTPAuthCheckState = xmlParm7
            SmtpMailSvr.Text = xmlParm8
            SmtpUserId.Text = xmlParm9
            SmtpPasswd.Text = xmlParm10
        End If
    End Sub
    ''' <summary>
    ''' Sets the text of child number parm2 of /Defaults/CAM to parm1 and saves the file. It reloads
    ''' and saves the file on every call, so each changed field costs one full read and write.
    ''' </summary>
    Public Sub UpdateXMLData(ByRef parm1, ByRef parm2)      ' Update XMl Source file
        Dim xDoc As New Xml.XmlDocument
        Dim nodeDefaults As XmlNode
        ' This load has no Try, so a missing or malformed file raises an exception to the Update
        ' handler.
        xDoc.Load("Company-Parms.xml")
        nodeDefaults = xDoc.SelectSingleNode("/Defaults/CAM")
        If nodeDefaults IsNot Nothing Then
            nodeDefaults.ChildNodes.Item(parm2).InnerText = parm1
        Else
            MessageBox.Show("That data wasn't found in the file.", _
                            "Where's the data?", MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)
        End If
        ' The save runs even when the CAM node was not found, writing the document back unchanged.
        xDoc.Save("Company-Parms.xml")
    End Sub
    Public Sub SavePrefs_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles SavePrefs.Click
        GetChangedParms()
        ' With authentication off, "N/A" replaces whatever is in the user and password boxes, so
        ' that is what gets written, encrypted in the password's case.
        If SMTPAuthCheckState = 1 Then ' Go Get User ID and Password if Auth Checked
            CAMSmtpUserId = SmtpUserId.Text
            CAMSmtpPasswd = SmtpPasswd.Text
        Else
            CAMSmtpUserId = "N/A"
            CAMSmtpPasswd = "N/A"
        End If
        BadEmailMatch = 0
        VerifyEmail()
        If BadEmailMatch = 1 Then
            Exit Sub
        End If
        ' The file is written and the form closed only after the email check passes; on a mismatch
        ' the form stays open for correction.
        SetupPrefs()
        Me.Close()
    End Sub
    Private Sub UpdateXML_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles UpdateXML.Click
        BadEmailMatch = 0
        VerifyEmail()
        GetChangedParms()
        If BadEmailMatch = 1 Then
            Exit Sub
        End If
        ' Each box is compared with its saved copy and only differing fields are written, with
        ' parm2 equal to the element's position; for example, a changed AS400IP box writes
        ' position 1.
        If AS400Name.Text <> xmlParm1 Then
            parmValue = CAMAS400Name
            parm2 = 0
            UpdateXMLData(parmValue, parm2)
        End If
        If AS400IP.Text <> xmlParm2 Then
            parmValue = CAMAS400IP
            parm2 = 1
            UpdateXMLData(parmValue, parm2)
        End If
        If AS400Lib.Text <> xmlParm3 Then
            parmValue = CAMAS400Lib
            parm2 = 2
            UpdateXMLData(parmValue, parm2)
        End If
        If CompName.Text <> xmlParm4 Then
            parmValue = CAMCompName
            parm2 = 3
            UpdateXMLData(parmValue, parm2)
        End If
        If CompTelEntry.Text <> xmlParm5 Then
            parmValue = CAMCompTelNbr
            parm2 = 4
            UpdateXMLData(parmValue, parm2)
        End If
        If CompEmailEntry.Text <> xmlParm6 Then
            parmValue = CAMCompEmail
            parm2 = 5
            UpdateXMLData(parmValue, parm2)
        End If
        ' The auth flag is compared as a string, so a stored "1" against a current "1" is no
        ' change.
        If SMTPAuthCheckState <> xmlParm7 Then
            parmValue = SMTPAuthCheckState
            parm2 = 6
            UpdateXMLData(parmValue, parm2)
        End If
        If SmtpMailSvr.Text <> xmlParm8 Then
            parmValue = CAMSmtpMailSvr
            parm2 = 7
            UpdateXMLData(parmValue, parm2)
        End If
        If SmtpUserId.Text <> xmlParm9 Then
            parmValue = CAMSmtpUserId
            parm2 = 8
            UpdateXMLData(parmValue, parm2)
        End If
        ' The box is compared with the decrypted password, so an unchanged password is not
        ' rewritten, and a changed one is encrypted before it is stored.
        If SmtpPasswd.Text <> xmlParm10 Then
            parmValue = ProtectPasswd(CAMSmtpPasswd)
            parm2 = 9
            UpdateXMLData(parmValue, parm2)
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' The mail server password is kept in Company-Parms.xml encrypted for the signed-on user
    ''' (DPAPI), in base64.
    ''' </summary>
    Public Shared Function ProtectPasswd(ByVal Passwd As String) As String
        ' DPAPI with CurrentUser scope means only the same Windows account can decrypt the value
        ' later; the result is base64 so it can sit in element text.
        Return Convert.ToBase64String(System.Security.Cryptography.ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(Passwd), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
    End Function
    ''' <summary>
    ''' A stored value not in that form, as "N/A" or a file written before, is read as it stands.
    ''' </summary>
    Public Shared Function UnprotectPasswd(ByVal Stored As String) As String
        Try
            ' Any failure falls back to the raw text, whether the text is not base64 (e.g. "N/A",
            ' three characters and not a multiple of four) or cannot be decrypted under this
            ' account.
            Return System.Text.Encoding.UTF8.GetString(System.Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(Stored), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
        Catch ex As Exception
            Return Stored
        End Try
    End Function
    ''' <summary>
    ''' Copies every box into its working field, but the auth flag is not touched here because the
    ''' checkbox handler keeps SMTPAuthCheckState current.
    ''' </summary>
    Public Sub GetChangedParms()
        CAMAS400Name = AS400Name.Text
        CAMAS400IP = AS400IP.Text
        CAMAS400Lib = AS400Lib.Text
        CAMCompName = CompName.Text
        CAMCompTelNbr = CompTelEntry.Text
        CAMCompEmail = CompEmailEntry.Text
        CAMCompEmailVal = CompEmailVal.Text
        CAMSmtpMailSvr = SmtpMailSvr.Text
        CAMSmtpUserId = SmtpUserId.Text
        CAMSmtpPasswd = SmtpPasswd.Text
        CAMSmtpMailSvr = SmtpMailSvr.Text
        CAMSmtpMailSvr = SmtpMailSvr.Text
    End Sub
    Private Sub ExitView_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles ExitView.Click
        Me.Close()
    End Sub
    Private Sub SMTPAuth_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles SmtpAuth.CheckedChanged
        ' Setting Checked and CheckState to the value they already hold raises no further
        ' CheckedChanged event, so these assignments do not re-enter the handler.
        If SmtpAuth.Checked = True Then
            SMTPAuthCheckState = 1 ' set state until saved to xml file
            SMTPPass.Visible = True
            SmtpPasswd.Visible = True
            SMTPUser.Visible = True
            SmtpUserId.Visible = True
            SmtpAuth.CheckState = CheckState.Checked
            SmtpAuth.Checked = True
        Else
            SMTPAuthCheckState = 0 ' set state until saved to xml file
            SMTPPass.Visible = False
            SmtpPasswd.Visible = False
            SMTPUser.Visible = False
            SmtpUserId.Visible = False
            SmtpAuth.CheckState = CheckState.Unchecked
            SmtpAuth.Checked = False
        End If
    End Sub
End Class
