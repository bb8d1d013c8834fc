Public Class frmWydruk

    ''' <summary>
    ''' The bill takes the amounts of the current calculation from the main window, in the order of
    ''' the captions in lblOpisy.
    ''' </summary>
    Private Sub frmWydruk_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        With frmKalkulatorUmów
            lblKwoty.Text = String.Join(vbCrLf, .lblBruttoRazem.Text, .lblKup.Text, .lblDochód.Text, .lblSumaSpolecznego.Text, .lblZdrowotne.Text, .lblZaliczka.Text, .txtNetto.Text)
        End With
    End Sub

    Private Sub btnDrukuj_Click(sender As System.Object, e As System.EventArgs) Handles btnDrukuj.Click
        If PrintDialog1.ShowDialog() = DialogResult.OK Then PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' The page carries the title, then the captions with their amounts aligned to the right.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Kwoty As New System.Drawing.StringFormat With {.Alignment = System.Drawing.StringAlignment.Far}
        Dim Wiersze As New System.Drawing.RectangleF(e.MarginBounds.Left, e.MarginBounds.Top + 50, 400, e.MarginBounds.Height - 50)

        e.Graphics.DrawString(lblTytuł.Text, lblTytuł.Font, System.Drawing.Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top)
        e.Graphics.DrawString(lblOpisy.Text, lblOpisy.Font, System.Drawing.Brushes.Black, Wiersze)
        e.Graphics.DrawString(lblKwoty.Text, lblKwoty.Font, System.Drawing.Brushes.Black, Wiersze, Kwoty)
    End Sub
End Class
