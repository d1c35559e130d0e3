' Holds the user-visible text for tool hints, panel titles, prompts and error messages, grouped by
' region. Most entries are Const, so their values are copied into each caller when it is compiled,
' and changing one means rebuilding the code that uses it. From the file handler region on,
' entries are public fields instead: they are set when the module is first used, and any code can
' reassign them. Some strings carry ~ markers or line breaks that shape how the text is shown.
Public Module MdlPPP_Msgs1
#Region "Help Messages"

    Public Const Msg_ToolPointer As String = "For help please press F1"

    Public Const Msg_ToolZoom As String = "Left click to zoom in, Right click to zoom out, press F1 for help"

    Public Const Msg_ToolTransform As String = "Click Left to move/transform image or selection. Press Enter to finish, F1 for help"

    Public Const Msg_ToolAreaSelect As String = "Hold down the left button (optional +shift/+ctrl keys) and move the mouse to select an area, press F1 for help"

    Public Const Msg_ToolMagicWandAreaSelect As String = "Left click (optional +shift/+ctrl keys) on the point you wish to select, press F1 for help"

    Public Const Msg_ToolPolygonSelect As String = "Click the left button (optional +shift/+ctrl keys) and move the mouse to select an area, Press Ctrl + Z to cancel last point ,Right click to close the area, press F1 for help"

    Public Const Msg_ToolColorSampler As String = "Left click on point to set as fore color, Right click to set as back color, press F1 for help"

    Public Const Msg_ToolPaintBrush As String = "Hold down the left/right button and move the mouse for painting, press F1 for help"

    Public Const Msg_ToolCloneBrush As String = "Right click to select the clone source point, Hold down the left button and move the mouse to clone, press F1 for help"


    Public Const Msg_ToolLines As String = "Hold down the left/right button and move the mouse to draw a line, press F1 for help"

    Public Const Msg_ToolCurves As String = "Hold down the left/right button and move the mouse to draw a curve, press F1 for help"

    Public Const Msg_ToolShapes As String = "Hold down the left/right button and move the mouse to draw a shape, press F1 for help"

    Public Const Msg_ToolFloodFill As String = "Left/Right click on the point you wish to perform fill by, press F1 for help"

    Public Const Msg_ToolText As String = "Hold down the left/right button and move the mouse to draw a text block, next type in your text , press F1 for help"

    Public Const Msg_ToolTextOverPath As String = "Hold down the left/right button and move the mouse to draw the text path, press F1 for help"


    Public Const Msg_ToolRetouch As String = "Hold down the left/right button and move the mouse to perform retouch effects, press F1 for help"


    Public Const Msg_ToolRecovery As String = "Hold down the left button and move the mouse to recover the painted area, press F1 for help"

    Public Const Msg_ToolEraser As String = "Hold down the left/right button and move the mouse for erasing/un-erasing, press F1 for help"

    Public Const Msg_SuperBrush As String = "Right click to select the similar point, Hold down the left button and move the mouse to make the correction, press F1 for help"

    Public Const Msg_CropTool As String = "Hold down the left button and move the mouse to select an area, press Enter to Crop, Esc to Cancel and F1 for help"

    Public Const Msg_LevelrTool As String = "Hold down the left button and move the mouse to select the horizon or similar, press Enter to Crop, Esc to Cancel and F1 for help"


    Public Const Msg_AlphaV1 As String = "Coming Soon - This feature is not yet available in this Alpha version bullied"

#End Region

#Region "Paint Tools Titles"
    Public Const Title_toolStylePicker As String = "Fore/Back Styles"
    Public Const Title_toolCommandsScript As String = "Commands Script"
    ''' <summary>
    ''' The doubled ampersand shows as a single &amp; in Windows Forms control text, where a lone
    ''' &amp; would mark the next letter as a keyboard mnemonic and would not be shown.
    ''' </summary>
    Public Const Title_toolLayers As String = "Layers && Objects"
    Public Const Title_toolHistory As String = "History"
#End Region

#Region "Brush Draw Style Constants"
    Public Const Msg_PreserveAspectRatio As String = "Preserve Aspect Ratio"
    Public Const Str_Thickness1 As String = "Thickness:"
    Public Const Str_Outline1 As String = "Outline:"
    Public Const Str_Type1 As String = "Type:"
#End Region

#Region "Message Strings:"
    ''' <summary>
    ''' The ~ has no meaning to .NET string handling, so the code that shows the message has to put
    ''' in whatever belongs there; vbCrLf puts the question on its own line.
    ''' </summary>
    Public Const Str_PromptToSaveFile1 As String = "~ has been modified" + vbCrLf + "Save changes?"
    ''' <summary>
    ''' Joining constants with + still gives a compile-time constant, which is why this multi-line
    ''' text can be a Const.
    ''' </summary>
    Public Const MsgFirewall1 As String = "You must be online in order to activate the software." + vbCrLf + "If you are using a firewall program and/or Windows XP/Vista/7/8/10 firewall, make sure you enable Photo Pos Pro on both firewalls before the activation"
#End Region

#Region "Reset View Message Strings:"
    Public Const Msg_ResetView1 As String = "Are you sure you want to RESET?"
    Public Const Msg_ResetView1Restart As String = "Done, Please restart the software for the changes take effect"
    ''' <summary>
    ''' Each pair of double quotes inside the literal becomes one quote character in the shown text.
    ''' </summary>
    Public Const Msg_ResetViewFailed As String = "Reset view failed - Please run the software as Administrator (by right click on it's icon and select ""Run as Administrator"" from the pop up menu) and try again"
#End Region

#Region "Brush Brows Strings:"
    Public Const Msg_BrushPreview As String = "Do you wish to use current image as brush preview?"
    Public Const TitleBrushBrowserTitle1 As String = "Paint Brush Browser"
    ''' <summary>
    ''' Holds two ~ markers, and the code showing the text has to fill both for it to read as a
    ''' size.
    ''' </summary>
    Public Const MaxTexturePatternBrushSize As String = "The maximum size for Texture/Pattern/Brush bimtap is ~ x ~"

#End Region

#Region "File Info"
    Public Const MsgFileInfo1 As String = "The file information was not found (The file might not first saved yet)"
#End Region

#Region "Application Interface (App_Interface) Strings:"
    Public Const Msg_OpenWithNoviceInterface1 As String = "Only single layer images can be edited with the Novice interface. The current image contains more the one layer and therefore cannot be edited with the Novice interface"
    Public Const Msg_OpenWithNoviceInterface2 As String = "Only one image at a time can be edited in the Novice interface. You currently have more then one image opened - please close all the images expect the one you wish to edit on the Novice interface and try again."
#End Region

#Region "File Handler messages:"
    ''' <summary>
    ''' This cannot be a Const because Application.ProductName is read at run time. It is evaluated
    ''' once, when the module's fields are first initialised, and keeps that value unless
    ''' reassigned.
    ''' </summary>
    Public Msg_FailToOpenFile As String = Application.ProductName + " failed to open the requested file"
    ''' <summary>
    ''' Built the same way as the line above, so the product name in the text is whatever
    ''' Application.ProductName returned at initialisation.
    ''' </summary>
    Public MSG_PPPFileTypeFeatureOnly As String = "The requested feature can be added only to " + Application.ProductName + " file type (*.fpos files)"
#End Region

#Region "Password:"
    ''' <summary>
    ''' From here on the plain strings are also fields rather than Const, so callers read the
    ''' current value on each use and every later reader sees a reassignment.
    ''' </summary>
    Public Msg_WrongFilePassword1 As String = "Old Password is Wrong"
    Public Msg_PasswordNotMatch As String = "Your Passwords Did Not Match"
    ''' <summary>
    ''' The length limit here is only wording; editing it changes the message, not any check.
    ''' </summary>
    Public Msg_PasswordShortPassword As String = "Password Must Contain 4 Characters or More"
#End Region

#Region "Color Counter 1.0:"
    Public Msg_CountColors As String = "Colors Counted"
#End Region

#Region "Program Closing Prompt:"
    Public Msg_EndProgram As String = "Are you sure you want to exit?"
#End Region

#Region "Red Eye Effect:"
    Public Msg_RedEyeSelectAreaNeeded As String = "Please select the eyes area and try again"
#End Region


End Module
