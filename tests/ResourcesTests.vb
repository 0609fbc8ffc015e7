''' <summary>
''' Uses xUnit facts to check Resources by reflection and direct reads: every static non-public
''' Bitmap property yields an image, ResourceManager is one instance over base name
''' Tornefen.Resources, unknown names give Nothing, and a caller's culture is kept. Culture is reset
''' to Nothing in Finally so later facts start without it.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub EveryBitmapPropertyGivesItsImage()
        Dim properties = GetType(Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(System.Drawing.Bitmap)).ToList()
        ' The 116 counts only Bitmap-typed properties, so adding or removing one image property
        ' changes this expected number.
        Assert.Equal(116, properties.Count)
        For Each p In properties
            Assert.True(TypeOf p.GetValue(Nothing) Is System.Drawing.Bitmap, p.Name)
        Next
    End Sub

    <Fact>
    Public Sub ResourceManagerIsOneCachedInstanceOverTheModulesBaseName()
        Assert.Same(Resources.ResourceManager, Resources.ResourceManager)
        Assert.Equal("Tornefen.Resources", Resources.ResourceManager.BaseName)
        Assert.IsType(Of System.Drawing.Bitmap)(Resources.ResourceManager.GetObject("sizi-arayalim"))
        Assert.Null(Resources.ResourceManager.GetObject("no-such-image"))
    End Sub

    <Fact>
    Public Sub CultureSetByTheCallerIsKeptAndFallsBackToTheNeutralImages()
        Dim culture = New Globalization.CultureInfo("tr-TR")
        Resources.Culture = culture
        Try
            Assert.Same(culture, Resources.Culture)
            Assert.NotNull(Resources.R1)
        Finally
            Resources.Culture = Nothing
        End Try
    End Sub
End Class
