' Stand-in for PosIpCtl_2010, the maker's imaging control library, which no registry serves.
' It holds only the types that src/ names; src/ calls none of their members, so they have none.
' They lie in the namespace PosIpCtl_2010 through the project's RootNamespace.
Public Class ClsGeometricUnits
End Class

Public Class Cls2010Styles
End Class

Public Class ObjectItemRenderTiming
End Class
