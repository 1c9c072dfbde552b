''' <summary>
''' Reads an 11-character PESEL number typed into the form. From it the code works out the date of
''' birth, the sex and the current age, then decides whether Fundusz Pracy and FGŚP are "brak" or
''' "naliczany" on the date in dtpWyliczenie. The OK button or the Enter key runs Pesel, which
''' checks the digits and fills the form-level fields, then calls Wyliczenie; Wyliczenie calls
''' DataUkończenia, which calls WpisDat or WpisDatMężczyźni. Checkbox clicks and date changes rerun
''' Wyliczenie against the stored DataUrodzenia, intPłeć and intSygnał, so Pesel must succeed first.
''' Each rejection goes through ZerowaniePesel, which empties the text box, so later recalculations
''' stop at their empty-box guard.
''' </summary>
Public Class frmFundusze

    ''' <summary>
    ''' Holds the text box contents, copied at each OK or Enter and again inside Pesel;
    ''' ZerowaniePesel sets it to the text "0".
    ''' </summary>
    Dim strPesel As String
    Dim strDzień As String
    Dim strMiesiąc As String
    Dim strRok As String
    ''' <summary>
    ''' Century prefix for the birth year: 19 by default, 20 when the month digits carry the +20
    ''' offset.
    ''' </summary>
    Dim IntXXWiek As Integer

    ''' <summary>
    ''' Error text shown when Pesel rejects a number.
    ''' </summary>
    Dim msg As String

    Dim strPłeć As String

    Dim intWiek As Integer
    Dim strMiesiącSłownie As String

    Dim intDzień As Integer
    Dim intMiesiąc As Integer
    Dim intRok As Integer
    ''' <summary>
    ''' After Mod 2 this is 0 (female branches) or 1 (male branches) everywhere it is tested.
    ''' </summary>
    Dim intPłeć As Integer

    Dim DataDziś As Date
    Dim DataUrodzenia As Date
    Dim DataWyliczenie As Date

    ''' <summary>
    ''' Age parts against today; used only for LblWiek.
    ''' </summary>
    Dim intWiekLat As Integer
    Dim intWiekMiesięcy As Integer
    Dim intWiekDni As Integer

    ''' <summary>
    ''' Raw differences between the calculation date and the birth date. Months and days can be
    ''' negative; case 2 and case 3 of Wyliczenie compare them directly.
    ''' </summary>
    Dim intWiekLatWyliczenie As Integer
    Dim intWiekMiesięcyWyliczenie As Integer
    Dim intWiekDniWyliczenie As Integer

    ''' <summary>
    ''' Scheme chosen by the checkboxes: 1 return from leave, 2 hired through UP at 50+, 3 referred
    ''' unemployed under 30, 4 none or age exemption. It starts at 0, which matches no case in
    ''' Wyliczenie.
    ''' </summary>
    Dim intSygnał As Integer

    ''' <summary>
    ''' Set to 1 by DataUkończenia when the 55 (women) or 60 (men) age exemption applies on the
    ''' calculation date, otherwise 0.
    ''' </summary>
    Dim int55 As Integer
    Dim int60 As Integer

    ''' <summary>
    ''' First day of the age exemption, written by WpisDat or WpisDatMężczyźni and shown in lblOd.
    ''' </summary>
    Dim DataWiek5560 As Date
    Dim DataWiek5560End As Date

    ''' <summary>
    ''' Reused for two values in turn: first the start month, then the end month of a period.
    ''' </summary>
    Dim DataWyliczenieCase1 As Date
    Dim DataWyliczenieCase2 As Date
    Dim DataWyliczenieCase3 As Date

    Dim intMiesiącCase As Integer
    Dim intRokCase As Integer

    ''' <summary>
    ''' Cut-off date for scheme 3; contract dates before it are refused.
    ''' </summary>
    Dim DataOgraniczenie As Date

    Private Sub frmFundusze_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Puts the cursor in the PESEL box so the number can be typed at once.
        txtPesel.Select()

        Dim intMiesiącNum As Integer
        Dim intDzieńNum As Integer
        Dim intRokNum As Integer

        ' Today's date split into parts for the heading label.
        intRokNum = Year(Today())
        intMiesiącNum = Month(Today())
        intDzieńNum = Day(Today())

        ' Turns a month number 1..12 into its Polish genitive name. The same table appears in
        ' Pesel, in case 1 of Wyliczenie, in ZatrudnienieZUP and in ZatrudnienieBezrobotnego, so a
        ' change to a name must be made in every copy. A number outside 1..12 leaves the previous
        ' text in place.
        Select Case (intMiesiącNum)

            Case 1
                strMiesiącSłownie = "stycznia"
            Case 2
                strMiesiącSłownie = "lutego"
            Case 3
                strMiesiącSłownie = "marca"
            Case 4
                strMiesiącSłownie = "kwietnia"
            Case 5
                strMiesiącSłownie = "maja"
            Case 6
                strMiesiącSłownie = "czerwca"
            Case 7
                strMiesiącSłownie = "lipca"
            Case 8
                strMiesiącSłownie = "sierpnia"
            Case 9
                strMiesiącSłownie = "września"
            Case 10
                strMiesiącSłownie = "października"
            Case 11
                strMiesiącSłownie = "listopada"
            Case 12
                strMiesiącSłownie = "grudnia"

        End Select

        ' Example: 5 March 2024 gives "5  marca  2024 r.", with two spaces between the parts.
        lblDataDzisiejsza.Text = intDzieńNum & "  " & strMiesiącSłownie & "  " & intRokNum & " r."

    End Sub

    ''' <summary>
    ''' Checks the number field by field and stops at the first failure, clearing the form through
    ''' ZerowaniePesel. On success it sets DataUrodzenia, intPłeć and the birth, sex and age labels,
    ''' then calls Wyliczenie. It returns no value; callers read intSygnał afterwards.
    ''' </summary>
    Function Pesel()

        ' Reset on every call so a 2000s number entered earlier does not leak its century into the
        ' next one.
        IntXXWiek = 19

        msg = "Wprowadzony numer Pesel" + " " + strPesel + " " + "jest niepoprawny!"

        strPesel = txtPesel.Text
        ' Mid is 1-based: characters 1-2 are the year, 3-4 the month and 5-6 the day. Example:
        ' "85030712345" gives "85", "03" and "07".
        strRok = Mid(strPesel, 1, 2)
        strMiesiąc = Mid(strPesel, 3, 2)
        strDzień = Mid(strPesel, 5, 2)

        ' TryParse leaves 0 for text that is not a number, so a non-digit day is refused by the
        ' range test below as 0.
        Int32.TryParse(strDzień, intDzień)

        ' Only a coarse range test. A day the month lacks, such as 31 April, passes here and is
        ' caught by IsDate further down.
        If intDzień > 31 Or intDzień <= 0 Then

            MsgBox(msg)

            ZerowaniePesel()

            Exit Function

        End If

        Int32.TryParse(strMiesiąc, intMiesiąc)

        ' Month digits 21..32 mark births in the 2000s. Values 13..20 and above 32 reach the Else
        ' branch and are refused.
        If intMiesiąc >= 21 And intMiesiąc <= 32 Then

            ' A 2000s birth year later than the current one is refused. Example in 2024: year "25"
            ' is rejected, "24" is accepted.
            If Val(strRok) > Year(Today()) - 2000 Then

                MsgBox(msg)

                ZerowaniePesel()

                Exit Function

            Else

                IntXXWiek = 20
                ' Example: month digits "23" become March with century 20.
                intMiesiąc = intMiesiąc - 20

            End If

        ElseIf intMiesiąc <= 12 Then

        Else

            MsgBox(msg)

            ZerowaniePesel()

            Exit Function

        End If

        ' Month name for the birth label. Month 0 passes the range test above; it leaves the
        ' earlier name here and is stopped at the next check.
        Select Case (intMiesiąc)

            Case 1
                strMiesiącSłownie = "stycznia"
            Case 2
                strMiesiącSłownie = "lutego"
            Case 3
                strMiesiącSłownie = "marca"
            Case 4
                strMiesiącSłownie = "kwietnia"
            Case 5
                strMiesiącSłownie = "maja"
            Case 6
                strMiesiącSłownie = "czerwca"
            Case 7
                strMiesiącSłownie = "lipca"
            Case 8
                strMiesiącSłownie = "sierpnia"
            Case 9
                strMiesiącSłownie = "września"
            Case 10
                strMiesiącSłownie = "października"
            Case 11
                strMiesiącSłownie = "listopada"
            Case 12
                strMiesiącSłownie = "grudnia"

        End Select

        Int32.TryParse(strRok, intRok)

        ' Month 0, as in "00", ends here. This path clears the form without showing a message.
        If intDzień <> 0 And intMiesiąc <> 0 And intRok >= 0 Then

            ' Formatting 19 with "n0" gives "19", which is joined with "85" to read 1985. The day
            ' keeps its leading zero, giving e.g. "07 marca 1985 r.".
            LblDataUrodzenia.Text = strDzień + " " + strMiesiącSłownie + " " + IntXXWiek.ToString("n0") + strRok + " " + "r."

        Else

            ZerowaniePesel()

            Exit Function

        End If

        ' Parity of the 10th character decides the sex: even shows Kobieta, odd shows Mężczyzna. A
        ' non-digit leaves 0 and reads as even.
        strPłeć = Mid(strPesel, 10, 1)

        Int32.TryParse(strPłeć, intPłeć)

        intPłeć = intPłeć Mod 2

        If intPłeć = 0 Then

            LblPłeć.Text = "Kobieta"

        Else

            LblPłeć.Text = "Mężczyzna"

        End If

        ' Built as text such as "1985/3/07" and turned into a Date by implicit String-to-Date
        ' conversion. A day the month does not have, such as 30 February, is refused first.
        If Not IsDate(IntXXWiek & strRok & "/" & intMiesiąc & "/" & strDzień) Then

            MsgBox(msg)

            ZerowaniePesel()

            Exit Function

        End If

        ' Converts the same text that IsDate accepted just above.
        DataUrodzenia = IntXXWiek & strRok & "/" & intMiesiąc & "/" & strDzień
        DataDziś = Today()

        ' With the Year interval, DateDiff gives only the difference of the calendar years. The
        ' month and day differences below correct it for a birthday not yet reached.
        intWiekLat = DateDiff(DateInterval.Year, DataUrodzenia, DataDziś, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
        intWiekMiesięcy = Month(DataDziś) - Month(DataUrodzenia)
        intWiekDni = Day(DataDziś) - Day(DataUrodzenia)

        ' Example: born 15 March 1969, today 10 March 2024. The raw year difference is 55, months
        ' 0, days -5, so Case 0 takes its Else branch, lowers the count to 54 and shows
        ' "Nieukończone lat: 55".
        Select Case (intWiekMiesięcy)

            Case Is > 0
                ' A year difference of 0 with a later month means the birth was earlier this same
                ' year.
                If intWiekLat = 0 Then

                    LblWiek.Text = "Nieukończony 1 rok"

                Else

                    LblWiek.Text = "Ukończone lat: " & intWiekLat


                End If


            Case 0
                If intWiekDni >= 0 Then

                    LblWiek.Text = "Ukończone lat: " & intWiekLat

                Else

                    intWiekLat = intWiekLat - 1

                    LblWiek.Text = "Nieukończone lat: " & (intWiekLat + 1)


                End If

            ' The birthday month is still ahead this year. A negative count after lowering means
            ' the birth year is the current year with a later month.
            Case Is < 0

                intWiekLat = intWiekLat - 1

                If intWiekLat < 0 Then

                    MsgBox("Niepoprawny Pesel. Taka osoba się jeszcze nie urodziła!")

                    ZerowaniePesel()

                    Exit Function

                End If

                LblWiek.Text = "Nieukończone lat: " & (intWiekLat + 1)

        End Select

        ' Recomputes the funds for the picker date using the fields just set; the text box is
        ' filled here, so the guard in Wyliczenie passes.
        Wyliczenie()

    End Function

    ''' <summary>
    ''' Empties the PESEL box and the result labels. The empty box makes Wyliczenie and the checkbox
    ''' handlers stop with a message until a new number is entered. Fund labels, checkboxes,
    ''' intSygnał, int55 and int60 keep their values.
    ''' </summary>
    Function ZerowaniePesel()

        txtPesel.Text = ""
        LblDataUrodzenia.Text = ""
        LblPłeć.Text = ""
        LblWiek.Text = ""
        lblWiekNaDzieńWyliczenia.Text = ""
        ' The Integer 0 assigned to these String fields becomes the text "0".
        strPesel = 0
        strDzień = 0
        strMiesiąc = 0
        strRok = 0

    End Function

    ''' <summary>
    ''' Only exactly 11 characters reach Pesel. A shorter entry shows a message and clears the form;
    ''' a longer one does nothing. Whether the characters are digits is decided inside Pesel.
    ''' </summary>
    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles BtnOK.Click

        msg = "Wprowadzony numer Pesel" + " " + strPesel + " " + "jest niepoprawny!"

        strPesel = txtPesel.Text

        Dim intDługość As Integer = strPesel.Length

        If intDługość = 11 Then

            Pesel()

            ' A value of 4 after Pesel comes either from an earlier unchecked box or from the age
            ' exemption set in Wyliczenie. In that case all boxes are cleared, re-enabled and the
            ' fund labels shown again. Values 1..3 keep the chosen scheme, and 0 means no box has
            ' been touched yet.
            If intSygnał = 4 Then

                chbUrlop.Checked = False
                chbZatrudnienieUP.Checked = False
                chbBezrobotna.Checked = False
                chbUrlop.Enabled = True
                chbZatrudnienieUP.Enabled = True
                chbBezrobotna.Enabled = True
                Label2.Visible = True
                Label3.Visible = True
                LblFunduszPracy.Visible = True
                lblFGŚP.Visible = True
                lblWyliczenieTekst.Text = "Fundusze wyliczane na dzień:"

            Else

            End If

        ElseIf intDługość < 11 Then

            MsgBox("Wprowadzony numer Pesel ma nieprawidłową długość! Pesel składa się dokładnie z 11 cyfr.")

            ZerowaniePesel()

        End If

    End Sub

    ''' <summary>
    ''' Enter in the box runs the same steps as BtnOK_Click; the two copies must be changed
    ''' together.
    ''' </summary>
    Private Sub txtPesel_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPesel.KeyDown

        If e.KeyCode = System.Windows.Forms.Keys.Enter Then

            msg = "Wprowadzony numer Pesel" + " " + strPesel + " " + "jest niepoprawny!"

            strPesel = txtPesel.Text

            Dim intDługość As Integer = strPesel.Length

            If intDługość = 11 Then

                Pesel()

                If intSygnał = 4 Then

                    chbUrlop.Checked = False
                    chbZatrudnienieUP.Checked = False
                    chbBezrobotna.Checked = False
                    chbUrlop.Enabled = True
                    chbZatrudnienieUP.Enabled = True
                    chbBezrobotna.Enabled = True
                    Label2.Visible = True
                    Label3.Visible = True
                    LblFunduszPracy.Visible = True
                    lblFGŚP.Visible = True
                    lblWyliczenieTekst.Text = "Fundusze wyliczane na dzień:"

                Else

                End If

            ElseIf intDługość < 11 Then

                MsgBox("Wprowadzony numer Pesel ma nieprawidłową długość! Pesel składa się dokładnie z 11 cyfr.")

                ZerowaniePesel()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Any date change reruns the calculation, as long as a number is in the box.
    ''' </summary>
    Private Sub dtpWyliczenie_TextChanged(sender As Object, e As EventArgs) Handles dtpWyliczenie.TextChanged

        If txtPesel.Text = "" Then

            MsgBox("Wprowadź najpierw numer Pesle!")

            Exit Sub

        Else

            Wyliczenie()

        End If

    End Sub

    ''' <summary>
    ''' Works out the age on the picker date, sets the age flags through DataUkończenia, writes the
    ''' fund labels by sex, then shows the period for the scheme in intSygnał. It relies on
    ''' DataUrodzenia and intPłeć from the last Pesel run that got past its checks.
    ''' </summary>
    Function Wyliczenie()

        If txtPesel.Text = "" Then

            MsgBox("Wprowadź najpierw numer Pesel!")

            Exit Function

        Else

            ' The picker's displayed text is converted to a Date.
            DataWyliczenie = dtpWyliczenie.Text

            intWiekLatWyliczenie = DateDiff(DateInterval.Year, DataUrodzenia, DataWyliczenie, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
            intWiekMiesięcyWyliczenie = Month(DataWyliczenie) - Month(DataUrodzenia)
            intWiekDniWyliczenie = Day(DataWyliczenie) - Day(DataUrodzenia)

            ' Only the negative-month branch lowers the year count, and it raises it again
            ' afterwards. After this Select, intWiekLatWyliczenie therefore holds the raw
            ' calendar-year difference, which cases 2 and 3 refine with the month and day
            ' differences themselves.
            Select Case (intWiekMiesięcyWyliczenie)

                Case Is > 0
                    If intWiekLatWyliczenie = 0 Then

                        lblWiekNaDzieńWyliczenia.Text = "Nieukończony 1 rok"

                    Else

                        lblWiekNaDzieńWyliczenia.Text = "Ukończone lat: " & intWiekLatWyliczenie

                        DataUkończenia()


                    End If

                Case 0
                    If intWiekDniWyliczenie >= 0 Then

                        lblWiekNaDzieńWyliczenia.Text = "Ukończone lat: " & intWiekLatWyliczenie


                        DataUkończenia()


                    Else

                        ' The count is not lowered here. Within the birthday month, DataUkończenia
                        ' decides by whether the birth fell on the 1st.
                        lblWiekNaDzieńWyliczenia.Text = "Nieukończone lat: " & intWiekLatWyliczenie


                        DataUkończenia()

                    End If


                Case Is < 0

                    ' Lowered so DataUkończenia sees completed years. Example: born 20 August
                    ' 1969, date 10 March 2024: 55 minus 1 is 54, which falls to Case Else and
                    ' gives no exemption.
                    intWiekLatWyliczenie = intWiekLatWyliczenie - 1

                    If intWiekLatWyliczenie < 0 Then

                        MsgBox("Niepoprawny Pesel. Taka osoba się jeszcze nie urodziła!")

                        ZerowaniePesel()

                        Exit Function

                    End If

                    lblWiekNaDzieńWyliczenia.Text = "Nieukończone lat: " & (intWiekLatWyliczenie + 1)

                    DataUkończenia()

                    ' Restores the raw difference for the age tests in cases 2 and 3.
                    intWiekLatWyliczenie = intWiekLatWyliczenie + 1

            End Select

            ' Female branch; int55 was just set by DataUkończenia, except when the year difference
            ' is 0.
            If intPłeć = 0 Then

                If int55 = 1 Then

                    LblFunduszPracy.Text = "brak"
                    lblFGŚP.Text = "brak"
                    lblOpisWyboru.Text = "Zwolnienie z obowiązku opłacania składek na FP i FGŚP za kobiety, które ukończyły 55 i mężczyzn, którzy ukończyli 60 lat w trakcie miesiąca kalendarzowego przysługuje dopiero od następnego miesiąca (ale gdy 55 lub 60 urodziny przypadają pierwszego dnia danego miesiąca to wówczas zwolnienie z obowiązku opłacania tych składek przysługuje już od tego miesiąca). Oznacza to, że od wszelkich przychodów stanowiących podstawę wymiaru składek na ubezpieczenia społeczne wypłaconych (postawionych do dyspozycji) w miesiącu następującym po miesiącu, w którym pracownik ukończył wskazany wiek, składka na FP i FGŚP nie jest już opłacana. <Art. 104b ust. 2 ustawy o promocji zatrudnienia oraz art. 9b ust. 2 ustawy o ochronie roszczeń pracowniczych>"
                    lblFunduszeOpis.Text = "Z uwagi na ukończenie przez pracownicę 55 roku życia Fundusz Pracy i FGŚP nie są już naliczane i wynoszą 0 zł."
                    ' Setting 4 makes the scheme Select below do nothing, so the age exemption
                    ' outranks any ticked box. BtnOK and Enter then also clear the boxes.
                    intSygnał = 4

                Else

                    LblFunduszPracy.Text = "naliczany"
                    lblFGŚP.Text = "naliczany"
                    lblOpisWyboru.Text = ""
                    lblFunduszeOpis.Text = "Brak podstaw do zwolnienia z funduszy. Należy naliczyć Fundusz Pracy w wysokości 2,45% oraz FGŚP w wysokości 0,1%."

                End If

            End If

            ' Male branch, the same as the female one but with int60.
            If intPłeć = 1 Then

                If int60 = 1 Then

                    LblFunduszPracy.Text = "brak"
                    lblFGŚP.Text = "brak"
                    lblOpisWyboru.Text = "Zwolnienie z obowiązku opłacania składek na FP i FGŚP za kobiety, które ukończyły 55 i mężczyzn, którzy ukończyli 60 lat w trakcie miesiąca kalendarzowego przysługuje dopiero od następnego miesiąca (ale gdy 55 lub 60 urodziny przypadają pierwszego dnia danego miesiąca to wówczas zwolnienie z obowiązku opłacania tych składek przysługuje już od tego miesiąca). Oznacza to, że od wszelkich przychodów stanowiących podstawę wymiaru składek na ubezpieczenia społeczne wypłaconych (postawionych do dyspozycji) w miesiącu następującym po miesiącu, w którym pracownik ukończył wskazany wiek, składka na FP i FGŚP nie jest już opłacana. <Art. 104b ust. 2 ustawy o promocji zatrudnienia oraz art. 9b ust. 2 ustawy o ochronie roszczeń pracowniczych>"
                    lblFunduszeOpis.Text = "Z uwagi na ukończenie przez pracownika 60 roku życia Fundusz Pracy i FGŚP nie są już naliczane i wynoszą 0 zł."
                    intSygnał = 4

                Else

                    LblFunduszPracy.Text = "naliczany"
                    lblFGŚP.Text = "naliczany"
                    lblOpisWyboru.Text = ""
                    lblFunduszeOpis.Text = "Brak podstaw do zwolnienia z funduszy. Należy naliczyć Fundusz Pracy w wysokości 2,45% oraz FGŚP w wysokości 0,1%."

                End If

            End If

            '---------Sprawdzam okresy Powrót po urlopie-----------------------------------------------------------

            Select Case (intSygnał)


                Case 1

                    lblWyliczenieTekst.Text = "Powrót z urlopu rodzicielskiego w dniu:"

                    ' The period starts with the month after the picker date.
                    DataWyliczenieCase1 = DataWyliczenie.AddMonths(1)

                    intMiesiącCase = Month(DataWyliczenieCase1)
                    intRokCase = Year(DataWyliczenieCase1)

                    Select Case (intMiesiącCase)

                        Case 1
                            strMiesiącSłownie = "stycznia"
                        Case 2
                            strMiesiącSłownie = "lutego"
                        Case 3
                            strMiesiącSłownie = "marca"
                        Case 4
                            strMiesiącSłownie = "kwietnia"
                        Case 5
                            strMiesiącSłownie = "maja"
                        Case 6
                            strMiesiącSłownie = "czerwca"
                        Case 7
                            strMiesiącSłownie = "lipca"
                        Case 8
                            strMiesiącSłownie = "sierpnia"
                        Case 9
                            strMiesiącSłownie = "września"
                        Case 10
                            strMiesiącSłownie = "października"
                        Case 11
                            strMiesiącSłownie = "listopada"
                        Case 12
                            strMiesiącSłownie = "grudnia"

                    End Select

                    ' Example: a picker date of 10 June 2024 gives "od początku lipca 2024 r.".
                    lblOd.Text = "od początku " + strMiesiącSłownie + " " + intRokCase.ToString + " r."

                    ' The end month is the picker month plus 36. From 10 June 2024 this gives June
                    ' 2027, and July 2024 through June 2027 is 36 months.
                    DataWyliczenieCase1 = DataWyliczenie.AddMonths(36)


                    intMiesiącCase = Month(DataWyliczenieCase1)
                    intRokCase = Year(DataWyliczenieCase1)

                    Select Case (intMiesiącCase)

                        Case 1
                            strMiesiącSłownie = "stycznia"
                        Case 2
                            strMiesiącSłownie = "lutego"
                        Case 3
                            strMiesiącSłownie = "marca"
                        Case 4
                            strMiesiącSłownie = "kwietnia"
                        Case 5
                            strMiesiącSłownie = "maja"
                        Case 6
                            strMiesiącSłownie = "czerwca"
                        Case 7
                            strMiesiącSłownie = "lipca"
                        Case 8
                            strMiesiącSłownie = "sierpnia"
                        Case 9
                            strMiesiącSłownie = "września"
                        Case 10
                            strMiesiącSłownie = "października"
                        Case 11
                            strMiesiącSłownie = "listopada"
                        Case 12
                            strMiesiącSłownie = "grudnia"

                    End Select

                    lblDo.Text = "do końca " + strMiesiącSłownie + " " + intRokCase.ToString + " r."

                    lblFunduszeOpis.Text = "Pracodawca nie nalicza składek na Fundusz Pracy i FGŚP dopiero od następnego miesiąca po powrocie pracownika z urlopów rodzicielskich - za miesiąc powrotu są one jeszcze naliczane."


                    lblOpisWyboru.Text = "Pracodawca nie opłaca składek na Fundusz Pracy i FGŚP przez okres 36 miesięcy za pracowników powracających z urlopu macierzyńskiego, urlopu na warunkach urlopu macierzyńskiego, dodatkowego urlopu macierzyńskiego, dodatkowego urlopu na warunkach urlopu macierzyńskiego, urlopu rodzicielskiego lub urlopu wychowawczego. <Art. 104a ustawy o promocji zatrudnienia oraz art. 9a ustawy o ochronie roszczeń pracowniczych>"

                    ' The fund labels are hidden while this scheme applies.
                    Label2.Visible = False
                    Label3.Visible = False
                    LblFunduszPracy.Visible = False
                    lblFGŚP.Visible = False

                    '---------Sprawdzam okresy Zatrudnia z UP------------------------------------------------- ------

                Case 2

                    lblWyliczenieTekst.Text = "Dzień zawarcia umowy:"

                    ' Qualifies when the 50th birthday falls on or before the contract date.
                    ' Example: born 20 June 1974, contract 10 June 2024: 50 years, months 0, days
                    ' -10, so it does not qualify.
                    Select Case (intWiekLatWyliczenie)

                        Case Is > 50

                            ZatrudnienieZUP()
                            Label2.Visible = False
                            Label3.Visible = False
                            LblFunduszPracy.Visible = False
                            lblFGŚP.Visible = False

                        ' The three separate Ifs on the month difference below cover greater than,
                        ' equal to and less than 0, so exactly one of them runs.
                        Case 50

                            If intWiekMiesięcyWyliczenie > 0 Then

                                ZatrudnienieZUP()
                                Label2.Visible = False
                                Label3.Visible = False
                                LblFunduszPracy.Visible = False
                                lblFGŚP.Visible = False
                            End If

                            If intWiekMiesięcyWyliczenie = 0 Then

                                If intWiekDniWyliczenie >= 0 Then

                                    ZatrudnienieZUP()
                                    Label2.Visible = False
                                    Label3.Visible = False
                                    LblFunduszPracy.Visible = False
                                    lblFGŚP.Visible = False

                                Else

                                    lblFunduszeOpis.Text = "Pracownik nie ukończył 50 roku życia na dzień zawarcia umowy o pracę - Fundusze są naliczane"
                                    Label2.Visible = True
                                    Label3.Visible = True
                                    LblFunduszPracy.Visible = True
                                    lblFGŚP.Visible = True
                                    lblOd.Text = "nie dotyczy"
                                    lblDo.Text = "nie dotyczy"

                                End If

                            End If

                            If intWiekMiesięcyWyliczenie < 0 Then

                                lblFunduszeOpis.Text = "Pracownik nie ukończył 50 roku życia na dzień zawarcia umowy o pracę - Fundusze są naliczane"
                                Label2.Visible = True
                                Label3.Visible = True
                                LblFunduszPracy.Visible = True
                                lblFGŚP.Visible = True
                                lblOd.Text = "nie dotyczy"
                                lblDo.Text = "nie dotyczy"

                            End If

                        Case Else


                            lblFunduszeOpis.Text = "Pracownik nie ukończył 50 roku życia na dzień zawarcia umowy o pracę - Fundusze są naliczane"
                            Label2.Visible = True
                            Label3.Visible = True
                            LblFunduszPracy.Visible = True
                            lblFGŚP.Visible = True
                            lblOd.Text = "nie dotyczy"
                            lblDo.Text = "nie dotyczy"

                    End Select

                    lblOpisWyboru.Text = "Pracodawcy nie opłacają składek na Fundusz Pracy i FGŚP przez okres 12 miesięcy, począwszy od pierwszego miesiąca po zawarciu umowy o pracę, za osoby zatrudnione, które ukończyły 50 rok życia i w okresie 30 dni przed zatrudnieniem pozostawały w ewidencji bezrobotnych powiatowego urzędu pracy. <Art. 104b ust. 1 ustawy o promocji zatrudnienia oraz art. 9b ust. 1 ustawy o ochronie roszczeń pracowniczych>"


                Case 3

                    ' VB date literal in month/day/year order.
                    DataOgraniczenie = #5/27/2014# 'warunek zaczyna obowiazywac od 27 maja 

                    ' A contract date before the cut-off undoes everything: boxes cleared and
                    ' re-enabled, labels shown, PESEL cleared and the box focused.
                    If DataWyliczenie < DataOgraniczenie Then

                        MsgBox("Ograniczenie poboru składek na Fundusz Pracy i FGŚP za skierowane osoby bezrobotne obowiązuje dopiero od 27 maja 2014 r.")

                        chbUrlop.Checked = False
                        chbZatrudnienieUP.Checked = False
                        chbBezrobotna.Checked = False
                        chbUrlop.Enabled = True
                        chbZatrudnienieUP.Enabled = True
                        chbBezrobotna.Enabled = True
                        Label2.Visible = True
                        Label3.Visible = True
                        LblFunduszPracy.Visible = True
                        lblFGŚP.Visible = True
                        lblWyliczenieTekst.Text = "Fundusze wyliczane na dzień:"

                        ZerowaniePesel()
                        txtPesel.Select()

                        Exit Function


                    End If

                    lblWyliczenieTekst.Text = "Dzień zawarcia umowy:"

                    ' Qualifies only when the contract is dated before the 30th birthday. Example:
                    ' born 20 June 1994, contract 10 June 2024: 30 years, months 0, days -10, so
                    ' it qualifies.
                    Select Case (intWiekLatWyliczenie)

                        Case Is < 30

                            ZatrudnienieBezrobotnego()
                            Label2.Visible = False
                            Label3.Visible = False
                            LblFunduszPracy.Visible = False
                            lblFGŚP.Visible = False

                        ' At exactly 30 the month and day decide. A day difference of 0, meaning
                        ' the birthday itself, counts as completed, so the person does not
                        ' qualify.
                        Case 30

                            If intWiekMiesięcyWyliczenie < 0 Then

                                ZatrudnienieBezrobotnego()

                                Label2.Visible = False
                                Label3.Visible = False
                                LblFunduszPracy.Visible = False
                                lblFGŚP.Visible = False

                            End If

                            If intWiekMiesięcyWyliczenie = 0 Then

                                If intWiekDniWyliczenie < 0 Then

                                    ZatrudnienieBezrobotnego()

                                    Label2.Visible = False
                                    Label3.Visible = False
                                    LblFunduszPracy.Visible = False
                                    lblFGŚP.Visible = False


                                Else

                                    lblFunduszeOpis.Text = "Pracownik ukończył 30 rok życia na dzień zawarcia umowy o pracę - Fundusze są naliczane"
                                    Label2.Visible = True
                                    Label3.Visible = True
                                    LblFunduszPracy.Visible = True
                                    lblFGŚP.Visible = True
                                    lblOd.Text = "nie dotyczy"
                                    lblDo.Text = "nie dotyczy"

                                End If

                            End If

                            If intWiekMiesięcyWyliczenie > 0 Then

                                lblFunduszeOpis.Text = "Pracownik ukończył 30 rok życia na dzień zawarcia umowy o pracę - Fundusze są naliczane"
                                Label2.Visible = True
                                Label3.Visible = True
                                LblFunduszPracy.Visible = True
                                lblFGŚP.Visible = True
                                lblOd.Text = "nie dotyczy"
                                lblDo.Text = "nie dotyczy"

                            End If

                        Case Else


                            lblFunduszeOpis.Text = "Pracownik ukończył 30 rok życia na dzień zawarcia umowy o pracę - Fundusze są naliczane"
                            Label2.Visible = True
                            Label3.Visible = True
                            LblFunduszPracy.Visible = True
                            lblFGŚP.Visible = True
                            lblOd.Text = "nie dotyczy"
                            lblDo.Text = "nie dotyczy"

                    End Select

                    lblOpisWyboru.Text = "Pracodawcy nie opłacają składek na Fundusz Pracy oraz FGŚP przez okres 12 miesięcy, począwszy od pierwszego miesiąca po zawarciu umowy o pracę, za skierowanych zatrudnionych bezrobotnych, którzy nie ukończyli 30. roku życia. <Art. 104c ustawy o promocji zatrudnienia oraz art. 9c ustawy o ochronie roszczeń pracowniczych>"


                ' Nothing is shown beyond the fund labels already written; an intSygnał of 0 also
                ' ends up with nothing.
                Case 4


            End Select

        End If

    End Function

    ''' <summary>
    ''' Sets int55 for women or int60 for men to 1 when the exemption holds on the picker date. The
    ''' exemption runs from the month after the 55th or 60th birthday month, or from the birthday
    ''' month itself for a birth on the 1st. In every branch it also fills DataWiek5560 and lblOd.
    ''' </summary>
    Function DataUkończenia()

        If intPłeć = 0 Then

            ' Expects intWiekLatWyliczenie already lowered when the birthday month is still ahead,
            ' as Wyliczenie does before calling.
            Select Case (intWiekLatWyliczenie)

                Case Is > 55

                    int55 = 1

                    WpisDat()

                Case 55

                    ' In the birthday month the day difference is ignored; only the day of birth
                    ' decides.
                    If intWiekMiesięcyWyliczenie = 0 Then

                        ' Comparing the text with the number 1 converts the text, so "01" matches.
                        If strDzień = 1 Then

                            int55 = 1

                            WpisDat()

                        Else

                            int55 = 0

                            WpisDat()

                        End If

                    Else

                        ' A positive month difference means the month after the birthday month has
                        ' been reached.
                        int55 = 1

                        WpisDat()

                    End If

                Case Else

                    int55 = 0

                    WpisDat()

            End Select


        End If

        If intPłeć = 1 Then

            Select Case (intWiekLatWyliczenie)

                Case Is > 60

                    int60 = 1

                    WpisDatMężczyźni()

                Case 60

                    If intWiekMiesięcyWyliczenie = 0 Then

                        If strDzień = 1 Then

                            int60 = 1

                            WpisDatMężczyźni()

                        Else

                            int60 = 0

                            WpisDatMężczyźni()

                        End If

                    Else

                        int60 = 1

                        WpisDatMężczyźni()

                    End If

                Case Else

                    int60 = 0

                    WpisDatMężczyźni()

            End Select

        End If

        ' Written before the scheme Select in Wyliczenie, so cases 1 to 3 can overwrite it. The
        ' date text follows the current culture.
        lblOd.Text = "od:  " & DataWiek5560

        lblDo.Text = "do:  końca zatrudnienia"

    End Function

    ''' <summary>
    ''' For women, the first day of the exemption, worked out the same way whatever int55 turned out
    ''' to be.
    ''' </summary>
    Function WpisDat()

        If strDzień = 1 Then

            ' A birth on the 1st starts on the 55th birthday itself: born 1 March 1969 gives 1
            ' March 2024.
            DataWiek5560 = DataUrodzenia.AddYears(55)

        Else

            DataWiek5560 = DataUrodzenia.AddYears(55)
            DataWiek5560 = DataWiek5560.AddMonths(1)
            ' Moving back by (day - 1) lands on the 1st. Example: born 15 March 1969: 15 March
            ' 2024, then 15 April 2024, then minus 14 days gives 1 April 2024. The day is read
            ' after AddMonths, which shortens the 31st to the last day of a shorter month.
            DataWiek5560 = DataWiek5560.AddDays(-DataWiek5560.Day + 1)

        End If

    End Function

    ''' <summary>
    ''' The same calculation as WpisDat at age 60.
    ''' </summary>
    Function WpisDatMężczyźni()

        If strDzień = 1 Then

            DataWiek5560 = DataUrodzenia.AddYears(60)

        Else

            DataWiek5560 = DataUrodzenia.AddYears(60)
            DataWiek5560 = DataWiek5560.AddMonths(1)
            ' Moves to the 1st of the month after the 60th birthday: born 15 March 1964 gives 1
            ' April 2024.
            DataWiek5560 = DataWiek5560.AddDays(-DataWiek5560.Day + 1)

        End If

    End Function

    ''' <summary>
    ''' Checked already shows the state after this click. Ticking locks the other two boxes and
    ''' picks scheme 1. Unticking frees them, shows the fund labels and sets 4. Wyliczenie always
    ''' runs last, so the result follows the box.
    ''' </summary>
    Private Sub chbUrlop_Click(sender As Object, e As EventArgs) Handles chbUrlop.Click


        ' With no number entered the tick is undone and intSygnał is left unchanged.
        If txtPesel.Text = "" Then

            MsgBox("Wprowadź najpierw numer Pesel!")

            chbUrlop.Checked = False

            Exit Sub

        End If

        If chbUrlop.Checked = True Then

            chbZatrudnienieUP.Enabled = False
            chbBezrobotna.Enabled = False

            lblOpisWyboru.Text = "Pracodawca nie opłaca składek na Fundusz Pracy i FGŚP przez okres 36 miesięcy za pracowników powracających z urlopu macierzyńskiego, urlopu na warunkach urlopu macierzyńskiego, dodatkowego urlopu macierzyńskiego, dodatkowego urlopu na warunkach urlopu macierzyńskiego, urlopu rodzicielskiego lub urlopu wychowawczego (począwszy od następnego miesiąca po powrocie z ww. urlopów). <Art. 104a ustawy o promocji zatrudnienia oraz art. 9a ustawy o ochronie roszczeń pracowniczych>"
            intSygnał = 1

        Else

            chbZatrudnienieUP.Enabled = True
            chbBezrobotna.Enabled = True
            lblOpisWyboru.Text = ""
            Label2.Visible = True
            Label3.Visible = True
            LblFunduszPracy.Visible = True
            lblFGŚP.Visible = True
            intSygnał = 4

            lblWyliczenieTekst.Text = "Fundusze wyliczane na dzień:"

        End If

        Wyliczenie()

    End Sub

    ''' <summary>
    ''' Same pattern as chbUrlop_Click, for scheme 2.
    ''' </summary>
    Private Sub chbZatrudnienieUP_Click(sender As Object, e As EventArgs) Handles chbZatrudnienieUP.Click

        If txtPesel.Text = "" Then

            MsgBox("Wprowadź najpierw numer Pesel!")

            chbZatrudnienieUP.Checked = False

            Exit Sub

        End If

        If chbZatrudnienieUP.Checked = True Then

            chbUrlop.Enabled = False
            chbBezrobotna.Enabled = False
            lblOpisWyboru.Text = "Pracodawcy nie opłacają składek na Fundusz Pracy i FGŚP przez okres 12 miesięcy, począwszy od pierwszego miesiąca po zawarciu umowy o pracę, za osoby zatrudnione, które ukończyły 50. rok życia i w okresie 30 dni przed zatrudnieniem pozostawały w ewidencji bezrobotnych powiatowego urzędu pracy. <Art. 104b ust. 1 ustawy o promocji zatrudnienia oraz art. 9b ust. 1 ustawy o ochronie roszczeń pracowniczych>"
            intSygnał = 2

        Else

            chbUrlop.Enabled = True
            chbBezrobotna.Enabled = True
            lblOpisWyboru.Text = ""
            Label2.Visible = True
            Label3.Visible = True
            LblFunduszPracy.Visible = True
            lblFGŚP.Visible = True
            intSygnał = 4
            lblWyliczenieTekst.Text = "Fundusze wyliczane na dzień:"

        End If

        Wyliczenie()

    End Sub

    ''' <summary>
    ''' Same pattern as chbUrlop_Click, for scheme 3.
    ''' </summary>
    Private Sub chbBezrobotna_Click(sender As Object, e As EventArgs) Handles chbBezrobotna.Click

        If txtPesel.Text = "" Then

            MsgBox("Wprowadź najpierw numer Pesel!")

            chbBezrobotna.Checked = False

            Exit Sub

        End If

        If chbBezrobotna.Checked = True Then

            chbZatrudnienieUP.Enabled = False
            chbUrlop.Enabled = False
            lblOpisWyboru.Text = "Pracodawcy nie opłacają składek na Fundusz Pracy oraz FGŚP przez okres 12 miesięcy, począwszy od pierwszego miesiąca po zawarciu umowy o pracę, za skierowanych zatrudnionych bezrobotnych, którzy nie ukończyli 30. roku życia. <Art. 104c ustawy o promocji zatrudnienia oraz art. 9c ustawy o ochronie roszczeń pracowniczych>"
            intSygnał = 3

        Else

            chbZatrudnienieUP.Enabled = True
            chbUrlop.Enabled = True
            lblOpisWyboru.Text = ""
            Label2.Visible = True
            Label3.Visible = True
            LblFunduszPracy.Visible = True
            lblFGŚP.Visible = True
            intSygnał = 4
            lblWyliczenieTekst.Text = "Fundusze wyliczane na dzień:"

        End If

        Wyliczenie()

    End Sub

    ''' <summary>
    ''' Shows a 12-month period starting with the month after the contract date. Example: 10 June
    ''' 2024 gives "od początku lipca 2024 r." and "do końca czerwca 2025 r.". It only writes
    ''' labels.
    ''' </summary>
    Function ZatrudnienieZUP()

        DataWyliczenieCase1 = DataWyliczenie.AddMonths(1)
        intMiesiącCase = Month(DataWyliczenieCase1)
        intRokCase = Year(DataWyliczenieCase1)

        Select Case (intMiesiącCase)

            Case 1
                strMiesiącSłownie = "stycznia"
            Case 2
                strMiesiącSłownie = "lutego"
            Case 3
                strMiesiącSłownie = "marca"
            Case 4
                strMiesiącSłownie = "kwietnia"
            Case 5
                strMiesiącSłownie = "maja"
            Case 6
                strMiesiącSłownie = "czerwca"
            Case 7
                strMiesiącSłownie = "lipca"
            Case 8
                strMiesiącSłownie = "sierpnia"
            Case 9
                strMiesiącSłownie = "września"
            Case 10
                strMiesiącSłownie = "października"
            Case 11
                strMiesiącSłownie = "listopada"
            Case 12
                strMiesiącSłownie = "grudnia"

        End Select


        lblOd.Text = "od początku " + strMiesiącSłownie + " " + intRokCase.ToString + " r."

        ' The contract month plus 12 is the last month of the period, twelve months after the
        ' start month.
        DataWyliczenieCase1 = DataWyliczenie.AddMonths(12)

        intMiesiącCase = Month(DataWyliczenieCase1)
        intRokCase = Year(DataWyliczenieCase1)


        Select Case (intMiesiącCase)

            Case 1
                strMiesiącSłownie = "stycznia"
            Case 2
                strMiesiącSłownie = "lutego"
            Case 3
                strMiesiącSłownie = "marca"
            Case 4
                strMiesiącSłownie = "kwietnia"
            Case 5
                strMiesiącSłownie = "maja"
            Case 6
                strMiesiącSłownie = "czerwca"
            Case 7
                strMiesiącSłownie = "lipca"
            Case 8
                strMiesiącSłownie = "sierpnia"
            Case 9
                strMiesiącSłownie = "września"
            Case 10
                strMiesiącSłownie = "października"
            Case 11
                strMiesiącSłownie = "listopada"
            Case 12
                strMiesiącSłownie = "grudnia"

        End Select


        lblDo.Text = "do końca " + strMiesiącSłownie + " " + intRokCase.ToString + " r."

        lblFunduszeOpis.Text = "Pracodawca nie nalicza składek na Fundusz Pracy i FGŚP dopiero od następnego miesiąca po zawarciu umowy o pracę z osobą zatrudnianą z UP - za miesiąc zawarcia umowy są one jeszcze naliczane."

        Exit Function

    End Function

    ''' <summary>
    ''' The same period as ZatrudnienieZUP, with the scheme 3 description.
    ''' </summary>
    Function ZatrudnienieBezrobotnego()

        DataWyliczenieCase1 = DataWyliczenie.AddMonths(1)
        intMiesiącCase = Month(DataWyliczenieCase1)
        intRokCase = Year(DataWyliczenieCase1)

        Select Case (intMiesiącCase)

            Case 1
                strMiesiącSłownie = "stycznia"
            Case 2
                strMiesiącSłownie = "lutego"
            Case 3
                strMiesiącSłownie = "marca"
            Case 4
                strMiesiącSłownie = "kwietnia"
            Case 5
                strMiesiącSłownie = "maja"
            Case 6
                strMiesiącSłownie = "czerwca"
            Case 7
                strMiesiącSłownie = "lipca"
            Case 8
                strMiesiącSłownie = "sierpnia"
            Case 9
                strMiesiącSłownie = "września"
            Case 10
                strMiesiącSłownie = "października"
            Case 11
                strMiesiącSłownie = "listopada"
            Case 12
                strMiesiącSłownie = "grudnia"

        End Select


        lblOd.Text = "od początku " + strMiesiącSłownie + " " + intRokCase.ToString + " r."

        DataWyliczenieCase1 = DataWyliczenie.AddMonths(12)

        intMiesiącCase = Month(DataWyliczenieCase1)
        intRokCase = Year(DataWyliczenieCase1)


        Select Case (intMiesiącCase)

            Case 1
                strMiesiącSłownie = "stycznia"
            Case 2
                strMiesiącSłownie = "lutego"
            Case 3
                strMiesiącSłownie = "marca"
            Case 4
                strMiesiącSłownie = "kwietnia"
            Case 5
                strMiesiącSłownie = "maja"
            Case 6
                strMiesiącSłownie = "czerwca"
            Case 7
                strMiesiącSłownie = "lipca"
            Case 8
                strMiesiącSłownie = "sierpnia"
            Case 9
                strMiesiącSłownie = "września"
            Case 10
                strMiesiącSłownie = "października"
            Case 11
                strMiesiącSłownie = "listopada"
            Case 12
                strMiesiącSłownie = "grudnia"

        End Select

        lblDo.Text = "do końca " + strMiesiącSłownie + " " + intRokCase.ToString + " r."

        lblFunduszeOpis.Text = "Pracodawca nie nalicza składek na Fundusz Pracy i FGŚ dopiero od następnego miesiąca po zawarciu umowy o pracę ze skierowaną osobą bezrobotną, która nie ukończyła 30 roku życia - za miesiąc zawarcia umowy są one jeszcze naliczane."

        Exit Function

    End Function

    ''' <summary>
    ''' Hide keeps the form and its fields alive, so showing it again brings back the previous entry
    ''' and results.
    ''' </summary>
    Private Sub btnPowrót_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPowrót.Click

        Me.Hide()

    End Sub

End Class
