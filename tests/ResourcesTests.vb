Imports System.Drawing
Imports System.Globalization
Imports System.Reflection
Imports Xunit

Public Class ResourcesTests

    <Fact>
    Public Sub EveryImageLoadsAndOtherCulturesFallBackToIt()
        ' Static non-public Bitmap properties of the resource class are collected by reflection;
        ' exactly 16 are expected, and each must load.
        Dim images = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(16, images.Count)
        For Each image In images
            Assert.IsType(Of Bitmap)(image.GetValue(Nothing))
        Next
        ' Under fr-FR the image must still load at 16 by 16 pixels, by the fall-back the test name
        ' expects.
        My.Resources.Culture = New CultureInfo("fr-FR")
        Try
            Assert.Equal(New Size(16, 16), My.Resources.play_16x16.Size)
        Finally
            ' Resetting Culture to Nothing restores lookups to the current UI culture for later
            ' tests.
            My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
