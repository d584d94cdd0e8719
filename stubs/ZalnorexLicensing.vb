' Stand-in for the Zalnorex licence library, which can't be had here. No licence server is
' reachable and none is faked: every feature is refused.
Namespace ZalnorexLicensing

    Public Module LicenseFeatures
        ' A connection count; EnableAll passes it so that menus come on.
        Public Const LIC_MAX_CONNECTIONS As Integer = 1
        Public Const LIC_SET_DEMO_MODE As Integer = 2
        Public Const LIC_EDIT_MODE As Integer = 3
        Public Const LIC_VENTSIM_HVAC_VISUAL As Integer = 4
    End Module

    Public Class LicenseChecker

        Public Shared Event StatusChanged As EventHandler

        Public Shared Function FeatureEnabled(ByVal feature As Integer) As Boolean
            Return False
        End Function

    End Class

End Namespace
