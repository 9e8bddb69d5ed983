Imports System.Windows.Forms
Imports Xunit

Public Class ApplicationTests

    <Fact>
    Public Sub MainWindowOpensAndClosingItSavesSettings()
        Dim shown As Boolean
        Dim saved As Boolean
        Dim closeMainForm As EventHandler =
            Sub(sender, e)
                ' The first open form is taken to be the main form that Run just showed; its
                ' visibility is recorded before Close ends the run.
                Dim mainForm As Form = My.Application.OpenForms(0)
                shown = mainForm.Visible
                mainForm.Close()
            End Sub
        AddHandler My.Settings.SettingsSaving, Sub(sender, e) saved = True
        ' Idle fires once the message loop is running, so the handler closes the form from inside
        ' Run; without it Run would block the test.
        AddHandler Application.Idle, closeMainForm
        Try
            My.Application.Run(New String() {})
        Finally
            ' Removing the handler in Finally, even if Run throws, keeps it from firing in later
            ' tests.
            RemoveHandler Application.Idle, closeMainForm
        End Try
        Assert.True(shown)
        Assert.True(saved)
    End Sub
End Class
