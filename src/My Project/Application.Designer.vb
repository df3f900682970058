Namespace My

    Partial Friend Class MyApplication

        'Names the form the application starts with.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CPU_Moving_Average_Logger.Form1
        End Sub

    End Class

End Namespace
