''' <summary>
''' Shows a modal prompt whose layout is set by a mode number, then reports whether the user
''' confirmed it. The caller invokes message, which clears the boxes, arranges the controls and
''' blocks in ShowDialog. The OK, Cancel and Enter handlers set the shared RetValue flag and close
''' the form, and message then returns that flag. Entered values are copied into the textOut,
''' userOut, passOut and commOut properties for the caller to read afterwards. In mode 0 the
''' community box changes the layout as it is typed, and OK may store the entries in application
''' settings.
''' </summary>
Public Class Question

    ''' <summary>
    ''' Result returned by message. OK and Enter set it True and Cancel sets it False, and it is
    ''' read only after the dialog has closed.
    ''' </summary>
    Dim RetValue As Boolean = False

    Dim TextOutX As String
    Dim UserOutX As String
    Dim PassOutX As String
    Dim CommOutX As String
    ''' <summary>
    ''' Mode passed to message, kept so btnOK_Click can tell whether settings may be saved, which
    ''' happens only in mode 0.
    ''' </summary>
    Dim modeX As Integer

    ''' <summary>
    ''' m selects the layout: 0 asks for a community and credentials, 2 for a free text answer, and
    ''' 3 shows only OK. Any other value, including 1, shows the message with OK and Cancel. A "|"
    ''' in msg becomes a line break, so "Line one|Line two" shows on two lines.
    ''' </summary>
    Public Function message(ByVal m As Integer, ByVal tle As String, ByVal msg As String) As Boolean
        ' Modify title and message
        Me.Text = tle
        ' Modify the MODE
        modeX = m
        ' Replace any "|" by CRLF
        msg = msg.Replace("|", vbCrLf)
        ' Modify the message
        labTitle.Text = msg
        ' Empty text areas
        txtOut.Text = Nothing
        ' The boxes are cleared on every call so text from an earlier showing of the form does not
        ' appear.
        txtCmy.Text = Nothing
        txtUser.Text = Nothing
        txtPassword.Text = Nothing
        ' Modify visibility 
        btnCancel.Visible = True
        ' In mode 0 only the community box is shown at first. The user and password fields appear
        ' later, from txtCmy_TextChanged, once two characters are typed.
        If m = 0 Then
            ' COMMUNITY INPUT 
            txtOut.Visible = False
            labCmy.Visible = True
            txtCmy.Visible = True
            ' Bigger size for community text box
            txtCmy.Size = New System.Drawing.Size(143, 26)
            labUser.Visible = False
            labPassword.Visible = False
            txtUser.Visible = False
            txtPassword.Visible = False
        ElseIf m = 2 Then
            ' STRING OUTPUT 
            txtOut.Visible = True
            labCmy.Visible = False
            labUser.Visible = False
            labPassword.Visible = False
            txtCmy.Visible = False
            txtUser.Visible = False
            txtPassword.Visible = False
            chkSaveDetails.Visible = False
        ElseIf m = 3 Then
            ' Y/N INPUT
            btnCancel.Visible = False
            txtOut.Visible = False
            labCmy.Visible = False
            labUser.Visible = False
            labPassword.Visible = False
            txtCmy.Visible = False
            txtUser.Visible = False
            txtPassword.Visible = False
            chkSaveDetails.Visible = False
        Else
            txtOut.Visible = False
            labCmy.Visible = False
            labUser.Visible = False
            labPassword.Visible = False
            txtCmy.Visible = False
            txtUser.Visible = False
            txtPassword.Visible = False
            chkSaveDetails.Visible = False
        End If
        ' ShowDialog blocks until a handler calls Close, so RetValue is already set when it is
        ' returned below.
        Me.ShowDialog()
        Me.TopMost = True
        Return (RetValue)
    End Function

    Public Property textOut() As String
        Get
            Return (TextOutX)
        End Get
        Set(ByVal value As String)
            TextOutX = value
        End Set
    End Property

    Public Property userOut() As String
        Get
            Return (UserOutX)
        End Get
        Set(ByVal value As String)
            UserOutX = value
        End Set
    End Property

    Public Property passOut() As String
        Get
            Return (PassOutX)
        End Get
        Set(ByVal value As String)
            PassOutX = value
        End Set
    End Property

    Public Property commOut() As String
        Get
            Return (CommOutX)
        End Get
        Set(ByVal value As String)
            CommOutX = value
        End Set
    End Property

    Private Sub Question_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qes.AcceptButton = btnOK
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' All four outputs are copied whatever the mode, so a hidden box yields the empty value
        ' message put in it.
        userOut = txtUser.Text
        passOut = txtPassword.Text
        commOut = txtCmy.Text
        textOut = txtOut.Text

        ' Flash the community/user name
        txtCmy.Focus()

        ' Save it in case
        If modeX = 0 Then
            ' Save details to setting file if button checked
            If chkSaveDetails.Checked = True Then
                ' Only the exact, case-sensitive "AFC" stores the user name and password under the
                ' user keys. Any other community stores its password under the community key. For
                ' example, "afc" shows the user fields in txtCmy_TextChanged, which compares in
                ' upper case, but is saved here as a community password.
                If txtCmy.Text = "AFC" Then
                    My.Settings.lastCmy = txtCmy.Text
                    My.Settings.lastUser = txtUser.Text
                    My.Settings.lastUserPassword = txtPassword.Text
                Else
                    My.Settings.lastCmy = txtCmy.Text
                    My.Settings.lastCmyPassword = txtPassword.Text
                End If
                ' Save writes the changed settings so they can be read again on a later run.
                My.Settings.Save()
            End If
        End If

        RetValue = True
        Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        RetValue = False
        Close()
    End Sub

    ''' <summary>
    ''' Enter closes the dialog as confirmed with the trimmed text. Unlike btnOK_Click, it sets only
    ''' textOut.
    ''' </summary>
    Private Sub txtOut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Monitor keyboard. 
        ' ENTER key will validate input..
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
            RetValue = True
            textOut = txtOut.Text.Trim
            Close()
        Else
            MyBase.OnKeyPress(e)
        End If
    End Sub

    ''' <summary>
    ''' The layout switches only when the text length is exactly 2. "PU" gives the password-only
    ''' layout with a wider password box. Anything starting "AF", such as "af", shows both the user
    ''' and password fields and narrows the community box to make room. Stored values are filled in
    ''' only when the matching save flag in settings is True.
    ''' </summary>
    Private Sub txtCmy_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCmy.TextChanged

        ' If text is not AFC, create password entry
        If txtCmy.Text.ToUpper.StartsWith("AF") = False And txtCmy.Text.Length = 2 Then
            ' Show Save Details check button
            chkSaveDetails.Visible = True
            ' Modify message text. 
            labTitle.Text = labTitle.Text & " / PASSWORD" & vbCrLf
            labTitle.Text = labTitle.Text & vbCrLf
            labTitle.Text = labTitle.Text & vbCrLf
            labTitle.Text = labTitle.Text & "PASSWORDS ARE CASE SENSITIVE"
            ' Modify text box size in order to show community details
            txtCmy.Size = New System.Drawing.Size(143, 26)
            ' Hide user text box and label
            labUser.Visible = False
            labPassword.Location = New System.Drawing.Point(179, 143)
            labPassword.Visible = True
            txtUser.Visible = False
            ' Bigger size for password text box
            txtPassword.Size = New System.Drawing.Size(143, 26)
            ' Lets move text box a little to the left
            txtPassword.Location = New System.Drawing.Point(179, 160)
            txtPassword.Visible = True
            ' Check if password is stored
            If My.Settings.saveCmyPassword = True Then
                txtPassword.Text = My.Settings.lastCmyPassword
            End If
        ElseIf txtCmy.Text.Length = 2 Then
            chkSaveDetails.Visible = True
            ' Bigger size for community text box
            txtCmy.Size = New System.Drawing.Size(93, 26)
            labTitle.Text = labTitle.Text & " / PASSWORD" & vbCrLf
            labTitle.Text = labTitle.Text & vbCrLf
            labTitle.Text = labTitle.Text & vbCrLf
            labTitle.Text = labTitle.Text & "PASSWORDS ARE CASE SENSITIVE"
            txtUser.Visible = True
            labUser.Visible = True
            txtPassword.Visible = True
            labPassword.Visible = True
            ' Check if details are stored
            If My.Settings.saveUserPassword = True Then
                ' Only the user name is restored here, so the password box stays empty as message
                ' left it.
                txtUser.Text = My.Settings.lastUser
            End If
        End If
    End Sub

End Class
