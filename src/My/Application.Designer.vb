Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Einkommensteuer_Rechner.Form1
        End Sub

    End Class

End Namespace
