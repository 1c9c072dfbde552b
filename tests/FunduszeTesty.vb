''' <summary>
''' The FP/FGŚP check (frmFundusze): from a PESEL and a date, whether the funds are due.
''' </summary>
Public Class FunduszeTesty

    ''' <summary>
    ''' Opens the check as a user does, from the employer tab. PerformClick returns, so frmFundusze
    ''' is not modal, and this same My.Forms instance is then filled in and returned.
    ''' </summary>
    Private Function Fundusze(pesel As String, dzień As Date) As frmFundusze
        Dim okno = Główne()
        okno.tabTab.SelectedTab = okno.tabPracodawca
        okno.btnSprawdzFundusze.PerformClick()
        Sprawdź(MyProject.Forms.frmFundusze, pesel, dzień)
        Return MyProject.Forms.frmFundusze
    End Function

    ''' <summary>
    ''' The date goes in before the PESEL, and OK recomputes from both. The check boxes are not
    ''' touched here, so they keep their state from the previous call.
    ''' </summary>
    Private Sub Sprawdź(okno As frmFundusze, pesel As String, dzień As Date)
        okno.dtpWyliczenie.Value = dzień
        okno.txtPesel.Text = pesel
        okno.BtnOK.PerformClick()
    End Sub

    <Fact>
    Public Sub KobietaPo55RokuŻycia()
        ' A woman born 15 March 1966 turns 55 on 15 March 2021. The funds stop from the first day
        ' of the next month, 1 April, and are still charged on 31 March. A woman born 31 January
        ' 1969 is exempt from 1 February 2024.
        Dim okno = Fundusze("66031512345", New Date(2021, 4, 1))
        Assert.Equal("15 marca 1966 r.", okno.LblDataUrodzenia.Text)
        Assert.Equal("Kobieta", okno.LblPłeć.Text)
        Assert.Equal("Ukończone lat: 55", okno.lblWiekNaDzieńWyliczenia.Text)
        Assert.Equal("brak", okno.LblFunduszPracy.Text)
        Assert.Equal("od:  01.04.2021", okno.lblOd.Text)
        Sprawdź(okno, "66031512345", New Date(2021, 3, 31))
        Assert.Equal("naliczany", okno.LblFunduszPracy.Text)
        Sprawdź(okno, "69013112345", New Date(2024, 2, 1))
        Assert.Equal("od:  01.02.2024", okno.lblOd.Text)
    End Sub

    <Fact>
    Public Sub MężczyznaUrodzonyPierwszegoDniaMiesiąca()
        ' A man born on 1 June turns 60 on the first of the month and is exempt from that day. One
        ' born on 2 June is still charged on his birthday.
        Dim okno = Fundusze("61060112351", New Date(2021, 6, 1))
        Assert.Equal("Mężczyzna", okno.LblPłeć.Text)
        Assert.Equal("brak", okno.LblFunduszPracy.Text)
        Assert.Equal("od:  01.06.2021", okno.lblOd.Text)
        Sprawdź(okno, "61060212351", New Date(2021, 6, 2))
        Assert.Equal("naliczany", okno.LblFunduszPracy.Text)
        Sprawdź(okno, "64053112351", New Date(2024, 6, 1))
        Assert.Equal("od:  01.06.2024", okno.lblOd.Text)
    End Sub

    <Fact>
    Public Sub ZwolnieniaZFunduszy()
        ' Each exemption starts in the month after the calculation date: the leave gives 36
        ' months, to March 2027, and chbZatrudnienieUP gives 12, to March 2025. Choosing the leave
        ' disables the other box, so each box is clicked off before the next.
        Dim okno = Fundusze("70011012351", New Date(2024, 3, 15))
        Kliknij(okno.chbUrlop)
        Assert.False(okno.chbZatrudnienieUP.Enabled)
        Assert.Equal("od początku kwietnia 2024 r.", okno.lblOd.Text)
        Assert.Equal("do końca marca 2027 r.", okno.lblDo.Text)
        Kliknij(okno.chbUrlop)
        Kliknij(okno.chbZatrudnienieUP)
        Assert.Equal("od początku kwietnia 2024 r.", okno.lblOd.Text)
        Assert.Equal("do końca marca 2025 r.", okno.lblDo.Text)
        Kliknij(okno.chbZatrudnienieUP)
        ' At 54 the chbBezrobotna exemption does not apply.
        Kliknij(okno.chbBezrobotna)
        Assert.Equal("nie dotyczy", okno.lblOd.Text)
        Assert.StartsWith("Pracownik ukończył 30 rok życia", okno.lblFunduszeOpis.Text)
    End Sub

    <Fact>
    Public Sub GraniceWiekuDlaZatrudnionych()
        ' Born 10 March 1974: the option is refused the day before the 50th birthday and gives 12
        ' months on the birthday itself. The box stays checked across the recheck.
        Dim okno = Fundusze("74031012351", New Date(2024, 3, 9))
        Kliknij(okno.chbZatrudnienieUP)
        Assert.StartsWith("Pracownik nie ukończył 50 roku życia", okno.lblFunduszeOpis.Text)
        Sprawdź(okno, "74031012351", New Date(2024, 3, 10))
        Assert.Equal("do końca marca 2025 r.", okno.lblDo.Text)
        Kliknij(okno.chbZatrudnienieUP)

        ' Born 10 March 1994, the bound at 30 works the other way: the option is allowed at 29 and
        ' refused from the birthday. A 2014 date raises one message, then clears the option and
        ' the PESEL.
        Sprawdź(okno, "94031012351", New Date(2024, 3, 9))
        Kliknij(okno.chbBezrobotna)
        Assert.Equal("do końca marca 2025 r.", okno.lblDo.Text)
        Sprawdź(okno, "94031012351", New Date(2024, 3, 10))
        Assert.StartsWith("Pracownik ukończył 30 rok życia", okno.lblFunduszeOpis.Text)
        Using dialogi As New Dialogi()
            Sprawdź(okno, "94031012351", New Date(2014, 5, 26))
            Assert.StartsWith("Ograniczenie poboru składek", dialogi.Komunikaty.Single())
        End Using
        Assert.False(okno.chbBezrobotna.Checked)
        Assert.Equal("", okno.txtPesel.Text)
    End Sub

    <Fact>
    Public Sub NumerPesel()
        ' Month 23 means a birth in 2005. Month 13, ten digits and 30 February each raise one
        ' message, in that order.
        Dim okno = Fundusze("05231512345", New Date(2024, 3, 15))
        Assert.Equal("15 marca 2005 r.", okno.LblDataUrodzenia.Text)
        Assert.Equal("Ukończone lat: 19", okno.lblWiekNaDzieńWyliczenia.Text)
        Using dialogi As New Dialogi()
            Sprawdź(okno, "66131512345", New Date(2024, 3, 15))
            Sprawdź(okno, "6603151234", New Date(2024, 3, 15))
            Sprawdź(okno, "85023012345", New Date(2024, 3, 15))
            Assert.Equal({"Wprowadzony numer Pesel 66131512345 jest niepoprawny!", "Wprowadzony numer Pesel ma nieprawidłową długość! Pesel składa się dokładnie z 11 cyfr.", "Wprowadzony numer Pesel 85023012345 jest niepoprawny!"}, dialogi.Komunikaty)
        End Using
        Assert.Equal("", okno.LblDataUrodzenia.Text)
        ' Month 00 leaves both boxes empty.
        Sprawdź(okno, "66001512345", New Date(2024, 3, 15))
        Assert.Equal("", okno.LblDataUrodzenia.Text)
        Assert.Equal("", okno.txtPesel.Text)
    End Sub
End Class
