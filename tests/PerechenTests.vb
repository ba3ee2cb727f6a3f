Public Class PerechenTests
    Inherits FormTest

    <Fact>
    Public Sub StartFillsTheDuctListFromTheDefaultSizes()
        Assert.Equal(20, tiporazmer.Items.Count)
        Assert.Equal(20, tiporazmer.CheckedItems.Count)
        Assert.True(alef_perechen.Visible)
        Dim used = Texts(List_isp)
        Assert.Equal(20, used.Count(Function(u) u.StartsWith("Ø")))
        Assert.Contains("100 x 630", used)
        Assert.DoesNotContain("100 x 710", used)
        Assert.Empty(List_neisp.Items)
        Assert.Equal("6,3", ogran.Text)
    End Sub
End Class
