''' <summary>
''' Uses xUnit to check that all ten resource images load and that the first two are 128 pixels
''' wide, and that attach is 16 pixels wide when the resource culture is de-DE.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EachImagePropertyReturnsItsBitmap()
        Dim images = {My.Resources._1346840451_mail_5_128x128x32, My.Resources._1346840451_mail_5_128x128x321,
                      My.Resources.attach, My.Resources.co, My.Resources.de, My.Resources.generic_text,
                      My.Resources.ICON, My.Resources.logout, My.Resources.new_post, My.Resources.recycle_sign}
        Assert.All(images, Sub(image) Assert.NotNull(image))
        Assert.Equal(128, images(0).Width)
        Assert.Equal(128, images(1).Width)
    End Sub

    <Fact>
    Public Sub CultureWithoutImagesFallsBackToNeutral()
        Dim before = My.Resources.Culture
        Try
            My.Resources.Culture = New CultureInfo("de-DE")
            Assert.Equal(16, My.Resources.attach.Width)
        Finally
            ' Culture is shared by all code that reads My.Resources, so it is restored even when
            ' the assertion fails.
            My.Resources.Culture = before
        End Try
    End Sub
End Class
