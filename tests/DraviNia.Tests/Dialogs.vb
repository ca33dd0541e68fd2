<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the program's modal dialogs (Question, Calendar) the way a user would, from a timer
''' that ticks inside the dialog's own message loop.
''' </summary>
Public Module Dialogs
    Private WithEvents tmr As New Timer With {.Interval = 50}
    Private answers As New Queue(Of Action(Of Form))
    Public Seen As New List(Of String)

    ''' <summary>Queues one answer for each dialog that opens next, in order.</summary>
    Public Sub Answer(ParamArray a() As Action(Of Form))
        For Each x In a
            answers.Enqueue(x)
        Next
        tmr.Start()
    End Sub

    Public Sub Ok(f As Form)
        CType(f.Controls.Find("btnOK", True)(0), Button).PerformClick()
    End Sub

    Public Sub Cancel(f As Form)
        CType(f.Controls.Find("btnCancel", True)(0), Button).PerformClick()
    End Sub

    ''' <summary>Types into a Question text box (mode 2) and presses OK.</summary>
    Public Function Text(s As String) As Action(Of Form)
        Return Sub(f)
                   CType(f, Question).txtOut.Text = s
                   Ok(f)
               End Sub
    End Function

    ''' <summary>Logs in through the Question login dialog (mode 0).</summary>
    Public Function Login(c As String, pw As String, Optional user As String = "") As Action(Of Form)
        Return Sub(f)
                   Dim q = CType(f, Question)
                   q.txtCmy.Text = c
                   q.txtUser.Text = user
                   q.txtPassword.Text = pw
                   Ok(f)
               End Sub
    End Function

    ''' <summary>Clicks two dates in the Calendar dialog and presses OK.</summary>
    Public Function Dates(s As Date, e As Date) As Action(Of Form)
        Return Sub(f)
                   Dim c = CType(f, Calendar)
                   Click(c.mc, s)
                   Click(c.mc, e)
                   Ok(f)
               End Sub
    End Function

    ''' <summary>A click on one day of a MonthCalendar.</summary>
    Public Sub Click(mc As MonthCalendar, d As Date)
        mc.SetDate(d)
        GetType(MonthCalendar).GetMethod("OnDateSelected", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(mc, {New DateRangeEventArgs(d, d)})
    End Sub

    Private Sub tmr_Tick(sender As Object, e As EventArgs) Handles tmr.Tick
        If answers.Count = 0 Then tmr.Stop() : Return
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible Then
                Seen.Add(f.Text & ":" & f.Controls.Find("labTitle", True).Select(Function(l) l.Text).FirstOrDefault())
                answers.Dequeue()(f)
                Return
            End If
        Next
    End Sub
End Module
