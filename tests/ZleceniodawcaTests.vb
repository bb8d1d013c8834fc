''' <summary>
''' Checks the employer's side for 1000 brutto: its own contributions, the two funds and the totals,
''' each as the label text. Kliknij switches the funds off, and the accident rate comes from
''' nmrStopa.
''' </summary>
Public Class ZleceniodawcaTests

    <Fact>
    Public Sub KosztyPracodawcyZeSkładkamiIFunduszami()
        Dim okno = NoweOkno()

        ' Worked: 9,76% + 6,50% + 1,67% give 179,30, and the funds at 2,45% and 0,10% add 25,50;
        ' 397,27 adds the contractor's 112,60 and 79,87.
        okno.txtBrutto.Text = "1000"

        Assert.Equal("97,60", okno.lblEmerytalnePracod.Text)
        Assert.Equal("65,00", okno.lblRentowePracod.Text)
        Assert.Equal("16,70", okno.lblWypadkowe.Text)
        Assert.Equal("179,30", okno.lblSumaSpołecznychPracod.Text)
        Assert.Equal("24,50", okno.lblFunduszPracy.Text)
        Assert.Equal("1,00", okno.lblFGŚP.Text)
        Assert.Equal("204,80", okno.lblNarzutRazem.Text)
        Assert.Equal("1 204,80", Widoczny(okno.lblKosztyRazem))
        Assert.Equal("397,27", okno.lblZUSRazem.Text)
    End Sub

    <Fact>
    Public Sub FunduszeWyłączanePolamiTakNie()
        Dim okno = NoweOkno()
        okno.txtBrutto.Text = "1000"

        Kliknij(okno.chbFunduszPracy)
        Kliknij(okno.chbFundGwarŚwiadPrac)

        Assert.Equal("NIE", okno.chbFunduszPracy.Text)
        Assert.Equal("NIE", okno.chbFundGwarŚwiadPrac.Text)
        Assert.Equal("0,00", okno.lblSumaFunduszy.Text)
        Assert.Equal("1 179,30", Widoczny(okno.lblKosztyRazem))
    End Sub

    <Fact>
    Public Sub StopaWypadkowaZPolaLiczbowego()
        Dim okno = NoweOkno()
        okno.txtBrutto.Text = "1000"

        ' 3,33% of 1000 gives 33,30.
        okno.nmrStopa.Value = 3.33D

        Assert.Equal("Ubezpieczenie wypadkowe 3,33%", okno.lblWypadkoweTekst.Text)
        Assert.Equal("33,30", okno.lblWypadkowe.Text)
    End Sub
End Class
