''' <summary>
''' Runs the application's entry point, then on the first idle moment records the open form's
''' caption and closes it. It asserts the caption and that settings saving was raised.
''' </summary>
Public Class StartTest
    <Fact>
    Public Sub StartShowsMainFormAndSavesSettingsOnExit()
        Dim caption As String = Nothing, saved As Boolean
        AddHandler Global.My.Settings.SettingsSaving, Sub() saved = True
        AddHandler Application.Idle, Sub()
                                         ' Idle may fire while no form is open, so nothing is read
                                         ' then.
                                         If Application.OpenForms.Count = 0 Then Return
                                         caption = Application.OpenForms(0).Text
                                         Application.OpenForms(0).Close()
                                     End Sub
        Global.My.MyApplication.Main({})
        Assert.Equal(WinXMenuEditor.AppTitle, caption)
        Assert.True(saved)
    End Sub
End Class
