''' <summary>
''' Checks that the resource manager's base name equals decoded string 0 and that each read returns
''' one shared instance.
''' </summary>
Public Class ResourceStringsTests
    <Fact>
    Public Sub ResourceManagerIsBuiltOnceFromFirstProtectedString()
        Dim manager = ResourceStrings.ResourceManager
        Assert.Equal(StringProtection.StringDecoder.GetString(0), manager.BaseName)
        Assert.Same(manager, ResourceStrings.ResourceManager)
    End Sub
End Class
