''' <summary>
''' Tests reach non-public members through reflection to check that every bitmap resource loads and
''' that startup creates a titled main form with an image.
''' </summary>
Public Class LibraryTests
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Static Or BindingFlags.Instance

    <Fact>
    Public Sub EveryResourceImageLoads()
        Dim images = GetType(Global.Library.My.Resources.Resources).GetProperties(Hidden).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        ' The count is fixed, so adding or removing any bitmap resource fails this test.
        Assert.Equal(10, images.Count)
        For Each image In images
            Assert.NotNull(image.GetValue(Nothing))
        Next
    End Sub

    <Fact>
    Public Sub StartOpensMainFormWithLogo()
        Dim app As New Global.Library.My.MyApplication()
        ' Called directly so the main form is created without running the whole application.
        GetType(Global.Library.My.MyApplication).GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Using form As Form = GetType(Global.Library.My.MyApplication).GetProperty("MainForm", Hidden).GetValue(app)
            form.Show()
            Assert.Equal("Library", form.Text)
            Assert.NotNull(form.Controls.OfType(Of PictureBox)().Single().Image)
        End Using
    End Sub
End Class
