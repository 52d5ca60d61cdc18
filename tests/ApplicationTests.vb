''' <summary>
''' Runs the whole application twice. The test closes the main form on its first idle event, after
''' counting its pictures, and checks that settings are saved at exit only while
''' SaveMySettingsOnExit is on.
''' </summary>
Public Class ApplicationTests

    Private images As Integer
    Private saves As Integer

    Private Sub CloseMainForm(ByVal sender As Object, ByVal e As EventArgs)
        ' Unhooked first so later idle events do not rerun the check on a closed form.
        RemoveHandler Application.Idle, AddressOf CloseMainForm
        Dim form As Form = My.Application.OpenForms(0)
        Assert.Equal("PO_SPEL", form.Text)
        ' Counts the picture boxes in the form's first control, the flow panel.
        images = form.Controls(0).Controls.OfType(Of PictureBox)().Count(Function(box) box.Image IsNot Nothing)
        form.Close()
    End Sub

    Private Sub RunApplication()
        images = 0
        AddHandler Application.Idle, AddressOf CloseMainForm
        My.Application.Run(New String() {})
    End Sub

    <Fact>
    Public Sub RunShowsTheImagesAndSavesSettingsAtExitOnlyWhenAsked()
        AddHandler My.Settings.SettingsSaving, Sub() saves += 1
        RunApplication()
        Assert.Equal(6, images)
        Assert.Equal(1, saves)

        My.Application.SaveMySettingsOnExit = False
        RunApplication()
        Assert.Equal(6, images)
        ' Still 1, so the second exit saved nothing.
        Assert.Equal(1, saves)
    End Sub
End Class
