Namespace My

    Partial Friend Class MyApplication

        ' Form1 is the main window; its Load shows the Control4 panel (Form2).
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WebBrowser4.Form1
        End Sub
    End Class
End Namespace
