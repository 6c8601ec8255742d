''' <summary>
''' Uses xUnit to check that seven image properties return a Bitmap and four return an Icon, and
''' that both kinds still resolve under a set culture.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryBitmapPropertyReturnsABitmap()
        For Each image In {Resources.accept, Resources.admin, Resources.hashx16, Resources.loading4,
                           Resources.mouse_right_click_8x, Resources.Shell32__326_, Resources.warning}
            Assert.IsType(Of Bitmap)(image)
        Next
    End Sub

    <Fact>
    Public Sub EveryIconPropertyReturnsAnIcon()
        For Each icon In {Resources.compress, Resources.document_properties, Resources.document_properties_shortcut, Resources.hashx64}
            Assert.IsType(Of Icon)(icon)
        Next
    End Sub

    <Fact>
    Public Sub ACultureWithoutResourcesFallsBackToTheNeutralOnes()
        ' The culture is shared static state for every later lookup.
        Resources.Culture = New Globalization.CultureInfo("fr-FR")
        Try
            Assert.IsType(Of Bitmap)(Resources.accept)
            Assert.IsType(Of Icon)(Resources.compress)
        Finally
            ' Resetting it in Finally keeps the fr-FR setting from leaking into other tests, even
            ' when an assertion fails.
            Resources.Culture = Nothing
        End Try
    End Sub
End Class
