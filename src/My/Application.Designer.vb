Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Buchstabiertafel.InfoScreen
        End Sub

    End Class

End Namespace
