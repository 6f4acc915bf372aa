Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            SaveMySettingsOnExit = True
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            MainForm = New WinXMenuEditor.Form_Main
        End Sub
    End Class
End Namespace
