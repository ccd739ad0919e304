Namespace My
    Partial Friend Class MyApplication
        'Désigne Form1 comme formulaire principal de l'application.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Intelligence_Artificielle_2._0.Form1
        End Sub
    End Class
End Namespace
