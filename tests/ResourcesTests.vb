''' <summary>
''' Reads every static non-public Bitmap property of the resource class, expects 39, and asserts
''' each yields a Bitmap under the neutral culture and under fr-FR.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryIconIsABitmapInTheNeutralCultureAndOneWithoutSatellites()
        Dim icons = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(39, icons.Count)
        Try
            For Each culture In {Nothing, New CultureInfo("fr-FR")}
                My.Resources.Culture = culture
                For Each icon In icons
                    Assert.IsType(Of Bitmap)(icon.GetValue(Nothing))
                Next
            Next
        Finally
            ' Restores the shared culture even when an assertion throws.
            My.Resources.Culture = Nothing
        End Try
    End Sub

End Class
