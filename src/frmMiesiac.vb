''' <summary>
''' Works out the gross pay for a month that was not fully worked, from the full monthly pay and the
''' hours actually worked. The year comes from the combo box on frmKalkulatorWynagrodzeń and the
''' month from this form's list, and together they pick the hours due from built-in tables. Every
''' change to the month or to either input box calls Wylicz, which refills the hours due, parses
''' both boxes into the form-level fields and writes either the reduced pay or a blank. A shared
''' KeyPress handler limits both boxes to numbers with one decimal separator and at most two decimal
''' digits. Confirming copies the result text into that form's txtBrutto and hides this form.
''' </summary>
Public Class frmMiesiac

    ''' <summary>
    ''' These form-level fields are overwritten on each Wylicz call, so they hold only the inputs
    ''' and result of the latest recalculation.
    ''' </summary>
    Dim dblIlośćGodzinPrzepracowanych As Double
    Dim dblWynagrodzenieStałe As Double
    Dim dblWynagrodzenieNiepełne As Double
    Dim intIlośćGodzinDoPrzepracowania As Integer
    Dim dblIlośćGodzinNieprzepracowanych As Double

    Private Sub BtnZakończ_Click(sender As Object, e As EventArgs) Handles BtnZakończ.Click

        ' Zamknięcie formularza
        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs on every edit. It reads the year from the other form's combo box and the month from
    ''' this form, so both must have a selection before the hours-due box can be filled.
    ''' </summary>
    Public Function Wylicz()
        ' If the year index is outside 0 to 7, for example -1 with nothing selected, intRok stays
        ' 0, no table matches, and the hours-due box keeps its previous text.
        Dim intRok As Integer
        Dim intMiesiąc As Integer

        'Ustawienia lat
        Select Case frmKalkulatorWynagrodzeń.cmbRok.SelectedIndex
            ' The year is 2012 plus the index, so index 3 gives 2015.
            Case 0
                intRok = 2012
            Case 1
                intRok = 2013
            Case 2
                intRok = 2014
            Case 3
                intRok = 2015
            Case 4
                intRok = 2016
            Case 5
                intRok = 2017
            Case 6
                intRok = 2018
            Case 7
                intRok = 2019

        End Select


        'Ustawienia miesięcy
        Select Case cmbMiesiąc.SelectedIndex
            ' The month number is the index plus one, so it runs from 1 (January) to 12.
            Case 0
                intMiesiąc = 1
            Case 1
                intMiesiąc = 2
            Case 2
                intMiesiąc = 3
            Case 3
                intMiesiąc = 4
            Case 4
                intMiesiąc = 5
            Case 5
                intMiesiąc = 6
            Case 6
                intMiesiąc = 7
            Case 7
                intMiesiąc = 8
            Case 8
                intMiesiąc = 9
            Case 9
                intMiesiąc = 10
            Case 10
                intMiesiąc = 11
            Case 11
                intMiesiąc = 12

        End Select

        'Liczba godzin do przepracowania w poszczególnych miesiącach od stycznia do grudnia w poszczególnych latach
        Dim Lata2012(11) As Integer
        ' Each table has 12 entries, with index 0 for January. Only the table for the chosen year
        ' is read.
        Lata2012(0) = 168
        Lata2012(1) = 168
        Lata2012(2) = 176
        Lata2012(3) = 160
        Lata2012(4) = 168
        Lata2012(5) = 160
        Lata2012(6) = 176
        Lata2012(7) = 176
        Lata2012(8) = 160
        Lata2012(9) = 184
        Lata2012(10) = 168
        Lata2012(11) = 152

        Dim Lata2013(11) As Integer
        Lata2013(0) = 176
        Lata2013(1) = 160
        Lata2013(2) = 168
        Lata2013(3) = 168
        Lata2013(4) = 160
        Lata2013(5) = 160
        Lata2013(6) = 184
        Lata2013(7) = 168
        Lata2013(8) = 168
        Lata2013(9) = 184
        Lata2013(10) = 152
        Lata2013(11) = 160

        Dim Lata2014(11) As Integer
        Lata2014(0) = 168
        Lata2014(1) = 160
        Lata2014(2) = 168
        Lata2014(3) = 168
        Lata2014(4) = 160
        Lata2014(5) = 160
        Lata2014(6) = 184
        Lata2014(7) = 160
        Lata2014(8) = 176
        Lata2014(9) = 184
        Lata2014(10) = 144
        Lata2014(11) = 168

        Dim Lata2015(11) As Integer
        Lata2015(0) = 160
        Lata2015(1) = 160
        Lata2015(2) = 176
        Lata2015(3) = 168
        Lata2015(4) = 160
        Lata2015(5) = 168
        Lata2015(6) = 184
        Lata2015(7) = 160
        Lata2015(8) = 176
        Lata2015(9) = 176
        Lata2015(10) = 160
        Lata2015(11) = 168

        Dim Lata2016(11) As Integer
        Lata2016(0) = 152
        Lata2016(1) = 168
        Lata2016(2) = 176
        Lata2016(3) = 168
        Lata2016(4) = 160
        Lata2016(5) = 176
        Lata2016(6) = 168
        Lata2016(7) = 176
        Lata2016(8) = 176
        Lata2016(9) = 168
        Lata2016(10) = 160
        Lata2016(11) = 168

        Dim Lata2017(11) As Integer
        Lata2017(0) = 168
        Lata2017(1) = 160
        Lata2017(2) = 184
        Lata2017(3) = 152
        Lata2017(4) = 168
        Lata2017(5) = 168
        Lata2017(6) = 168
        Lata2017(7) = 176
        Lata2017(8) = 168
        Lata2017(9) = 176
        Lata2017(10) = 160
        Lata2017(11) = 152

        Dim Lata2018(11) As Integer
        Lata2018(0) = 168
        Lata2018(1) = 160
        Lata2018(2) = 176
        Lata2018(3) = 160
        Lata2018(4) = 160
        Lata2018(5) = 168
        Lata2018(6) = 176
        Lata2018(7) = 176
        Lata2018(8) = 160
        Lata2018(9) = 184
        Lata2018(10) = 168
        Lata2018(11) = 152

        Dim Lata2019(11) As Integer
        Lata2019(0) = 176
        Lata2019(1) = 160
        Lata2019(2) = 168
        Lata2019(3) = 168
        Lata2019(4) = 168
        Lata2019(5) = 152
        Lata2019(6) = 184
        Lata2019(7) = 168
        Lata2019(8) = 168
        Lata2019(9) = 184
        Lata2019(10) = 152
        Lata2019(11) = 160

        'Liczba godzin do przepracowania w wybranym miesiącu
        Select Case intRok
            ' The month number is turned back into an array index. For example, 2014 with month 11
            ' reads Lata2014(10), which is 144.
            Case 2012
                txtLiczbaGodzinDoPrzepracowania.Text = CStr(Lata2012(intMiesiąc - 1))
            Case 2013
                txtLiczbaGodzinDoPrzepracowania.Text = CStr(Lata2013(intMiesiąc - 1))
            Case 2014
                txtLiczbaGodzinDoPrzepracowania.Text = CStr(Lata2014(intMiesiąc - 1))
            Case 2015
                txtLiczbaGodzinDoPrzepracowania.Text = CStr(Lata2015(intMiesiąc - 1))
            Case 2016
                txtLiczbaGodzinDoPrzepracowania.Text = CStr(Lata2016(intMiesiąc - 1))
            Case 2017
                txtLiczbaGodzinDoPrzepracowania.Text = CStr(Lata2017(intMiesiąc - 1))
            Case 2018
                txtLiczbaGodzinDoPrzepracowania.Text = CStr(Lata2018(intMiesiąc - 1))
            Case 2019
                txtLiczbaGodzinDoPrzepracowania.Text = CStr(Lata2019(intMiesiąc - 1))

        End Select

        'Wyliczanie wynagrodzenia

        'Pobranie ilości godzin przepracowanych z formularza

        ' The key filter lets worked hours carry a fraction, such as 120,5.
        Double.TryParse(txtIlośćGodzinPrzepracowanych.Text, dblIlośćGodzinPrzepracowanych)
        ' The hours due are read back from the text box that was just filled, so that box is the
        ' only carrier of the value between the table lookup and the pay calculation.
        Integer.TryParse(txtLiczbaGodzinDoPrzepracowania.Text, intIlośćGodzinDoPrzepracowania)

        'Jeżeli ilość godzin przepracowanych jest 0 to wynagrodzenie wynosi 0 zł
        'Jeżeli nie jest 0 to obliczenia
        If txtIlośćGodzinPrzepracowanych.Text = "" Then
            txtWynagrodzenieNiepełne.Text = ""

        ElseIf dblIlośćGodzinPrzepracowanych = 0 Then
            txtWynagrodzenieNiepełne.Text = "0,00"

        ElseIf dblIlośćGodzinPrzepracowanych > intIlośćGodzinDoPrzepracowania Then
            MsgBox("Ilość godzin przepracowanych nie może być większa od ilości godzin przypadających do przepracowania w danym miesiącu!")
            ' Clearing the box raises TextChanged, which runs Wylicz again with empty text and
            ' blanks the result.
            txtIlośćGodzinPrzepracowanych.Clear()

        Else
            ' An empty monthly-pay box blanks the result rather than showing a value built from
            ' the previous dblWynagrodzenieStałe.
            If txtWynagrodzenieStałe.Text = "" Then
                txtWynagrodzenieNiepełne.Text = ""

            Else
                'Pobranie stałego wynagrodzenia brutto
                Double.TryParse(txtWynagrodzenieStałe.Text, dblWynagrodzenieStałe)

                ' A zero, or text that TryParse could not read, also leaves the result blank.
                If dblWynagrodzenieStałe = 0 Then
                    txtWynagrodzenieNiepełne.Text = ""

                ElseIf dblWynagrodzenieStałe > 330000.0 Then
                    MsgBox("Wynagrodzenie brutto musi być większe od 0 i mniejsze od 330.000,00")
                    txtWynagrodzenieStałe.Clear()

                Else
                    ' Ilość godzin nieprzepracowanych
                    dblIlośćGodzinNieprzepracowanych = intIlośćGodzinDoPrzepracowania - dblIlośćGodzinPrzepracowanych

                    ' Pay for the hours not worked is taken off the full monthly pay. For example,
                    ' 4000 monthly, 168 hours due and 120 worked gives 48 unworked; 4000 / 168 *
                    ' 48 = 1142.857, so the result is 2857.14, the same as 4000 * 120 / 168. The
                    ' divisor is never 0 here, because the earlier branches need worked hours
                    ' above 0 and no more than hours due.
                    dblWynagrodzenieNiepełne = dblWynagrodzenieStałe - ((dblWynagrodzenieStałe / intIlośćGodzinDoPrzepracowania) * (dblIlośćGodzinNieprzepracowanych))

                    ' "n2" rounds to two decimals and adds the current culture's group separator,
                    ' so 2857.142857 is shown with ",14" or ".14" according to the culture.
                    ' btnZatwierdz passes on this formatted text, not the number.
                    txtWynagrodzenieNiepełne.Text = dblWynagrodzenieNiepełne.ToString("n2")


                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Changing the month changes the hours due, so the pay is recalculated straight away.
    ''' </summary>
    Private Sub cmbMiesiąc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMiesiąc.SelectedIndexChanged

        Wylicz()

    End Sub

    ''' <summary>
    ''' Clicking either input box empties it. That raises TextChanged, and the recalculation then
    ''' blanks the result until new input is typed.
    ''' </summary>
    Private Sub txtIlośćGodzinPrzepracowanych_Click(sender As Object, e As EventArgs) Handles txtIlośćGodzinPrzepracowanych.Click
        txtIlośćGodzinPrzepracowanych.Clear()
    End Sub
    Private Sub txtIlośćGodzinPrzepracowanych_TextChanged(sender As Object, e As EventArgs) Handles txtIlośćGodzinPrzepracowanych.TextChanged

        Wylicz()
    End Sub

    Private Sub txtWynagrodzenieStałe_Click(sender As Object, e As EventArgs) Handles txtWynagrodzenieStałe.Click
        txtWynagrodzenieStałe.Clear()
    End Sub


    Private Sub txtWynagrodzenieStałe_TextChanged(sender As Object, e As EventArgs) Handles txtWynagrodzenieStałe.TextChanged

        Wylicz()
    End Sub

    ''' <summary>
    ''' One handler serves both input boxes, and sender tells which box the key belongs to.
    ''' </summary>
    Private Sub txtLiczba_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIlośćGodzinPrzepracowanych.KeyPress, txtWynagrodzenieStałe.KeyPress

        ' The culture's decimal separator decides which branch runs. In each branch the other
        ' separator key is rewritten, so both "," and "." type the culture's separator.
        Dim decimalSeparator As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Dim txt As TextBox = CType(sender, TextBox)

        'Backspace control
        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False

            'Przecinek control
        ElseIf decimalSeparator = "," Then
            If e.KeyChar = "." Then e.KeyChar = ","

            If e.KeyChar = "," And txt.Text.Contains(",") Then
                e.Handled = True
            End If
            ' The separator cannot be the first character, so values such as ",5" cannot start.
            If e.KeyChar = "," And txt.SelectionStart = 0 Then
                e.Handled = True
            End If

            If e.KeyChar = "0" And txt.SelectionStart = 1 Then
                If Microsoft.VisualBasic.Left(txt.Text, 1) = "0" Then e.Handled = True
            End If

            ' With "0" as the first character and the caret right after it, any key other than the
            ' separator is blocked. The only way to continue a leading zero is "0,", which rules
            ' out entries such as "05" or "00".
            If Not e.KeyChar = "," And txt.SelectionStart = 1 Then
                If Microsoft.VisualBasic.Left(txt.Text, 1) = "0" Then e.Handled = True
            End If

            ' Once a separator is present, no more keys are accepted after two decimal digits. For
            ' "12,5" the separator index is 2 and the length is 4, below 5, so one more digit is
            ' allowed. At "12,53" the length reaches 5 and further keys are blocked wherever the
            ' caret is.
            If Not txt.Text.IndexOf(",") = -1 Then
                If txt.Text.Length >= txt.Text.IndexOf(",") + 3 Then
                    e.Handled = True
                End If
            End If

            ' Anything other than a digit or the separator, such as a letter or a minus sign, is
            ' swallowed. This is why neither box can hold a negative value.
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "," Then
                MyBase.OnKeyPress(e)
            Else
                e.Handled = True
            End If

            '-------------------------------------------------------------
            'kropka control

        Else
            ' This branch mirrors the comma branch for cultures whose separator is ".".
            If e.KeyChar = "," Then e.KeyChar = "."
            If e.KeyChar = "." And txt.Text.Contains(".") Then
                e.Handled = True
            End If
            If e.KeyChar = "." And txt.SelectionStart = 0 Then
                e.Handled = True
            End If

            If e.KeyChar = "0" And txt.SelectionStart = 1 Then
                If Microsoft.VisualBasic.Left(txt.Text, 1) = "0" Then e.Handled = True
            End If

            If Not e.KeyChar = "." And txt.SelectionStart = 1 Then
                If Microsoft.VisualBasic.Left(txt.Text, 1) = "0" Then e.Handled = True
            End If

            If Not txt.Text.IndexOf(".") = -1 Then
                If txt.Text.Length >= txt.Text.IndexOf(".") + 3 Then
                    e.Handled = True
                End If
            End If

            ' A "," has already been rewritten to "." above, so in practice only digits and "."
            ' get past this test.
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "," Or e.KeyChar = "." Then
                MyBase.OnKeyPress(e)
            Else
                e.Handled = True
            End If


        End If

    End Sub


    Private Sub frmMiesiac_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting the index at load raises SelectedIndexChanged, which fills in the January hours
        ' for the chosen year before anything is typed.
        cmbMiesiąc.SelectedIndex = 0


    End Sub

    ''' <summary>
    ''' The result is copied as shown, so an empty or formatted string reaches txtBrutto unchanged.
    ''' </summary>
    Private Sub btnZatwierdz_Click(sender As Object, e As EventArgs) Handles btnZatwierdz.Click

        ' przekazanie wartości wynagrodzenia do formularza Kalkulator Wynagrodzeń
        frmKalkulatorWynagrodzeń.txtBrutto.Text = txtWynagrodzenieNiepełne.Text

        'Zamknięcie formularza
        Me.Hide()
        ' Hide keeps the form instance and its entered values, so reopening it shows the previous
        ' inputs.
        Exit Sub


    End Sub


End Class
