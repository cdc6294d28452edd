''' <summary>
''' Checks that ResourceManager is non-null and that a second read returns the same instance.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub ResourceManagerIsMadeOnce()
        Dim first = My.Resources.ResourceManager
        Assert.NotNull(first)
        Assert.Same(first, My.Resources.ResourceManager)
    End Sub
End Class
