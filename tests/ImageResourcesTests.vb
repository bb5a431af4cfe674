Imports System.Drawing
Imports System.Globalization
Imports System.IO
Imports Xunit

Public Class ImageResourcesTests
    ''' <summary>
    ''' Checks all nine properties against same-named PNGs under Resources in the output folder,
    ''' comparing only sizes, not pixels.
    ''' </summary>
    Private Shared Sub AssertAllImagesMatchPlaceholders()
        Dim images = New Dictionary(Of String, Bitmap) From {
            {"FirstImage", ImageResources.FirstImage}, {"SecondImage", ImageResources.SecondImage},
            {"ThirdImage", ImageResources.ThirdImage}, {"FourthImage", ImageResources.FourthImage},
            {"FifthImage", ImageResources.FifthImage}, {"SixthImage", ImageResources.SixthImage},
            {"SeventhImage", ImageResources.SeventhImage}, {"EighthImage", ImageResources.EighthImage},
            {"NinthImage", ImageResources.NinthImage}}
        For Each entry In images
            Assert.NotNull(entry.Value)
            ' The dictionary key doubles as the file name, so a renamed entry needs a matching
            ' placeholder file.
            Using placeholder = Image.FromFile(Path.Combine(AppContext.BaseDirectory, "Resources", entry.Key & ".png"))
                Assert.Equal(placeholder.Size, entry.Value.Size)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub EachPropertyReturnsItsPlaceholderImage()
        AssertAllImagesMatchPlaceholders()
    End Sub

    <Fact>
    Public Sub ImagesLoadUnderACultureWithoutASetOfItsOwn()
        ' Culture is shared static state, so this setting reaches every later read of
        ' ImageResources.
        ImageResources.Culture = New CultureInfo("de-DE")
        Try
            AssertAllImagesMatchPlaceholders()
        Finally
            ' Cleared in Finally so a failed assertion cannot leave the culture set for other
            ' tests.
            ImageResources.Culture = Nothing
        End Try
    End Sub
End Class
