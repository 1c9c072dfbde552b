' Recalculates the annual cap figures shown on the form and keeps the numeric inputs and option
' controls consistent. Odśwież reads the gross amount and the selected cap. Depending on which
' work-mode radio button is checked, it then either sums the month fields (one employer) or uses
' the declared totals (several employers) to fill the excess and limit labels. It reads and writes
' values kept outside the method, such as Brutto, OgraniczenieRok, SumaRoku, Przekroczenie and
' Limit. A shared KeyPress handler keeps the numeric boxes to numbers with at most two decimals,
' and the limit and 2019 checkbox handlers finish by calling BruttoToNetto.
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    'Odświeża dane w formularzu
    Public Function Odśwież()

        'Deklaruję wartości
        Dim Czerwiec As Double
        Dim Kwiecień As Double
        Dim Lipiec As Double
        Dim Listopad As Double
        Dim Luty As Double
        Dim Maj As Double
        Dim Marzec As Double
        Dim Paź As Double
        Dim Sierp As Double
        Dim Styczeń As Double
        Dim Wrz As Double

        'Przypisuję nowe wartości

        Double.TryParse(txtBrutto.Text, Brutto)

        ' Sprawdza do którego roku jest wybrany limit, ustawia na liście lblLimitRoczny jego wysokość

        Select Case cmbRok.SelectedIndex
            ' The selected index picks the annual cap; an index outside 0 to 7, such as -1 when
            ' nothing is selected, matches no case, and OgraniczenieRok keeps its previous value.
            Case 0
                OgraniczenieRok = 105780
            Case 1
                OgraniczenieRok = 111390
            Case 2
                OgraniczenieRok = 112380
            Case 3
                OgraniczenieRok = 118770
            Case 4
                OgraniczenieRok = 121650
            Case 5
                OgraniczenieRok = 127890
            Case 6
                OgraniczenieRok = 133290
            Case 7
                OgraniczenieRok = 142950
        End Select

        ' The cap and the chosen entry are shown before either work-mode branch runs, so they
        ' update even when neither radio button is checked.
        lblLimitRoczny.Text = OgraniczenieRok.ToString("n2")
        lblAktywnyRok.Text = cmbRok.Text

        ' SPRAWDZENIE ZMIENNYCH PRZEKROCZENIA DLA PRACY U JEDNEGO PRACODAWCY

        If rdbPracaJedna.Checked = True Then
            ' One-employer mode shows the month inputs and hides the declaration group; the
            ' several-employers branch does the reverse.
            grpMiesiące.Visible = True
            grpOświadczenie.Visible = False

            ' A blank field gives 0, and a non-blank field that fails to parse also ends as 0
            ' because TryParse writes 0 on failure.
            If txtStyczeń.Text = "" Then
                Styczeń = 0
            Else Double.TryParse(txtStyczeń.Text, Styczeń)
            End If

            If txtLuty.Text = "" Then
                Luty = 0
            Else Double.TryParse(txtLuty.Text, Luty)
            End If

            If txtMarzec.Text = "" Then
                Marzec = 0
            Else Double.TryParse(txtMarzec.Text, Marzec)
            End If

            If txtKwiecień.Text = "" Then
                Kwiecień = 0
            Else Double.TryParse(txtKwiecień.Text, Kwiecień)
            End If

            If txtMaj.Text = "" Then
                Maj = 0
            Else Double.TryParse(txtMaj.Text, Maj)
            End If

            If txtCzerwiec.Text = "" Then
                Czerwiec = 0
            Else Double.TryParse(txtCzerwiec.Text, Czerwiec)
            End If

            If txtLipiec.Text = "" Then
                Lipiec = 0
            Else Double.TryParse(txtLipiec.Text, Lipiec)
            End If

            If txtSierpień.Text = "" Then
                Sierp = 0
            Else Double.TryParse(txtSierpień.Text, Sierp)
            End If

            If txtWrzesień.Text = "" Then
                Wrz = 0
            Else Double.TryParse(txtWrzesień.Text, Wrz)
            End If

            If txtPaździernik.Text = "" Then
                Paź = 0
            Else Double.TryParse(txtPaździernik.Text, Paź)
            End If

            ' Only the eleven fields from January to November are read and summed into SumaRoku.
            If txtListopad.Text = "" Then
                Listopad = 0
            Else Double.TryParse(txtListopad.Text, Listopad)
            End If

            ' Suma wyliczonych pól

            Double.TryParse(Styczeń + Luty + Marzec + Kwiecień + Maj + Czerwiec + Lipiec + Sierp + Wrz + Paź + Listopad, SumaRoku)

            ' Wyświetlenie wyliczonej sumy

            lblSumaRoku.Text = SumaRoku.ToString("n2")

            ' Ustalenie wartości przekroczenia
            Double.TryParse(lblSumaRoku.Text, SumaRoku)

            ' SumaRoku was re-read from lblSumaRoku, so the excess uses the two-decimal value
            ' shown; the arithmetic passes through a string into TryParse. Example: 100000 + 10000
            ' - 105780 gives 4220.
            Double.TryParse(SumaRoku + Brutto - OgraniczenieRok, Przekroczenie)

            ' A zero or negative excess is shown as 0, and the limit label is cleared.
            If Przekroczenie <= 0 Then
                Przekroczenie = 0
                lblOgraniczenieMiesięczneTekst.Text = "Kwota limitu nie została jeszcze przekroczona!"
                lblLimit.Text = ""
            Else : lblOgraniczenieMiesięczneTekst.Text = "Ograniczenie podstawy ubezpieczeń emerytalno-rentowych w b. m. do kwoty:"

            End If
            lblPrzekroczenieRóżnica.Text = Przekroczenie.ToString("n2")

            ' ustalenie nowych wartości limitu

            If SumaRoku > OgraniczenieRok Then
                'ponieważ w poprzednich miesiącach już przekroczono limit
                Limit = -1
                ' When the earlier months alone exceed the cap, Limit becomes -1 so the check
                ' below blanks lblLimit, and this message replaces the one set above.
                lblOgraniczenieMiesięczneTekst.Text = "Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!"
                lblLimit.Text = ""
            Else
                ' Limit is the room left under the cap and is kept only when Brutto exceeds it.
                ' Example: cap 105780 and SumaRoku 100000 give 5780; Brutto 10000 keeps 5780,
                ' while Brutto 5000 sets it to 0.
                Double.TryParse(OgraniczenieRok - SumaRoku, Limit)
                If Brutto > Limit Then
                Else
                    Limit = 0
                End If
            End If

            ' Both -1 and 0 leave lblLimit blank, so only a positive remaining room is displayed.
            If Limit <= 0 Then
                lblLimit.Text = ""
            Else : lblLimit.Text = Limit.ToString("n2")
            End If

        End If ' ZAKOŃCZENIE SPRAWDZENIA LIMITÓW DLA PRACY U JEDNEGO PRACODAWCY

        ' SPRAWDZENIE ZMIENNYCH PRZEKROCZENIA LIMITU PRZY PRACY U WIELU PRACODAWCÓW
        If rdbPracaWielu.Checked = True Then
            grpMiesiące.Visible = False
            grpOświadczenie.Visible = True

            ' Each declared amount is parsed, then rounded to two decimals by formatting with
            ' "0.00" and parsing it back in the current culture.
            Double.TryParse(txtSumaWszystkichPracodawców.Text, SumaUWieluPracodawców)
            Double.TryParse(Format(SumaUWieluPracodawców, "0.00"), SumaUWieluPracodawców)
            Double.TryParse(txtPrzychódDrugiegoPracodawcy.Text, PrzychódUDrugiego)
            Double.TryParse(Format(PrzychódUDrugiego, "0.00"), PrzychódUDrugiego)

            ' Here the excess adds the total from all employers so far, the second employer's
            ' income and this gross, then subtracts the cap.
            Double.TryParse(SumaUWieluPracodawców + PrzychódUDrugiego + Brutto - OgraniczenieRok, Przekroczenie)

            If Przekroczenie <= 0 Then
                lblOgraniczenieMiesięczneTekst.Text = "Kwota limitu nie została jeszcze przekroczona!"
                lblPrzekroczenieRóżnica.Text = "0,00"
                Limit = 0
                lblLimit.Text = ""
            Else
                lblPrzekroczenieRóżnica.Text = Przekroczenie.ToString("n2")

                ' The excess is split between this gross and the second income in proportion to
                ' their sizes, and this payer's share is taken off Brutto. Example: cap 105780,
                ' earlier total 100000, Brutto 6000, second income 4000: excess 4220, share 4220 *
                ' 6000 / 10000 = 2532, Limit 3468.
                Double.TryParse(Brutto - (SumaUWieluPracodawców + Brutto + PrzychódUDrugiego - OgraniczenieRok) * Brutto / (Brutto + PrzychódUDrugiego), Limit)
                Double.TryParse(Format(Limit, "0.00"), Limit)

                ' Limit is negative when the excess exceeds Brutto plus the second income; labels
                ' change then only if the earlier total alone is over the cap.
                If Limit < 0 Then
                    If SumaUWieluPracodawców > OgraniczenieRok Then
                        lblOgraniczenieMiesięczneTekst.Text = "Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!"
                        lblLimit.Text = ""
                    End If
                Else
                    ' With a non-negative Limit, the earlier-months message still takes
                    ' precedence, and lblLimit then keeps its previous text.
                    If SumaUWieluPracodawców > OgraniczenieRok Then
                        lblOgraniczenieMiesięczneTekst.Text = "Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!"
                    Else

                        lblOgraniczenieMiesięczneTekst.Text = "Ograniczenie podstawy ubezpieczeń emerytalno-rentowych w b. m. do kwoty:"
                        lblLimit.Text = Limit.ToString("n2")

                    End If

                End If

            End If

        End If

    End Function

    ''' <summary>
    ''' Entering the employee tab moves focus straight to the gross amount field.
    ''' </summary>
    Private Sub tabPracownik_Enter(sender As Object, e As System.EventArgs) Handles tabPracownik.Enter
        txtBrutto.Select()
    End Sub

    ''' <summary>
    ''' These buttons open other forms through their default instances with Show, which is modeless,
    ''' so this form stays usable alongside them.
    ''' </summary>
    Private Sub btnInneProdukty_Click(sender As Object, e As EventArgs) Handles btnInneProdukty.Click
        frmOpis.Show()
    End Sub

    Private Sub btnSprawdzFundusze_Click(sender As Object, e As EventArgs) Handles btnSprawdzFundusze.Click
        frmFundusze.Show()
    End Sub

    Private Sub btnWydruk_Click(sender As Object, e As EventArgs) Handles btnWydruk.Click
        frmWydruk.Show()
    End Sub

    Private Sub btnNiepełnyMiesiąc_Click(sender As Object, e As EventArgs) Handles btnNiepełnyMiesiąc.Click
        frmMiesiac.Show()
    End Sub


    ''' <summary>
    ''' One handler serves the gross, month and declaration boxes.
    ''' </summary>
    Private Sub txtLiczba_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtBrutto.KeyPress, txtStyczeń.KeyPress, txtMaj.KeyPress, txtMarzec.KeyPress, txtLuty.KeyPress, txtListopad.KeyPress, txtLipiec.KeyPress, txtKwiecień.KeyPress, txtCzerwiec.KeyPress, txtWrzesień.KeyPress, txtSumaWszystkichPracodawców.KeyPress, txtSierpień.KeyPress, txtPrzychódDrugiegoPracodawcy.KeyPress, txtPaździernik.KeyPress
        Dim decimalSeparator As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Dim txt As TextBox = DirectCast(sender, TextBox)

        ' Backspace is let through before any other check, so deleting is never blocked by the
        ' rules below.
        If e.KeyChar = ControlChars.Back Then
            e.Handled = False
        ElseIf decimalSeparator = "," Then
            ' A typed period becomes a comma here, and a comma becomes a period in the other
            ' branch, so either key enters the culture's separator.
            If e.KeyChar = "." Then
                e.KeyChar = ","
            End If
            ' A second separator, or one typed at the very start, is rejected.
            If (e.KeyChar = "," And txt.Text.Contains(",")) Then
                e.Handled = True
            End If
            If (e.KeyChar = "," And txt.SelectionStart = 0) Then
                e.Handled = True
            End If
            If (e.KeyChar = "0" And txt.SelectionStart = 1) Then
                If Microsoft.VisualBasic.Left(txt.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If
            ' When the text starts with 0 and the caret is right after it, any key except the
            ' separator is refused, so "0" can only continue as "0,".
            If (e.KeyChar <> "," And txt.SelectionStart = 1) Then
                If Microsoft.VisualBasic.Left(txt.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If
            ' Once two characters follow the separator, every further key is rejected whatever the
            ' caret position; "12,34" has length 5 and separator index 2, and 5 >= 2 + 3 blocks
            ' the key.
            If (txt.Text.IndexOf(",") <> -1) Then
                If (txt.Text.Length >= txt.Text.IndexOf(",") + 3) Then
                    e.Handled = True
                End If
            End If
            ' Keys other than digits and the separator are marked handled and never reach the box;
            ' accepted keys also go to the form's own OnKeyPress.
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "," Then
                MyBase.OnKeyPress(e)
            Else
                e.Handled = True
            End If
        Else
            If e.KeyChar = "," Then
                e.KeyChar = "."
            End If
            If (e.KeyChar = "." And txt.Text.Contains(".")) Then
                e.Handled = True
            End If
            If (e.KeyChar = "." And txt.SelectionStart = 0) Then
                e.Handled = True
            End If
            If (e.KeyChar = "0" And txt.SelectionStart = 1) Then
                If Microsoft.VisualBasic.Left(txt.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If
            If (e.KeyChar <> "." And txt.SelectionStart = 1) Then
                If Microsoft.VisualBasic.Left(txt.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If
            If (txt.Text.IndexOf(".") <> -1) Then
                If (txt.Text.Length >= txt.Text.IndexOf(".") + 3) Then
                    e.Handled = True
                End If
            End If
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "," Or e.KeyChar = "." Then
                MyBase.OnKeyPress(e) ' Tells base class to continue processing this key.
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub chbPrzekroczenieLimitu_CheckedChanged(sender As Object, e As EventArgs) Handles chbPrzekroczenieLimitu.CheckedChanged
        ' Checking this box also checks chb26Lat. Unchecking it resets dblDotychczasowyPrzychod
        ' and clears the field on frmNadwyzkaPrzychodu, so no earlier amount carries over.
        If chbPrzekroczenieLimitu.Checked = True Then
            chb26Lat.Checked = True
        Else
            dblDotychczasowyPrzychod = 0
            frmNadwyzkaPrzychodu.txtPrzychodZwolniony.Text = ""
        End If
        ' The dialog opens only when dblPrógSkali is set and the box is checked. ShowDialog is
        ' modal, so BruttoToNetto runs after the dialog closes.
        If IsNothing(dblPrógSkali) = True Then
            'nie obliczamy nadwyżki przychodu
        Else
            If chbPrzekroczenieLimitu.Checked = True Then
                frmNadwyzkaPrzychodu.ShowDialog()
            End If
        End If
        Call BruttoToNetto()
    End Sub

    Private Sub rdbStawka32_CheckedChanged(sender As Object, e As EventArgs) Handles rdbStawka32.CheckedChanged
        ' The reducing-amount checkbox always takes the opposite state of rdbStawka32; this
        ' handler does not recalculate.
        If (rdbStawka32.Checked = True) Then
            chbKwotaZmniejszająca.Checked = False
        Else
            chbKwotaZmniejszająca.Checked = True
        End If
    End Sub

    Private Sub chbKUPNowe2019_CheckedChanged(sender As Object, e As EventArgs) Handles chbKUPNowe2019.CheckedChanged
        ' The year is read into RokSprawdzenie only when the combo text is non-empty; with an
        ' empty year only the recalculation at the end runs.
        If IsNothing(cmbRok.Text) = False And cmbRok.Text <> "" Then
            RokSprawdzenie = CInt(cmbRok.Text)
            ' For 2019 the checkbox switches between rdbStawka18 and the rdbStawka17/rdbStawka1775
            ' pair; when it is unchecked, the pair is disabled but not hidden.
            If RokSprawdzenie = 2019 Then
                If chbKUPNowe2019.Checked = True Then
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
            ' Years before 2019 use rdbStawka18 alone; years from 2020 use rdbStawka17 alone,
            ' whatever the checkbox state.
            If RokSprawdzenie < 2019 Then
                rdbStawka18.Visible = True
                rdbStawka18.Checked = True
                rdbStawka17.Visible = False
                rdbStawka1775.Visible = False
            End If
            If RokSprawdzenie >= 2020 Then
                rdbStawka18.Visible = False
                rdbStawka17.Visible = True
                rdbStawka17.Checked = True
                rdbStawka1775.Visible = False
            End If
        End If
        ' BruttoToNetto runs on every change of the checkbox, including when no year is chosen.
        Call BruttoToNetto()
    End Sub
End Class
