Namespace My

    'Starts the program with the default instance of Form1 as its main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Slip21baka.Form1
        End Sub

    End Class

End Namespace
