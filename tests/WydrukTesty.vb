''' <summary>
''' The payroll printout (frmWydruk) and the description of the program (frmOpis).
''' </summary>
Public Class WydrukTesty

    ''' <summary>
    ''' Prints at 5000 and then at 4000 from the same main window, so the last check passes only if
    ''' the printout list is rebuilt from the current gross amount instead of keeping the first
    ''' list.
    ''' </summary>
    <Fact>
    Public Sub ListaPłacPokazujeBieżąceKwoty()
        Dim okno = Główne()
        okno.txtBrutto.Text = "5000"
        okno.btnWydruk.PerformClick()
        Dim lista = MyProject.Forms.frmWydruk.lstLista.Items.Cast(Of String)()
        Assert.Contains("Wynagrodzenie brutto: " & Kwota("5 000,00"), lista)
        Assert.Contains("Wynagrodzenie netto: " & Kwota("3 613,19"), lista)
        ' Return closes the printout before the second print.
        MyProject.Forms.frmWydruk.btnPowrót.PerformClick()
        okno.txtBrutto.Text = "4000"
        okno.btnWydruk.PerformClick()
        Assert.Contains("Wynagrodzenie brutto: " & Kwota("4 000,00"), MyProject.Forms.frmWydruk.lstLista.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub InneProdukty()
        Dim okno = Główne()
        okno.btnInneProdukty.PerformClick()
        Assert.True(MyProject.Forms.frmOpis.Visible)
        Assert.Contains("wydruk listy płac", MyProject.Forms.frmOpis.txtOpis.Text)
        MyProject.Forms.frmOpis.btnPowrót.PerformClick()
        ' After Return, no frmOpis instance may remain among the application's open forms.
        Assert.False(Application.OpenForms.Cast(Of Form)().Any(Function(otwarte) TypeOf otwarte Is frmOpis))
    End Sub
End Class
