Namespace My

    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = New Global.Bribetec.Textkorr
        End Sub
    End Class
End Namespace
