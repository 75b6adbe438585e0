Namespace My

    Partial Friend Class MyApplication

        'The program starts with Form1 as its main window.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.HTML2K03.Form1
        End Sub

    End Class

End Namespace
