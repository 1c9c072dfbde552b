''' <summary>
''' A dialog for entering income already exempted in earlier periods, which the caller compares with
''' a yearly limit held in shared fields. On load it shows the limit and how far the current gross
''' amount alone exceeds it. While the user types, the KeyPress filter keeps the box to a number
''' with at most two decimals, and TextChanged stores the parsed value and recomputes the excess
''' label. Confirming sets the shared form flag to 1 only when gross plus prior income passes the
''' limit. Quitting instead may uncheck the limit checkbox on the main calculator form.
''' </summary>
Public Class frmNadwyzkaPrzychodu
#Region "Zatwierdzenie karty"
    Private Sub btnZatwierdz_Click(sender As Object, e As EventArgs) Handles btnZatwierdz.Click

        ' An empty box, or one left with the separator alone, counts as zero exempt income. CDbl
        ' parses with the current culture, whose separator the KeyPress handler enforces.
        If IsNumeric(txtPrzychodZwolniony.Text) Then
            dblDotychczasowyPrzychod = Math.Round(CDbl(txtPrzychodZwolniony.Text), 2)
        Else
            dblDotychczasowyPrzychod = 0
        End If

        ' The flag is set only when the rounded sum is strictly above the limit: with limit 1000,
        ' gross 300 and prior 800 the sum is 1100, so the flag is set and the form closes; at
        ' exactly 1000 the message shows and the form stays open.
        If Math.Round(Brutto + dblDotychczasowyPrzychod, 2) <= dblPrógSkali Then
            MsgBox("Uwaga! Suma przychodów zwolnionych z podatku dochodowego z poprzednich okresów i wartości brutto bieżącego wynagrodzenia nie przekroczyła jeszcze progu limitu podatkowego dla " & frmKalkulatorWynagrodzeń.cmbRok.Text & " roku.")
            Exit Sub
        End If

        Znacznikformy = 1 ' udzielono zwolnienia
        Me.Close()

        End Sub
#End Region
#Region "Wczytanie formy"
    Private Sub frmNadwyzkaPrzychodu_Load(sender As Object, e As EventArgs) Handles Me.Load
    lblLimitRoczny.Text = dblPrógSkali.ToString("n2")

        lblLimit.Text = "Limit roczny za " & frmKalkulatorWynagrodzeń.cmbRok.Text & " rok"

        ' No prior income has been entered yet, so the excess here comes from the gross amount
        ' alone and is never shown as negative.
        If Math.Round(Brutto - dblPrógSkali, 2) > 0 Then
            lblNadwyzka.Text = Math.Round(Brutto - dblPrógSkali, 2).ToString("n2")
        Else
            lblNadwyzka.Text = Format(0.00, "Standard")
        End If

        txtPrzychodZwolniony.Select()

        Me.Show()

    End Sub
#End Region
#Region "Zmiany wartości w egzemplarzu udzielonego zwolnienia dla przychodu zwolnionego przekraczającego roczny limit dla osoby do 26 lat"
    ''' <summary>
    ''' Clearing the box raises TextChanged, which resets the stored prior income to 0 and
    ''' recomputes the excess label.
    ''' </summary>
    Private Sub txtPrzychodZwolniony_Click(sender As Object, e As EventArgs) Handles txtPrzychodZwolniony.Click
        txtPrzychodZwolniony.Clear()
    End Sub
#Region "Ograniczenie wprowadzania wartości ilościowych"
    Private Sub txtPrzychodZwolniony_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPrzychodZwolniony.KeyPress

        ' Allow only control characters, digits, and the local decimal separator.
        Dim decimalSeparator As String
        decimalSeparator =
            System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

        ' Save the text box.
        Dim txt As TextBox = DirectCast(sender, TextBox)

        ' Backspace is accepted before any other check, so it still works once the two-decimal
        ' limit below would refuse other keys.
        If (e.KeyChar = ControlChars.Back) Then
            e.Handled = False
        Else
            If decimalSeparator = "," Then
                ' Either the dot or the comma key produces the local separator, so the text always
                ' stays parseable by CDbl in this culture.
                If e.KeyChar = "." Then e.KeyChar = ","
                If e.KeyChar = "," And
                (txt.Text.Contains(",")) Then
                    e.Handled = True
                End If
                ' Do not allow initial dot.
                If e.KeyChar = "," And txt.SelectionStart = 0 Then
                    e.Handled = True
                End If
                ' After a leading zero, a second zero is refused, and the next check refuses any
                ' other non-separator key too: "0" then "5" is refused, while "0" then "," is
                ' accepted.
                If e.KeyChar = "0" And
            txt.SelectionStart = 1 Then
                    If Microsoft.VisualBasic.Left(txt.Text, 1) = "0" Then e.Handled = True
                End If
                If e.KeyChar <> "," And txt.SelectionStart = 1 Then
                    If Microsoft.VisualBasic.Left(txt.Text, 1) = "0" Then e.Handled = True
                End If
                'Only allow decimal numbers
                If txt.Text.IndexOf(",") <> -1 AndAlso txt.Text.Length >= txt.Text.IndexOf(",") + 3 Then
                    e.Handled = True
                End If
                ' A key refused by an earlier check stays refused here; this branch only adds
                ' refusal of any character that is neither a digit nor the separator.
                If Char.IsDigit(e.KeyChar) Or e.KeyChar = "," Then
                    MyBase.OnKeyPress(e)
                Else
                    e.Handled = True
                End If
            Else
                If e.KeyChar = "," Then e.KeyChar = "."
                If e.KeyChar = "." And
            (txt.Text.Contains(".")) Then
                    e.Handled = True
                End If
                ' Do not allow initial dot.
                If e.KeyChar = "." And txt.SelectionStart = 0 Then
                    e.Handled = True
                End If
                If e.KeyChar = "0" And
            txt.SelectionStart = 1 Then
                    If Microsoft.VisualBasic.Left(txt.Text, 1) = "0" Then e.Handled = True
                End If
                If e.KeyChar <> "." And txt.SelectionStart = 1 Then
                    If Microsoft.VisualBasic.Left(txt.Text, 1) = "0" Then e.Handled = True
                End If
                'Only allow decimal numbers
                If txt.Text.IndexOf(".") <> -1 AndAlso txt.Text.Length >= txt.Text.IndexOf(".") + 3 Then
                    e.Handled = True
                End If
                If Char.IsDigit(e.KeyChar) Or e.KeyChar = "," Or e.KeyChar = "." Then
                    MyBase.OnKeyPress(e)
                Else
                    e.Handled = True
                End If
            End If
        End If
    End Sub
#End Region
    Private Sub txtPrzychodZwolniony_TextChanged(sender As Object, e As EventArgs) Handles txtPrzychodZwolniony.TextChanged

        If IsNumeric(txtPrzychodZwolniony.Text) Then
            dblDotychczasowyPrzychod = Math.Round(CDbl(txtPrzychodZwolniony.Text), 2)
        Else
            dblDotychczasowyPrzychod = 0
        End If

        ' Clearing the box re-enters this handler with empty text, which resets the stored value
        ' to 0 and recomputes the label from the gross amount alone.
        If dblDotychczasowyPrzychod > dblPrógSkali Then
            MsgBox("Uwaga! W miesiącu przekroczenia limitu zwolnienia podatkowego dla osób do 26 roku życia przychód zwolniony z poprzednich okresów nie może być wyższy niż wartość progu limitu ograniczenia podatkowego.")
            txtPrzychodZwolniony.Text = ""
            txtPrzychodZwolniony.Select()
        Else
            ' With no positive excess the label shows 0, as at Load.
            If Math.Round(Brutto + dblDotychczasowyPrzychod - dblPrógSkali, 2) > 0 Then
                lblNadwyzka.Text = Format(Math.Round(Brutto + dblDotychczasowyPrzychod - dblPrógSkali, 2), "Standard")
            Else
                lblNadwyzka.Text = Format(0.00, "Standard")
            End If
        End If

    End Sub
#End Region
#Region "Opuszczenie egzemplarza udzielonego zwolnienia dla przychodu zwolnionego przekraczającego roczny limit dla osoby do 26 lat"
    Private Sub BtnZakończ_Click(sender As Object, e As EventArgs) Handles BtnZakończ.Click
        ' When the shown excess is empty or zero, the main form's limit checkbox is unchecked;
        ' otherwise it is left as it was, and the form flag is not changed.
        If lblNadwyzka.Text = "" Or lblNadwyzka.Text = 0 Then frmKalkulatorWynagrodzeń.chbPrzekroczenieLimitu.Checked = False

        Me.Close()

    End Sub
#End Region
End Class
