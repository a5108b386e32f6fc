Imports System.Globalization
Imports App.Resources
Imports Xunit

Public Class ResourceHelperTests

    <Fact>
    Public Sub LookupFindsTheEmbeddedResourceSet()
        ' Fixing Culture to invariant makes the lookup use the neutral embedded set, whatever the
        ' machine's culture.
        ResourceHelper.Culture = CultureInfo.InvariantCulture
        Assert.NotNull(ResourceHelper.ResourceManager.GetResourceSet(ResourceHelper.Culture, True, False))
        ' GetString returns Nothing for a name that is absent from the set, rather than throwing.
        Assert.Null(ResourceHelper.ResourceManager.GetString("Missing", ResourceHelper.Culture))
    End Sub
End Class
