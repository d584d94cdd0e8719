Option Strict On
Option Explicit On


Namespace My
    
    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneSize() As Boolean
            Get
                Return CType(Me("cloneSize"),Boolean)
            End Get
            Set
                Me("cloneSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneAirset() As Boolean
            Get
                Return CType(Me("cloneAirset"),Boolean)
            End Get
            Set
                Me("cloneAirset") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneDataDisplay() As Boolean
            Get
                Return CType(Me("cloneDataDisplay"),Boolean)
            End Get
            Set
                Me("cloneDataDisplay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneGasSet() As Boolean
            Get
                Return CType(Me("cloneGasSet"),Boolean)
            End Get
            Set
                Me("cloneGasSet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneHeatSet() As Boolean
            Get
                Return CType(Me("cloneHeatSet"),Boolean)
            End Get
            Set
                Me("cloneHeatSet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneLengthSet() As Boolean
            Get
                Return CType(Me("cloneLengthSet"),Boolean)
            End Get
            Set
                Me("cloneLengthSet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property clonePrimarySet() As Boolean
            Get
                Return CType(Me("clonePrimarySet"),Boolean)
            End Get
            Set
                Me("clonePrimarySet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneSecond() As Boolean
            Get
                Return CType(Me("cloneSecond"),Boolean)
            End Get
            Set
                Me("cloneSecond") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneShock() As Boolean
            Get
                Return CType(Me("cloneShock"),Boolean)
            End Get
            Set
                Me("cloneShock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneTextNodeEntry() As Boolean
            Get
                Return CType(Me("cloneTextNodeEntry"),Boolean)
            End Get
            Set
                Me("cloneTextNodeEntry") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneTextNodeExit() As Boolean
            Get
                Return CType(Me("cloneTextNodeExit"),Boolean)
            End Get
            Set
                Me("cloneTextNodeExit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneTextAirway() As Boolean
            Get
                Return CType(Me("cloneTextAirway"),Boolean)
            End Get
            Set
                Me("cloneTextAirway") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneTunnelSet() As Boolean
            Get
                Return CType(Me("cloneTunnelSet"),Boolean)
            End Get
            Set
                Me("cloneTunnelSet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneWallSet() As Boolean
            Get
                Return CType(Me("cloneWallSet"),Boolean)
            End Get
            Set
                Me("cloneWallSet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneResistance() As Boolean
            Get
                Return CType(Me("cloneResistance"),Boolean)
            End Get
            Set
                Me("cloneResistance") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneRock() As Boolean
            Get
                Return CType(Me("cloneRock"),Boolean)
            End Get
            Set
                Me("cloneRock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property locationToolData() As Global.System.Drawing.Point
            Get
                Return CType(Me("locationToolData"),Global.System.Drawing.Point)
            End Get
            Set
                Me("locationToolData") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property visibleToolData() As Boolean
            Get
                Return CType(Me("visibleToolData"),Boolean)
            End Get
            Set
                Me("visibleToolData") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Top")>  _
        Public Property dockedToolData() As Global.System.Windows.Forms.DockStyle
            Get
                Return CType(Me("dockedToolData"),Global.System.Windows.Forms.DockStyle)
            End Get
            Set
                Me("dockedToolData") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property locationToolView() As Global.System.Drawing.Point
            Get
                Return CType(Me("locationToolView"),Global.System.Drawing.Point)
            End Get
            Set
                Me("locationToolView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property visibleToolView() As Boolean
            Get
                Return CType(Me("visibleToolView"),Boolean)
            End Get
            Set
                Me("visibleToolView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Left")>  _
        Public Property dockedToolView() As Global.System.Windows.Forms.DockStyle
            Get
                Return CType(Me("dockedToolView"),Global.System.Windows.Forms.DockStyle)
            End Get
            Set
                Me("dockedToolView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property locationLegend() As Global.System.Drawing.Point
            Get
                Return CType(Me("locationLegend"),Global.System.Drawing.Point)
            End Get
            Set
                Me("locationLegend") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property visibleLegend() As Boolean
            Get
                Return CType(Me("visibleLegend"),Boolean)
            End Get
            Set
                Me("visibleLegend") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Top, Right")>  _
        Public Property anchorLegend() As Global.System.Windows.Forms.AnchorStyles
            Get
                Return CType(Me("anchorLegend"),Global.System.Windows.Forms.AnchorStyles)
            End Get
            Set
                Me("anchorLegend") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("400")>  _
        Public Property legendDesiredHeight() As Integer
            Get
                Return CType(Me("legendDesiredHeight"),Integer)
            End Get
            Set
                Me("legendDesiredHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property previousDynaGraph() As Integer
            Get
                Return CType(Me("previousDynaGraph"),Integer)
            End Get
            Set
                Me("previousDynaGraph") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property autoArrange() As Boolean
            Get
                Return CType(Me("autoArrange"),Boolean)
            End Get
            Set
                Me("autoArrange") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property dynamicEventButton() As Integer
            Get
                Return CType(Me("dynamicEventButton"),Integer)
            End Get
            Set
                Me("dynamicEventButton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property optionDynaAir() As Boolean
            Get
                Return CType(Me("optionDynaAir"),Boolean)
            End Get
            Set
                Me("optionDynaAir") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property optionDynaCont() As Boolean
            Get
                Return CType(Me("optionDynaCont"),Boolean)
            End Get
            Set
                Me("optionDynaCont") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property optionDynaHeat() As Boolean
            Get
                Return CType(Me("optionDynaHeat"),Boolean)
            End Get
            Set
                Me("optionDynaHeat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property optionDynaGas() As Boolean
            Get
                Return CType(Me("optionDynaGas"),Boolean)
            End Get
            Set
                Me("optionDynaGas") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property contamEventButton() As Integer
            Get
                Return CType(Me("contamEventButton"),Integer)
            End Get
            Set
                Me("contamEventButton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property fireEventButton() As Integer
            Get
                Return CType(Me("fireEventButton"),Integer)
            End Get
            Set
                Me("fireEventButton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property optionDynaDPM() As Boolean
            Get
                Return CType(Me("optionDynaDPM"),Boolean)
            End Get
            Set
                Me("optionDynaDPM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dataColours() As Global.System.Collections.ArrayList
            Get
                Return CType(Me("dataColours"),Global.System.Collections.ArrayList)
            End Get
            Set
                Me("dataColours") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property dispersionRate() As Single
            Get
                Return CType(Me("dispersionRate"),Single)
            End Get
            Set
                Me("dispersionRate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property defExplosiveAmount() As Single
            Get
                Return CType(Me("defExplosiveAmount"),Single)
            End Get
            Set
                Me("defExplosiveAmount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneNoteSet() As Boolean
            Get
                Return CType(Me("cloneNoteSet"),Boolean)
            End Get
            Set
                Me("cloneNoteSet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property InvertZoom() As Boolean
            Get
                Return CType(Me("InvertZoom"),Boolean)
            End Get
            Set
                Me("InvertZoom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3600")>  _
        Public Property defContamTime() As Single
            Get
                Return CType(Me("defContamTime"),Single)
            End Get
            Set
                Me("defContamTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SensorDateLimitUpperCheck() As Boolean
            Get
                Return CType(Me("SensorDateLimitUpperCheck"),Boolean)
            End Get
            Set
                Me("SensorDateLimitUpperCheck") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property smoothingFactor() As Integer
            Get
                Return CType(Me("smoothingFactor"),Integer)
            End Get
            Set
                Me("smoothingFactor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property optionDynaRADON() As Boolean
            Get
                Return CType(Me("optionDynaRADON"),Boolean)
            End Get
            Set
                Me("optionDynaRADON") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pageSettings() As Global.System.Drawing.Printing.PageSettings
            Get
                Return CType(Me("pageSettings"),Global.System.Drawing.Printing.PageSettings)
            End Get
            Set
                Me("pageSettings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property printerSettings() As Global.System.Drawing.Printing.PrinterSettings
            Get
                Return CType(Me("printerSettings"),Global.System.Drawing.Printing.PrinterSettings)
            End Get
            Set
                Me("printerSettings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property vectorTextTransparent() As Boolean
            Get
                Return CType(Me("vectorTextTransparent"),Boolean)
            End Get
            Set
                Me("vectorTextTransparent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property vectorTextSize() As Integer
            Get
                Return CType(Me("vectorTextSize"),Integer)
            End Get
            Set
                Me("vectorTextSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property vectorArrowSize() As Integer
            Get
                Return CType(Me("vectorArrowSize"),Integer)
            End Get
            Set
                Me("vectorArrowSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property vectorSolid() As Boolean
            Get
                Return CType(Me("vectorSolid"),Boolean)
            End Get
            Set
                Me("vectorSolid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property vectorLineSize() As Integer
            Get
                Return CType(Me("vectorLineSize"),Integer)
            End Get
            Set
                Me("vectorLineSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property vectorNodeSize() As Integer
            Get
                Return CType(Me("vectorNodeSize"),Integer)
            End Get
            Set
                Me("vectorNodeSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property vectorArrowShow() As Boolean
            Get
                Return CType(Me("vectorArrowShow"),Boolean)
            End Get
            Set
                Me("vectorArrowShow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property vectorNodeShow() As Boolean
            Get
                Return CType(Me("vectorNodeShow"),Boolean)
            End Get
            Set
                Me("vectorNodeShow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property vectorTextShow() As Boolean
            Get
                Return CType(Me("vectorTextShow"),Boolean)
            End Get
            Set
                Me("vectorTextShow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property vectorIconShow() As Boolean
            Get
                Return CType(Me("vectorIconShow"),Boolean)
            End Get
            Set
                Me("vectorIconShow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property vectorIconSize() As Integer
            Get
                Return CType(Me("vectorIconSize"),Integer)
            End Get
            Set
                Me("vectorIconSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property vectorGridShow() As Boolean
            Get
                Return CType(Me("vectorGridShow"),Boolean)
            End Get
            Set
                Me("vectorGridShow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property FilterDivide() As Decimal
            Get
                Return CType(Me("FilterDivide"),Decimal)
            End Get
            Set
                Me("FilterDivide") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property textDensity() As Integer
            Get
                Return CType(Me("textDensity"),Integer)
            End Get
            Set
                Me("textDensity") = value
            End Set
        End Property
    End Class
End Namespace
