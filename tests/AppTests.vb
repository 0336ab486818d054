''' <summary>
''' Tests that the five resource bitmaps load under the default and French cultures, and that
''' running Main then closing its form raises the settings-saving event.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub ResourcesHoldTheFiveBitmapsForAnyCulture()
        Try
            For Each culture In {Nothing, New Globalization.CultureInfo("fr-FR")}
                My.Resources.Culture = culture
                For Each image In {My.Resources.SearchBlue, My.Resources.SearchGreen, My.Resources.searching, My.Resources.SearchRed, My.Resources.text}
                    Assert.NotNull(image)
                Next
            Next
        Finally
            ' Resetting in Finally keeps later tests on default resource lookup even after a
            ' failed assertion.
            My.Resources.Culture = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub ClosingTheMainFormSavesMySettings()
        Dim saved = False
        AddHandler My.Settings.SettingsSaving, Sub(sender, e) saved = True
        ' Idle fires once the message loop runs, so the open form closes without user input.
        AddHandler Application.Idle, Sub(sender, e) If Application.OpenForms.Count > 0 Then Application.OpenForms(0).Close()
        My.MyApplication.Main(New String() {})
        Assert.True(saved)
    End Sub
End Class
