Public Class frmWydruk

    ''' <summary>
    ''' The bill takes the amounts of the current calculation from the main window, in the order of
    ''' the captions in lblOpisy, when it loads and each time it is brought forward.
    ''' </summary>
    Private Sub frmWydruk_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load, MyBase.Activated
        With frmKalkulatorUmów
            lblKwoty.Text = String.Join(vbCrLf, .lblBruttoRazem.Text, .lblKup.Text, .lblDochód.Text, .lblSumaSpolecznego.Text, .lblZdrowotne.Text, .lblZaliczka.Text, .txtNetto.Text)
        End With
    End Sub

    Private Sub btnDrukuj_Click(sender As System.Object, e As System.EventArgs) Handles btnDrukuj.Click
        If PrintDialog1.ShowDialog() = DialogResult.OK Then PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' The page carries the title, then each caption with its amount aligned to the right, a line
    ''' at a time.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Opisy As String() = lblOpisy.Text.Split({vbCrLf}, StringSplitOptions.None)
        Dim Kwoty As String() = lblKwoty.Text.Split({vbCrLf}, StringSplitOptions.None)
        Dim DoPrawej As New System.Drawing.StringFormat With {.Alignment = System.Drawing.StringAlignment.Far}
        Dim Wiersz As Single = e.MarginBounds.Top + 50

        e.Graphics.DrawString(lblTytuł.Text, lblTytuł.Font, System.Drawing.Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top)
        For i As Integer = 0 To Opisy.Length - 1
            e.Graphics.DrawString(Opisy(i), lblOpisy.Font, System.Drawing.Brushes.Black, e.MarginBounds.Left, Wiersz)
            e.Graphics.DrawString(Kwoty(i), lblKwoty.Font, System.Drawing.Brushes.Black, e.MarginBounds.Left + 400, Wiersz, DoPrawej)
            Wiersz += lblOpisy.Font.GetHeight(e.Graphics)
        Next
    End Sub
End Class
