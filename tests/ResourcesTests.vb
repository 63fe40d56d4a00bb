''' <summary>
''' Reflects over the generated resource class, requiring exactly 36 Bitmap-typed properties.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryPicturePropertyGivesABitmapFromTheEmbeddedResources()
        Dim pictures = GetType(My.Resources.Resources).GetProperties().Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(36, pictures.Count)
        For Each picture In pictures
            ' Nothing works as the target because these resource properties are Shared.
            Assert.IsType(Of Bitmap)(picture.GetValue(Nothing))
        Next
    End Sub

End Class
