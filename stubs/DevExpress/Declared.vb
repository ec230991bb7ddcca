' Stand-in for DevExpress WinForms (not served by any registry): the types that the product's
' screens only declare fields of, each the Windows Forms control or component that does its work.

Namespace DevExpress.XtraBars
    Public Class FormAssistant
        Inherits Component
    End Class
End Namespace

Namespace DevExpress.XtraBars.Navigation
    Public Class NavigationFrame
        Inherits Panel
    End Class

    Public Class NavigationPage
        Inherits Panel
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010
    Public Class WindowsUIButtonPanel
        Inherits FlowLayoutPanel
    End Class
End Namespace

Namespace DevExpress.LookAndFeel
    Public Class DefaultLookAndFeel
        Inherits Component
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    Public Class SplashScreenManager
        Inherits Component
    End Class
End Namespace
