''' <summary>
''' Checks that the shared resource manager is a single instance whose French lookups fall back to
''' the neutral resource table.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub LookupFindsTableAndFallsBackToIt()
        Dim manager = Global.My.Resources.ResourceManager
        Assert.Same(manager, Global.My.Resources.ResourceManager)
        Dim neutral = manager.GetResourceSet(Globalization.CultureInfo.InvariantCulture, True, False)
        Assert.NotNull(neutral)
        Global.My.Resources.Culture = New Globalization.CultureInfo("fr-FR")
        ' Expects no separate fr-FR table, so parent fallback returns the invariant set.
        Assert.Same(neutral, manager.GetResourceSet(Global.My.Resources.Culture, True, True))
        Assert.Null(manager.GetString("Missing", Global.My.Resources.Culture))
    End Sub
End Class
