Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DorreFen.Form2
        End Sub
    End Class
End Namespace
