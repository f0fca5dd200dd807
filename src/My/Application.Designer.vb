Namespace My

    'The application framework opens MainForm at start and ends the application when it closes.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Scanning.MainForm
        End Sub

    End Class

End Namespace
