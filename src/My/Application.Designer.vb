Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.El_Mundo_Reproductor_de_Radio_en_Casa.Form1
        End Sub
    End Class
End Namespace
