Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Aeneas.Aeneas
        End Sub
    End Class
End Namespace
