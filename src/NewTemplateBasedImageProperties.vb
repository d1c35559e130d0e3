' Carries the size and template file path for a template-based new image.
Imports PosIpCtl_2010
Public Structure NewTemplateBasedImageProperties
    Public Dimenstions As ClsGeometricUnits
    Public Src_TemplateFilePath As String
End Structure
