''' <summary>
''' Runs the real entry point, closes the first form once the message loop goes idle, then checks
''' its type, its picture count and that settings were saved at shutdown.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainShowsForm1WithItsPicturesAndSavesTheSettingsAtShutdown()
        Dim saved As Boolean
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        Dim shown As Form = Nothing
        Dim pictures As Integer
        Dim closeOnceShown As EventHandler =
            Sub()
                ' Idle fires repeatedly, so the Nothing check captures and closes the form only
                ' once.
                If shown Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    shown = Application.OpenForms(0)
                    ' Assumes the flow panel is the form's first control; the count is read before
                    ' closing.
                    pictures = shown.Controls(0).Controls.OfType(Of PictureBox)().Count()
                    shown.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeOnceShown
        Try
            My.MyApplication.Main(New String() {})
        Finally
            RemoveHandler Application.Idle, closeOnceShown
        End Try
        Assert.IsType(Of Form1)(shown)
        Assert.Equal(36, pictures)
        Assert.True(saved)
    End Sub

End Class
