Imports System.Drawing
Imports System.Globalization
Imports System.Reflection
Imports Xunit

Public Class ResourcesTests
    <Fact>
    Public Sub EverySkinImageLoads()
        ' Resource properties are static and non-public, so both binding flags are needed; only
        ' those typed as Bitmap are kept.
        Dim images = GetType(Global.My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic) _
            .Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToArray()
        ' The count is exact, so adding or removing an image resource means changing it.
        Assert.Equal(39, images.Length)
        ' Static getters take no instance; each must return a Bitmap.
        Assert.All(images, Sub(p) Assert.IsType(Of Bitmap)(p.GetValue(Nothing)))
    End Sub

    <Fact>
    Public Sub ASetCultureFallsBackToTheNeutralImages()
        Global.My.Resources.Culture = New CultureInfo("de-DE")
        Try
            Assert.NotNull(Global.My.Resources.USRPbackround)
        Finally
            ' Culture is shared static state, so it is reset even if the assertion fails.
            Global.My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
