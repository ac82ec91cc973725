Namespace My

    'Starts the program with Form1 as its main window.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.PES2010_ScoreboardEditor.Form1
        End Sub

    End Class

End Namespace
