Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Audi_A4_Animation.MainForm
        End Sub

    End Class

End Namespace
