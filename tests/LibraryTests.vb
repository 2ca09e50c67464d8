Public Class LibraryTests
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Static Or BindingFlags.Instance

    <Fact>
    Public Sub EveryResourceImageLoads()
        Dim images = GetType(Global.Library.My.Resources.Resources).GetProperties(Hidden).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(10, images.Count)
        For Each image In images
            Assert.NotNull(image.GetValue(Nothing))
        Next
    End Sub
End Class
