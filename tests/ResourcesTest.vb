''' <summary>
''' Checks that the resource manager property returns one instance on each call, that an
''' invariant-culture set loads without parent fallback, and that a missing key yields Nothing under
''' es-ES.
''' </summary>
Public Class ResourcesTest
    <Fact>
    Sub LooksUpInTheCultureSet()
        Dim manager = Global.My.Resources.ResourceManager
        Assert.Same(manager, Global.My.Resources.ResourceManager)
        Assert.NotNull(manager.GetResourceSet(Globalization.CultureInfo.InvariantCulture, True, False))
        Global.My.Resources.Culture = New Globalization.CultureInfo("es-ES")
        Assert.Null(manager.GetString("Missing", Global.My.Resources.Culture))
    End Sub
End Class
