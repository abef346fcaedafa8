Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Kapazitive_Tastatur.Konfiguration
        End Sub

    End Class

End Namespace
