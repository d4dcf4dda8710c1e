' The project's own part of My.Application: Form1 is the main form, and the settings are saved on exit.
Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            SaveMySettingsOnExit = True
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            MainForm = My.Forms.Form1
        End Sub

    End Class

End Namespace
