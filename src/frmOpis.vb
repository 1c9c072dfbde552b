''' <summary>
''' Describes what this calculator holds.
''' </summary>
Public Class frmOpis

    Private Sub btnPowrót_Click(sender As Object, e As EventArgs) Handles btnPowrót.Click
        Me.Close()
    End Sub

End Class
