''' <summary>
''' Payroll list (lista płac) of the calculation now on the main window, read from its controls
''' when the form loads. Closing the form drops it, so the next "Wydruk LP" reads afresh.
''' </summary>
Public Class frmWydruk

    Private Sub frmWydruk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With frmKalkulatorWynagrodzeń
            lstLista.Items.Add(Text & " - " & .Label44.Text & " " & .cmbRok.Text)
            lstLista.Items.Add(.tabPracownik.Text)
            Pozycja(.Label40, .lblBruttoRazem)
            Pozycja(.Label2, .lblEmerytalne)
            Pozycja(.Label3, .lblRentowe)
            Pozycja(.Label4, .lblChorobowe)
            Pozycja(.Label5, .lblSumaSpolecznego)
            Pozycja(.Label7, .lblZdrowotne)
            Pozycja(.Label14, .lblZdrowotneOdliczane)
            Pozycja(.Label10, .lblKUP)
            Pozycja(.Label11, .lblDochód)
            Pozycja(.Label16, .lblZaliczka)
            Pozycja(.Label17, .txtNetto)
            lstLista.Items.Add(.tabPracodawca.Text)
            Pozycja(.Label20, .lblEmerytalnePracod)
            Pozycja(.Label21, .lblRentowePracod)
            Pozycja(.lblWypadkoweTekst, .lblWypadkowe)
            Pozycja(.Label24, .lblFunduszPracy)
            Pozycja(.Label25, .lblFGŚP)
            Pozycja(.Label38, .lblKosztyRazem)
        End With
    End Sub

    ' One line of the list: the main window's caption and the figure beside it.
    Private Sub Pozycja(podpis As System.Windows.Forms.Control, kwota As System.Windows.Forms.Control)
        lstLista.Items.Add(podpis.Text.TrimEnd(":"c) & ": " & kwota.Text)
    End Sub

    Private Sub btnDrukuj_Click(sender As Object, e As EventArgs) Handles btnDrukuj.Click
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim y As Single = e.MarginBounds.Top
        For Each linia As String In lstLista.Items
            e.Graphics.DrawString(linia, lstLista.Font, System.Drawing.Brushes.Black, e.MarginBounds.Left, y)
            y += lstLista.Font.GetHeight(e.Graphics)
        Next
    End Sub

    Private Sub btnPowrót_Click(sender As Object, e As EventArgs) Handles btnPowrót.Click
        Me.Close()
    End Sub

End Class
