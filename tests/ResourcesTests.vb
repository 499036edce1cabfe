''' <summary>
''' Checks that the resource accessor returns one cached manager that can load the invariant-culture
''' resources.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub ResourceManagerIsCachedAndFindsTheEmbeddedResources()
        Dim manager = Global.My.Resources.ResourceManager
        ' Same compares references, so a second read must return the cached instance.
        Assert.Same(manager, Global.My.Resources.ResourceManager)
        Assert.NotNull(manager.GetResourceSet(CultureInfo.InvariantCulture, True, True))
    End Sub
End Class
