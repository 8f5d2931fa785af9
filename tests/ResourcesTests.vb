Imports System.Drawing
Imports System.Globalization
Imports System.Reflection
Imports Xunit

Public Class ResourcesTests
    Private Shared Function Images() As Bitmap()
        Return GetType(Global.My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic) _
            .Where(Function(p) p.PropertyType Is GetType(Bitmap)) _
            .Select(Function(p) CType(p.GetValue(Nothing), Bitmap)).ToArray()
    End Function

    <Fact>
    Public Sub EverySkinImageLoads()
        Dim all = Images()
        Assert.Equal(39, all.Length)
        Assert.All(all, Sub(image) Assert.Equal(New Size(1, 1), image.Size))
    End Sub

    <Fact>
    Public Sub ASetCultureFallsBackToTheNeutralImages()
        Global.My.Resources.Culture = New CultureInfo("de-DE")
        Try
            Assert.NotNull(Global.My.Resources.USRPbackround)
        Finally
            Global.My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
