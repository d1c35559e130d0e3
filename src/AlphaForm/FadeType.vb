' Names the two directions of a window fade transition.
Imports System.Drawing.Drawing2D
Namespace AlphaForm
Public Enum FadeType
    FadeIn
    FadeOut
End Enum
End Namespace
