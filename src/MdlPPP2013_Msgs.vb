' Holds prompt text for the template wizard stages and the custom-size choices.
Public Module MdlPPP2013_Msgs

#Region "Commands Messages"
    Public Const TemplateWiz_Stage1 As String = "Please Select New Image Layout"
    Public Const TemplateWiz_Stage2 As String = "Please Select New Image Size and Resolution"
    ''' <summary>
    ''' This is a field, not a Const, so code can reassign it at run time.
    ''' </summary>
    Public TemplateWiz_Stage3 As String = "Loading The Template Please Wait..."
    Public Const MsgCrop_CustomSizeRatio As String = "Custom Size/Ratio"
    Public Const MsgColorSampler_CustomSize As String = "Custom Size"


#End Region

End Module
