' A dialog for choosing a date range, where clicks on the month calendar alternately set the start
' and the end date. Each choice is shown in labS or labE in the current culture's short format and
' stored as a yyyy-MM-dd string. OK checks that both dates are set and that the start is not after
' the end, and only then returns OK. The caller reads the chosen range through sDate and eDate.
Imports System.Globalization

Public Class Calendar
    ''' <summary>
    ''' False means the next selection sets the start date, and True means it sets the end date.
    ''' </summary>
    Dim sw As Boolean
    Dim sd As String
    Dim ed As String
    Public Property sDate() As String
        Get
            sDate = sd
        End Get
        Set(ByVal value As String)
            sd = value
        End Set
    End Property
    Public Property eDate() As String
        Get
            eDate = ed
        End Get
        Set(ByVal value As String)
            ed = value
        End Set
    End Property

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If String.IsNullOrEmpty(sDate) Then
            labError.Text = "SELECT START DATE"
            Exit Sub
        End If
        If String.IsNullOrEmpty(eDate) Then
            labError.Text = "SELECT END DATE"
            Exit Sub
        End If
        ' The ordinal comparison matches date order because both strings are zero-padded
        ' yyyy-MM-dd.
        If String.CompareOrdinal(sDate, eDate) > 0 Then
            labError.Text = "START DATE IS AFTER END DATE"
            Exit Sub
        End If
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Under ShowDialog, CANCEL returns Cancel; Mono would keep the result of the previous OK.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
       
    End Sub

    Private Sub mc_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles mc.DateSelected
        labError.Text = Nothing
        If sw = False Then
            labS.Text = mc.SelectionStart.ToString("d", System.Globalization.CultureInfo.CurrentCulture)
            sd = mc.SelectionStart.ToString("yyyy-MM-dd")
            sw = True
        Else
            labE.Text = mc.SelectionEnd.ToString("d", System.Globalization.CultureInfo.CurrentCulture)
            ed = mc.SelectionEnd.ToString("yyyy-MM-dd")
            sw = False
        End If
      
    End Sub

End Class
