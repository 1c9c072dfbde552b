''' <summary>
''' The yearly cap on the pension and disability base (tab Ograniczenie).
''' </summary>
Public Class OgraniczenieTesty

    ''' <summary>
    ''' Gross pay is typed before the click, because the cap option refuses an empty gross.
    ''' </summary>
    Private Function Ograniczenie(brutto As String) As frmKalkulatorWynagrodzeń
        Dim okno = Główne()
        okno.txtBrutto.Text = brutto
        Kliknij(okno.chbOgraniczenie)
        Return okno
    End Function

    <Fact>
    Public Sub JedenIWieluPracodawców()
        Dim okno = Ograniczenie("5000")
        Assert.Same(okno.tabOgraniczenie, okno.tabTab.SelectedTab)
        Kliknij(okno.rdbPracaJedna)
        ' 140000 earlier plus 5000 now goes 2050 over the cap and leaves 2950 under it, so the cap
        ' is 142950. Pension is 9.76% × 2950 = 287.92 and disability is 1.5% = 44.25.
        okno.txtStyczeń.Text = "100000"
        okno.txtLuty.Text = "40000"
        Assert.Equal(Kwota("2 050,00"), okno.lblPrzekroczenieRóżnica.Text)
        Assert.Equal(Kwota("2 950,00"), okno.lblLimit.Text)
        Assert.Equal("287,92", okno.lblEmerytalne.Text)
        Assert.Equal("44,25", okno.lblRentowe.Text)

        ' With several employers, current pay shares the remaining 2950: 3000 × 2950 / (3000 +
        ' 2000) = 1770. Pension is then 9.76% = 172.75.
        Kliknij(okno.rdbPracaWielu)
        okno.txtSumaWszystkichPracodawców.Text = "140000"
        okno.txtPrzychódDrugiegoPracodawcy.Text = "2000"
        okno.txtBrutto.Text = "3000"
        Assert.Equal(Kwota("1 770,00"), okno.lblLimit.Text)
        Assert.Equal("172,75", okno.lblEmerytalne.Text)
    End Sub

    <Fact>
    Public Sub LimitJużPrzekroczonyAlboNieosiągnięty()
        Dim okno = Ograniczenie("5000")
        Kliknij(okno.rdbPracaJedna)
        ' 150000 is already above 142950, so nothing is due. At 100000 the whole 5000 stays under
        ' the cap: 9.76% = 488.00.
        okno.txtStyczeń.Text = "150000"
        Assert.Equal("Przekroczenie limitu rocznego nastąpiło już w poprzednich miesiącach!", okno.lblOgraniczenieMiesięczneTekst.Text)
        Assert.Equal("", okno.lblLimit.Text)
        Assert.Equal("0,00", okno.lblEmerytalne.Text)
        Assert.Equal("0,00", okno.lblRentowePracod.Text)

        okno.txtStyczeń.Text = "100000"
        Assert.Equal("Kwota limitu nie została jeszcze przekroczona!", okno.lblOgraniczenieMiesięczneTekst.Text)
        Assert.Equal("0,00", okno.lblPrzekroczenieRóżnica.Text)
        Assert.Equal("488,00", okno.lblEmerytalne.Text)
    End Sub

    <Fact>
    Public Sub OgraniczenieWymagaBrutto()
        ' The message opens inside the click, so Dialogi must exist first. The box ends unchecked
        ' and the tab is never added.
        Using dialogi As New Dialogi()
            Dim okno = Ograniczenie("")
            Assert.Equal("Wprowadź wartość wynagrodzenia brutto za bieżący miesiąc!", dialogi.Komunikaty.Single())
            Assert.False(okno.chbOgraniczenie.Checked)
            Assert.DoesNotContain(okno.tabOgraniczenie, okno.tabTab.TabPages.Cast(Of TabPage)())
        End Using
    End Sub
End Class
