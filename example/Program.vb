''' <summary>
''' Prints each image resource's name, runtime type and pixel size to the console. An optional first
''' argument picks the culture. Main sets that culture before reading any resource, so every lookup
''' uses it, and then hands each image to Show for one formatted line.
''' </summary>
Module Program

    Sub Main(args As String())
        ' The culture is set before the first resource is read. An unknown culture name makes the
        ' CultureInfo constructor throw before any output.
        If args.Length > 0 Then Resources.Culture = New Globalization.CultureInfo(args(0))
        Show("accept", Resources.accept)
        Show("admin", Resources.admin)
        Show("compress", Resources.compress)
        Show("document_properties", Resources.document_properties)
        Show("document_properties_shortcut", Resources.document_properties_shortcut)
        Show("hashx16", Resources.hashx16)
        Show("hashx64", Resources.hashx64)
        Show("loading4", Resources.loading4)
        Show("mouse_right_click_8x", Resources.mouse_right_click_8x)
        Show("Shell32__326_", Resources.Shell32__326_)
        Show("warning", Resources.warning)
    End Sub

    ' Bitmap and Icon share no base type with a Size, so the lookup is late bound.
    Sub Show(name As String, image As Object)
        Console.WriteLine("{0}: {1} {2}x{3}", name, image.GetType().Name, image.Size.Width, image.Size.Height)
    End Sub
End Module
