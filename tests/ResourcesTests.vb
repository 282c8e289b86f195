Public Class ResourcesTests

    <Fact>
    Public Sub StartWindowIsCompiledIntoTheProgram()
        Dim resources As New Resources.ResourceManager("FeatureLib.g", GetType(FeatureDefine).Assembly)
        Assert.NotNull(resources.GetStream("mainwindow.baml"))
    End Sub

End Class
