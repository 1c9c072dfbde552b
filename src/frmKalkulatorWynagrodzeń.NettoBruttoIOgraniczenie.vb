' Runs a Windows Forms pay calculator. Most handlers write an input into shared form fields such
' as Brutto, Stopa, kup, Limit and the year thresholds, then call BruttoToNetto to recompute the
' result, or call Zerowanie when the gross box holds no number. The net-to-gross button works
' backwards: it steps the gross amount and re-runs BruttoToNetto until the computed payout
' KwotaDoWypłaty equals the requested net. Ograniczenie handles the annual cap on the pension and
' disability contribution base. It reads earlier earnings from one or several employers, sets
' Limit and then recomputes net pay. Choosing a year sets the costs, the tax thresholds and the
' visible rate options, and Load starts this by selecting the first year shown.
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

#Region "Deklaracje"

#End Region

#Region "Przelicznik"
    'Przelicznik z Brutto na Netto
    Private Sub btnNettoToBrutto_Click(sender As Object, e As EventArgs) Handles btnNettoToBrutto.Click
        ' LicznikKroków counts the adjustment steps since the last restart of the search; at 200
        ' the search is shifted, as handled further down.
        Dim LicznikKroków As Integer = 0
        OstatniWpis = InputBox("Podaj kwotę wynagrodzenia netto:", "Wynagrodzenie netto")
        ' An empty prompt, which is also what InputBox returns on Cancel, becomes 0, so the search
        ' then looks for a net of zero.
        If OstatniWpis = "" Then OstatniWpis = 0
        If Not IsNumeric(OstatniWpis) Then
            MsgBox("Podana wartość jest nieprawidłowa. Należy podać kwotę wynagrodzenia netto!")
            OstatniWpis = 0
        End If
        ' A negative entry is replaced by 0 after the message, so it goes on as a zero target
        ' instead of stopping the handler.
        If OstatniWpis < 0 Then
            MsgBox("Wynagrodzenie netto musi być liczbą większą od 0!")
            OstatniWpis = 0
        End If
        ' Both checks above replace bad input with 0, so here the IsNumeric test passes and only
        ' the 200000 upper bound decides. Larger amounts get the message and the form is cleared
        ' through Zerowanie.
        If IsNumeric(OstatniWpis) And OstatniWpis < 200000 Then
            Double.TryParse(OstatniWpis, Netto)
            ' Formatting and parsing back rounds the target to two decimals, for example 1234.567
            ' becomes 1234.57, so a match to the grosz below can be reached.
            Double.TryParse(Format(Netto, "0.00"), Netto)
            KwotaOczekiwana = Netto
            ' The search starts from a gross of zero, written with a comma as the decimal
            ' separator.
            txtBrutto.Text = "0,00"
            BruttoToNetto()
            ' The ±0.001 window means the net must match the target to the grosz, since both
            ' values are rounded to two decimals and the smallest step is 0.01. The search also
            ' ends when BruttoToNetto has refused a gross above the year's limit and cleared it.
            Do Until KwotaOczekiwana > (KwotaDoWypłaty - 0.001) And KwotaOczekiwana < (KwotaDoWypłaty + 0.001) Or txtBrutto.Text = ""
                ' The step size follows the size of the gap. For a target of 5000 and a current
                ' net of 0, the gap of 5000 selects the 1000 step. As the gap narrows, the 100,
                ' 10, 1 and finally 0.01 steps take over, so the gross moves toward the answer in
                ' shrinking moves.
                If LicznikKroków < 200 Then
                    ' A net below the target raises the gross, and a net at or above the target
                    ' lowers it.
                    If KwotaOczekiwana > KwotaDoWypłaty Then
                        If (KwotaOczekiwana - KwotaDoWypłaty) > 10000 Then
                            Double.TryParse(Brutto + 10000, Brutto)
                            txtBrutto.Text = Brutto.ToString("n2")
                        ElseIf (KwotaOczekiwana - KwotaDoWypłaty) > 1000 Then
                            Double.TryParse(Brutto + 1000, Brutto)
                            txtBrutto.Text = Brutto.ToString("n2")
                        ElseIf (KwotaOczekiwana - KwotaDoWypłaty) > 100 Then
                            Double.TryParse(Brutto + 100, Brutto)
                            txtBrutto.Text = Brutto.ToString("n2")
                        ElseIf (KwotaOczekiwana - KwotaDoWypłaty) > 10 Then
                            Double.TryParse(Brutto + 10, Brutto)
                            txtBrutto.Text = Brutto.ToString("n2")
                        ElseIf (KwotaOczekiwana - KwotaDoWypłaty) > 1 Then
                            Double.TryParse(Brutto + 1, Brutto)
                            txtBrutto.Text = Brutto.ToString("n2")
                        Else : Double.TryParse(Brutto + 0.01, Brutto)
                            txtBrutto.Text = Brutto.ToString("n2")
                        End If
                    Else
                        If (KwotaDoWypłaty - KwotaOczekiwana) > 10000 Then
                            Double.TryParse(Brutto - 10000, Brutto)
                            txtBrutto.Text = Brutto.ToString("n2")
                        ElseIf (KwotaDoWypłaty - KwotaOczekiwana) > 1000 Then
                            Double.TryParse(Brutto - 1000, Brutto)
                            txtBrutto.Text = Brutto.ToString("n2")
                        ElseIf (KwotaDoWypłaty - KwotaOczekiwana) > 100 Then
                            Double.TryParse(Brutto - 100, Brutto)
                            txtBrutto.Text = Brutto.ToString("n2")
                        ElseIf (KwotaDoWypłaty - KwotaOczekiwana) > 10 Then
                            Double.TryParse(Brutto - 10, Brutto)
                            txtBrutto.Text = Brutto.ToString("n2")
                        ElseIf (KwotaDoWypłaty - KwotaOczekiwana) > 1 Then
                            Double.TryParse(Brutto - 1, Brutto)
                            txtBrutto.Text = Brutto.ToString("n2")
                        Else : Double.TryParse(Brutto - 0.01, Brutto)
                            txtBrutto.Text = Brutto.ToString("n2")
                        End If
                    End If
                    ' Each adjusted gross goes through BruttoToNetto, so KwotaDoWypłaty reflects
                    ' it before the loop condition is tested again.
                    BruttoToNetto()
                    LicznikKroków += 1
                Else : Double.TryParse(Brutto + 10, Brutto)
                    LicznikKroków = 0
                End If
            Loop
            ' The final gross is shown in the n2 format, which adds group separators to the two
            ' decimals.
            txtBrutto.Text = Brutto.ToString("n2")
        Else
            MsgBox("Kwota musi być liczbą większą od 0 i mniejszą od 200.000")
            Zerowanie()
        End If
    End Sub

    'Metoda zerowania - na wypadek gdyby ktoś wpisał coś w rodzaju xyzpqr itp.
    Public Function Zerowanie()
        ' Clearing the gross box and recomputing makes every result depend on an empty gross. No
        ' caller uses the function's return value.
        txtBrutto.Text = ("")
        BruttoToNetto()
    End Function
#End Region

#Region "Przyciski"
    ''' <summary>
    ''' End stops the whole application at once, without raising the form's closing events.
    ''' </summary>
    Private Sub BtnZakończ_Click(sender As Object, e As EventArgs) Handles BtnZakończ.Click
        End
    End Sub

    Private Sub chbEmerytalneRentowe_Click(sender As Object, e As EventArgs) Handles chbEmerytalneRentowe.Click
        ' The gross text is stored in OstatniWpis, which the stopa handlers test later.
        OstatniWpis = txtBrutto.Text
        If IsNumeric(OstatniWpis) Then
            If chbEmerytalneRentowe.Checked = True Then
                chbEmerytalneRentowe.Text = "TAK"
                chbOgraniczenie.Enabled = True
            Else
                chbEmerytalneRentowe.Text = "NIE"
                ' Unticking the pension and disability option also unticks and disables the cap
                ' option, because the cap checkbox is enabled only while this option is ticked.
                chbOgraniczenie.Checked = False
                chbOgraniczenie.Enabled = False
            End If
            ' A numeric gross is recomputed with the new setting; otherwise Zerowanie resets the
            ' results. The label text and the cap option are updated in both cases.
            BruttoToNetto()
        Else
            If chbEmerytalneRentowe.Checked = True Then
                chbEmerytalneRentowe.Text = "TAK"
                chbOgraniczenie.Enabled = True
            Else
                chbEmerytalneRentowe.Text = "NIE"
                chbOgraniczenie.Checked = False
                chbOgraniczenie.Enabled = False
            End If
            Zerowanie()
        End If
    End Sub

    Private Sub chbFunduszPracy_Click(sender As Object, e As EventArgs) Handles chbFunduszPracy.Click
        ' Follows the pattern of the pension option: the label shows TAK or NIE, then the result
        ' is recomputed or reset depending on whether the gross box holds a number.
        OstatniWpis = txtBrutto.Text
        If IsNumeric(OstatniWpis) Then
            If chbFunduszPracy.Checked = True Then chbFunduszPracy.Text = "TAK" Else chbFunduszPracy.Text = "NIE"
            BruttoToNetto()
        Else
            If chbFunduszPracy.Checked = True Then chbFunduszPracy.Text = "TAK" Else chbFunduszPracy.Text = "NIE"
            Zerowanie()
        End If
    End Sub

    Private Sub chbFundGwarŚwiadPrac_Click(sender As Object, e As EventArgs) Handles chbFundGwarŚwiadPrac.Click
        OstatniWpis = txtBrutto.Text
        If IsNumeric(OstatniWpis) Then
            If chbFundGwarŚwiadPrac.Checked = True Then chbFundGwarŚwiadPrac.Text = "TAK" Else chbFundGwarŚwiadPrac.Text = "NIE"
            BruttoToNetto()
        Else
            If chbFundGwarŚwiadPrac.Checked = True Then chbFundGwarŚwiadPrac.Text = "TAK" Else chbFundGwarŚwiadPrac.Text = "NIE"
            Zerowanie()
        End If
    End Sub

    Private Sub nmrStopa_Click(sender As Object, e As EventArgs) Handles nmrStopa.Click
        ' OstatniWpis holds whatever text was last read from txtBrutto or the net prompt, so this check
        ' depends on earlier handlers having run.
        If IsNumeric(OstatniWpis) Then
            ' Stopa takes the control's Decimal value as a Double, and the label shows it with two
            ' decimals before the recompute.
            Stopa = Convert.ToDouble(nmrStopa.Value)
            lblWypadkoweTekst.Text = ("Ubezpieczenie wypadkowe " & Stopa.ToString("n2") & "%")
            BruttoToNetto()
        Else : Zerowanie()
        End If
    End Sub

    ''' <summary>
    ''' Repeats the Click handler's body, so a change of value updates Stopa and the result even
    ''' without a click.
    ''' </summary>
    Private Sub nmrStopa_ValueChanged(sender As Object, e As EventArgs) Handles nmrStopa.ValueChanged
        If IsNumeric(OstatniWpis) Then
            Stopa = Convert.ToDouble(nmrStopa.Value)
            lblWypadkoweTekst.Text = ("Ubezpieczenie wypadkowe " & Stopa.ToString("n2") & "%")
            BruttoToNetto()
        Else : Zerowanie()
        End If
    End Sub
#End Region

#Region "Ogranicznik"
    'Włączenie opcji ograniczenia płacy
    Private Sub chbOgraniczenie_Click(sender As Object, e As EventArgs) Handles chbOgraniczenie.Click
        PrzełącznikOgraniczenia()
    End Sub

    'Zmiana roku
    Private Sub cmbRok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbRok.SelectedIndexChanged
        If Not IsNothing(cmbRok.Text) Then
            ' CInt reads the selected year from the combo text. PierwszyProgSkali is set only for
            ' years after 2012, so for 2012 it keeps whatever value it had before.
            RokSprawdzenie = CInt(cmbRok.Text)
            If RokSprawdzenie > 2012 Then PierwszyProgSkali = 85528
            If RokSprawdzenie = 2019 Then
                chbKUPNowe2019.Visible = True
                ' Setting Checked raises chbKUPNowe2019.CheckedChanged when the value actually
                ' changes, so that handler runs before kup is chosen below.
                chbKUPNowe2019.Checked = True
            Else
                chbKUPNowe2019.Visible = False
                chbKUPNowe2019.Checked = False
            End If
            If RokSprawdzenie >= 2019 Then
                chb26Lat.Enabled = True
                If RokSprawdzenie = 2019 Then
                    ' dblPrógSkali is 35636.67 for 2019 and 85528 for any later year.
                    dblPrógSkali = 35636.67
                ElseIf (RokSprawdzenie > 2019) Then
                    dblPrógSkali = 85528
                Else : dblPrógSkali = 85528
                End If
            Else
                chb26Lat.Enabled = False
                chb26Lat.Checked = False
            End If
        End If
        ' This block runs even when no year text is present, using the RokSprawdzenie left from
        ' before. For 2020 on, or for 2019 with the new costs ticked, kup is 250 for local and 300
        ' for non-local; otherwise it is 111.25 and 139.06. If neither radio button is checked,
        ' kup keeps its earlier value.
        If RokSprawdzenie >= 2020 Then
            If rdbMiejscowy.Checked Then kup = 250
            If rdbZamiejscowy.Checked Then kup = 300
        Else
            If chbKUPNowe2019.Checked Then
                If rdbMiejscowy.Checked Then kup = 250
                If rdbZamiejscowy.Checked Then kup = 300
            Else
                If rdbMiejscowy.Checked Then kup = 111.25
                If rdbZamiejscowy.Checked Then kup = 139.06
            End If
        End If
        lblKUP.Text = kup.ToString("n2")

    End Sub

    'Ograniczenie płacy - podstawowy wybór.
    Public Function PrzełącznikOgraniczenia()
        ' A zero gross gives nothing to cap, so the option is unticked again and the user is asked
        ' to enter the gross first.
        If Brutto = 0 Then
            MsgBox("Wprowadź wartość wynagrodzenia brutto za bieżący miesiąc!")
            chbOgraniczenie.Checked = False
        ElseIf chbOgraniczenie.Checked = False Then
            HideTabPage(tabOgraniczenie)
            chbEmerytalneRentowe.Enabled = True
            ' Limit goes back to 0, the value Ograniczenie also uses when no cap applies, before
            ' the result is recomputed.
            Limit = 0
            BruttoToNetto()
        Else
            ' The pension option is disabled while the cap is on, so it cannot be switched off
            ' while a cap is active.
            chbEmerytalneRentowe.Enabled = False
            UnHideTabPage()
        End If
    End Function

    'Jeżeli Radiobutton lub Checkbox jest 'zaznaczony', to TabPage ma być widoczny. 
    Private Sub HideTabPage(ByVal tabPage As TabPage)
        ' The argument is not used; tabOgraniczenie itself is removed. The page object stays in
        ' its field, so UnHideTabPage can add it back.
        tabTab.TabPages.Remove(tabOgraniczenie)
    End Sub

    Private Sub UnHideTabPage()
        ' Add appends the page at the end. SelectTab(2) then opens the third tab, which is the cap
        ' page when two pages come before it.
        tabTab.TabPages.Add(tabOgraniczenie)
        tabTab.SelectTab(2)

        Ograniczenie()
    End Sub

    Public Function Ograniczenie()
        'Ustawienie kwoty rocznego ograniczenia podstawy wymiaru emerytury i renty
        Select Case cmbRok.SelectedIndex
            ' Indexes 0 to 7 set the annual cap for the chosen year. Index 8 hides the cap option
            ' and its page and leaves OgraniczenieRok at its earlier value, which the labels and
            ' sums below still use.
            Case 0 '2012
                OgraniczenieRok = 105780
                chbOgraniczenie.Visible = True
            Case 1 '2013
                OgraniczenieRok = 111390
                chbOgraniczenie.Visible = True
            Case 2 '2014
                OgraniczenieRok = 112380
                chbOgraniczenie.Visible = True
            Case 3 '2015
                OgraniczenieRok = 118770
                chbOgraniczenie.Visible = True
            Case 4 '2016
                OgraniczenieRok = 121650
                chbOgraniczenie.Visible = True
            Case 5 '2017
                OgraniczenieRok = 127890
                chbOgraniczenie.Visible = True
            Case 6 '2018
                OgraniczenieRok = 133290
                chbOgraniczenie.Visible = True
            Case 7 '2019
                OgraniczenieRok = 142950
                chbOgraniczenie.Visible = True
            Case 8
                chbOgraniczenie.Visible = False
                tabTab.TabPages.Remove(tabOgraniczenie)
        End Select

        lblLimitRoczny.Text = (OgraniczenieRok).ToString("n2")
        lblAktywnyRok.Text = (cmbRok.Text)

        'Deklaracja zmiennych
        Dim Sty As Double = 0
        Dim Lut As Double = 0
        Dim Mar As Double = 0
        Dim Kwi As Double = 0
        Dim Maj As Double = 0
        Dim Cze As Double = 0
        Dim Lip As Double = 0
        Dim Sie As Double = 0
        Dim Wrz As Double = 0
        Dim Paz As Double = 0
        Dim Lis As Double = 0
        'Jeżeli zaznaczona jest Praca u JEDNEGO pracodawcy, to:
        If rdbPracaJedna.Checked = True Then
            'Deklaracja grup - zaznaczenie tylko ODPOWIEDNICH grup do pokazania.
            grpMiesiące.Visible = True
            grpOświadczenie.Visible = False

            'Jeżeli wartosc wprowadzona w textbox JEST pusta, to Sty = 0,
            'W przeciwnym razie Sty = wprowadzonej wartości:
            If txtStyczeń.Text = ("") Then Sty = 0 Else Double.TryParse(txtStyczeń.Text, Sty)
            If txtLuty.Text = ("") Then Lut = 0 Else Double.TryParse(txtLuty.Text, Lut)
            If txtMarzec.Text = ("") Then Mar = 0 Else Double.TryParse(txtMarzec.Text, Mar)
            If txtKwiecień.Text = ("") Then Kwi = 0 Else Double.TryParse(txtKwiecień.Text, Kwi)
            If txtMaj.Text = ("") Then Maj = 0 Else Double.TryParse(txtMaj.Text, Maj)
            If txtCzerwiec.Text = ("") Then Cze = 0 Else Double.TryParse(txtCzerwiec.Text, Cze)
            If txtLipiec.Text = ("") Then Lip = 0 Else Double.TryParse(txtLipiec.Text, Lip)
            If txtSierpień.Text = ("") Then Sie = 0 Else Double.TryParse(txtSierpień.Text, Sie)
            If txtWrzesień.Text = ("") Then Wrz = 0 Else Double.TryParse(txtWrzesień.Text, Wrz)
            If txtPaździernik.Text = ("") Then Paz = 0 Else Double.TryParse(txtPaździernik.Text, Paz)
            If txtListopad.Text = ("") Then Lis = 0 Else Double.TryParse(txtListopad.Text, Lis)
            'Suma wszystkich miesięcy
            Double.TryParse(Sty + Lut + Mar + Kwi + Maj + Cze + Lip + Sie + Wrz + Paz + Lis, SumaRoku)

            ' Writing the sum to the label and parsing it back rounds SumaRoku to the two decimals
            ' shown.
            lblSumaRoku.Text = (SumaRoku).ToString("n2")
            Double.TryParse(lblSumaRoku.Text, SumaRoku)
            ' Przekroczenie is how far this year's earnings, including the current gross, go past
            ' the cap; a negative result is clamped to 0 below.
            Double.TryParse(SumaRoku + Brutto - OgraniczenieRok, Przekroczenie)

            If Przekroczenie <= 0 Then
                Przekroczenie = 0
                lblOgraniczenieMiesięczneTekst.Text = ("Kwota limitu nie została jeszcze przekroczona!")
                lblLimit.Text = ("")
            Else
                lblOgraniczenieMiesięczneTekst.Text = ("Ograniczenie podstawy ubezpieczeń emerytalno-rentowych w b. m. do kwoty:")
            End If
            lblPrzekroczenieRóżnica.Text = (Przekroczenie).ToString("n2")
            Double.TryParse(lblPrzekroczenieRóżnica.Text, Przekroczenie)

            ' Limit ends in one of three states: -1 when earlier months alone passed the cap, a
            ' positive amount when only part of the current gross fits under the cap, or 0 when
            ' all of it fits. With a cap of 142950, earlier months of 130000 and a gross of 15000,
            ' Przekroczenie is 2050 and Limit is 142950 − 130000 = 12950. Limit stays at 12950
            ' because 15000 > 12950, while a gross of 10000 would set it to 0.
            If SumaRoku > OgraniczenieRok Then
                Limit = -1
                lblOgraniczenieMiesięczneTekst.Text = ("Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!")
                lblLimit.Text = ("")
            Else : Double.TryParse(OgraniczenieRok - SumaRoku, Limit)
                Double.TryParse(Format(Limit, "0.00"), Limit)
                ' The empty Then branch keeps Limit only when the gross is larger than it;
                ' otherwise no cap applies this month.
                If Brutto > Limit Then
                Else Limit = 0
                End If
            End If
            If Limit <= 0 Then lblLimit.Text = ("") Else lblLimit.Text = (Limit.ToString("n2"))
            BruttoToNetto()
        End If

        'Jeżeli zaznaczona jest Praca u WIELU pracodawców, to:
        If rdbPracaWielu.Checked = True Then
            'Deklaracja grup - zaznaczanie tylko ODPOWIEDNICH grup do pokazania
            grpMiesiące.Visible = False
            grpOświadczenie.Visible = True

            'Pobranie SumyUwieluPracodawców + deklaracja
            If txtSumaWszystkichPracodawców.Text = ("") Then SumaUWieluPracodawców = 0 Else Double.TryParse(txtSumaWszystkichPracodawców.Text, SumaUWieluPracodawców)
            'Pobranie Przychodu uzyskiwanego u drugiego pracodawcy
            If txtPrzychódDrugiegoPracodawcy.Text = ("") Then PrzychódUDrugiego = 0 Else Double.TryParse(txtPrzychódDrugiegoPracodawcy.Text, PrzychódUDrugiego)

            Double.TryParse(Format(SumaUWieluPracodawców, "0.00"), SumaUWieluPracodawców)
            Double.TryParse(Format(PrzychódUDrugiego, "0.00"), PrzychódUDrugiego)
            ' With several employers, the excess adds the declared total from all employers, the
            ' second employer's income and this gross, minus the cap.
            Double.TryParse(SumaUWieluPracodawców + PrzychódUDrugiego + Brutto - OgraniczenieRok, Przekroczenie)

            If Przekroczenie <= 0 Then
                lblOgraniczenieMiesięczneTekst.Text = ("Kwota limitu nie została jeszcze przekroczona!")
                lblPrzekroczenieRóżnica.Text = ("0,00")
                Limit = 0
                lblLimit.Text = ("")
            Else
                lblPrzekroczenieRóżnica.Text = (Przekroczenie).ToString("n2")
                ' The excess is split between the two employers in proportion to this month's pay,
                ' and this employer's share is taken off the gross. With a cap of 142950, a
                ' declared total of 130000, 5000 from the second employer and a gross of 15000:
                ' the excess is 7050, the share is 7050 × 15000 / 20000 = 5287.5, and Limit is
                ' 9712.50.
                Double.TryParse(Brutto - (((SumaUWieluPracodawców + Brutto + PrzychódUDrugiego - OgraniczenieRok) * Brutto) / (Brutto + PrzychódUDrugiego)), Limit)
                Double.TryParse(Format(Limit, "0.00"), Limit)

                ' A negative Limit changes the message only when the declared total alone is
                ' already above the cap.
                If Limit < 0 Then
                    If SumaUWieluPracodawców > OgraniczenieRok Then
                        lblOgraniczenieMiesięczneTekst.Text = ("Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!")
                        lblLimit.Text = ("")
                    End If
                Else
                    If SumaUWieluPracodawców > OgraniczenieRok Then
                        lblOgraniczenieMiesięczneTekst.Text = ("Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!")
                    Else
                        lblOgraniczenieMiesięczneTekst.Text = ("Ograniczenie podstawy ubezpieczeń emerytalno-rentowych w b. m. do kwoty:")
                        lblLimit.Text = (Limit.ToString("n2"))
                    End If
                End If
            End If
            BruttoToNetto()
        End If
    End Function

    'TextBoxy
    Private Sub txtStyczeń_TextChanged(sender As Object, e As EventArgs) Handles txtStyczeń.TextChanged
        ' Every edit to a month box recomputes the whole cap and the net result.
        Ograniczenie()
    End Sub

    Private Sub txtLuty_TextChanged(sender As Object, e As EventArgs) Handles txtLuty.TextChanged
        Ograniczenie()
    End Sub

    Private Sub txtMarzec_TextChanged(sender As Object, e As EventArgs) Handles txtMarzec.TextChanged
        Ograniczenie()
    End Sub

    Private Sub txtKwiecień_TextChanged(sender As Object, e As EventArgs) Handles txtKwiecień.TextChanged
        Ograniczenie()
    End Sub

    Private Sub txtMaj_TextChanged(sender As Object, e As EventArgs) Handles txtMaj.TextChanged
        Ograniczenie()
    End Sub

    Private Sub txtCzerwiec_TextChanged(sender As Object, e As EventArgs) Handles txtCzerwiec.TextChanged
        Ograniczenie()
    End Sub

    Private Sub txtLipiec_TextChanged(sender As Object, e As EventArgs) Handles txtLipiec.TextChanged
        Ograniczenie()
    End Sub

    Private Sub txtSierpień_TextChanged(sender As Object, e As EventArgs) Handles txtSierpień.TextChanged
        Ograniczenie()
    End Sub

    Private Sub txtWrzesień_TextChanged(sender As Object, e As EventArgs) Handles txtWrzesień.TextChanged
        Ograniczenie()
    End Sub

    Private Sub txtPaździernik_TextChanged(sender As Object, e As EventArgs) Handles txtPaździernik.TextChanged
        Ograniczenie()
    End Sub

    Private Sub txtListopad_TextChanged(sender As Object, e As EventArgs) Handles txtListopad.TextChanged
        Ograniczenie()
    End Sub

    Private Sub txtGrudzień_TextChanged(sender As Object, e As EventArgs)
        Ograniczenie()
    End Sub

    'RadioButtony
    Private Sub rdbPracaJedna_CheckedChanged(sender As Object, e As EventArgs) Handles rdbPracaJedna.CheckedChanged
        ' Switching between one and several employers fires CheckedChanged on both buttons, so
        ' Ograniczenie runs twice.
        Ograniczenie()
    End Sub

#End Region

#Region "Przeglądarka"
    Private Sub frmKalkulatorWynagrodzeń_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        chbOgraniczenie.Visible = False
        ' The cap option and its page start hidden. Ograniczenie makes the checkbox visible again
        ' for the years in indexes 0 to 7.
        tabTab.TabPages.Remove(tabOgraniczenie)
        txtBrutto.Select()
        ' Setting SelectedIndex raises the year-change handlers, so kup, thresholds and cap
        ' figures are computed during Load. Index 7 is 2019 in the year mapping.
        cmbRok.SelectedIndex = 7
        ' Limit is reset after the year handlers have run, so the form starts with no cap applied.
        Limit = 0
        chbPrzekroczenieLimitu.Visible = False
        ' rok is read again from the combo, which now shows the 2019 entry, so only the 2019
        ' branches below run. Because the year handler ticked chbKUPNowe2019, Load ends with 17
        ' and 17.75 shown and 17 selected.
        If Not IsNothing(cmbRok.Text) Then
            Dim rok As Integer
            rok = CInt(cmbRok.Text)

            If rok >= 2019 Then
                chb26Lat.Enabled = True
                If rok = 2019 Then
                    dblPrógSkali = 35636.67
                ElseIf (rok > 2019) Then
                    dblPrógSkali = 85528
                Else : dblPrógSkali = 0
                End If
            Else
                chb26Lat.Enabled = False
                chb26Lat.Checked = False
            End If

            ' Rate options: 2019 with the new costs shows 17 and 17.75 (17 selected), 2019 without
            ' them shows only 18, earlier years only 18, and 2020 onward only 17.
            ' chbKUPNowe2019_CheckedChanged sets them the same way.
            If rok = 2019 Then
                'Grupa kolejnych CHECKBOXÓW, aby wyświetlając się działała poprawnie.
                If chbKUPNowe2019.Checked Then
                    rdbStawka18.Visible = False
                    rdbStawka17.Visible = True
                    rdbStawka1775.Visible = True

                    rdbStawka17.Enabled = True
                    rdbStawka1775.Enabled = True
                    rdbStawka17.Checked = True
                Else
                    rdbStawka18.Visible = True
                    rdbStawka18.Checked = True
                    rdbStawka17.Enabled = False
                    rdbStawka1775.Enabled = False
                End If
            End If

            If rok < 2019 Then
                rdbStawka18.Visible = True
                rdbStawka18.Checked = True
                rdbStawka17.Visible = False
                rdbStawka1775.Visible = False
            End If

            If rok >= 2020 Then
                rdbStawka18.Visible = False
                rdbStawka17.Visible = True
                rdbStawka17.Checked = True
                rdbStawka1775.Visible = False
            End If
        End If
    End Sub

    Private Sub cmbRok_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbRok.SelectedValueChanged
        ' Ograniczenie recalculates net pay only when an employer option is checked, so
        ' BruttoToNetto is called again here regardless.
        Ograniczenie()
        BruttoToNetto()
    End Sub

    'Opcje
    Private Sub rdbPracaWielu_CheckedChanged(sender As Object, e As EventArgs) Handles rdbPracaWielu.CheckedChanged
        ' Shares Ograniczenie with rdbPracaJedna; whichever employer option is checked decides
        ' which group is shown and which formula is used.
        Ograniczenie()
    End Sub

    'TextBoxy UWiele
    Private Sub txtSumaWszystkichPracodawców_TextChanged(sender As Object, e As EventArgs) Handles txtSumaWszystkichPracodawców.TextChanged
        ' An edit to either box for several employers recomputes the cap and the net result
        ' straight away.
        Ograniczenie()
    End Sub

    Private Sub txtPrzychódDrugiegoPracodawcy_TextChanged(sender As Object, e As EventArgs) Handles txtPrzychódDrugiegoPracodawcy.TextChanged
        Ograniczenie()
    End Sub
#End Region
End Class
