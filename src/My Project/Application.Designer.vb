Namespace My
    ' The application framework starts KeyMux with Form1 as its main form.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.KeyMux.Form1
        End Sub
    End Class
End Namespace
