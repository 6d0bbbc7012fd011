Public Class StartTests

    ' Runs the program's own start and closes the main form once its message loop is up.
    Private Shared Function RunAndCloseMainForm() As Form
        Dim shown As Form = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       timer.Stop()
                                       shown = My.Application.OpenForms(0)
                                       shown.Close()
                                   End Sub
            timer.Start()
            My.Application.Run(New String() {})
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub RunOpensMainFormWithItsArtAndReturnsWhenItCloses()
        Dim shown = RunAndCloseMainForm()

        Assert.IsType(Of Form1)(shown)
        Assert.NotNull(shown.BackgroundImage)
    End Sub

    <Fact>
    Public Sub ClosingMainFormSavesSettingsOnce()
        Dim saves As Integer = 0
        AddHandler My.Settings.SettingsSaving, Sub() saves += 1
        ' A second read of My.Settings must not add a second save handler.
        Dim again = My.Settings

        RunAndCloseMainForm()

        Assert.Equal(1, saves)
    End Sub
End Class
