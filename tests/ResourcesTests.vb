''' <summary>
''' Uses reflection to check that each bitmap property of the resource class returns a Bitmap when
''' read.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryImageIsABitmap()
        Dim images = GetType(Global.My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        ' Adding or removing an image resource means updating this count.
        Assert.Equal(47, images.Count)
        For Each image In images
            Assert.IsType(Of Bitmap)(image.GetValue(Nothing))
        Next
    End Sub
End Class
