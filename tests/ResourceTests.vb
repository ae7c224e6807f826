''' <summary>
''' Checks that the shared resource manager loads the invariant table but holds no Title string.
''' </summary>
Public Class ResourceTests
    <Fact>
    Public Sub ResourceManagerOpensTheEmbeddedTable()
        Dim manager = Global.My.Resources.ResourceManager
        Assert.NotNull(manager.GetResourceSet(CultureInfo.InvariantCulture, True, False))
        Assert.Null(manager.GetString("Title", Global.My.Resources.Culture))
        ' Same compares references, so repeated reads must return one manager.
        Assert.Same(manager, Global.My.Resources.ResourceManager)
    End Sub
End Class
