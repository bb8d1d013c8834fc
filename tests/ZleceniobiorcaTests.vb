''' <summary>
''' Checks the contractor's side of the window against hand-worked amounts. Each test starts from
''' NoweOkno because every test drives the same default form instance. Each test then sets
''' txtBrutto.Text directly or goes through Kliknij, Wpisz and Dialogi, and reads the results back
''' as pl-PL texts. Setting Text alone triggers the recalculation, and later clicks recompute from
''' the amount already entered. Amounts are checked to the grosz, but income and the advance are
''' whole złoty.
''' </summary>
Public Class ZleceniobiorcaTests

    <Fact>
    Public Sub StartWybiera2019ZeStawką17IOd01102019()
        Dim okno = NoweOkno()

        Assert.Equal("2019", okno.cmbRok.Text)
        Assert.True(okno.rdbStawka17.Checked)
        Assert.True(okno.chbOd01102019.Checked)
        Assert.False(okno.rdbStawka18.Visible)
    End Sub

    <Fact>
    Public Sub BruttoWypełniaSkładkiPodatekINetto()
        Dim okno = NoweOkno()

        ' Worked: 1000 − 97,60 − 15,00 = 887,40 is the health base, so 9% gives 79,87 and 7,75%
        ' the deductible 68,77; costs are 20% = 177,48, income 709,92 rounds to 710, tax 17% =
        ' 120,70, the advance 120,70 − 68,77 rounds to 52, and net is 1000 − 112,60 − 79,87 − 52.
        okno.txtBrutto.Text = "1000"

        Assert.Equal("97,60", okno.lblEmerytalne.Text)
        Assert.Equal("15,00", okno.lblRentowe.Text)
        Assert.Equal("0,00", okno.lblChorobowe.Text)
        Assert.Equal("112,60", okno.lblSumaSpolecznego.Text)
        Assert.Equal("79,87", okno.lblZdrowotne.Text)
        Assert.Equal("68,77", okno.lblZdrowotneOdliczane.Text)
        Assert.Equal("177,48", okno.lblKup.Text)
        Assert.Equal("710", okno.lblDochód.Text)
        Assert.Equal("120,70", okno.lblPodatekDochodowy.Text)
        Assert.Equal("52", okno.lblZaliczka.Text)
        Assert.Equal("755,53", okno.txtNetto.Text)
    End Sub

    <Fact>
    Public Sub BruttoPonad330000DajeKomunikatICzyściPole()
        Dim okno = NoweOkno()

        ' The over-limit amount opens a modal message box, which Dialogi answers so the assignment
        ' can return.
        Dim widziane = Dialogi(Sub() okno.txtBrutto.Text = "330000,01")

        Assert.Equal({"MessageBox"}, widziane)
        Assert.Equal("", okno.txtBrutto.Text)
        Assert.Equal("0,00", okno.txtNetto.Text)
    End Sub

    <Fact>
    Public Sub TekstNiebędącyLiczbąZostajeWymazany()
        Dim okno = NoweOkno()
        okno.txtBrutto.Text = "1000"

        okno.txtBrutto.Text = "abc"

        Assert.Equal("", okno.txtBrutto.Text)
        Assert.Equal("0,00", okno.txtNetto.Text)
    End Sub

    <Fact>
    Public Sub ChoroboweLiczoneGdyZaznaczone()
        Dim okno = NoweOkno()
        okno.txtBrutto.Text = "1000"

        ' Sickness adds 2,45% = 24,50, which lowers the health base to 862,90 and with it the
        ' health contribution and the advance.
        Kliknij(okno.chbChorobowe)

        Assert.Equal("TAK", okno.chbChorobowe.Text)
        Assert.Equal("24,50", okno.lblChorobowe.Text)
        Assert.Equal("137,10", okno.lblSumaSpolecznego.Text)
        Assert.Equal("77,66", okno.lblZdrowotne.Text)
        Assert.Equal("50", okno.lblZaliczka.Text)
        Assert.Equal("735,24", okno.txtNetto.Text)
    End Sub

    <Fact>
    Public Sub PodstawaChorobowaOgraniczonaLimitemRoku()
        Dim okno = NoweOkno()
        Kliknij(okno.chbChorobowe)

        ' 2,45% of the capped base 11 912,50 gives 291,86.
        okno.txtBrutto.Text = "20000"

        Assert.Equal("11 912,50", Widoczny(okno.lblPodstawaChoroba))
        Assert.Equal("291,86", okno.lblChorobowe.Text)
        Assert.Equal("! Ograniczona !", okno.lblOgraniczona.Text)
    End Sub

    <Fact>
    Public Sub BezSpołecznychIZdrowotnegoSkładkiZerowe()
        Dim okno = NoweOkno()
        okno.txtBrutto.Text = "1000"

        Kliknij(okno.chbSpołeczne)
        Assert.Equal("NIE", okno.lblSpoleczneTakNie.Text)
        Assert.Equal("0,00", okno.lblEmerytalne.Text)
        Assert.Equal("1 000,00", Widoczny(okno.lblPodstawaZdrowotnego))

        Kliknij(okno.chbZdrowotne)
        Assert.Equal("NIE", okno.lblZdrowotneTakNie.Text)
        Assert.Equal("0,00", okno.lblZdrowotne.Text)
        Assert.Equal("0,00", okno.lblZdrowotneOdliczane.Text)
        Assert.Equal("864,00", okno.txtNetto.Text)
    End Sub

    <Fact>
    Public Sub Koszty50ProcentIStawkaPodatkuPrzeliczają()
        Dim okno = NoweOkno()
        okno.txtBrutto.Text = "1000"

        ' With 50% costs the income is 444 and the tax 75,48, and net 804,92 holds only with the
        ' health contribution cut to that 75,48.
        Kliknij(okno.rdb50)
        Assert.Equal("443,70", okno.lblKup.Text)
        Assert.Equal("804,92", okno.txtNetto.Text)

        ' 32% of the same 444 gives 142,08, and net 734,53 is 887,40 − 79,87 − 73, with the full
        ' health contribution again.
        Kliknij(okno.rdbStawka32)
        Assert.Equal("142,08", okno.lblPodatekDochodowy.Text)
        Assert.Equal("734,53", okno.txtNetto.Text)

        Kliknij(okno.rdbStawka1775)
        Assert.Equal("78,81", okno.lblPodatekDochodowy.Text)

        Kliknij(okno.rdb20)
        Assert.Equal("177,48", okno.lblKup.Text)
    End Sub

    <Fact>
    Public Sub BezOd01102019StawkaWynosi18Procent()
        Dim okno = NoweOkno()
        okno.txtBrutto.Text = "1000"

        ' Unchecking forces 18%: 18% of 710 = 127,80, the advance rounds to 59, and net is 807,53
        ' − 59.
        Kliknij(okno.chbOd01102019)

        Assert.True(okno.rdbStawka18.Checked)
        Assert.False(okno.rdbStawka17.Enabled)
        Assert.Equal("127,80", okno.lblPodatekDochodowy.Text)
        Assert.Equal("748,53", okno.txtNetto.Text)
    End Sub

    <Fact>
    Public Sub Rok2014OgraniczaPodstawęEmerytalnąIUkrywaOpcje2019()
        Dim okno = NoweOkno()
        okno.cmbRok.SelectedIndex = 4
        Assert.False(okno.chbOd01102019.Visible)
        Assert.True(okno.rdbStawka18.Checked)

        okno.txtBrutto.Text = "150000"

        ' The year changes with 150000 already entered, so the change itself recalculates; 9,76%
        ' of the capped 112 380,00 gives 10 968,29.
        okno.cmbRok.SelectedIndex = 0

        Assert.Equal("112 380,00", Widoczny(okno.lblPodstawaER))
        Assert.Equal("10 968,29", Widoczny(okno.lblEmerytalne))
        Assert.Equal("! Ograniczona !", okno.lblOgraniczona1.Text)
        Assert.False(okno.chbOd01102019.Visible)
        Assert.False(okno.chb26Lat.Visible)
        Assert.True(okno.rdbStawka18.Checked)
    End Sub

    <Fact>
    Public Sub Koszty50ProcentJednejUmowyOgraniczoneLimitemRoku()
        Dim okno = NoweOkno()
        Kliknij(okno.rdb50)

        okno.txtBrutto.Text = "200000"

        Assert.Equal("85 528,00", Widoczny(okno.lblKup))
        Assert.Equal("! Ograniczone !", okno.lblInfoKup.Text)
    End Sub

    <Fact>
    Public Sub ZdrowotneOgraniczoneDoPodatkuHipotetycznego()
        Dim okno = NoweOkno()
        Kliknij(okno.rdb50)

        ' The base of 88,74 with 50% costs gives income 44 and a hypothetical tax of 7,48, below
        ' the 9% contribution of 7,99, so the contribution takes 7,48.
        okno.txtBrutto.Text = "100"

        Assert.Equal("7,48", okno.lblPodatekHipotetyczny.Text)
        Assert.Equal("7,48", okno.lblZdrowotne.Text)
        Assert.Equal("! Ograniczone !", okno.lblZdrowotneInfo.Text)
    End Sub

    <Fact>
    Public Sub RyczałtDo200ZłBezKosztówIOdliczeń()
        Dim okno = NoweOkno()
        ' Checking the box makes the whole 150 the income with no costs, and 17% = 25,50 rounds to
        ' an advance of 26.
        okno.txtBrutto.Text = "150"
        Assert.True(okno.chbRyczałt.Visible)

        Kliknij(okno.chbRyczałt)

        Assert.Equal("0,00", okno.lblKup.Text)
        Assert.Equal("150", okno.lblDochód.Text)
        Assert.Equal("0,00", okno.lblZdrowotneOdliczane.Text)
        Assert.Equal("26", okno.lblZaliczka.Text)
        Assert.False(okno.rdb20.Enabled)

        ' Unchecking the box brings back the 20% costs: 20% of 150 − 16,89 = 133,11 is 26,62.
        Kliknij(okno.rdbStawka17)
        Kliknij(okno.chbRyczałt)
        Assert.True(okno.rdb20.Checked)
        Assert.Equal("26,62", okno.lblKup.Text)
    End Sub

    <Fact>
    Public Sub RyczałtPowyżej200ZłDajeKomunikatIWracaDoKosztów()
        Dim okno = NoweOkno()
        okno.txtBrutto.Text = "150"
        Kliknij(okno.chbRyczałt)

        ' Going past 200 zł drops the box with one message box; 20% of 221,85 gives 44,37.
        Dim widziane = Dialogi(Sub() okno.txtBrutto.Text = "250")

        Assert.Equal({"MessageBox"}, widziane)
        Assert.False(okno.chbRyczałt.Checked)
        Assert.True(okno.rdb20.Enabled)
        Assert.Equal("44,37", okno.lblKup.Text)
    End Sub

    <Fact>
    Public Sub Do26LatBezPodatkuIOdliczeniaZdrowotnego()
        Dim okno = NoweOkno()
        okno.txtBrutto.Text = "1000"

        ' Only tax and its deduction go to zero, so net is 1000 − 112,60 − 79,87.
        Kliknij(okno.chb26Lat)

        Assert.Equal("DO 26 LAT", okno.chb26Lat.Text)
        Assert.Equal("0,00", okno.lblPodatekDochodowy.Text)
        Assert.Equal("0,00", okno.lblZdrowotneOdliczane.Text)
        Assert.Equal("0", okno.lblZaliczka.Text)
        Assert.Equal("807,53", okno.txtNetto.Text)
    End Sub

    <Fact>
    Public Sub PoleBruttoPrzyjmujeCyfryJedenSeparatorIDwaMiejscaPoPrzecinku()
        Dim okno = NoweOkno()

        ' The letter is refused, the dot is shown as a comma, and a third decimal is dropped;
        ' 12,34 then nets 8,96.
        Wpisz(okno.txtBrutto, "1a2.345")

        Assert.Equal("12,34", okno.txtBrutto.Text)
        Assert.Equal("8,96", okno.txtNetto.Text)
    End Sub

    <Fact>
    Public Sub KwotyOdTysiącaCzytaneZPowrotemZSeparatoremTysięcy()
        Dim okno = NoweOkno()

        ' 9% of a base shown with a group separator still gives 798,66.
        okno.txtBrutto.Text = "10000"

        Assert.Equal("8 874,00", Widoczny(okno.lblPodstawaZdrowotnego))
        Assert.Equal("798,66", okno.lblZdrowotne.Text)
        Assert.Equal("7 556,34", Widoczny(okno.txtNetto))
    End Sub

    <Fact>
    Public Sub PoleBruttoOdrzucaSeparatorNaPoczątkuIZeraWiodące()
        Dim okno = NoweOkno()

        ' The leading comma is refused, after a lone 0 the next 0 and 5 drop, and the second
        ' separator is refused.
        Wpisz(okno.txtBrutto, ",005,1,")

        Assert.Equal("0,1", okno.txtBrutto.Text)
    End Sub
End Class
