Option Strict On
Option Explicit On

Namespace My
    
    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property ChartingUpperColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("ChartingUpperColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ChartingUpperColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LightGray")>  _
        Public Property ChartingLowerColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("ChartingLowerColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ChartingLowerColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoUpdate() As Boolean
            Get
                Return CType(Me("AutoUpdate"),Boolean)
            End Get
            Set
                Me("AutoUpdate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property useGradientSolver() As Boolean
            Get
                Return CType(Me("useGradientSolver"),Boolean)
            End Get
            Set
                Me("useGradientSolver") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property optionDynaExplosive() As Boolean
            Get
                Return CType(Me("optionDynaExplosive"),Boolean)
            End Get
            Set
                Me("optionDynaExplosive") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RunAirSimulationBeforeDynamicSimulation() As Boolean
            Get
                Return CType(Me("RunAirSimulationBeforeDynamicSimulation"),Boolean)
            End Get
            Set
                Me("RunAirSimulationBeforeDynamicSimulation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("27")>  _
        Public Property LockState() As Integer
            Get
                Return CType(Me("LockState"),Integer)
            End Get
            Set
                Me("LockState") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HowdenFan5060() As Integer
            Get
                Return CType(Me("HowdenFan5060"),Integer)
            End Get
            Set
                Me("HowdenFan5060") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property HowdenFanVariable() As String
            Get
                Return CType(Me("HowdenFanVariable"),String)
            End Get
            Set
                Me("HowdenFanVariable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ChkConstrainSpeed() As Boolean
            Get
                Return CType(Me("ChkConstrainSpeed"),Boolean)
            End Get
            Set
                Me("ChkConstrainSpeed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ChartColoursReset() As Boolean
            Get
                Return CType(Me("ChartColoursReset"),Boolean)
            End Get
            Set
                Me("ChartColoursReset") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property WindowMax() As Boolean
            Get
                Return CType(Me("WindowMax"),Boolean)
            End Get
            Set
                Me("WindowMax") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("800, 600")>  _
        Public Property WindowsSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("WindowsSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("WindowsSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ExportDataBoxes() As Boolean
            Get
                Return CType(Me("ExportDataBoxes"),Boolean)
            End Get
            Set
                Me("ExportDataBoxes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property VentlogAutoAddFavourites() As Boolean
            Get
                Return CType(Me("VentlogAutoAddFavourites"),Boolean)
            End Get
            Set
                Me("VentlogAutoAddFavourites") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property VentlogAutoAddVolume() As Boolean
            Get
                Return CType(Me("VentlogAutoAddVolume"),Boolean)
            End Get
            Set
                Me("VentlogAutoAddVolume") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VentlogAutoAddWBTemp() As Boolean
            Get
                Return CType(Me("VentlogAutoAddWBTemp"),Boolean)
            End Get
            Set
                Me("VentlogAutoAddWBTemp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property VentlogShowSiteStatus() As Boolean
            Get
                Return CType(Me("VentlogShowSiteStatus"),Boolean)
            End Get
            Set
                Me("VentlogShowSiteStatus") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VentlogShowReasonForReading() As Boolean
            Get
                Return CType(Me("VentlogShowReasonForReading"),Boolean)
            End Get
            Set
                Me("VentlogShowReasonForReading") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VentlogShowActivity() As Boolean
            Get
                Return CType(Me("VentlogShowActivity"),Boolean)
            End Get
            Set
                Me("VentlogShowActivity") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VentlogShowPersonnelPresent() As Boolean
            Get
                Return CType(Me("VentlogShowPersonnelPresent"),Boolean)
            End Get
            Set
                Me("VentlogShowPersonnelPresent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VentlogShowRespiratoryProtection() As Boolean
            Get
                Return CType(Me("VentlogShowRespiratoryProtection"),Boolean)
            End Get
            Set
                Me("VentlogShowRespiratoryProtection") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property RoomEditFormLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("RoomEditFormLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("RoomEditFormLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property DoorEditFormLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("DoorEditFormLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("DoorEditFormLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AlarmManagerSuppressWarnings() As Boolean
            Get
                Return CType(Me("AlarmManagerSuppressWarnings"),Boolean)
            End Get
            Set
                Me("AlarmManagerSuppressWarnings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("smtp.gmail.com")>  _
        Public Property SMTPServer() As String
            Get
                Return CType(Me("SMTPServer"),String)
            End Get
            Set
                Me("SMTPServer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("alerts@mailer.example")>  _
        Public Property SMTPEmailFrom() As String
            Get
                Return CType(Me("SMTPEmailFrom"),String)
            End Get
            Set
                Me("SMTPEmailFrom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("587")>  _
        Public Property SMTPPort() As Integer
            Get
                Return CType(Me("SMTPPort"),Integer)
            End Get
            Set
                Me("SMTPPort") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SMTPAuthMeth() As Integer
            Get
                Return CType(Me("SMTPAuthMeth"),Integer)
            End Get
            Set
                Me("SMTPAuthMeth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SMTP_PASSWORD_PLACEHOLDER")>  _
        Public Property SMTPPassword() As String
            Get
                Return CType(Me("SMTPPassword"),String)
            End Get
            Set
                Me("SMTPPassword") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AlarmEmailTo() As String
            Get
                Return CType(Me("AlarmEmailTo"),String)
            End Get
            Set
                Me("AlarmEmailTo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SMTPUseSSL() As Boolean
            Get
                Return CType(Me("SMTPUseSSL"),Boolean)
            End Get
            Set
                Me("SMTPUseSSL") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property EmailSendMethod() As Integer
            Get
                Return CType(Me("EmailSendMethod"),Integer)
            End Get
            Set
                Me("EmailSendMethod") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowDrawingAirwayAngle() As Boolean
            Get
                Return CType(Me("ShowDrawingAirwayAngle"),Boolean)
            End Get
            Set
                Me("ShowDrawingAirwayAngle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowDrawingAirwayLength() As Boolean
            Get
                Return CType(Me("ShowDrawingAirwayLength"),Boolean)
            End Get
            Set
                Me("ShowDrawingAirwayLength") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LicLastValueCompanyName() As String
            Get
                Return CType(Me("LicLastValueCompanyName"),String)
            End Get
            Set
                Me("LicLastValueCompanyName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LicLastValueLicNumber() As String
            Get
                Return CType(Me("LicLastValueLicNumber"),String)
            End Get
            Set
                Me("LicLastValueLicNumber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LicLastValueMaintExpiry() As String
            Get
                Return CType(Me("LicLastValueMaintExpiry"),String)
            End Get
            Set
                Me("LicLastValueMaintExpiry") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LicLastValueSiteName() As String
            Get
                Return CType(Me("LicLastValueSiteName"),String)
            End Get
            Set
                Me("LicLastValueSiteName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LicLastValueType() As String
            Get
                Return CType(Me("LicLastValueType"),String)
            End Get
            Set
                Me("LicLastValueType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LicLastValueVersionLabel() As String
            Get
                Return CType(Me("LicLastValueVersionLabel"),String)
            End Get
            Set
                Me("LicLastValueVersionLabel") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.VentsimHVAC.My.MySettings
            Get
                Return Global.VentsimHVAC.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
