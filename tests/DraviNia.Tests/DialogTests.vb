''' <summary>
''' Checks the Calendar and Question dialogs the way a user meets them. Question tests queue a user
''' action with Answer before calling message, because message does not return until that action
''' presses OK or Cancel inside the dialog's loop. Values read inside the action are kept in locals
''' and asserted after message returns. The Calendar test shows its form modelessly and clicks its
''' MonthCalendar directly through Click.
''' </summary>
Public Class DialogTests
    <Fact> Public Sub CalendarTwoClicksGiveStartAndEndAndOkNeedsBoth()
        Using c As New Calendar
            c.Show()
            c.btnOK.PerformClick()
            Assert.Equal("SELECT START DATE", c.labError.Text)
            Click(c.mc, #3/4/2026#)
            c.btnOK.PerformClick()
            Assert.Equal("SELECT END DATE", c.labError.Text)
            ' A click on an earlier day still becomes the end date, so OK refuses the pair and
            ' leaves DialogResult unset.
            Click(c.mc, #3/1/2026#)
            c.btnOK.PerformClick()
            Assert.Equal("START DATE IS AFTER END DATE", c.labError.Text)
            Assert.NotEqual(DialogResult.OK, c.DialogResult)
            ' After the refused pair, the next click is taken as a new start and the one after it
            ' as the end.
            Click(c.mc, #3/4/2026#)
            Click(c.mc, #3/9/2026#)
            c.btnOK.PerformClick()
            Assert.Equal(DialogResult.OK, c.DialogResult)
            Assert.Equal("2026-03-04", c.sDate)
            Assert.Equal("2026-03-09", c.eDate)
        End Using
    End Sub

    <Fact> Public Sub QuestionConfirmOffersCancelAfterAnInformationMessage()
        qes = New Question
        ' Mode 3 runs first on the same instance, so the mode 4 call shows whether Cancel is
        ' visible after an information message has used the dialog.
        Answer(AddressOf Ok)
        qes.message(3, "INFO", "DONE")
        Dim shown As Boolean
        Answer(Sub(f)
                   shown = qes.btnCancel.Visible
                   Cancel(f)
               End Sub)
        Assert.False(qes.message(4, "CONFIRM", "SURE?"))
        Assert.True(shown)
    End Sub

    <Fact> Public Sub QuestionTextModeReturnsTypedText()
        qes = New Question
        Answer(Text("NEWGRP"))
        Assert.True(qes.message(2, "ADD GROUP", "NAME"))
        Assert.Equal("NEWGRP", qes.textOut)
    End Sub

    <Fact> Public Sub SaveDetailsFillsTheSavedPasswordOrAfcUserBackIn()
        Dim pw = "", user = ""
        For Each a In {Login("DEMO", "demo"), Login("AFC", "Mgr123", "MANAGER")}
            qes = New Question
            Answer(Sub(f)
                       qes.chkSaveDetails.Checked = True
                       a(f)
                   End Sub)
            qes.message(0, "DraviNia, LOGIN", "ENTER   COMMUNITY NAME")
        Next
        ' A fresh Question with details saved for both logins: each partial community name typed
        ' inside the dialog reads back what was saved for its login.
        qes = New Question
        Answer(Sub(f)
                   qes.txtCmy.Text = "DE"
                   pw = qes.txtPassword.Text
                   qes.txtCmy.Text = ""
                   qes.txtCmy.Text = "AF"
                   user = qes.txtUser.Text
                   Ok(f)
               End Sub)
        qes.message(0, "DraviNia, LOGIN", "ENTER   COMMUNITY NAME")
        Assert.Equal({"demo", "MANAGER"}, {pw, user})
    End Sub

    <Fact> Public Sub LoginDialogShowsUserBoxOnlyForAFCommunities()
        qes = New Question
        Dim afc, demo As Boolean
        Answer(Sub(f)
                   qes.txtCmy.Text = "D" : qes.txtCmy.Text = "DE"
                   demo = qes.txtUser.Visible And qes.txtPassword.Visible
                   qes.txtCmy.Text = "A" : qes.txtCmy.Text = "AF"
                   afc = qes.txtUser.Visible And qes.txtPassword.Visible
                   Ok(f)
               End Sub)
        qes.message(0, "DraviNia, LOGIN", "ENTER   COMMUNITY NAME")
        Assert.False(demo)
        Assert.True(afc)
    End Sub
End Class
