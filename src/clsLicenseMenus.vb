Imports ZalnorexLicensing

Public Class clsLicenseMenus

    Private VentsimRibbonForm As RibbonMainForm
    Private VentsimMainForm As frmMainForm

    ''' <summary>
    ''' Each instance adds a handler to the shared StatusChanged event, so every licence status
    ''' change reapplies menus for each instance.
    ''' </summary>
    Public Sub New(ByVal theMainForm As RibbonMainForm)

        'get a reference to the main form for the menu
        VentsimRibbonForm = theMainForm
        VentsimMainForm = theMainForm

        'subscribe to the status change event
        AddHandler LicenseChecker.StatusChanged, AddressOf StatusChangeEvent

    End Sub

    Public Sub New(ByVal theMainForm As frmMainForm)

        'get a reference to the main form for the menu
        VentsimMainForm = theMainForm

        'subscribe to the status change event
        AddHandler LicenseChecker.StatusChanged, AddressOf StatusChangeEvent

    End Sub

    Public Sub EnableAll()

        'enabled all licenses checks:-
        'connections
        Call ChangeConnect(LIC_MAX_CONNECTIONS)
    End Sub

    ''' <summary>
    ''' Menus are cleared first, so a connection count of zero or less leaves them all cleared.
    ''' </summary>
    Public Sub ChangeConnect(ByVal connection As Integer)

        'Clear all top level toolstrip menu items
        TopToolStripMenuItemsClearAll()


        If connection > 0 Then
            TopToolStripMenuItemsEnableAll()
        End If

        'Licence & Set Demo mode disable
        LicenseChecker.FeatureEnabled(LIC_SET_DEMO_MODE)
    End Sub

    Public Sub TopToolStripMenuItemsClearAll()
        For Each item As ToolStripItem In VentsimMainForm.MenuStrip1.Items
            item.Enabled = False
        Next
    End Sub

    Public Sub TopToolStripMenuItemsEnableAll()
        For Each item As ToolStripItem In VentsimMainForm.MenuStrip1.Items
            item.Enabled = True
        Next
    End Sub

    Public Sub HideAllMenus()
    End Sub

    Public Sub MenuDisableCopyPaste()

    End Sub

    Public Sub MenuDemoModeEnabled(ByVal SetToDemoMode As Boolean)
    End Sub

    Public Sub StatusChangeEvent(ByVal sender As Object, ByVal e As EventArgs)

        Call Apply(True)

    End Sub

    ''' <summary>
    ''' The edit-mode licence decides whether the whole main form is enabled, before menus are
    ''' rebuilt.
    ''' </summary>
    Public Sub Apply(Optional ByVal LicenseChanged As Boolean = False)
        ' Apply licence restrictions to specific menus
        VentsimMainForm.Enabled = LicenseChecker.FeatureEnabled(LIC_EDIT_MODE)

        Call ChangeConnect(LIC_MAX_CONNECTIONS)
        Call ProductChangeCheck()
    End Sub

    Public Sub ProductChangeCheck()

        ' A pointer of 0 means no edit is in progress; an active edit keeps its sensor pointer.
        If clsEditTools.GetEditAllPointer = 0 Then
            ' no editing going on try change
            VentsimMainForm.SetEditAllSensorPointer(False)
        End If

        Call MenuEnableHVAC(LicenseChecker.FeatureEnabled(LIC_VENTSIM_HVAC_VISUAL))
        Call MenuVentFireDisable()

    End Sub

    Public Sub MenuEnableHVAC(ByVal HVAC As Boolean)

        Call EnableCloudMine()
    End Sub

    Public Sub MenuVentFireDisable()

    End Sub

    Public Sub EnableCloudMine()

    End Sub

    Public Sub MenuAdvancedDisable()

    End Sub

End Class
