' Groups the settings for creating a new image or layer, either from given dimensions and style or
' from an existing file.
Imports PosIpCtl_2010
Public Structure NewImageProperties
    Public Dimenstions As ClsGeometricUnits 'Size Dimenstions
    Public Style As Cls2010Styles
    ''' <summary>
    ''' As a structure field, it starts as Nothing, not an empty string.
    ''' </summary>
    Public CreateFromFilePath As String 'If this empty then follow Dimenstions and Style - else how the file (see ImageExtensionsSupport for support files)
    Public CreateAsVectorialIfPossible As Boolean

    Public NewLayerName As String

    Public LinkObjectToStylePicker As Boolean
    Public AlphaMaskRenderTiming As ObjectItemRenderTiming
    Public ClipingsRenderTiming As ObjectItemRenderTiming
End Structure
