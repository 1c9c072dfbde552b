''' <summary>
''' The employer tab: the accident rate and the FP and FGŚP checkboxes in the employer's total.
''' </summary>
Public Class PracodawcaTesty

    <Fact>
    Public Sub KosztyPracodawcy()
        Dim okno = Główne()
        okno.txtBrutto.Text = "5000"
        okno.tabTab.SelectedTab = okno.tabPracodawca
        Assert.Equal(Kwota("6 024,00"), okno.lblKosztyRazem.Text)
        okno.nmrStopa.Value = 1.8D
        Assert.Equal("90,00", okno.lblWypadkowe.Text)
        Assert.Equal(Kwota("6 030,50"), okno.lblKosztyRazem.Text)
        Kliknij(okno.chbFunduszPracy)
        Assert.Equal("NIE", okno.chbFunduszPracy.Text)
        Assert.Equal(Kwota("5 908,00"), okno.lblKosztyRazem.Text)
        Kliknij(okno.chbFundGwarŚwiadPrac)
        Assert.Equal(Kwota("5 903,00"), okno.lblKosztyRazem.Text)
    End Sub
End Class
