''' <summary>
''' Checks that the shared resource manager is the same instance on each access, that an invariant
''' set loads without parent fallback, and that key "x" finds nothing under fr-FR.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Sub LoadsNeutralResourcesForAnyCulture()
        Dim rm = Global.My.Resources.ResourceManager
        Assert.Same(rm, Global.My.Resources.ResourceManager)
        Assert.NotNull(rm.GetResourceSet(CultureInfo.InvariantCulture, True, False))
        Global.My.Resources.Culture = New CultureInfo("fr-FR")
        Assert.Null(rm.GetString("x", Global.My.Resources.Culture))
    End Sub
End Class
