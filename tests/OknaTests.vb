Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Reflection
Imports Kalkulator_umów

Public Class OknaTests

    ''' <summary>
    ''' Single fails the test when no window of type T is open, or more than one is.
    ''' </summary>
    Private Function Otwarte(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Only the window's direct child controls are read, joined by line breaks, so a search can
    ''' span several labels.
    ''' </summary>
    Private Function Teksty(okno As Form) As String
        Return String.Join(vbCrLf, okno.Controls.Cast(Of Control)().Select(Function(c) c.Text))
    End Function

    <Fact>
    Public Sub InneProgramyPokazująStronęAutora()
        Dim okno = NoweOkno()

        okno.btnOpis.PerformClick()

        Assert.Contains("www.przyklad.example", Teksty(Otwarte(Of frmOpis)()))
    End Sub

    <Fact>
    Public Sub SprawdźFunduszeMówiKiedySięJePłaci()
        Dim okno = NoweOkno()
        ' The check is made with the tabZleceniodawca page selected.
        okno.TabTab.SelectedTab = okno.tabZleceniodawca

        okno.btnSprawdzFundusze.PerformClick()

        Dim tekst = Teksty(Otwarte(Of frmFundusze)())
        Assert.Contains("Fundusz Pracy (2,45%)", tekst)
        Assert.Contains("2019 - 2250 zł", tekst)
        Assert.Contains("(0,1%)", tekst)
    End Sub

    ''' <summary>
    ''' Amounts for gross 1000, in frmWydruk's order: gross, costs, income, social, health, advance,
    ''' net. For example, 1000 − 112,60 − 79,87 − 52 = 755,53.
    ''' </summary>
    Private ReadOnly Rachunek As String() = {"1 000,00", "177,48", "710", "112,60", "79,87", "52", "755,53"}

    <Fact>
    Public Sub WydrukRachunkuPokazujeKwotyObliczenia()
        Dim okno = NoweOkno()
        okno.txtBrutto.Text = "1000"

        okno.btnWydruk.PerformClick()

        Assert.Equal(Rachunek, Widoczny(Otwarte(Of frmWydruk)().lblKwoty).Split({vbCrLf}, StringSplitOptions.None))
    End Sub

    <Fact>
    Public Sub RachunekPrzywołanyNiesieNoweKwoty()
        Dim okno = NoweOkno()
        okno.txtBrutto.Text = "1000"
        okno.btnWydruk.PerformClick()
        Dim rachunek = Otwarte(Of frmWydruk)()

        okno.txtBrutto.Text = "2000"
        ' Invoking OnActivated raises Activated, which frmWydruk_Load handles, so the bill rereads
        ' the amounts for gross 2000.
        GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(rachunek, {EventArgs.Empty})

        Assert.Equal({"2 000,00", "354,96", "1 420", "225,20", "159,73", "104", "1 511,07"}, Widoczny(rachunek.lblKwoty).Split({vbCrLf}, StringSplitOptions.None))
    End Sub

    ''' <summary>
    ''' Raises the document's page on a bitmap three times the page's size, as a printer would
    ''' draw it, and reads the page back with tesseract.
    ''' </summary>
    <Fact>
    Public Sub DrukowanaStronaNiesieKwotyRachunku()
        Dim okno = NoweOkno()
        okno.txtBrutto.Text = "1000"
        okno.btnWydruk.PerformClick()
        Dim dokument = Otwarte(Of frmWydruk)().PrintDocument1
        Dim plik = IO.Path.Combine(IO.Path.GetTempPath(), "rachunek.png")

        ' The bitmap is three times the page size, and ScaleTransform(3, 3) lets the print code
        ' keep using page units while OCR gets a sharper image.
        Using strona As New Bitmap(850 * 3, 1100 * 3), rysunek = Graphics.FromImage(strona)
            rysunek.Clear(Color.White)
            rysunek.ScaleTransform(3, 3)
            ' With margins from 100, captions start at x 100 and amounts are right-aligned at x
            ' 500.
            Dim druk As New PrintPageEventArgs(rysunek, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), Nothing)
            ' OnPrintPage raises PrintPage, so PrintDocument1_PrintPage draws onto the bitmap with
            ' no printer.
            GetType(PrintDocument).GetMethod("OnPrintPage", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dokument, {druk})
            strona.Save(plik)
        End Using

        Dim ocr = Process.Start(New ProcessStartInfo("tesseract", """" & plik & """ - --psm 6") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        ' Empty entries are dropped, so blank lines do not shift the row indexes used below.
        Dim wiersze = ocr.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ocr.WaitForExit()
        Assert.Equal("Rachunek do umowy cywilnoprawnej", wiersze(0))
        For i = 0 To Rachunek.Length - 1
            ' Each row is read as one line: the caption's closing colon, then its amount.
            Assert.EndsWith(": " & Rachunek(i), wiersze(i + 1))
        Next
    End Sub
End Class
