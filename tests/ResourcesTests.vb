''' <summary>
''' Confirms resources are compiled into the FeatureDefine assembly: the WPF main window's compiled
''' XAML stream, and every Bitmap property on Resource1.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub StartWindowIsCompiledIntoTheProgram()
        Dim resources As New Resources.ResourceManager("FeatureLib.g", GetType(FeatureDefine).Assembly)
        Assert.NotNull(resources.GetStream("mainwindow.baml"))
    End Sub

    <Fact>
    Public Sub EveryImageLoadsABitmap()
        Dim images = GetType(FeatureLib.My.Resources.Resource1).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Drawing.Bitmap)).ToList()
        ' Adding or removing an image property means changing this expected count.
        Assert.Equal(21, images.Count)
        For Each image In images
            Assert.IsType(Of Drawing.Bitmap)(image.GetValue(Nothing))
        Next
    End Sub

End Class
