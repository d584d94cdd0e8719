' Stand-in for ChasmCommon's sensor settings type, the type of the SensorSettings setting.
' No member of it is called.
Namespace ChasmCommon

    Public Class TypeSensorClass
    End Class

End Namespace
