' Turns the gross amount typed into txtBrutto into a net payout and an employer cost breakdown,
' and writes every intermediate amount to a label on the form. BruttoToNetto is the single
' calculation path. It runs in a fixed order because each stage reads the values of the one
' before: contribution bases and contributions, health contributions, costs, taxable income, tax,
' and finally the payout and totals. Many intermediates are written to a label with two or zero
' decimals and parsed back, so later stages work on the rounded figures the user sees. The event
' handlers update shared fields such as kup, Stawka and KwotaZmniejszająca and then call
' BruttoToNetto again; the option handlers do so only after txtBrutto_TextChanged has stored
' numeric text in OstatniWpis.
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns nothing; its results are the fields and labels it sets. It also reads fields left by
    ''' earlier runs and handlers, such as RokSprawdzenie, Limit, OgraniczenieRok, kup, Stawka and
    ''' dblDotychczasowyPrzychod, together with the current state of the controls.
    ''' </summary>
    Public Function BruttoToNetto()
        Dim ogr As Double
        'Sprawdź bo w wypadku usunięcia ilości liczb po , wyskoczy błąd. Bez tego usuwanie kolejnych liczb po , jest zapętlone!

        If txtBrutto.Text = "" Then
            ' Empty text gives a zero gross; otherwise TryParse leaves Brutto at 0 when the text
            ' does not parse.
            Brutto = 0
        Else
            Double.TryParse(txtBrutto.Text, Brutto)
        End If
        ' RokSprawdzenie is only reassigned from cmbRok further down, so this range check uses the
        ' year left by the previous run.
        If RokSprawdzenie < 2019 Then ogr = 330000
        If RokSprawdzenie = 2019 Then ogr = 35636.67
        If RokSprawdzenie = 2020 Then ogr = 85528

        If Brutto < 0 Or Brutto > ogr Then
            MsgBox("Uwaga! Limit kalkulatora w zakresie wynagrodzenia brutto dla roku " & RokSprawdzenie & " jest ograniczony od 0,00 zł do " & ogr & " zł.")
            ' Clearing the box raises txtBrutto_TextChanged, which runs a nested BruttoToNetto
            ' with a zero gross before this call carries on with Brutto set to 0.
            txtBrutto.Text = ""
            Brutto = 0

        End If

        If chbEmerytalneRentowe.Checked = True Then
            chbEmerytalneRentowe.Text = "TAK"
            ' OgraniczenieRok caps the pension and disability base; an index outside 0 to 8 leaves
            ' the cap from before.
            Select Case cmbRok.SelectedIndex
                Case 0
                    OgraniczenieRok = 105780
                    btnNiepełnyMiesiąc.Visible = True
                Case 1
                    OgraniczenieRok = 111390
                    btnNiepełnyMiesiąc.Visible = True
                Case 2
                    OgraniczenieRok = 112380
                    btnNiepełnyMiesiąc.Visible = True
                Case 3
                    OgraniczenieRok = 118770
                    btnNiepełnyMiesiąc.Visible = True
                Case 4
                    OgraniczenieRok = 121650
                    btnNiepełnyMiesiąc.Visible = True
                Case 5
                    OgraniczenieRok = 127890
                    btnNiepełnyMiesiąc.Visible = True
                Case 6
                    OgraniczenieRok = 133290
                    btnNiepełnyMiesiąc.Visible = True
                Case 7
                    OgraniczenieRok = 142950
                    btnNiepełnyMiesiąc.Visible = True
                Case 8
                    OgraniczenieRok = 1000000000
                    btnNiepełnyMiesiąc.Visible = True
            End Select

            ' Limit picks the base: below zero means no pension or disability contributions, zero
            ' means the full gross, and above zero means Limit itself is the base. Example: Brutto
            ' 5000 with Limit 0 gives Emerytalne 488.00.
            If Brutto <= OgraniczenieRok Then
                lblOgraniczoneEmerytRent.Text = ""
                lblOgraniczoneZdrRent1.Text = ""
                lblOgraniczone2.Text = ""
                lblOgraniczone3.Text = ""
                Select Case Limit
                    Case Is < 0
                        Emerytalne = 0 'STARE : 100%
                        Rentowe = 0 'STARE : 15%

                        EmerytalnePracodawcy = 0
                        RentowePracodawcy = 0
                        lblOgraniczoneEmerytRent.Text = "! Ograniczone !"
                        lblOgraniczoneZdrRent1.Text = "! Ograniczone !"
                        lblOgraniczone2.Text = "! Ograniczone !"
                        lblOgraniczone3.Text = "! Ograniczone !"
                        lblPodstawER.Text = "0,00"
                        lblPodstawaERPracodawcy.Text = lblPodstawER.Text


                    Case 0
                        ' The product is turned into text and parsed back into Emerytalne.
                        Double.TryParse(Brutto * 0.0976, Emerytalne) 'STARE : 100%

                        lblOgraniczoneEmerytRent.Text = ""
                        lblOgraniczoneZdrRent1.Text = ""
                        lblOgraniczone2.Text = ""
                        lblOgraniczone3.Text = ""


                        lblPodstawER.Text = Brutto.ToString("n2")
                        lblPodstawaERPracodawcy.Text = lblPodstawER.Text


                    Case Is > 0
                        Double.TryParse(Limit * 0.0976, Emerytalne)

                        lblOgraniczoneEmerytRent.Text = "! Ograniczone !"
                        lblOgraniczoneZdrRent1.Text = "! Ograniczone !"
                        lblOgraniczone2.Text = "! Ograniczone !"
                        lblOgraniczone3.Text = "! Ograniczone !"

                        lblPodstawER.Text = Limit.ToString("n2")
                        lblPodstawaERPracodawcy.Text = lblPodstawER.Text

                End Select
            Else


                ' A blank or non-numeric lblLimit counts as zero.
                Dim PokazanyLimit As Double
                If IsNumeric(lblLimit.Text) = True Then
                    Double.TryParse(lblLimit.Text, PokazanyLimit)
                Else
                    PokazanyLimit = 0
                End If

                'POWYŻEJ LIMITU
                If chbOgraniczenie.Checked = False Or (PokazanyLimit = 0 And Limit >= 0) Then

                    lblOgraniczoneEmerytRent.Text = "! Ograniczone !"
                    lblOgraniczoneZdrRent1.Text = "! Ograniczone !"
                    lblOgraniczone2.Text = "! Ograniczone !"
                    lblOgraniczone3.Text = "! Ograniczone !"
                    Double.TryParse(OgraniczenieRok * 0.0976, Emerytalne)

                    lblPodstawER.Text = OgraniczenieRok.ToString("n2")
                    lblPodstawaERPracodawcy.Text = lblPodstawER.Text


                Else
                    Select Case Limit
                        Case Is < 0
                            Emerytalne = 0 'STARE : 100%
                            Rentowe = 0 'STARE : 15%

                            EmerytalnePracodawcy = 0
                            RentowePracodawcy = 0
                            lblOgraniczoneEmerytRent.Text = "! Ograniczone !"
                            lblOgraniczoneZdrRent1.Text = "! Ograniczone !"
                            lblOgraniczone2.Text = "! Ograniczone !"
                            lblOgraniczone3.Text = "! Ograniczone !"

                            lblPodstawER.Text = "0,00"
                            lblPodstawaERPracodawcy.Text = lblPodstawER.Text

                        Case 0
                            Double.TryParse(Brutto * 0.0976, Emerytalne) 'STARE : 100%

                            lblOgraniczoneEmerytRent.Text = ""
                            lblOgraniczoneZdrRent1.Text = ""
                            lblOgraniczone2.Text = ""
                            lblOgraniczone3.Text = ""


                            lblPodstawER.Text = Brutto.ToString("n2")
                            lblPodstawaERPracodawcy.Text = lblPodstawER.Text


                        Case Is > 0
                            Double.TryParse(Limit * 0.0976, Emerytalne)

                            lblOgraniczoneEmerytRent.Text = "! Ograniczone !"
                            lblOgraniczoneZdrRent1.Text = "! Ograniczone !"
                            lblOgraniczone2.Text = "! Ograniczone !"
                            lblOgraniczone3.Text = "! Ograniczone !"

                            lblPodstawER.Text = Limit.ToString("n2")
                            lblPodstawaERPracodawcy.Text = lblPodstawER.Text

                    End Select


                End If


            End If

            ' Both labels get the employee amount, and the employer sum later parses
            ' lblEmerytalnePracod, so the employer pension always equals the employee one.
            lblEmerytalne.Text = Emerytalne.ToString("n2")
            lblEmerytalnePracod.Text = Emerytalne.ToString("n2")


            ' There is no negative case here, so when Limit is below zero Rentowe and
            ' RentowePracodawcy keep the zeros set in the first Select. Example: Brutto 5000 with
            ' Limit 0 gives 75.00 and 325.00.
            If Brutto <= OgraniczenieRok Then
                'Wszystko poniżej lub na równi z limitem
                Select Case Limit
                    Case 0
                        Double.TryParse(Brutto * 0.015, Rentowe)
                        Double.TryParse(Brutto * 0.065, RentowePracodawcy)

                        lblOgraniczoneEmerytRent.Text = ""
                        lblOgraniczoneZdrRent1.Text = ""
                        lblOgraniczone2.Text = ""
                        lblOgraniczone3.Text = ""


                    Case Is > 0
                        Double.TryParse(Limit * 0.015, Rentowe)
                        Double.TryParse(Limit * 0.065, RentowePracodawcy)

                        lblOgraniczoneEmerytRent.Text = "! Ograniczone !"
                        lblOgraniczoneZdrRent1.Text = "! Ograniczone !"
                        lblOgraniczone2.Text = "! Ograniczone !"
                        lblOgraniczone3.Text = "! Ograniczone !"

                End Select

                'PRZEKRACZANIE Ograniczenia
            Else


                Dim PokazanyLimit As Double
                If IsNumeric(lblLimit.Text) = True Then
                    Double.TryParse(lblLimit.Text, PokazanyLimit)
                Else
                    PokazanyLimit = 0
                End If

                'POWYŻEJ LIMITU
                If chbOgraniczenie.Checked = False Or (PokazanyLimit = 0 And Limit >= 0) Then

                    ' Above the cap, OgraniczenieRok itself is the base, matching the pension base
                    ' chosen above.
                    Double.TryParse(OgraniczenieRok * 0.015, Rentowe)
                    Double.TryParse(OgraniczenieRok * 0.065, RentowePracodawcy)

                Else
                    Select Case Limit
                        Case 0
                            Double.TryParse(Brutto * 0.015, Rentowe)
                            Double.TryParse(Brutto * 0.065, RentowePracodawcy)

                            lblOgraniczoneEmerytRent.Text = ""
                            lblOgraniczoneZdrRent1.Text = ""
                            lblOgraniczone2.Text = ""
                            lblOgraniczone3.Text = ""

                        Case Is > 0
                            Double.TryParse(Limit * 0.015, Rentowe)
                            Double.TryParse(Limit * 0.065, RentowePracodawcy)

                            lblOgraniczoneEmerytRent.Text = "! Ograniczone !"
                            lblOgraniczoneZdrRent1.Text = "! Ograniczone !"
                            lblOgraniczone2.Text = "! Ograniczone !"
                            lblOgraniczone3.Text = "! Ograniczone !"

                    End Select
                End If
            End If

            lblRentowe.Text = Rentowe.ToString("n2")
            lblRentowePracod.Text = RentowePracodawcy.ToString("n2")
        Else
            'PODSTAWA OBLICZENIA REN
            chbEmerytalneRentowe.Text = "NIE"

            ' With contributions switched off, the bases and all four contributions are zero and
            ' flagged as not charged.
            lblOgraniczoneEmerytRent.Text = "Nienaliczona !"
            lblOgraniczoneZdrRent1.Text = "Nienaliczona !"
            lblOgraniczone2.Text = "Nienaliczona !"
            lblOgraniczone3.Text = "Nienaliczona !"

            Emerytalne = 0
            Rentowe = 0
            EmerytalnePracodawcy = 0
            RentowePracodawcy = 0

            lblPodstawER.Text = "0,00"
            lblPodstawaERPracodawcy.Text = "0,00"

            lblEmerytalne.Text = Emerytalne.ToString("n2")
            lblRentowe.Text = Rentowe.ToString("n2")
            lblRentowePracod.Text = RentowePracodawcy.ToString("n2")
            lblEmerytalnePracod.Text = EmerytalnePracodawcy.ToString("n2")

        End If

        'BUDŻETOWE
        Double.TryParse(Brutto * 0.0245, Chorobowe)
        ' Chorobowe is charged on the full gross with no cap or Limit, and the same gross is shown
        ' as the accident base.
        lblChorobowe.Text = Chorobowe.ToString("n2")


        lblPodstawChorobowych.Text = Brutto.ToString("n2")
        lblPodstawaWypadkowaPracodawcy.Text = lblPodstawChorobowych.Text
        'SUMA SPOŁECZNE
        Double.TryParse(lblEmerytalne.Text, Emerytalne)
        ' Re-reading the labels makes the sum use two-decimal values. Example: 5000 gives 488.00 +
        ' 75.00 + 122.50 = 685.50.
        Double.TryParse(lblRentowe.Text, Rentowe)
        Double.TryParse(lblChorobowe.Text, Chorobowe)
        Double.TryParse(Emerytalne + Rentowe + Chorobowe, SumaSpolecznego)

        lblSumaSpolecznego.Text = SumaSpolecznego.ToString("n2")


        ' A zero gross is special-cased so the share is never divided by zero.
        If Brutto = 0 Then Procent = 0 Else Double.TryParse(SumaSpolecznego / Brutto * 100, Procent)


        ' The percent format multiplies by 100, so the share is scaled back first: 685.50 of 5000
        ' gives 13.71, then 0.1371, shown as 13.71%.
        Double.TryParse(Procent / 100, Procent)
        lblProcent.Text = Format(Procent, "percent") + " podstawy"

        'BUDŻETOWE PRACODAWCY
        Stopa = Convert.ToDouble(nmrStopa.Value)
        lblWypadkoweTekst.Text = "Ubezpieczenie wypadkowe " & Stopa.ToString("n2") & "%"
        ' Stopa is a percentage taken from nmrStopa; with 1.67 and Brutto 5000 the accident
        ' contribution is 83.50.
        Double.TryParse(Brutto * Stopa / 100, Wypadkowe)
        lblWypadkowe.Text = Wypadkowe.ToString("n2")

        'SUMA SPOŁECZNE DLA PRACODAWCY
        Double.TryParse(lblEmerytalnePracod.Text, EmerytalnePracodawcy)
        Double.TryParse(lblRentowePracod.Text, RentowePracodawcy)
        Double.TryParse(lblWypadkowe.Text, Wypadkowe)
        ' Employer sum from the rounded label values: with the figures above, 488.00 + 325.00 +
        ' 83.50 = 896.50.
        Double.TryParse(EmerytalnePracodawcy + RentowePracodawcy + Wypadkowe, SumaSpołecznegoPracod)
        lblSumaSpołecznychPracod.Text = SumaSpołecznegoPracod.ToString("n2")

        ' Each fund is either charged on the full gross or set to zero; 5000 gives 122.50 and
        ' 5.00, so SumaFunduszy is 127.50.
        If chbFunduszPracy.Checked = True Then
            Double.TryParse(Brutto * 0.0245, FunduszPracy)
            lblFunduszPracy.Text = FunduszPracy.ToString("n2")
        Else
            FunduszPracy = 0
            lblFunduszPracy.Text = FunduszPracy.ToString("n2")
        End If

        If chbFundGwarŚwiadPrac.Checked = True Then
            Double.TryParse(Brutto * 0.001, FunduszGwŚwPrac)
            lblFGŚP.Text = FunduszGwŚwPrac.ToString("n2")
        Else
            FunduszGwŚwPrac = 0
            lblFGŚP.Text = FunduszGwŚwPrac.ToString("n2")
        End If

        lblPodstawaFunduszy.Text = Brutto.ToString("n2")
        Double.TryParse(lblFunduszPracy.Text, FunduszPracy)
        Double.TryParse(lblFGŚP.Text, FunduszGwŚwPrac)
        Double.TryParse(FunduszGwŚwPrac + FunduszPracy, SumaFunduszy)
        lblSumaFunduszy.Text = SumaFunduszy.ToString("n2")

        'PODSTAWA ZDROWOTNYCH
        Double.TryParse(Brutto - SumaSpolecznego, PodstawaZdrowotnego)
        ' The health base is the gross minus the employee social sum: 5000 - 685.50 = 4314.50.
        lblPodstawaZdrowotnego.Text = PodstawaZdrowotnego.ToString("n2")

        'ZDROWOTNE
        Double.TryParse(lblPodstawaZdrowotnego.Text, PodstawaZdrowotnego)
        ' 0.09 of 4314.50 is 388.305; the label rounds it to 388.31, and that value is read back
        ' so later steps use the shown amount.
        Double.TryParse(PodstawaZdrowotnego * 0.09, Zdrowotne)
        lblZdrowotne.Text = Zdrowotne.ToString("n2")
        Double.TryParse(lblZdrowotne.Text, Zdrowotne)


        'KUP
        If rdbBrak.Checked = True Then
            kup = 0
        End If
        ' kup keeps its previous value when no option matches. The year text also refreshes
        ' RokSprawdzenie here, after the range check at the top has already used the old value.
        If IsNothing(cmbRok.Text) = False And cmbRok.Text = "" = False Then

            RokSprawdzenie = cmbRok.Text


            If RokSprawdzenie >= 2020 Then

                If rdbMiejscowy.Checked = True Then

                    kup = 250

                End If

                If rdbZamiejscowy.Checked = True Then

                    kup = 300

                End If

            ElseIf chbKUPNowe2019.Checked = True Then

                If rdbMiejscowy.Checked = True Then

                    kup = 250

                End If

                If rdbZamiejscowy.Checked = True Then

                    kup = 300

                End If

            Else

                If rdbMiejscowy.Checked = True Then

                    kup = 111.25

                End If

                If rdbZamiejscowy.Checked = True Then

                    kup = 139.06

                End If


            End If
        End If

        lblKUP.Text = kup.ToString("n2")


        ' Math.Round uses banker's rounding, so 5000 - 685.50 - 250 = 4064.5 becomes 4064. A
        ' negative result is then clamped to zero.
        Double.TryParse(Math.Round(Brutto - SumaSpolecznego - kup, 0), Dochód)

        If Dochód < 0 Then
            Dochód = 0
        Else


        End If
        lblDochód.Text = Dochód.ToString("n0")

        ' The reducing amount is chosen here from the year and chbKUPNowe2019 on every run,
        ' overriding whatever a click handler set.
        If chbKwotaZmniejszająca.Checked = True Then
            If RokSprawdzenie = 2019 Then
                If chbKUPNowe2019.Checked = True Then
                    KwotaZmniejszająca = 43.76
                Else

                    KwotaZmniejszająca = 46.33

                End If
            ElseIf RokSprawdzenie >= 2020 Then
                ' From 2020 on the new costs and the 17% rate always apply, so does their amount.
                KwotaZmniejszająca = 43.76
            Else
                KwotaZmniejszająca = 46.33
            End If

        Else : KwotaZmniejszająca = 0
        End If

        lblKwotaZmniejszającaPodatek.Text = KwotaZmniejszająca.ToString("n2")


        ' Stawka follows the checked rate option; if none is checked it keeps its previous value.
        If rdbStawka18.Checked = True Then Stawka = 0.18

        If rdbStawka17.Checked = True Then Stawka = 0.17

        If rdbStawka1775.Checked = True Then Stawka = 0.1775

        If rdbStawka32.Checked = True Then Stawka = 0.32

        If chb26Lat.Checked = True Then

            If IsNothing(dblPrógSkali) = False Then


                ' Over the threshold, only the part of this year's income above dblPrógSkali is
                ' taxed. Example: with dblPrógSkali 85528, earlier income 80000, Brutto 10000,
                ' SumaSpolecznego 1371 and kup 250, the taxed amount is 4472 - 1371 - 250 = 2851.
                ' 0.17 of that is 484.67, less KwotaZmniejszająca.
                If Math.Round((Brutto + dblDotychczasowyPrzychod), 2) > dblPrógSkali Then

                    PodatekDochodowy = Math.Round((Stawka * (Brutto + dblDotychczasowyPrzychod - dblPrógSkali - SumaSpolecznego - kup)) - KwotaZmniejszająca, 2)
                    ' PodatekHipotetyczny starts as the same amount and is replaced only in the
                    ' two-rate case below.
                    PodatekHipotetyczny = PodatekDochodowy

                    If rdbStawka32.Checked = True And chbPrzekroczenieLimitu.Checked = True Then

                        If RokSprawdzenie >= 2020 Then
                            ' StawkaPierwsza follows the same year rules as the reducing amount:
                            ' 0.17 when the year is at least 2020 or chbKUPNowe2019 is checked,
                            ' otherwise 0.18.
                            StawkaPierwsza = 0.17
                        ElseIf RokSprawdzenie = 2019 Then
                            If chbKUPNowe2019.Checked = True Then
                                StawkaPierwsza = 0.17
                            Else
                                StawkaPierwsza = 0.18
                            End If
                        Else : StawkaPierwsza = 0.18
                        End If


                        StawkaDruga = 0.32
                        PierwszyProgSkali = 85528.0
                        ' This splits the excess across two rates around 85528. Example: with
                        ' earlier income of 80000 and a gross of 10000, the tax is 0.17 * 5528 +
                        ' 0.32 * 4472 = 939.76 + 1431.04 = 2370.80, less KwotaZmniejszająca.
                        PodatekHipotetyczny = Math.Round(((StawkaPierwsza * (PierwszyProgSkali - dblDotychczasowyPrzychod)) + (StawkaDruga * ((Brutto + dblDotychczasowyPrzychod) - PierwszyProgSkali))) - KwotaZmniejszająca, 2)

                    End If

                Else

                    ' Up to the threshold no tax is due; PodatekHipotetyczny shows what the normal
                    ' rule would give on Dochód.
                    PodatekDochodowy = 0
                    PodatekHipotetyczny = Math.Round(((Stawka * Dochód) - KwotaZmniejszająca), 2)

                End If

            End If

        Else
            ' Dochód is re-read from its whole-number label, so both taxes use the rounded income.
            ' Example: 0.17 * 4064 - 43.76 = 647.12.
            Double.TryParse(lblDochód.Text, Dochód)
            Double.TryParse(Math.Round(((Stawka * Dochód) - KwotaZmniejszająca), 2), PodatekDochodowy)
            Double.TryParse(Math.Round(((Stawka * Dochód) - KwotaZmniejszająca), 2), PodatekHipotetyczny)

        End If

        ' A negative tax from a large reducing amount is clamped to zero.
        If PodatekDochodowy < 0 Then PodatekDochodowy = 0
        If PodatekHipotetyczny < 0 Then PodatekHipotetyczny = 0

        lblPodatekDochodowy.Text = PodatekDochodowy.ToString("n2")
        lblPodatekHipotetyczny.Visible = True
        lblHipotetyczny.Visible = True

        lblPodatekHipotetyczny.Text = PodatekHipotetyczny.ToString("n2")

        ' The deductible health part is 0.0775 of the health base: 4314.50 gives 334.37.
        Double.TryParse(Math.Round((PodstawaZdrowotnego * 0.0775), 2), ZdrowotneOdliczane)
        lblZdrowotneOdliczane.Text = ZdrowotneOdliczane.ToString("n2")

        Double.TryParse(lblZdrowotneOdliczane.Text, ZdrowotneOdliczane)
        Double.TryParse(lblPodatekDochodowy.Text, PodatekDochodowy)
        Double.TryParse(lblPodatekHipotetyczny.Text, PodatekHipotetyczny)

        ' The health contribution is capped at PodatekHipotetyczny, not at PodatekDochodowy, so
        ' under the threshold it still follows the hypothetical tax.
        If Zdrowotne >= PodatekHipotetyczny Then
            Zdrowotne = PodatekHipotetyczny
            lblZdrowotne.Text = Zdrowotne.ToString("n2")

            If chb26Lat.Checked = True Then
                lblPodatekHipotetyczny.Visible = True
                lblHipotetyczny.Visible = True
            End If

            If Brutto > 0 Then lblZdrowotneOgraniczone.Text = "Ograniczone !"

        Else : lblZdrowotneOgraniczone.Text = Nothing
        End If

        If chb26Lat.Checked = False Then
            lblPodatekHipotetyczny.Visible = False
            lblHipotetyczny.Visible = False
        End If

        ' The deductible part is capped at the actual tax, and under the threshold it is then
        ' forced to zero below.
        If ZdrowotneOdliczane >= PodatekDochodowy Then
            ZdrowotneOdliczane = PodatekDochodowy
            lblZdrowotneOdliczane.Text = ZdrowotneOdliczane.ToString("n2")


            If Brutto > 0 Then lblZdrowotneOdliczOgraniczone.Text = "Ograniczone !"
        Else : lblZdrowotneOdliczOgraniczone.Text = Nothing
        End If

        If chb26Lat.Checked = True And Math.Round((Brutto + dblDotychczasowyPrzychod), 2) <= dblPrógSkali Then
            ZdrowotneOdliczane = 0

            lblZdrowotneOdliczane.Text = ZdrowotneOdliczane.ToString("n2")
        End If

        If chb26Lat.Checked = True And Math.Round((Brutto + dblDotychczasowyPrzychod), 2) > 0 Then lblPodatekOgraniczony.Text = "Ograniczona !" Else lblPodatekOgraniczony.Text = Nothing

        'ZALICZKA
        Double.TryParse((PodatekDochodowy - ZdrowotneOdliczane), Zaliczka)
        ' The n0 format rounds the advance to a whole amount, which is read back: 647.12 - 334.37
        ' = 312.75 shows as 313.
        lblZaliczka.Text = Zaliczka.ToString("n0")
        Double.TryParse(lblZaliczka.Text, Zaliczka)

        'KWOTA DO WYPLATY
        Double.TryParse(Brutto - SumaSpolecznego - Zdrowotne - Zaliczka, KwotaDoWypłaty)
        ' The payout is the gross minus employee social, health and advance: 5000 - 685.50 -
        ' 388.31 - 313 = 3613.19.
        txtNetto.Text = KwotaDoWypłaty.ToString("n2")
        Double.TryParse(txtNetto.Text, KwotaDoWypłaty)

        'SPOLECZNE RAZEM
        Double.TryParse(SumaSpolecznego + SumaSpołecznegoPracod, SpoleczneRazem)
        lblSpoleczneRazem.Text = SpoleczneRazem.ToString("n2")


        lblZdrowotneRazem.Text = Zdrowotne.ToString("n2")

        lblFunduszeRazem.Text = SumaFunduszy.ToString("n2")

        Double.TryParse(SpoleczneRazem + Zdrowotne + SumaFunduszy, ZUSRazem)
        lblZUSRazem.Text = ZUSRazem.ToString("n2")


        lblBruttoRazem.Text = Brutto.ToString("n2")


        ' Employer add-ons are the funds plus the employer social sum, and total cost is the gross
        ' plus those: 127.50 + 896.50 = 1024.00, so 6024.00.
        Double.TryParse(SumaFunduszy + SumaSpołecznegoPracod, NarzutRazem)
        lblNarzutRazem.Text = NarzutRazem.ToString("n2")

        Double.TryParse(Brutto + NarzutRazem, KosztyRazem)
        lblKosztyRazem.Text = KosztyRazem.ToString("n2")


    End Function


    ''' <summary>
    ''' Handles all three cost options. CheckedChanged fires both for the option being cleared and
    ''' for the one being set, so one switch recalculates twice. kup is picked by the same year
    ''' rules whatever Brutto is, and BruttoToNetto then repeats that choice.
    ''' </summary>
    Private Sub rdbMiejscowy_CheckedChanged(sender As Object, e As EventArgs) Handles rdbMiejscowy.CheckedChanged, rdbZamiejscowy.CheckedChanged, rdbBrak.CheckedChanged

        If Brutto > 0 Then

            If rdbBrak.Checked = True Then
                kup = 0
            End If

            If RokSprawdzenie >= 2020 Then

                If rdbMiejscowy.Checked = True Then

                    kup = 250

                End If

                If rdbZamiejscowy.Checked = True Then

                    kup = 300

                End If

            ElseIf chbKUPNowe2019.Checked = True Then

                If rdbMiejscowy.Checked = True Then

                    kup = 250

                End If

                If rdbZamiejscowy.Checked = True Then

                    kup = 300

                End If

            Else

                If rdbMiejscowy.Checked = True Then

                    kup = 111.25

                End If

                If rdbZamiejscowy.Checked = True Then

                    kup = 139.06

                End If


            End If

        Else

            ' With no gross, the label is updated at once for the no-cost option; the shared label
            ' update below follows for every option.
            If rdbBrak.Checked = True Then
                kup = 0
                lblKUP.Text = kup.ToString("n2")
            End If


            If RokSprawdzenie >= 2020 Then

                If rdbMiejscowy.Checked = True Then

                    kup = 250

                End If

                If rdbZamiejscowy.Checked = True Then

                    kup = 300

                End If

            ElseIf chbKUPNowe2019.Checked = True Then

                If rdbMiejscowy.Checked = True Then

                    kup = 250

                End If

                If rdbZamiejscowy.Checked = True Then

                    kup = 300

                End If

            Else

                If rdbMiejscowy.Checked = True Then

                    kup = 111.25

                End If

                If rdbZamiejscowy.Checked = True Then

                    kup = 139.06

                End If


            End If

        End If

        lblKUP.Text = kup.ToString("n2")
        Call BruttoToNetto()



    End Sub

    ''' <summary>
    ''' Emptying the box raises TextChanged and recalculates with a zero gross before the three
    ''' labels are cleared, so they stay empty until the next recalculation.
    ''' </summary>
    Private Sub txtBrutto_Click(sender As Object, e As EventArgs) Handles txtBrutto.Click

        txtBrutto.Text = ""
        lblZdrowotneOdliczane.Text = Nothing

        lblZdrowotneOdliczOgraniczone.Text = Nothing

        lblPodatekOgraniczony.Text = Nothing


    End Sub

    Private Sub txtBrutto_Leave(sender As Object, e As EventArgs) Handles txtBrutto.Leave

        ' Non-numeric text is replaced on leaving, which raises TextChanged and recalculates.
        If IsNumeric(txtBrutto.Text) = False Then txtBrutto.Text = "0,00"

    End Sub

    Private Sub txtBrutto_TextChanged(sender As Object, e As EventArgs) Handles txtBrutto.TextChanged

        ' OstatniWpis holds the last entry. The option handlers below recalculate only when it is
        ' numeric.
        OstatniWpis = txtBrutto.Text

        ' Odśwież runs before the recalculation whenever chbOgraniczenie is checked.
        If IsNumeric(OstatniWpis) = True Then

            If chbOgraniczenie.Checked = True Then Odśwież()

            Call BruttoToNetto()

        Else

            ' When the box was not already empty, setting it empty raises this handler again, so
            ' non-numeric input leads to a nested recalculation followed by this one.
            txtBrutto.Text = ""
            Call BruttoToNetto()

        End If


    End Sub

    ''' <summary>
    ''' The value set here lasts only until BruttoToNetto chooses KwotaZmniejszająca again from the
    ''' year and chbKUPNowe2019, so the label ends up showing that recomputed amount.
    ''' </summary>
    Private Sub chbKwotaZmniejszająca_Click(sender As Object, e As EventArgs) Handles chbKwotaZmniejszająca.Click

        If IsNumeric(OstatniWpis) = True Then

            If chbKwotaZmniejszająca.Checked = True Then
                ' 250 stare: 46.33
                KwotaZmniejszająca = 46.33
                BruttoToNetto()
            Else
                KwotaZmniejszająca = 0
                BruttoToNetto()
            End If

            lblKwotaZmniejszającaPodatek.Text = KwotaZmniejszająca.ToString("n2")

        Else

        End If


    End Sub

    ''' <summary>
    ''' Nothing happens until numeric text is stored in OstatniWpis. BruttoToNetto reads the rate
    ''' options again, so the result comes from whichever option is checked.
    ''' </summary>
    Private Sub rdbStawka17_Click(sender As Object, e As EventArgs) Handles rdbStawka17.Click

        If IsNumeric(OstatniWpis) = True Then

            If rdbStawka17.Checked = True Then

                Stawka = 0.17
                BruttoToNetto()

            End If

        Else

        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the 0.17 option, with its own rate.
    ''' </summary>
    Private Sub rdbStawka1775_Click(sender As Object, e As EventArgs) Handles rdbStawka1775.Click

        If IsNumeric(OstatniWpis) = True Then

            If rdbStawka1775.Checked = True Then

                Stawka = 0.1775
                BruttoToNetto()

            End If

        Else

        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the 0.17 option, with its own rate.
    ''' </summary>
    Private Sub rdbStawka18_Click(sender As Object, e As EventArgs) Handles rdbStawka18.Click

        If IsNumeric(OstatniWpis) = True Then

            If rdbStawka18.Checked = True Then

                Stawka = 0.18
                Call BruttoToNetto()

            End If

        Else

        End If

    End Sub

    ''' <summary>
    ''' Besides setting the rate, this option is what allows the two-rate split in BruttoToNetto
    ''' when chbPrzekroczenieLimitu is checked and income is over the threshold.
    ''' </summary>
    Private Sub rdbStawka32_Click(sender As Object, e As EventArgs) Handles rdbStawka32.Click

        If IsNumeric(OstatniWpis) = True Then

            If rdbStawka32.Checked = True Then

                Stawka = 0.32
                Call BruttoToNetto()

            End If

        Else

        End If

    End Sub

    ''' <summary>
    ''' Checking enables chbPrzekroczenieLimitu and, when Brutto exceeds dblPrógSkali, opens
    ''' frmNadwyzkaPrzychodu modally before recalculating. Unchecking clears and disables
    ''' chbPrzekroczenieLimitu and resets dblDotychczasowyPrzychod to zero, so later runs use only
    ''' the current gross.
    ''' </summary>
    Private Sub chb26Lat_CheckedChanged(sender As Object, e As EventArgs) Handles chb26Lat.CheckedChanged

        If chb26Lat.Checked = True Then

            chb26Lat.Text = "DO 26LAT"

            chbPrzekroczenieLimitu.Enabled = True

            If IsNothing(dblPrógSkali) = False Then
                If Brutto > dblPrógSkali Then frmNadwyzkaPrzychodu.ShowDialog()
            End If

        Else

            chb26Lat.Text = "POW. 26LAT"

            chbPrzekroczenieLimitu.Checked = False
            chbPrzekroczenieLimitu.Enabled = False

            dblDotychczasowyPrzychod = 0

        End If

        BruttoToNetto()

    End Sub

End Class
