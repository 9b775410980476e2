Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MagicArrayProcessor.MAP
        End Sub
    End Class
End Namespace
