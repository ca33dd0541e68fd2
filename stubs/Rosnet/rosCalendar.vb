' Stands in for Rosnet.rosCalendar (not served), the calendar control that Qax shows.
' The message (msg) stands above a MonthCalendar and the picked dates below it. With twoDates the first click raises
' sDateChanged and the second eDateChanged, then it starts again; otherwise every click raises sDateChanged.
Imports System.Drawing
Imports System.Windows.Forms

Public Class rosCalendar
    Inherits UserControl

    Public Event sDateChanged(ByVal d As Date)
    Public Event eDateChanged(ByVal d As Date)

    Private WithEvents mc As New MonthCalendar
    Private labMsg As New Label
    Private labDates As New Label
    Private sw As Boolean
    Private sd As Date

    Public Sub New()
        labMsg.Dock = DockStyle.Top
        labMsg.Height = 48
        labMsg.TextAlign = ContentAlignment.MiddleCenter
        labDates.Dock = DockStyle.Bottom
        labDates.Height = 32
        labDates.TextAlign = ContentAlignment.MiddleCenter
        mc.MaxSelectionCount = 366
        mc.Location = New Point(4, 52)
        Controls.Add(mc)
        Controls.Add(labDates)
        Controls.Add(labMsg)
        Size = New Size(392, 384)
    End Sub

    Public Property currentDate As Date
        Get
            Return mc.SelectionStart
        End Get
        Set(ByVal value As Date)
            mc.SetDate(value)
        End Set
    End Property

    ' Kept for the designer; the MonthCalendar always shows 29 February in leap years.
    Public Property showLeapYear As Boolean

    Public Property oneDate As Boolean

    Public Property twoDates As Boolean

    Public Property msg As String
        Get
            Return labMsg.Text
        End Get
        Set(ByVal value As String)
            labMsg.Text = value
        End Set
    End Property

    Private Sub mc_DateSelected(ByVal sender As Object, ByVal e As DateRangeEventArgs) Handles mc.DateSelected
        Dim d As Date = e.Start.Date
        If twoDates AndAlso sw Then
            sw = False
            If d >= sd Then mc.SelectionRange = New SelectionRange(sd, d)
            labDates.Text = sd.ToString("d") & " - " & d.ToString("d")
            RaiseEvent eDateChanged(d)
        Else
            sw = twoDates
            sd = d
            mc.SetDate(d)
            labDates.Text = d.ToString("d") & If(twoDates, " - ?", "")
            RaiseEvent sDateChanged(d)
        End If
    End Sub

End Class
