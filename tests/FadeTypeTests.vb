' Tests of the fade directions in AlphaForm.FadeType.
Public Class FadeTypeTests

    <Fact>
    Public Sub FadeInComesBeforeFadeOut()
        Assert.Equal({"FadeIn", "FadeOut"}, [Enum].GetNames(GetType(AlphaForm.FadeType)))
        Assert.Equal(0, CInt(AlphaForm.FadeType.FadeIn))
        Assert.Equal(1, CInt(AlphaForm.FadeType.FadeOut))
    End Sub

End Class
