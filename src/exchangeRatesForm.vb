Public Class exchangeRatesForm
    ''' <summary>The organization that loadRates showed; SAVE writes to it, whatever the main window shows now.</summary>
    Private o As String

    ''' <summary>
    ''' Fills the boxes from the selected organization (odx). exz, exy and exr are the rates of the
    ''' LOCAL, SOURCE and US DOLLAR report modes.
    ''' </summary>
    Public Sub loadRates()
        labError.Text = Nothing
        With cy.org(odx)
            labOrg.Text = .org
            o = .org
            txtExc.Text = .exc
            txtExt.Text = .ext
            txtExz.Text = .exz.ToString
            txtExy.Text = .exy.ToString
            txtExr.Text = .exr.ToString
        End With
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        labError.Text = Nothing
        Dim z, y, r As Single
        If txtExc.Text.Trim = "" Or txtExt.Text.Trim = "" Or Not Single.TryParse(txtExz.Text, z) Or Not Single.TryParse(txtExy.Text, y) Or Not Single.TryParse(txtExr.Text, r) Then
            labError.Text = "ENTER BOTH SYMBOLS AND ALL RATES"
            Exit Sub
        End If
        Try
            Dim rts As String = wsd.SetExcSymbol(o, txtExc.Text.Trim)
            If rts = "success" Then rts = wsd.SetExtSymbol(o, txtExt.Text.Trim)
            If rts = "success" Then rts = wsd.SetLocalRate(o, z)
            If rts = "success" Then rts = wsd.SetBaseRate(o, y)
            If rts = "success" Then rts = wsd.SetOrgRate(o, r)
            If rts <> "success" Then
                labError.Text = rts
                Exit Sub
            End If
            ' The main window reads the rates from cy and, where it has an organization selected,
            ' from the globals that selecting it set.
            cy = wsd.GetCommunity(CmyName)
            If odx > -1 Then
                For Each f As DraviNiaMain In Application.OpenForms.OfType(Of DraviNiaMain)()
                    f.SetOrgRates()
                Next
            End If
            labError.Text = "RATES SAVED"
        Catch ex As Exception
            labError.Text = ex.Message
        End Try
    End Sub

    Private Sub exchangeRatesForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The main window keeps one instance and shows it again, so the user's close only hides it.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Hide()
        End If
    End Sub
End Class
