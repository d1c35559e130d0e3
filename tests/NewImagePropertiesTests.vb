' Tests of the new-image descriptions NewImageProperties and NewTemplateBasedImageProperties.
Public Class NewImagePropertiesTests

    <Fact>
    Public Sub DescriptionsHoldWhatIsSet()
        ' With no initializer, the path is Nothing and vectorial creation is False, the defaults
        ' for a String and a Boolean.
        Dim fresh As New NewImageProperties
        Assert.Null(fresh.CreateFromFilePath)
        Assert.False(fresh.CreateAsVectorialIfPossible)

        Dim size As New ClsGeometricUnits
        Dim image As New NewImageProperties With {.Dimenstions = size, .Style = New Cls2010Styles, .NewLayerName = "Layer 1", .CreateAsVectorialIfPossible = True}
        ' Assert.Same requires that the property hold the very object that was passed in.
        Assert.Same(size, image.Dimenstions)
        Assert.Equal("Layer 1", image.NewLayerName)
        ' Setting the other properties leaves the source path unset.
        Assert.Null(image.CreateFromFilePath)

        Dim template As New NewTemplateBasedImageProperties With {.Dimenstions = size, .Src_TemplateFilePath = "cards/birthday.fpos"}
        ' Both description types accept the same size object.
        Assert.Same(size, template.Dimenstions)
        Assert.Equal("cards/birthday.fpos", template.Src_TemplateFilePath)
    End Sub

End Class
