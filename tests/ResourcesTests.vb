''' <summary>
''' Checks the bitmap accessors on the resources class: their count, that each loads, and that one
''' still loads under another culture.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryImageComesFromTheEmbeddedResources()
        ' The accessors are static and non-public, hence these binding flags.
        Dim images = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Bitmap))
        Assert.Equal(25, images.Count())
        For Each image In images
            Assert.NotNull(image.GetValue(Nothing))
        Next

        My.Resources.Culture = New CultureInfo("fr-FR")
        Try
            Assert.NotNull(My.Resources.bg)
        Finally
            ' Culture is shared static state, so it is reset even when the assert fails.
            My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
