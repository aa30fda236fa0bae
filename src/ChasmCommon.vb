Namespace Global.ChasmCommon
    ''' <summary>
    ''' Declares no members, so an instance holds no state or behaviour.
    ''' </summary>
    Public Class TypeSensorClass
    End Class
End Namespace
