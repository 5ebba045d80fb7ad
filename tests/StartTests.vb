''' <summary>
''' Runs the real entry point and closes the first open form once the message loop goes idle, then
''' checks that it was a Form1 with a background image and that settings were saved.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainOpensForm1AndSavesSettingsWhenItCloses()
        Dim saved = False
        AddHandler Global.My.MySettings.Default.SettingsSaving, Sub() saved = True
        Dim opened As Form = Nothing
        Dim closeOnIdle As EventHandler = Sub()
                                              ' Idle fires repeatedly, so the null check makes the
                                              ' close happen once.
                                              If opened Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                                                  opened = Application.OpenForms(0)
                                                  opened.Close()
                                              End If
                                          End Sub
        AddHandler Application.Idle, closeOnIdle
        Try
            ' Main returns only after the message loop ends, so the assertions below run after
            ' shutdown.
            Global.My.MyApplication.Main(New String() {})
        Finally
            RemoveHandler Application.Idle, closeOnIdle
        End Try
        Assert.IsType(Of Global.Form1)(opened)
        Assert.NotNull(opened.BackgroundImage)
        Assert.True(saved)
    End Sub
End Class
