''' <summary>
''' Checks that an unknown key yields Nothing and that two ResourceManager reads return one
''' instance.
''' </summary>
Public Class ResourcesTest
    <Fact>
    Sub LooksUpOwnResourcesWithOneManager()
        Dim manager = My.Resources.ResourceManager
        Assert.Null(manager.GetString("NotHeld", My.Resources.Culture))
        Assert.Same(manager, My.Resources.ResourceManager)
    End Sub
End Class
