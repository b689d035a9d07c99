Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.flaggen_spiel_neu.Form1
        End Sub
    End Class
End Namespace
