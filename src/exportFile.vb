Imports OfficeOpenXml

Public Class exportFile
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        labError.Text = Nothing
        ' tx holds the tickets that SELECT TRANSACTIONS fetched last.
        If tx Is Nothing OrElse tx.ntx = 0 Then
            labError.Text = "SELECT TRANSACTIONS FIRST"
            Exit Sub
        End If
        ' pdfPath is joined directly to the name, so it must end with its own path separator.
        Dim fn As String = pdfPath & "TRANSACTIONS " & Now.ToString("yyyy-MM-dd HHmmss") & ".xlsx"
        Dim hdr() As String = {"SERIAL", "TRACK ID", "TRACK", "VENUE", "DATE", "RACE", "TYPE", "BET", "AMOUNT", "PAID", "REFUND", "STATUS"}
        Try
            Using pck As New ExcelPackage
                Dim ws As ExcelWorksheet = pck.Workbook.Worksheets.Add("TRANSACTIONS")
                For c As Integer = 0 To hdr.Length - 1
                    ws.Cells(1, c + 1).Value = hdr(c)
                Next
                For r As Integer = 0 To tx.ntx - 1
                    With tx.trx(r)
                        ' This order matches hdr, so each value falls under its header; a new
                        ' field needs a header at the same position.
                        Dim row() As Object = {.ser, .tid, .trk, .ven, .dat, .rac, .tps, .txt, .amt, .pay, .rfd, .sts}
                        For c As Integer = 0 To row.Length - 1
                            ' Ticket r goes to sheet row r + 2, because sheet cells count from 1
                            ' and row 1 holds the headers, so the first ticket lands in row 2.
                            ws.Cells(r + 2, c + 1).Value = row(c)
                        Next
                    End With
                Next
                pck.SaveAs(New FileInfo(fn))
            End Using
            ' After a successful save, the label shows the full path of the written file.
            labError.Text = fn
        Catch ex As Exception
            labError.Text = ex.Message
        End Try
    End Sub
End Class
