''' <summary>
''' The employee tab: gross to net and back, the options of the calculation, under-26 relief.
''' </summary>
Public Class PracownikTesty

    <Fact>
    Public Sub BruttoNaNetto()
        Dim okno = Główne()
        ' Typing gross pay recomputes at once, using the defaults of the freshly shown window.
        okno.txtBrutto.Text = "5000"
        Assert.Equal(Kwota("3 613,19"), okno.txtNetto.Text)
        ' A year typed into the year box: from 2020 the new costs, the 17% rate and their amount.
        okno.cmbRok.Text = "2020"
        okno.txtBrutto.Text = "6000"
        Assert.Equal("793,83", okno.lblPodatekDochodowy.Text)
    End Sub

    <Fact>
    Public Sub OpcjeObliczenia()
        Dim okno = Główne()
        okno.txtBrutto.Text = "5000"
        Kliknij(okno.rdbBrak)
        Assert.Equal("0,00", okno.lblKUP.Text)
        Kliknij(okno.rdbZamiejscowy)
        Assert.Equal("300,00", okno.lblKUP.Text)
        Assert.Equal("638,62", okno.lblPodatekDochodowy.Text)
        ' The box starts checked. Clearing it removes the monthly reduction: 682.38 − 638.62 =
        ' 43.76.
        Kliknij(okno.chbKwotaZmniejszająca)
        Assert.Equal("682,38", okno.lblPodatekDochodowy.Text)
        Kliknij(okno.rdbStawka32)
        Assert.Equal(Kwota("1 284,48"), okno.lblPodatekDochodowy.Text)
        ' Going back to 17% checks the reduction again and restores 638.62.
        Kliknij(okno.rdbStawka17)
        Assert.True(okno.chbKwotaZmniejszająca.Checked)
        Assert.Equal("638,62", okno.lblPodatekDochodowy.Text)
        Kliknij(okno.chbEmerytalneRentowe)
        Assert.Equal("NIE", okno.chbEmerytalneRentowe.Text)
        Assert.Equal("0,00", okno.lblEmerytalne.Text)
        ' 9.76% × 5000 = 488.00.
        Kliknij(okno.chbEmerytalneRentowe)
        Assert.Equal("488,00", okno.lblEmerytalne.Text)
        Kliknij(okno.rdbMiejscowy)
        ' Choosing 2018 also switches the rate to 18%.
        okno.cmbRok.SelectedItem = "2018"
        Assert.True(okno.rdbStawka18.Checked)
        Assert.Equal("111,25", okno.lblKUP.Text)
        Assert.Equal("710,21", okno.lblPodatekDochodowy.Text)
    End Sub

    <Fact>
    Public Sub NettoNaBrutto()
        Dim okno = Główne()
        ' Dialogi answers the InputBox with 4000. The gross pay found gives exactly that net.
        Using dialogi As New Dialogi(Sub(pytanie) Wpisz(pytanie, "4000"))
            okno.btnNettoToBrutto.PerformClick()
        End Using
        Assert.Equal(Kwota("5 548,63"), okno.txtBrutto.Text)
        Assert.Equal(Kwota("4 000,00"), okno.txtNetto.Text)

        ' Komunikaty(0) is the InputBox and (1) is the error box after it. With no answer left,
        ' Dialogi closes the error box, and net falls to 0.00.
        Using dialogi As New Dialogi(Sub(pytanie) Wpisz(pytanie, "abc"))
            okno.btnNettoToBrutto.PerformClick()
            Assert.Equal("Podana wartość jest nieprawidłowa. Należy podać kwotę wynagrodzenia netto!", dialogi.Komunikaty(1))
        End Using
        Assert.Equal("0,00", okno.txtNetto.Text)

        ' A net of 30000 ends with a limit warning as the last window, and gross is reset to 0.00.
        Using dialogi As New Dialogi(Sub(pytanie) Wpisz(pytanie, "30000"))
            okno.btnNettoToBrutto.PerformClick()
            Assert.StartsWith("Uwaga! Limit kalkulatora", dialogi.Komunikaty.Last())
        End Using
        Assert.Equal("0,00", okno.txtBrutto.Text)
    End Sub

    <Fact>
    Public Sub MałeWynagrodzenieNieDajeUjemnegoPodatku()
        Dim okno = Główne()
        ' Contributions of 9.76 + 1.5 + 2.45 = 13.71% leave 86.29. Income shows 0, with no
        ' decimals, and tax is 0.00 rather than negative. Health is cut to 0.00 and marked as
        ' limited, so net stays 86.29.
        okno.txtBrutto.Text = "100"
        Assert.Equal("0", okno.lblDochód.Text)
        Assert.Equal("0,00", okno.lblPodatekDochodowy.Text)
        Assert.Equal("0,00", okno.lblZdrowotne.Text)
        Assert.Equal("Ograniczone !", okno.lblZdrowotneOgraniczone.Text)
        Assert.Equal("86,29", okno.txtNetto.Text)
    End Sub

    <Fact>
    Public Sub UlgaDo26Lat()
        Dim okno = Główne()
        ' The relief removes the tax, so net rises by exactly the plain tax: 3926.19 − 3613.19 =
        ' 313.00.
        okno.txtBrutto.Text = "5000"
        Kliknij(okno.chb26Lat)
        Assert.Equal("DO 26LAT", okno.chb26Lat.Text)
        Assert.Equal("0,00", okno.lblPodatekDochodowy.Text)
        Assert.Equal(Kwota("3 926,19"), okno.txtNetto.Text)

        ' Checking the over-limit box opens frmNadwyzkaPrzychodu modally. The answer enters 32000
        ' of exempt income so far and confirms, and the tax becomes 28.97.
        Using dialogi As New Dialogi(Sub(nadwyżka)
                                         MyProject.Forms.frmNadwyzkaPrzychodu.txtPrzychodZwolniony.Text = "32000"
                                         MyProject.Forms.frmNadwyzkaPrzychodu.btnZatwierdz.PerformClick()
                                     End Sub)
            okno.chbPrzekroczenieLimitu.Checked = True
        End Using
        Assert.Equal("28,97", okno.lblPodatekDochodowy.Text)
    End Sub

    <Fact>
    Public Sub PrzychódZwolnionyPozaProgiem()
        Dim okno = Główne()
        okno.txtBrutto.Text = "5000"
        ' poOdmowie records the box right after 40000 is typed. An empty value shows that amount
        ' is refused on entry.
        Dim poOdmowie As String = Nothing
        ' Komunikaty(0) is this window itself, so the two warnings raised by the later entries and
        ' buttons sit at 1 and 2.
        Using dialogi As New Dialogi(Sub(nadwyżka)
                                         MyProject.Forms.frmNadwyzkaPrzychodu.txtPrzychodZwolniony.Text = "40000"
                                         poOdmowie = MyProject.Forms.frmNadwyzkaPrzychodu.txtPrzychodZwolniony.Text
                                         MyProject.Forms.frmNadwyzkaPrzychodu.txtPrzychodZwolniony.Text = "32000"
                                         MyProject.Forms.frmNadwyzkaPrzychodu.txtPrzychodZwolniony.Text = ","
                                         MyProject.Forms.frmNadwyzkaPrzychodu.txtPrzychodZwolniony.Text = "20000"
                                         MyProject.Forms.frmNadwyzkaPrzychodu.btnZatwierdz.PerformClick()
                                         MyProject.Forms.frmNadwyzkaPrzychodu.BtnZakończ.PerformClick()
                                     End Sub)
            okno.chbPrzekroczenieLimitu.Checked = True
            Assert.StartsWith("Uwaga! W miesiącu przekroczenia limitu", dialogi.Komunikaty(1))
            Assert.StartsWith("Uwaga! Suma przychodów zwolnionych", dialogi.Komunikaty(2))
        End Using
        Assert.Equal("", poOdmowie)
        ' After the warnings the over-limit box ends unchecked and the tax shows 0.00.
        Assert.False(okno.chbPrzekroczenieLimitu.Checked)
        Assert.Equal("0,00", okno.lblPodatekDochodowy.Text)
    End Sub
End Class
