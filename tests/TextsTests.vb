' Tests of the texts in MdlPPP_Msgs1 and MdlPPP2013_Msgs as a caller of the library reads them.
Public Class TextsTests

    <Fact>
    Public Sub TextsReachCallers()
        ' Each text is read unqualified, just as the library's callers read it.
        Assert.Equal("For help please press F1", Msg_ToolPointer)
        Assert.Equal("Are you sure you want to exit?", Msg_EndProgram)
        Assert.Equal("Please Select New Image Layout", TemplateWiz_Stage1)
        Assert.Equal("Loading The Template Please Wait...", TemplateWiz_Stage3)
    End Sub

    <Fact>
    Public Sub FileHandlerTextsCarryTheProductName()
        ' Inside a test host Mono may take the product name from another assembly, so only its place is fixed.
        Dim name As String = Msg_FailToOpenFile.Replace(" failed to open the requested file", "")
        ' An empty remainder would mean the text held no name before the suffix.
        Assert.NotEqual("", name)
        Assert.Equal(name + " failed to open the requested file", Msg_FailToOpenFile)
        ' The same name must also appear in the file-type text.
        Assert.Equal("The requested feature can be added only to " + name + " file type (*.fpos files)", MSG_PPPFileTypeFeatureOnly)
    End Sub

    <Fact>
    Public Sub PromptsCarryMarkersAndLineBreaks()
        ' The single marker takes the file name, and vbCrLf splits the prompt into two lines.
        Assert.Equal("a.jpg has been modified" + vbCrLf + "Save changes?", Str_PromptToSaveFile1.Replace("~", "a.jpg"))
        ' The pattern " ~ x ~" replaces both markers in one call, spaces included.
        Assert.Equal("The maximum size for Texture/Pattern/Brush bimtap is 64 x 32", MaxTexturePatternBrushSize.Replace(" ~ x ~", " 64 x 32"))
        ' Splitting into exactly two parts means the text holds exactly one line break.
        Assert.Equal(2, MsgFirewall1.Split({vbCrLf}, StringSplitOptions.None).Length)
    End Sub

    <Fact>
    Public Sub FieldsCanBeReassigned()
        ' These fields are shared module state that other tests read, so the originals are saved
        ' here and restored in Finally even if an assertion fails.
        Dim stage3Before As String = TemplateWiz_Stage3
        Dim notMatchBefore As String = Msg_PasswordNotMatch
        Try
            TemplateWiz_Stage3 = "Loading"
            Msg_PasswordNotMatch = "No match"
            ' Reading through the module names confirms that the unqualified assignments changed
            ' these same fields.
            Assert.Equal("Loading", MdlPPP2013_Msgs.TemplateWiz_Stage3)
            Assert.Equal("No match", MdlPPP_Msgs1.Msg_PasswordNotMatch)
        Finally
            TemplateWiz_Stage3 = stage3Before
            Msg_PasswordNotMatch = notMatchBefore
        End Try
    End Sub

End Class
