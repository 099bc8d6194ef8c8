''' <summary>
''' Checks that the invariant-culture embedded resources load, with parent-culture fallback turned
''' off.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub ResourceManagerFindsTheEmbeddedResources()
        Assert.NotNull(My.Resources.ResourceManager.GetResourceSet(CultureInfo.InvariantCulture, True, False))
    End Sub
End Class
