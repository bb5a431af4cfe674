' A caller of the library: sets the look-up culture from an optional argument,
' then prints the size of each of the nine images.
Module Example
    Sub Main(args As String())
        If args.Length > 0 Then ImageResources.Culture = New Globalization.CultureInfo(args(0))
        Show("FirstImage", ImageResources.FirstImage)
        Show("SecondImage", ImageResources.SecondImage)
        Show("ThirdImage", ImageResources.ThirdImage)
        Show("FourthImage", ImageResources.FourthImage)
        Show("FifthImage", ImageResources.FifthImage)
        Show("SixthImage", ImageResources.SixthImage)
        Show("SeventhImage", ImageResources.SeventhImage)
        Show("EighthImage", ImageResources.EighthImage)
        Show("NinthImage", ImageResources.NinthImage)
    End Sub

    Private Sub Show(name As String, image As Drawing.Bitmap)
        Console.WriteLine("{0}: {1}x{2}", name, image.Width, image.Height)
    End Sub
End Module
