''' <summary>
''' Checks FeatureDefine's fixed data: the supported version bounds, that each enum's numeric value
''' matches what its member name encodes, and that GetCatNullForm returns a new default CatForm on
''' every call rather than a shared one.
''' </summary>
Public Class FeatureDefineTests

    <Fact>
    Public Sub SupportedRangeIsV100ToV112()
        Assert.Equal(FeatureDefine.ADIVersion.v_1_00, FeatureDefine.MIN_VERSION)
        Assert.Equal(FeatureDefine.ADIVersion.v_1_12, FeatureDefine.MAX_VERSION)
    End Sub

    <Fact>
    Public Sub EnumsAreNumberedAsTheirCommentsState()
        For Each version As FeatureDefine.ADIVersion In [Enum].GetValues(GetType(FeatureDefine.ADIVersion))
            ' The text from index 4 on is parsed, so v_1_12 must equal 12 and v_1_00 must equal 0.
            Assert.Equal(CInt(version.ToString().Substring(4)), CInt(version))
        Next

        ' Hagertom_36 is the exception whose suffix is not its value, so it is checked as 0 here
        ' and skipped in the loop.
        Assert.Equal(0, CInt(FeatureDefine.DevelopmentID.Hagertom_36))
        For Each id As FeatureDefine.DevelopmentID In [Enum].GetValues(GetType(FeatureDefine.DevelopmentID))
            If id <> FeatureDefine.DevelopmentID.Hagertom_36 Then
                Dim name As String = id.ToString()
                Assert.Equal(CInt(name.Substring(name.LastIndexOf("_"c) + 1)), CInt(id))
            End If
        Next

        Dim access As String() = {"Baddy", "Guest", "Tech", "Super", "Witch"}
        For i As Integer = 0 To access.Length - 1
            ' Position in this array is the expected value, so Baddy must be 0 and Witch 4.
            Assert.Equal(i, CInt([Enum].Parse(GetType(FeatureDefine.UserAccess), access(i))))
        Next
    End Sub

    <Fact>
    Public Sub GetCatNullFormBuildsAFreshEntryEachCall()
        Dim first As CatForm = FeatureDefine.GetCatNullForm()
        ' Edits to the first result must not show up in the second call's result.
        first.Name = "changed"
        first.Level = 5

        Dim second As CatForm = FeatureDefine.GetCatNullForm()
        Assert.NotSame(first, second)
        Assert.Equal("--", second.Name)
        Assert.Equal(0, second.Level)
    End Sub

End Class
