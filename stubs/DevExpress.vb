' Stand-in for the DevExpress WinForms controls, which no registry here serves. The main form
' declares fields and parameters of these types and calls none of their members, so each is an
' empty class that only lets the project build.

Namespace Global.DevExpress.XtraBars
    Public Class BarButtonItem
    End Class

    Public Class BarCheckItem
    End Class

    Public Class BarSubItem
    End Class

    Public Class BarEditItem
    End Class

    Public Class BarToggleSwitchItem
    End Class

    Public Class BarHeaderItem
    End Class

    Public Class BarButtonGroup
    End Class

    Public Class PopupMenu
    End Class

    Public Class ItemClickEventArgs
    End Class
End Namespace

Namespace Global.DevExpress.XtraBars.Ribbon
    Public Class RibbonControl
    End Class

    Public Class RibbonPage
    End Class

    Public Class RibbonPageGroup
    End Class

    Public Class RibbonPageCategory
    End Class
End Namespace

Namespace Global.DevExpress.XtraEditors.Repository
    Public Class RepositoryItemComboBox
    End Class

    Public Class RepositoryItemTextEdit
    End Class
End Namespace

Namespace Global.DevExpress.Utils
    Public Class ImageCollection
    End Class
End Namespace
