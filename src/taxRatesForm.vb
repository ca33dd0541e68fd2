Public Class taxRatesForm
    ''' <summary>The organization and group that loadRates showed; SAVE writes to them, whatever the main window shows now.</summary>
    Private o, g As String

    ''' <summary>
    ''' Fills the boxes from the selected group (odx, gdx).
    ''' </summary>
    Public Sub loadRates()
        labError.Text = Nothing
        With cy.org(odx).grp(gdx)
            labGrp.Text = .grp
            o = cy.org(odx).org
            g = .grp
            txtExx.Text = .exx.ToString
            txtSxx.Text = .sxx.ToString
        End With
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        labError.Text = Nothing
        Dim x, s As Single
        If Not Single.TryParse(txtExx.Text, x) Or Not Single.TryParse(txtSxx.Text, s) Then
            labError.Text = "ENTER BOTH TAX FACTORS"
            Exit Sub
        End If
        Try
            Dim rts As String = wsd.SetWinTaxFactor(o, g, x)
            If rts = "success" Then rts = wsd.SetSaleTaxFactor(o, g, s)
            If rts <> "success" Then
                labError.Text = rts
                Exit Sub
            End If
            ' exx is the global that selecting a group sets from cy.
            cy = wsd.GetCommunity(CmyName)
            If odx > -1 AndAlso gdx > -1 Then exx = cy.org(odx).grp(gdx).exx
            labError.Text = "TAX RATES SAVED"
        Catch ex As Exception
            labError.Text = ex.Message
        End Try
    End Sub

    Private Sub taxRatesForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The main window keeps one instance and shows it again, so the user's close only hides it.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Hide()
        End If
    End Sub
End Class
