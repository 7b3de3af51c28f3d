Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.iets.Iets
        End Sub

    End Class

End Namespace
