''' <summary>
''' Declares two dockable window types, each inheriting DockContent unchanged.
''' </summary>
Public Class MainTab
    Inherits WeifenLuo.WinFormsUI.Docking.DockContent
End Class

Public Class EditToolWindow
    Inherits WeifenLuo.WinFormsUI.Docking.DockContent
End Class
