' Stand-in for the cached Crystal Reports class of the report crCoreInfo.
' Crystal Reports can't be had here; frmDataEditor's designer only creates this component,
' so a plain Component lets the form be built and opened.
Public Class CachedcrCoreInfo
    Inherits System.ComponentModel.Component
End Class
