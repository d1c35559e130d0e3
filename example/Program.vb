' A small program that uses the library as a caller would: it prints some texts, fills the two
' new-image descriptions and prints the fade directions.
Module Program

    ''' <summary>
    ''' Each text is read as a bare name with no module in front, so it resolves to a module-level
    ''' field of the library.
    ''' </summary>
    Sub Main()
        Console.WriteLine("Tool hint: " + Msg_ToolZoom)
        Console.WriteLine("Panel title: " + Title_toolStylePicker)
        ' The "~" marker in the prompt is replaced by the file name, so "holiday.jpg" appears
        ' where the marker stood.
        Console.WriteLine("Prompt: " + Str_PromptToSaveFile1.Replace("~", "holiday.jpg"))
        Console.WriteLine("Wizard: " + TemplateWiz_Stage1)
        Console.WriteLine("File handler: " + Msg_FailToOpenFile)
        ' The value is printed before and after the assignment, which shows the text is a writable
        ' field and later readers see the new value.
        Console.WriteLine("Wizard before: " + TemplateWiz_Stage3)
        TemplateWiz_Stage3 = "Loading the birthday card template..."
        Console.WriteLine("Wizard after: " + TemplateWiz_Stage3)

        Dim image As New NewImageProperties With {.Dimenstions = New ClsGeometricUnits, .Style = New Cls2010Styles, .NewLayerName = "Background"}
        ' If() falls back to the second text when CreateFromFilePath is Nothing, which it is here
        ' because the initializer never sets it.
        Console.WriteLine("New image: layer " + image.NewLayerName + ", from file: " + If(image.CreateFromFilePath, "(none, follow dimensions and style)") + ", dimensions: " + image.Dimenstions.GetType().Name)
        Dim template As New NewTemplateBasedImageProperties With {.Dimenstions = New ClsGeometricUnits, .Src_TemplateFilePath = "templates/birthday.fpos"}
        Console.WriteLine("New template image: " + template.Src_TemplateFilePath + ", dimensions: " + template.Dimenstions.GetType().Name)

        ' GetValues returns the values in ascending order, so FadeIn (0) prints before FadeOut
        ' (1).
        For Each fade As AlphaForm.FadeType In [Enum].GetValues(GetType(AlphaForm.FadeType))
            Console.WriteLine("Fade: " + fade.ToString())
        Next
    End Sub

End Module
