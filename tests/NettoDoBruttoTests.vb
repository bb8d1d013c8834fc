''' <summary>
''' Checks the search for the gross amount that yields a net entered in a dialog, and how bad input
''' is refused.
''' </summary>
Public Class NettoDoBruttoTests

    <Fact>
    Public Sub SzukaBruttoDlaPodanegoNetto()
        Dim okno = NoweOkno()

        ' Net 2500 leads to gross 3308,83, and the recalculated net reads 2 500,00.
        Dim widziane = Dialogi(Sub() okno.btnNettoToBrutto.PerformClick(), "2500")

        Assert.Equal({"Wynagrodzenie netto"}, widziane)
        Assert.Equal("3308,83", okno.txtBrutto.Text)
        Assert.Equal("2 500,00", Widoczny(okno.txtNetto))
    End Sub

    <Fact>
    Public Sub NieLiczbaLubOd200000DajeKomunikatIZero()
        Dim okno = NoweOkno()
        okno.txtBrutto.Text = "1000"

        ' Text that is not a number, and 200000, each bring an error box and set net to 0,00.
        For Each netto In {"abc", "200000"}
            Dim widziane = Dialogi(Sub() okno.btnNettoToBrutto.PerformClick(), netto)

            Assert.Equal({"Wynagrodzenie netto", "MessageBox"}, widziane)
            Assert.Equal("0,00", okno.txtNetto.Text)
        Next
    End Sub
End Class
