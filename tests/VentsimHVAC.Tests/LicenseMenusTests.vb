Imports VentsimHVAC
Imports ZalnorexLicensing

Public Class LicenseMenusTests

    ''' <summary>
    ''' Reads the Enabled flag of each top-level item of MenuStrip1 in order, so one assertion
    ''' covers every top menu.
    ''' </summary>
    Private Shared Function MenusEnabled(ByVal form As frmMainForm) As Boolean()
        Return form.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(item) item.Enabled).ToArray()
    End Function

    <Fact>
    Public Sub NoConnectionsClearTheTopMenusAndEnableAllBringsThemBack()
        Dim form As New frmMainForm()
        Dim menus As New clsLicenseMenus(form)

        ' A connection count of 0 is expected to disable each top menu, and EnableAll to enable
        ' each again.
        menus.ChangeConnect(0)
        Assert.All(MenusEnabled(form), Sub(enabled) Assert.False(enabled))

        menus.EnableAll()
        Assert.All(MenusEnabled(form), Sub(enabled) Assert.True(enabled))
    End Sub

    <Fact>
    Public Sub TheSensorPointerIsTurnedOffOnlyWhileNoEditIsInProgress()
        Dim form As New frmMainForm()
        Dim menus As New clsLicenseMenus(form)
        Try
            form.SetEditAllSensorPointer(True)
            ' A non-zero pointer marks an edit-all in progress, during which the cross pointer
            ' should stay; the shared property is reset in Finally so later tests start with no
            ' edit in progress.
            clsEditTools.GetEditAllPointer = 7
            menus.ProductChangeCheck()
            Assert.Equal(Cursors.Cross, form.Cursor)

            clsEditTools.GetEditAllPointer = 0
            menus.ProductChangeCheck()
            Assert.Equal(Cursors.Default, form.Cursor)
        Finally
            clsEditTools.GetEditAllPointer = 0
        End Try
    End Sub

    <Fact>
    Public Sub ALicenceStatusChangeReappliesToMainAndRibbonForms()
        Dim form As New frmMainForm()
        Dim ribbon As New RibbonMainForm()
        Dim formMenus As New clsLicenseMenus(form)
        Dim ribbonMenus As New clsLicenseMenus(ribbon)
        form.SetEditAllSensorPointer(True)
        ribbon.SetEditAllSensorPointer(True)

        ' VB keeps a Shared event's delegate in a private static field named after the event plus
        ' "Event"; invoking it raises StatusChanged for both clsLicenseMenus instances, and it
        ' would be Nothing, giving a NullReferenceException, if none had subscribed.
        Dim raise = CType(GetType(LicenseChecker).GetField("StatusChangedEvent", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).GetValue(Nothing), EventHandler)
        raise(Nothing, EventArgs.Empty)

        Assert.False(form.Enabled)
        Assert.False(ribbon.Enabled)
        Assert.Equal(Cursors.Default, form.Cursor)
        Assert.Equal(Cursors.Default, ribbon.Cursor)
    End Sub

End Class
