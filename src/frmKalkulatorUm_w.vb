' Computes, for a gross contract amount, the social insurance, fund and health contributions, the
' cost deduction, the income tax advance and the net pay, and writes each step into labels.
' BruttoToNetto does the whole calculation from the current state of the controls. The handlers
' for the amount box, the two cost options (rdb20, rdb50) and the tax-rate options update the
' shared fields Zaznaczony, SumaDoLimitu, WpisanaKwota and Stawka, then call it. Most amounts are
' formatted and parsed back, so later steps use the rounded figures shown on screen. The year
' chosen in cmbRok sets the caps the calculation applies.
Partial Public Class frmKalkulatorUmów
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Runs one full pass in a fixed order: gross amount, year caps, social contributions, funds,
    ''' health, employer cost, cost deduction, income, tax, health caps, then net pay. Later blocks
    ''' read totals from earlier ones; for example, the health base and the deduction both need
    ''' SumaSpolecznego.
    ''' </summary>
    Public Sub BruttoToNetto()
        If txtBrutto.Text = "" Then
            Brutto = 0
        Else
            ' Text that does not parse leaves Brutto at 0, because TryParse writes 0 when it
            ' fails; its Boolean result is ignored.
            Double.TryParse(txtBrutto.Text, Brutto)
        End If

        'Calculation of social insurance limit
        Select Case cmbRok.SelectedIndex
            ' Each year index sets the annual cap for the pension and disability bases and the
            ' deduction limit copied into Limit. An index with no matching case, such as -1 when
            ' nothing is selected, keeps the values from the previous pass.
            Case 0
                OgraniczenieRok = 112380
                dblLimitKUP = 42764
            Case 1
                OgraniczenieRok = 118770
                dblLimitKUP = 42764
            Case 2
                OgraniczenieRok = 121650
                dblLimitKUP = 42764
            Case 3
                OgraniczenieRok = 127890
                dblLimitKUP = 42764
            Case 4
                OgraniczenieRok = 133290
                dblLimitKUP = 85528
            Case 5
                OgraniczenieRok = 142950
                dblLimitKUP = 85528
        End Select

        Limit = dblLimitKUP

        ' An out-of-range amount is reported and replaced by zero. Clearing txtBrutto raises its
        ' TextChanged handler, which runs a nested full pass with zero before this pass goes on
        ' with zero as well.
        If Brutto < 0 Or Brutto > 330000 Then
            MsgBox("Wynagrodzenie musi być większe od 0 i mniejsze od 330.000")
            Brutto = 0
            txtBrutto.Text = ""
        End If

        ' The flat-rate checkbox is shown only up to 200. If it stays checked above that, the tax
        ' step reports it and unchecks it.
        If Brutto <= 200 Then
            chbRyczałt.Visible = True
        Else
            chbRyczałt.Visible = False
        End If
        'Wyliczenie składek na ZUS
        If chbSpołeczne.Checked = True Then
            lblSpoleczneTakNie.Text = "TAK"
            ' Above the annual cap, the cap itself is the base. Example with index 0 and Brutto
            ' 120000: 112380 × 0.0976 = 10968.288, shown and read back as 10968.29, and the four
            ' cap labels are set.
            If Brutto <= OgraniczenieRok Then
                Emerytalne = Brutto * 0.0976
                lblPodstawaER.Text = Brutto.ToString("n2")
                lblPodstawaERPracodawcy.Text = Brutto.ToString("n2")
                lblOgraniczone2.Text = ""
                lblOgraniczone3.Text = ""
                lblOgraniczona1.Text = ""
                lblOgraniczona4.Text = ""
            Else
                Emerytalne = OgraniczenieRok * 0.0976
                lblPodstawaER.Text = OgraniczenieRok.ToString("n2")
                lblPodstawaERPracodawcy.Text = OgraniczenieRok.ToString("n2")
                lblOgraniczone2.Text = "! Ograniczona !"
                lblOgraniczone3.Text = "! Ograniczona !"
                lblOgraniczona1.Text = "! Ograniczona !"
                lblOgraniczona4.Text = "! Ograniczona !"
            End If
            lblEmerytalne.Text = Emerytalne.ToString("n2")
            ' Reading back the n2 text rounds the stored value to the two decimals shown, so the
            ' sums below add the displayed amounts; this pattern repeats throughout. The same
            ' rounded pension amount is shown as the employer's share and counts in both the
            ' employee and the employer totals.
            Double.TryParse(lblEmerytalne.Text, Emerytalne)
            lblEmerytalnePracod.Text = Emerytalne.ToString("n2")

            ' Disability uses the same cap, with separate employee and employer rates.
            If Brutto <= OgraniczenieRok Then
                Rentowe = Brutto * 0.015
                RentowePracodawcy = Brutto * 0.065
            Else
                Rentowe = OgraniczenieRok * 0.015
                RentowePracodawcy = OgraniczenieRok * 0.065
            End If
            lblRentowe.Text = Rentowe.ToString("n2")
            Double.TryParse(lblRentowe.Text, Rentowe)

            lblRentowePracod.Text = RentowePracodawcy.ToString("n2")
            Double.TryParse(lblRentowePracod.Text, RentowePracodawcy)

            Dim BrutDoChor As Double = Brutto
            Dim BrutLimit As Double = 0
            ' Monthly ceiling for the sickness base, by year index. For an unmatched index it
            ' stays 0, so a checked sickness box then caps the base at 0.
            Select Case cmbRok.SelectedIndex
                Case 0
                    BrutLimit = 9365
                Case 1
                    BrutLimit = 9897.5
                Case 2
                    BrutLimit = 10137.5
                Case 3
                    BrutLimit = 10657.5
                Case 4
                    BrutLimit = 11107.5
                Case 5
                    BrutLimit = 11912.5
            End Select
            ' The cap applies only when sickness is checked. Example with index 0: Brutto 10000
            ' gives a base of 9365, and 9365 × 0.0245 = 229.4425, shown as 229.44.
            If BrutDoChor > BrutLimit And chbChorobowe.Checked = True Then
                BrutDoChor = BrutLimit
                lblOgraniczona.Text = "! Ograniczona !"
            Else
                lblOgraniczona.Text = ""
            End If

            If chbChorobowe.Checked = True Then
                chbChorobowe.Text = "TAK"
                Chorobowe = BrutDoChor * 0.0245
                lblPodstawaChoroba.Text = BrutDoChor.ToString("n2")
                lblChorobowe.Text = Chorobowe.ToString("n2")
                Double.TryParse(lblChorobowe.Text, Chorobowe)
            Else
                chbChorobowe.Text = "NIE"
                Chorobowe = 0
                lblPodstawaChoroba.Text = "0,00"
                lblChorobowe.Text = Chorobowe.ToString("n2")
                Double.TryParse(lblChorobowe.Text, Chorobowe)
            End If

            ' The control's value is rounded to two decimals before use. The accident amount is
            ' that percentage of the full gross, not of a capped base. Example: 1.67 on Brutto
            ' 1000 gives 16.70.
            StawkaWypadkowa = nmrStopa.Value
            Double.TryParse(Format(StawkaWypadkowa, "0.00"), StawkaWypadkowa)
            lblWypadkoweTekst.Text = "Ubezpieczenie wypadkowe " & StawkaWypadkowa & "%"
            Wypadkowe = StawkaWypadkowa / 100 * Brutto
            'Wypadkowe: pracodawca
            lblPodstawaWypadkowaPracodawcy.Text = Brutto.ToString("n2")
            lblWypadkowe.Text = Wypadkowe.ToString("n2")
            Double.TryParse(lblWypadkowe.Text, Wypadkowe)

            'Podstawa naliczenia funduszy ZUS
            lblPodstawaFunduszy.Text = Brutto.ToString("n2")
            ' Both funds are optional and, like the accident contribution, are based on the full
            ' gross.
            If chbFunduszPracy.Checked = True Then
                FunduszPracy = Brutto * 0.0245
            Else
                FunduszPracy = 0
            End If
            lblFunduszPracy.Text = FunduszPracy.ToString("n2")
            Double.TryParse(lblFunduszPracy.Text, FunduszPracy)

            If chbFundGwarŚwiadPrac.Checked = True Then
                FunduszGŚP = Brutto * 0.001
            Else
                FunduszGŚP = 0
            End If
            lblFGŚP.Text = FunduszGŚP.ToString("n2")
            Double.TryParse(lblFGŚP.Text, FunduszGŚP)
        Else
            ' With social insurance off, every social amount and fund is zeroed, so the health
            ' base below becomes the whole gross.
            lblPodstawaER.Text = "0,00"
            lblPodstawaERPracodawcy.Text = "0,00"
            lblPodstawaChoroba.Text = "0,00"
            lblPodstawaWypadkowaPracodawcy.Text = "0,00"
            lblPodstawaFunduszy.Text = "0,00"
            lblSpoleczneTakNie.Text = "NIE"
            Emerytalne = 0
            lblEmerytalne.Text = Emerytalne.ToString("n2")
            lblEmerytalnePracod.Text = Emerytalne.ToString("n2")
            Rentowe = 0
            lblRentowe.Text = Rentowe.ToString("n2")
            RentowePracodawcy = 0
            lblRentowePracod.Text = RentowePracodawcy.ToString("n2")
            Chorobowe = 0
            lblChorobowe.Text = Chorobowe.ToString("n2")
            Wypadkowe = 0
            lblWypadkowe.Text = Wypadkowe.ToString("n2")
            FunduszPracy = 0
            lblFunduszPracy.Text = FunduszPracy.ToString("n2")
            FunduszGŚP = 0
            lblFGŚP.Text = FunduszGŚP.ToString("n2")
        End If
        ' Funds are summed after the branch, so the on and off paths feed the same totals.
        FunduszeRazem = FunduszGŚP + FunduszPracy
        lblFunduszeRazem.Text = FunduszeRazem.ToString("n2")
        Double.TryParse(lblFunduszeRazem.Text, FunduszeRazem)

        'Suma składek
        '   Suma składki pracownika
        SumaSpolecznego = Emerytalne + Rentowe + Chorobowe
        ' Employee sum of pension, disability and sickness. Example with Brutto 1000 and nothing
        ' capped: 97.60 + 15.00 + 24.50 = 137.10.
        lblSumaSpolecznego.Text = SumaSpolecznego.ToString("n2")
        Double.TryParse(lblSumaSpolecznego.Text, SumaSpolecznego)

        '   Suma zobowiązań pracodawcy
        SumaSpołecznegoPracodawcy = Emerytalne + RentowePracodawcy + Wypadkowe
        ' The employer sum reuses the same pension amount and adds the employer disability and
        ' accident parts; funds are kept separate.
        lblSumaSpołecznychPracod.Text = SumaSpołecznegoPracodawcy.ToString("n2")
        Double.TryParse(lblSumaSpołecznychPracod.Text, SumaSpołecznegoPracodawcy)

        'Wyliczenie składki zdrowotnej
        If chbZdrowotne.Checked = True Then
            lblZdrowotneTakNie.Text = "TAK"
            ' The health base is gross minus the employee social sum, and 9 percent of it is the
            ' uncapped contribution. Example: 1000 − 137.10 = 862.90, giving 77.661, kept as
            ' 77.66. The tax step may lower it later.
            PodstawaZdrowotnego = Brutto - SumaSpolecznego
            lblPodstawaZdrowotnego.Text = PodstawaZdrowotnego.ToString("n2")
            Double.TryParse(lblPodstawaZdrowotnego.Text, PodstawaZdrowotnego)
            Zdrowotne = PodstawaZdrowotnego * 0.09
            lblZdrowotne.Text = Zdrowotne.ToString("n2")
            Double.TryParse(lblZdrowotne.Text, Zdrowotne)
        Else
            lblZdrowotneTakNie.Text = "NIE"
            PodstawaZdrowotnego = 0
            lblPodstawaZdrowotnego.Text = PodstawaZdrowotnego.ToString("n2")
            Zdrowotne = 0
            lblZdrowotne.Text = Zdrowotne.ToString("n2")
        End If

        ' The social total is the employee plus employer parts. RazemZUS adds funds and health,
        ' and is recomputed later if the health contribution is capped.
        SpołeczneRazem = SumaSpolecznego + SumaSpołecznegoPracodawcy
        lblSpoleczneRazem.Text = SpołeczneRazem.ToString("n2")

        'Zatrudnienie
        lblZdrowotneRazem.Text = Zdrowotne.ToString("n2")
        lblSumaFunduszy.Text = FunduszeRazem.ToString("n2")

        RazemZUS = SpołeczneRazem + FunduszeRazem + Zdrowotne
        lblZUSRazem.Text = RazemZUS.ToString("n2")


        lblBruttoRazem.Text = Brutto.ToString("n2")

        'Koszty ogólne pracodawcy
        NarzutPracodawcy = SumaSpołecznegoPracodawcy + FunduszeRazem
        lblNarzutRazem.Text = NarzutPracodawcy.ToString("n2")
        KosztyPracodawcy = Brutto + NarzutPracodawcy
        lblKosztyRazem.Text = KosztyPracodawcy.ToString("n2")


        'Pierwszy warunek - zryczałtowany dochód
        If chbRyczałt.Checked = True Then
            ' Flat-rate path: there is no cost deduction and nothing is subtracted from the gross,
            ' so the whole gross is taxed and no health amount reduces the advance.
            If Brutto <= 200 Then
                kup = 0
                lblKup.Text = kup.ToString("n2")
                'Szukanie zaznaczonych lub niezaznaczonych radio buttonów
                If rdb20.Checked = True Then
                    Zaznaczony = 1
                ElseIf rdb50.Checked = True Then
                    Zaznaczony = 2
                End If


                ' Both cost options are cleared while the flat rate applies. Zaznaczony, set just
                ' above while one is still checked and kept on later passes, is what lets the next
                ' text change re-check the right one.
                rdb20.Checked = False
                rdb50.Checked = False

                ' Income is the gross itself, read back from its n0 text and so rounded to a whole
                ' amount.
                Dochód = Brutto
                lblDochód.Text = Dochód.ToString("n0")
                Double.TryParse(lblDochód.Text, Dochód)

                'Odliczenie dla osób do 26 roku życia
                If chb26Lat.Checked = True Then
                    PodatekDochodowy = 0
                    lblZaliczkaInfo.Text = "! Ograniczona !"
                Else
                    PodatekDochodowy = Dochód * Stawka
                    lblZaliczkaInfo.Text = ""
                End If

                ' The hypothetical tax ignores the under-26 relief and is shown beside the actual
                ' tax.
                PodatekHipotetyczny = Dochód * Stawka
                lblPodatekDochodowy.Text = PodatekDochodowy.ToString("n2")
                lblPodatekHipotetyczny.Text = PodatekHipotetyczny.ToString("n2")
                Double.TryParse(lblPodatekDochodowy.Text, PodatekDochodowy)
                Double.TryParse(lblPodatekHipotetyczny.Text, PodatekHipotetyczny)

                'Zdrowotne
                ZdrowotneOdliczane = 0
                lblZdrowotneOdliczane.Text = ZdrowotneOdliczane.ToString("n2")
                ' The advance is the tax rounded to a whole amount, and 0 under the relief.
                Double.TryParse(Format(PodatekDochodowy, "0"), Zaliczka)
                lblZaliczka.Text = Zaliczka.ToString("n0")
                Double.TryParse(lblZaliczka.Text, Zaliczka)
            Else
                ' A flat rate above 200 is refused. The checkbox is unchecked and both cost
                ' options are enabled again, and this pass then computes the normal way within
                ' this branch.
                MsgBox("Zryczałtowany podatek może być wyliczony jedynie dla umów do 200 zł")
                chbRyczałt.Checked = False
                rdb20.Enabled = True
                rdb50.Enabled = True
                If rdb50.Checked = True Then chbLimitKup.Enabled = True
                'Szukanie zaznaczonych lub niezaznaczonych radio buttonów
                If rdb20.Checked = True Then
                    Zaznaczony = 1
                Else
                    Zaznaczony = 2
                    chbLimitKup.Enabled = True
                End If

                If rdb20.Checked = True Then
                    chbLimitKup.Checked = False
                    lblInfoKup.Text = ""
                    ' The 20 percent deduction is taken from gross minus employee social and has
                    ' no limit. Example: 0.2 × 862.90 = 172.58.
                    kup = 0.2 * (Brutto - SumaSpolecznego)
                    lblKup.Text = kup.ToString("n2")
                    Double.TryParse(lblKup.Text, kup)
                Else
                    ' 50 percent path. Without the cumulative option, the single deduction is
                    ' capped at Limit. With it, the deduction plus the amount already used,
                    ' SumaDoLimitu, is capped at Limit.
                    If chbLimitKup.Checked = False Then
                        kup = 0.5 * (Brutto - SumaSpolecznego)
                        Double.TryParse(Format(kup, "0.00"), kup)
                        If kup > Limit Then
                            kup = Limit
                            lblInfoKup.Text = "! Ograniczone !"
                        Else
                            lblInfoKup.Text = ""
                        End If
                    Else
                        kup = 0.5 * (Brutto - SumaSpolecznego)
                        Double.TryParse(Format(kup, "0.00"), kup)
                        ' Example: with Limit 42764 and SumaDoLimitu 40000, a computed 5000 goes
                        ' over, so kup becomes 2764 and SumaKUP 42764. A sum exactly equal to
                        ' Limit also takes the capped branch, which gives the same kup.
                        If kup + SumaDoLimitu < Limit Then
                            lblInfoKup.Text = ""
                            SumaKUP = SumaDoLimitu + kup
                            lblRazemKup.Text = SumaKUP.ToString("n2")
                            Double.TryParse(lblRazemKup.Text, SumaKUP)
                        Else
                            lblInfoKup.Text = "! Ograniczone !"
                            kup = Limit - SumaDoLimitu
                            Double.TryParse(Format(kup, "0.00"), kup)
                            SumaKUP = SumaDoLimitu + kup
                            lblRazemKup.Text = SumaKUP.ToString("n2")
                            Double.TryParse(lblRazemKup.Text, SumaKUP)
                        End If
                    End If
                    lblKup.Text = kup.ToString("n2")
                    Double.TryParse(lblKup.Text, kup)
                End If

                ' Income is gross minus employee social minus the deduction, rounded to a whole
                ' amount and floored at zero. Example: 1000 − 137.10 − 172.58 = 690.32, giving
                ' 690.
                Dochód = Brutto - SumaSpolecznego - kup
                Double.TryParse(Format(Dochód, "0"), Dochód)
                If Dochód < 0 Then Dochód = 0
                lblDochód.Text = Dochód.ToString("n0")
                Double.TryParse(lblDochód.Text, Dochód)

                'Odliczenie dla osób do 26 roku życia
                If chb26Lat.Checked = True Then
                    PodatekDochodowy = 0
                    lblZaliczkaInfo.Text = "! Ograniczona !"
                Else
                    PodatekDochodowy = Stawka * Dochód
                    lblZaliczkaInfo.Text = ""
                End If

                ' The hypothetical tax ignores the under-26 relief and caps both the health
                ' contribution and its deductible part. Example with Stawka 0.17 and income 690:
                ' 117.30.
                PodatekHipotetyczny = Stawka * Dochód
                Double.TryParse(Format(PodatekDochodowy, "0.00"), PodatekDochodowy)
                Double.TryParse(Format(PodatekHipotetyczny, "0.00"), PodatekHipotetyczny)
                If PodatekDochodowy < 0 Then PodatekDochodowy = 0
                If PodatekHipotetyczny < 0 Then PodatekHipotetyczny = 0
                lblPodatekDochodowy.Text = PodatekDochodowy.ToString("n2")
                lblPodatekHipotetyczny.Text = PodatekHipotetyczny.ToString("n2")
                Double.TryParse(lblPodatekDochodowy.Text, PodatekDochodowy)
                Double.TryParse(lblPodatekHipotetyczny.Text, PodatekHipotetyczny)

                ' The deductible health part is 7.75 percent of the health base. Example: 862.90 ×
                ' 0.0775 = 66.87475, kept as 66.87.
                ZdrowotneOdliczane = PodstawaZdrowotnego * 0.0775
                lblZdrowotneOdliczane.Text = ZdrowotneOdliczane.ToString("n2")
                Double.TryParse(lblZdrowotneOdliczane.Text, ZdrowotneOdliczane)

                ' The health contribution is capped at the tax that would be due without the
                ' under-26 relief. The capped amount replaces the uncapped one in the ZUS totals
                ' filled above and is the one the take-home pay below uses.
                If Zdrowotne > PodatekHipotetyczny Then
                    Zdrowotne = PodatekHipotetyczny
                    lblZdrowotneInfo.Text = "! Ograniczone !"
                    lblZdrowotne.Text = Zdrowotne.ToString("n2")
                    lblZdrowotneRazem.Text = Zdrowotne.ToString("n2")
                    RazemZUS = SpołeczneRazem + FunduszeRazem + Zdrowotne
                    lblZUSRazem.Text = RazemZUS.ToString("n2")
                Else
                    lblZdrowotneInfo.Text = ""
                End If
                ' The deductible part cannot exceed the hypothetical tax, and under the relief
                ' both it and the tax are zero, so the advance below is never negative.
                If ZdrowotneOdliczane > PodatekHipotetyczny Then
                    ZdrowotneOdliczane = PodatekHipotetyczny
                    lblZdrowotneOdliczaneInfo.Text = "! Ograniczone !"
                Else
                    lblZdrowotneOdliczaneInfo.Text = ""
                End If

                If chb26Lat.Checked = True Then
                    ZdrowotneOdliczane = 0
                    lblZdrowotneOdliczaneInfo.Text = "! Ograniczone !"
                Else
                    lblZdrowotneOdliczaneInfo.Text = ""
                End If
                lblZdrowotneOdliczane.Text = ZdrowotneOdliczane.ToString("n2")

                ' The advance is the tax minus deductible health, rounded to a whole amount
                ' through its n0 text. Example: 117.30 − 66.87 = 50.43, giving 50.
                Zaliczka = PodatekDochodowy - ZdrowotneOdliczane
                lblZaliczka.Text = Zaliczka.ToString("n0")
                Double.TryParse(lblZaliczka.Text, Zaliczka)
            End If
        Else
            'Szukanie zaznaczonych lub niezaznaczonych radio buttonów
            If rdb20.Checked = True Then
                Zaznaczony = 1
            Else
                Zaznaczony = 2
                chbLimitKup.Enabled = True
            End If

            ' Ordinary path. It runs the same steps as the refused flat-rate path above:
            ' deduction, income, tax, health caps and the advance.
            If rdb20.Checked = True Then
                chbLimitKup.Checked = False
                lblInfoKup.Text = ""
                kup = 0.2 * (Brutto - SumaSpolecznego)
                lblKup.Text = kup.ToString("n2")
                Double.TryParse(lblKup.Text, kup)
            Else
                If chbLimitKup.Checked = False Then
                    kup = 0.5 * (Brutto - SumaSpolecznego)
                    Double.TryParse(Format(kup, "0.00"), kup)
                    ' Above the limit, the deduction becomes Limit rounded to two decimals.
                    If kup > Limit Then
                        Double.TryParse(Format(Limit, "0.00"), kup)
                        lblInfoKup.Text = "! Ograniczone !"
                    Else
                        lblInfoKup.Text = ""
                    End If
                Else
                    kup = 0.5 * (Brutto - SumaSpolecznego)
                    If kup + SumaDoLimitu < Limit Then
                        lblInfoKup.Text = ""
                        SumaKUP = SumaDoLimitu + kup
                        lblRazemKup.Text = SumaKUP.ToString("n2")
                    Else
                        lblInfoKup.Text = "! Ograniczone !"
                        kup = Limit - SumaDoLimitu
                        SumaKUP = SumaDoLimitu + kup
                        lblRazemKup.Text = SumaKUP.ToString("n2")
                    End If
                End If
                lblKup.Text = kup.ToString("n2")
                Double.TryParse(lblKup.Text, kup)
            End If

            Dochód = Brutto - SumaSpolecznego - kup
            Double.TryParse(Format(Dochód, "0"), Dochód)
            If Dochód < 0 Then Dochód = 0
            lblDochód.Text = Dochód.ToString("n0")
            Double.TryParse(lblDochód.Text, Dochód)

            'Odliczenie dla osób do 26 roku życia
            If chb26Lat.Checked = True Then
                PodatekDochodowy = 0
                lblZaliczkaInfo.Text = "! Ograniczona !"
            Else
                PodatekDochodowy = Stawka * Dochód
                lblZaliczkaInfo.Text = ""
            End If

            PodatekHipotetyczny = Stawka * Dochód
            Double.TryParse(Format(PodatekDochodowy, "0.00"), PodatekDochodowy)
            Double.TryParse(Format(PodatekHipotetyczny, "0.00"), PodatekHipotetyczny)
            If PodatekDochodowy < 0 Then PodatekDochodowy = 0
            If PodatekHipotetyczny < 0 Then PodatekHipotetyczny = 0
            lblPodatekDochodowy.Text = PodatekDochodowy.ToString("n2")
            lblPodatekHipotetyczny.Text = PodatekHipotetyczny.ToString("n2")
            Double.TryParse(lblPodatekDochodowy.Text, PodatekDochodowy)
            Double.TryParse(lblPodatekHipotetyczny.Text, PodatekHipotetyczny)

            ZdrowotneOdliczane = PodstawaZdrowotnego * 0.0775
            lblZdrowotneOdliczane.Text = ZdrowotneOdliczane.ToString("n2")
            Double.TryParse(lblZdrowotneOdliczane.Text, ZdrowotneOdliczane)

            ' As above, a health contribution larger than the hypothetical tax is cut down to it
            ' and RazemZUS is refreshed. The lower value is the one net pay subtracts.
            If Zdrowotne > PodatekHipotetyczny Then
                Zdrowotne = PodatekHipotetyczny
                lblZdrowotneInfo.Text = "! Ograniczone !"
                lblZdrowotne.Text = Zdrowotne.ToString("n2")
                lblZdrowotneRazem.Text = Zdrowotne.ToString("n2")
                RazemZUS = SpołeczneRazem + FunduszeRazem + Zdrowotne
                lblZUSRazem.Text = RazemZUS.ToString("n2")
            Else
                lblZdrowotneInfo.Text = ""
            End If
            If ZdrowotneOdliczane > PodatekHipotetyczny Then
                ZdrowotneOdliczane = PodatekHipotetyczny
                lblZdrowotneOdliczaneInfo.Text = "! Ograniczone !"
            Else
                lblZdrowotneOdliczaneInfo.Text = ""
            End If

            If chb26Lat.Checked = True Then
                ZdrowotneOdliczane = 0
                lblZdrowotneOdliczaneInfo.Text = "! Ograniczone !"
            Else
                lblZdrowotneOdliczaneInfo.Text = ""
            End If
            lblZdrowotneOdliczane.Text = ZdrowotneOdliczane.ToString("n2")

            Zaliczka = PodatekDochodowy - ZdrowotneOdliczane
            lblZaliczka.Text = Zaliczka.ToString("n0")
            Double.TryParse(lblZaliczka.Text, Zaliczka)
        End If

        ' Net pay is gross minus employee social, the possibly capped health contribution and the
        ' whole-number advance. Example: 1000 − 137.10 − 77.66 − 50 = 735.24.
        KwotaDoWypłaty = Brutto - SumaSpolecznego - Zdrowotne - Zaliczka

        txtNetto.Text = KwotaDoWypłaty.ToString("n2")
        Double.TryParse(txtNetto.Text, KwotaDoWypłaty)

    End Sub


    ''' <summary>
    ''' Switching to 20 percent drops the cumulative limit state: SumaDoLimitu is zeroed, its labels
    ''' are hidden and the limit checkbox is disabled. It recalculates only when the amount text is
    ''' numeric.
    ''' </summary>
    Private Sub rdb20_Click(sender As System.Object, e As System.EventArgs) Handles rdb20.Click
        Zaznaczony = 1
        chbLimitKup.Enabled = False
        SumaDoLimitu = 0
        lblSumaKUP.Visible = False
        lblWprowadzoneKup.Visible = False
        lblSumaKupText.Visible = False
        lblRazemKup.Visible = False
        WpisanaKwota = txtBrutto.Text
        If IsNumeric(WpisanaKwota) = True Then
            BruttoToNetto()
        End If
    End Sub

    ''' <summary>
    ''' Selecting 50 percent enables the cumulative limit option but keeps any SumaDoLimitu already
    ''' entered.
    ''' </summary>
    Private Sub rdb50_Click(sender As System.Object, e As System.EventArgs) Handles rdb50.Click
        Zaznaczony = 2
        chbLimitKup.Enabled = True
        WpisanaKwota = txtBrutto.Text
        If IsNumeric(WpisanaKwota) = True Then
            BruttoToNetto()
        End If
    End Sub

    ''' <summary>
    ''' Clearing the box raises TextChanged, whose non-numeric branch recalculates everything with a
    ''' zero amount.
    ''' </summary>
    Private Sub txtBrutto_Click(sender As System.Object, e As System.EventArgs) Handles txtBrutto.Click
        txtBrutto.Text = ""
    End Sub

    ''' <summary>
    ''' Non-numeric text on leaving is replaced by a zero amount, and that change raises TextChanged
    ''' too.
    ''' </summary>
    Private Sub txtBrutto_Leave(sender As System.Object, e As System.EventArgs) Handles txtBrutto.Leave
        If IsNumeric(txtBrutto.Text) = False Then
            txtBrutto.Text = "0,00"
        End If
    End Sub


    ''' <summary>
    ''' Each edit restores the cost option remembered in Zaznaczony (0 or 1 selects 20 percent, 2
    ''' selects 50 percent), resets Zaznaczony to 0 and recalculates; BruttoToNetto then stores the
    ''' option again from the radio buttons. Example: after a flat-rate pass has cleared both
    ''' options with Zaznaczony at 2, the next edit checks rdb50 again.
    ''' </summary>
    Private Sub txtBrutto_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtBrutto.TextChanged
        WpisanaKwota = txtBrutto.Text
        If IsNumeric(WpisanaKwota) Then
            If Zaznaczony <= 1 Then
                rdb20.Checked = True
                rdb50.Checked = False
                Zaznaczony = 0
                BruttoToNetto()
            Else
                rdb50.Checked = True
                rdb20.Checked = False
                Zaznaczony = 0
                BruttoToNetto()
            End If
        Else
            ' Non-numeric text is cleared and the amount zeroed. Setting the text can re-enter
            ' this handler before the recalculation below runs.
            txtBrutto.Text = ""
            Brutto = 0
            BruttoToNetto()
        End If
    End Sub

    ''' <summary>
    ''' The rate changes only when the recorded amount is numeric. Otherwise Stawka keeps its old
    ''' value and nothing is recalculated.
    ''' </summary>
    Private Sub rdbStawka1775_Click(sender As System.Object, e As System.EventArgs) Handles rdbStawka1775.Click
        ' WpisanaKwota holds the amount text from the last TextChanged or cost-option click, not
        ' necessarily the current text.
        If IsNumeric(WpisanaKwota) = True Then
            If rdbStawka1775.Checked = True Then
                Stawka = 0.1775
                BruttoToNetto()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern: the rate goes into Stawka, which every path uses for both the actual and the
    ''' hypothetical tax.
    ''' </summary>
    Private Sub rdbStawka17_Click(sender As System.Object, e As System.EventArgs) Handles rdbStawka17.Click
        If IsNumeric(WpisanaKwota) = True Then
            If rdbStawka17.Checked = True Then
                Stawka = 0.17
                BruttoToNetto()
            End If
        End If
    End Sub

    Private Sub rdbStawka18_Click(sender As System.Object, e As System.EventArgs) Handles rdbStawka18.Click
        If IsNumeric(WpisanaKwota) = True Then
            If rdbStawka18.Checked = True Then
                Stawka = 0.18
                BruttoToNetto()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The 0.32 rate makes no other change to the calculation; it scales the tax, the hypothetical
    ''' tax and through it the health caps.
    ''' </summary>
    Private Sub rdbStawka32_Click(sender As System.Object, e As System.EventArgs) Handles rdbStawka32.Click
        If IsNumeric(WpisanaKwota) = True Then
            If rdbStawka32.Checked = True Then
                Stawka = 0.32
                BruttoToNetto()
            End If
        End If
    End Sub


End Class
