''' <summary>
''' Prints the pixel size of two bitmap resources, optionally looked up under a culture named by the
''' first argument, then saves settings.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        If args.Length > 0 Then
            ' This is set before either image is read, so both lookups below use that culture's
            ' resources.
            My.Resources.Resource1.Culture = New Globalization.CultureInfo(args(0))
        End If
        Show("Image1", My.Resources.Resource1.Image1)
        Show("Image2", My.Resources.Resource1.Image2)
        My.Settings.Save()
        Console.WriteLine("Settings saved")
    End Sub

    Private Sub Show(ByVal name As String, ByVal image As Drawing.Bitmap)
        Console.WriteLine("{0}: {1} x {2}", name, image.Width, image.Height)
    End Sub
End Module
