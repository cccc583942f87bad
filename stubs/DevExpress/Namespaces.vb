' Stand-in for DevExpress namespaces that the programs only import (Imports lines, nothing used from them):
' DevExpress.Data, DevExpress.XtraEditors.DXErrorProvider, DevExpress.XtraPrinting.BarCode,
' DevExpress.XtraPrinting.Drawing, DevExpress.XtraSplashScreen. A namespace exists in a library only through
' a public type in it, so each holds one empty module.

Namespace DevExpress.Data
    Public Module DataNamespace
    End Module
End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider
    Public Module DXErrorProviderNamespace
    End Module
End Namespace

Namespace DevExpress.XtraPrinting.BarCode
    Public Module BarCodeNamespace
    End Module
End Namespace

Namespace DevExpress.XtraPrinting.Drawing
    Public Module DrawingNamespace
    End Module
End Namespace

Namespace DevExpress.XtraSplashScreen
    Public Module XtraSplashScreenNamespace
    End Module
End Namespace
