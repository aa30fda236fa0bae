Imports SharpDX

Namespace Global.VentsimUI
    Public Interface IMainForm
        Sub statusBarUpdateCoords(position As Vector3)
        Sub ImportSensors()
        Sub ResetControlColourFlag(ByVal page As Control)
        Function RunMultiFluxSolution(Optional ByVal FirstCall As Boolean = True, Optional ByVal SimulationType As Integer = 1, Optional FinalCall As Boolean = True) As Boolean
    End Interface

    Public Class PropertyGridEditControl
        Inherits UserControl
    End Class

    Public Class ModelExplorer
        Inherits UserControl
    End Class

    Public Class dlgAdvancedSelect
        Inherits Form
    End Class

    ''' <summary>
    ''' The selection grid in use. MSelectRectHW is the size of one grid cell in world units.
    ''' </summary>
    Public Class CurrentModel
        Public MSelectRectHW As Single
    End Class

    Public Module CurrentModelState
        ''' <summary>
        ''' Nothing until a caller sets it.
        ''' </summary>
        Public Current As CurrentModel
    End Module
End Namespace
