Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Digital_IO.Form1
        End Sub
    End Class
End Namespace
