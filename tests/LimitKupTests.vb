''' <summary>
''' Checks how ticking chbLimitKup caps 50% costs on a 10000 gross contract. The costs already used
''' this year are entered in a dialog, and those costs plus this contract's costs may not pass 85
''' 528.
''' </summary>
Public Class LimitKupTests

    ''' <summary>
    ''' Shared setup: gross 10000 with 50% costs, which gives uncapped costs of 4 437,00.
    ''' </summary>
    Private Function OknoZ50ProcentKosztów() As Kalkulator_umów.frmKalkulatorUmów
        Dim okno = NoweOkno()
        okno.txtBrutto.Text = "10000"
        Kliknij(okno.rdb50)
        Return okno
    End Function

    <Fact>
    Public Sub KosztyOgraniczoneDoLimituRokuRazemZDotychczasowymi()
        Dim okno = OknoZ50ProcentKosztów()

        ' With 85000 already used, only 528 is left under 85 528, so costs fall from 4 437 to 528.
        Dim widziane = Dialogi(Sub() Kliknij(okno.chbLimitKup), "85000")

        Assert.Equal({"Ograniczenie 50%-KUP do limitu"}, widziane)
        Assert.Equal("528,00", okno.lblKup.Text)
        Assert.Equal("! Ograniczone !", okno.lblInfoKup.Text)
        Assert.Equal("85 528,00", Widoczny(okno.lblRazemKup))
        Assert.True(okno.lblRazemKup.Visible)
    End Sub

    <Fact>
    Public Sub PoniżejLimituSumaNarasta()
        Dim okno = OknoZ50ProcentKosztów()

        ' 1000 plus 4 437 stays under the limit, so costs are unchanged and the total is 5 437.
        Dialogi(Sub() Kliknij(okno.chbLimitKup), "1000")

        Assert.Equal("4 437,00", Widoczny(okno.lblKup))
        Assert.Equal("1000,00", okno.lblSumaKUP.Text)
        Assert.Equal("5 437,00", Widoczny(okno.lblRazemKup))
    End Sub

    <Fact>
    Public Sub ZeroPusteLubPonadLimitDajeKomunikatIOdznacza()
        Dim okno = OknoZ50ProcentKosztów()

        ' Each refused value, even one grosz over the limit, adds an error box, unticks the option
        ' and restores 4 437,00. The same window is reused for all three values.
        For Each suma In {"0", "", "85528,01"}
            Dim widziane = Dialogi(Sub() Kliknij(okno.chbLimitKup), suma)

            Assert.Equal({"Ograniczenie 50%-KUP do limitu", "MessageBox"}, widziane)
            Assert.False(okno.chbLimitKup.Checked)
            Assert.False(okno.lblRazemKup.Visible)
            Assert.Equal("4 437,00", Widoczny(okno.lblKup))
        Next
    End Sub
End Class
