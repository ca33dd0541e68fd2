' Shows a modal message dialog that returns a Boolean answer and can also collect typed text, a
' masked password, or one or two dates from an embedded rosCalendar. Answer fills the header and
' message, applies a preset through choosePresets, then blocks in ShowDialog. The button handlers,
' or Enter in txtOut, set RetValue and TextOut and close the form. In the date presets the
' calendar is recreated and its change events write strings formatted with dateFormatX into sDateX
' and eDateX, so dateFormat should be set before Answer is called.
Imports System.Drawing.Drawing2D
Imports Rosnet
Public Class Qax

    ''' <summary>
    ''' Window class style bit that CreateParams adds to the form so it gets a drop shadow.
    ''' </summary>
    Private Const CS_DROPSHADOW As Integer = &H20000

    Private blnMoving As Boolean = False
    Private MouseDownX As Integer
    Private MouseDownY As Integer
    ''' <summary>
    ''' Form position at the last left mouse-down; moveImage_Click compares against it so that
    ''' ending a drag does not count as a click.
    ''' </summary>
    Private DownLocation As Point

    Protected  Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim params As CreateParams = MyBase.CreateParams
            ' OR keeps the class style bits the base class already set and only adds the shadow
            ' bit.
            params.ClassStyle = params.ClassStyle Or CS_DROPSHADOW
            Return params
        End Get
    End Property

#Region "Zmienne"

    Private WithEvents cal As New rosCalendar

    ''' <summary>
    ''' Value Answer returns; it is true only after the first button is clicked or Enter is pressed
    ''' in txtOut.
    ''' </summary>
    Private RetValue As Boolean = False
    Private TextOutX As String
    Private dateFormatX As String
    Private sDateX As String
    Private eDateX As String

    Public Enum Presets
        onlyOK = 0
        onlyOKCancel = 1
        textOKCancel = 2
        textYesNo = 3
        yesNo = 4
        oneDate = 5
        twoDatesOK = 6
        LoginOK = 7
    End Enum
#End Region

#Region "Load & Considtions"

    Private Sub Qax_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Detaches the handlers before disposing so the calendar can no longer call back into this
        ' form; removing a handler that was never attached does nothing.
        RemoveHandler cal.sDateChanged, AddressOf Me.OnsDateChanged
        RemoveHandler cal.eDateChanged, AddressOf Me.OneDateChanged
        cal.Dispose()
    End Sub

    Private Sub Qax_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Controls.Add(cal)
        cal.Location = New Point(5, 29)
    End Sub

#End Region

#Region "Friend vars"

    Public Property dateFormat() As String
        Set(ByVal value As String)
            dateFormatX = value
        End Set
        Get
            Return dateFormatX
        End Get
    End Property

    Public Property TextOut() As String
        Set(ByVal value As String)
            TextOutX = value
        End Set
        Get
            Return TextOutX
        End Get
    End Property

    Public Property sDate() As String
        Set(ByVal value As String)
            sDateX = value
        End Set
        Get
            Return sDateX
        End Get
    End Property

    Public Property eDate() As String
        Set(ByVal value As String)
            eDateX = value
        End Set
        Get
            Return eDateX
        End Get
    End Property

    Private Sub moveImage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles moveImage.Click
        ' A drag on moveImage also raises Click, so the click is ignored if the form moved since
        ' mouse-down.
        If Me.Location <> DownLocation Then Return
        RetValue = False
        Me.Hide()
    End Sub

    ''' <summary>
    ''' In the message, "|" becomes a line break and "\" becomes a tab, so "Name|\Value" shows
    ''' "Name" and then an indented "Value" on the next line.
    ''' </summary>
    Public Function Answer(ByVal MsgMessage As String, Optional ByVal Presets As Presets = Presets.onlyOK, Optional ByVal MsgHeader As String = "", Optional ByVal x As Integer = 10, Optional ByVal y As Integer = 10, Optional ByVal w As Integer = 408, Optional ByVal h As Integer = 496) As Boolean
        lblHeader.Text = MsgHeader.ToString()
        txtIn.Text = MsgMessage.Replace("|", vbCrLf).Replace("\", vbTab)
        ' Clears any text left from a previous call, because the same form instance can be shown
        ' again.
        txtOut.Text = vbNullString
        choosePresets(Presets)
        ' Blocks until the form closes or hides; RetValue has been set by the handler that ended
        ' the dialog.
        Me.ShowDialog()
        Return RetValue
    End Function

#End Region

#Region "Controls"

    ''' <summary>
    ''' n takes Presets values; a value outside 0–7 matches no case and keeps the previous button
    ''' texts with both buttons visible.
    ''' </summary>
    Private Sub choosePresets(ByVal n As Integer)
        Me.Buttons1.Visible = True
        Me.Buttons2.Visible = True
        ' Resets masking on every call because only preset 7 turns it on.
        txtOut.PasswordChar = vbNullChar

        Select Case n
            Case 0 : Me.Buttons1.Text = "OK" : Me.Buttons2.Visible = False : txtIn.Visible = True : txtOut.Visible = False : cal.Hide()
            Case 1 : Me.Buttons1.Text = "OK" : Me.Buttons2.Text = "CANCEL" : txtIn.Visible = True : txtOut.Visible = False : cal.Hide()
            Case 2 : Me.Buttons1.Text = "OK" : Me.Buttons2.Text = "CANCEL" : txtIn.Visible = True : txtOut.Visible = True : cal.Hide()
            Case 3 : Me.Buttons1.Text = "YES" : Me.Buttons2.Text = "NO" : txtIn.Visible = True : txtOut.Visible = True : cal.Hide()
            Case 4 : Me.Buttons1.Text = "YES" : Me.Buttons2.Text = "NO" : txtIn.Visible = True : txtOut.Visible = False : cal.Hide()
            Case 5
                Me.Buttons1.Text = "OK" : Me.Buttons2.Text = "CANCEL" : txtIn.Visible = False : txtOut.Visible = False
                ' A fresh calendar keeps mode flags and handlers from an earlier call from
                ' carrying over.
                NewCalendar()
                cal.Visible = True
                cal.oneDate = True
                ' txtIn is hidden in this mode, so the message is shown by the calendar.
                cal.msg = txtIn.Text
                cal.Show()
                ' Only the start date is tracked here, so eDate keeps whatever value it had
                ' before.
                AddHandler cal.sDateChanged, AddressOf Me.OnsDateChanged
            Case 6
                Me.Buttons1.Text = "OK" : Me.Buttons2.Text = "CANCEL" : txtIn.Visible = False : txtOut.Visible = False
                NewCalendar()
                cal.Visible = True
                cal.twoDates = True
                cal.msg = txtIn.Text
                cal.Show()
                AddHandler cal.sDateChanged, AddressOf Me.OnsDateChanged
                AddHandler cal.eDateChanged, AddressOf Me.OneDateChanged
            Case 7
                Me.Buttons1.Text = "OK" : Me.Buttons2.Text = "CANCEL" : txtOut.PasswordChar = "*" : txtIn.Visible = True : txtOut.Visible = True : cal.Hide()
        End Select
    End Sub

    Private Sub NewCalendar()
        ' Same teardown as FormClosing, followed by a new calendar placed where Load puts the
        ' first one.
        RemoveHandler cal.sDateChanged, AddressOf Me.OnsDateChanged
        RemoveHandler cal.eDateChanged, AddressOf Me.OneDateChanged
        cal.Dispose()
        cal = New rosCalendar
        Controls.Add(cal)
        cal.Location = New Point(5, 29)
    End Sub

    Private Sub OnsDateChanged(ByVal d As Date)
        ' Builds a composite format such as "{0:dd.MM.yyyy}" from dateFormatX, so the stored
        ' string follows the caller's date pattern.
        sDateX = String.Format("{0:" & dateFormatX & "}", d)
    End Sub

    Private Sub OneDateChanged(ByVal d As Date)
        eDateX = String.Format("{0:" & dateFormatX & "}", d)
    End Sub


    Private Sub LblHeader_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseUp, moveImage.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            blnMoving = False
        End If
    End Sub

    Private Sub LblHeader_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseDown, moveImage.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            blnMoving = True
            DownLocation = Me.Location
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub LblHeader_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblHeader.MouseMove, moveImage.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If blnMoving Then
                Dim pt As Point
                pt = New Point
                ' e.X is relative to the grabbed control, which moves with the form, so adding the
                ' offset from the grab point keeps the cursor on that point.
                pt.X = Me.Location.X + (e.X - MouseDownX)
                pt.Y = Me.Location.Y + (e.Y - MouseDownY)
                Me.Location = pt
            End If
        End If
    End Sub

    Private Sub txtOut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOut.KeyPress
        ' Enter behaves like the first button and also stops the key from reaching the text box.
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
            RetValue = True
            TextOut = txtOut.Text.Trim
            Me.Close()
        Else
            MyBase.OnKeyPress(e)
        End If
    End Sub

    Private Sub Buttons1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Buttons1.Click
        ' RetValue is set after Close, but still before Answer reads it, because the modal loop
        ' ends only after this handler returns.
        TextOut = txtOut.Text.Trim
        Me.Close()
        RetValue = True
    End Sub

    Private Sub Buttons2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Buttons2.Click
        ' The text is captured on this button as well, so callers must check the returned Boolean
        ' before using TextOut.
        TextOut = txtOut.Text.Trim
        Me.Close()
        RetValue = False
    End Sub
#End Region

End Class
