Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            ' Starts the application on the DortazaVocab form's default instance.
            Me.MainForm = Global.dortaza.DortazaVocab
        End Sub
    End Class
End Namespace
