''' <summary>
''' Starts the whole application, closes its first open form once idle, and expects settings to be
''' saved on shutdown.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ClosingTheMainFormSavesTheSettings()
        Dim saving = False
        AddHandler My.Settings.SettingsSaving, Sub() saving = True
        AddHandler Application.Idle, AddressOf CloseMainForm

        ' Blocks until that form closes.
        My.Application.Run(New String() {})

        Assert.True(saving)
    End Sub

    Private Sub CloseMainForm(sender As Object, e As EventArgs)
        ' Unhooks first so the form is closed only once.
        RemoveHandler Application.Idle, AddressOf CloseMainForm
        Application.OpenForms(0).Close()
    End Sub
End Class
