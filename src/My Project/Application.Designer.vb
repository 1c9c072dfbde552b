Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Kalkulator_wynagrodzeń.frmKalkulatorWynagrodzeń
        End Sub
    End Class
End Namespace
