''' <summary>
''' The partial month (frmMiesiac): pay for the hours worked of those due in the month.
''' </summary>
Public Class MiesiacTesty

    ''' <summary>
    ''' The main window is reset first, so the form opens fresh.
    ''' </summary>
    Private Function Miesiąc() As frmMiesiac
        Główne().btnNiepełnyMiesiąc.PerformClick()
        Return MyProject.Forms.frmMiesiac
    End Function

    <Fact>
    Public Sub NiepełnyMiesiąc()
        Dim okno = Miesiąc()
        ' Pay is fixed pay times hours worked over hours due: 4000 × 120 / 176 = 2727.27.
        ' Confirming copies it to gross pay and to the sickness base.
        okno.txtWynagrodzenieStałe.Text = "4000"
        okno.txtIlośćGodzinPrzepracowanych.Text = "120"
        Assert.Equal("176", okno.txtLiczbaGodzinDoPrzepracowania.Text)
        Assert.Equal(Kwota("2 727,27"), okno.txtWynagrodzenieNiepełne.Text)
        okno.btnZatwierdz.PerformClick()
        Assert.Equal(Kwota("2 727,27"), MyProject.Forms.frmKalkulatorWynagrodzeń.txtBrutto.Text)
        Assert.Equal(Kwota("2 727,27"), MyProject.Forms.frmKalkulatorWynagrodzeń.lblPodstawChorobowych.Text)
    End Sub

    <Fact>
    Public Sub GraniceGodzinIPłacy()
        Dim okno = Miesiąc()
        ' The second month has 160 hours due. 80.5 hours give 4000 × 80.5 / 160 = 2012.50, and
        ' zero hours give 0.00. 161 hours are refused and both boxes are emptied.
        okno.cmbMiesiąc.SelectedIndex = 1
        Assert.Equal("160", okno.txtLiczbaGodzinDoPrzepracowania.Text)
        okno.txtWynagrodzenieStałe.Text = "4000"
        okno.txtIlośćGodzinPrzepracowanych.Text = "160"
        Assert.Equal(Kwota("4 000,00"), okno.txtWynagrodzenieNiepełne.Text)
        okno.txtIlośćGodzinPrzepracowanych.Text = "80,5"
        Assert.Equal(Kwota("2 012,50"), okno.txtWynagrodzenieNiepełne.Text)
        okno.txtIlośćGodzinPrzepracowanych.Text = "0"
        Assert.Equal("0,00", okno.txtWynagrodzenieNiepełne.Text)
        Using dialogi As New Dialogi()
            okno.txtIlośćGodzinPrzepracowanych.Text = "161"
            Assert.StartsWith("Ilość godzin przepracowanych nie może być większa", dialogi.Komunikaty.Single())
        End Using
        Assert.Equal("", okno.txtIlośćGodzinPrzepracowanych.Text)
        Assert.Equal("", okno.txtWynagrodzenieNiepełne.Text)
        ' Valid hours go in first, so only the pay is at fault. One grosz over 330000 is refused
        ' and the box is cleared.
        okno.txtIlośćGodzinPrzepracowanych.Text = "80"
        Using dialogi As New Dialogi()
            okno.txtWynagrodzenieStałe.Text = "330000,01"
            Assert.StartsWith("Wynagrodzenie brutto musi być większe od 0", dialogi.Komunikaty.Single())
        End Using
        Assert.Equal("", okno.txtWynagrodzenieStałe.Text)
    End Sub
End Class
