Imports VentsimHVAC

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The assembly attribute above runs tests one at a time, as they start the real message loop and
''' change shared settings and the shared clsEditTools pointer.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub TheProgramStartsLicenceDisabledAndExitsCleanly()
        Dim opened As frmMainForm = Nothing
        Dim iconPixel As Color
        Dim licensed As Boolean = True
        Dim menuItems As Integer
        Dim ticks As Integer
        ' The entry point blocks in its message loop, so this timer polls from inside it every 200
        ' ms; after 51 ticks without a main form, about 10 seconds, it ends the loop so the test
        ' fails instead of hanging.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                ticks += 1
                opened = Application.OpenForms.OfType(Of frmMainForm)().FirstOrDefault()
                If opened IsNot Nothing Then
                    timer.Stop()
                    ' Values are read while the form is alive; once Application.Exit runs the form
                    ' is disposed, as the last assertion checks.
                    iconPixel = opened.Icon.ToBitmap().GetPixel(8, 8)
                    licensed = opened.Enabled
                    menuItems = opened.MainMenuStrip.Items.Count
                    Application.Exit()
                ElseIf ticks > 50 Then
                    timer.Stop()
                    Application.ExitThread()
                End If
            End Sub
        timer.Start()

        ' Runs Main with an empty argument array; it returns only after the timer has called Exit
        ' or ExitThread.
        GetType(frmMainForm).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})

        Assert.NotNull(opened)
        ' One pixel at 8,8 of the window icon is compared with the packaged icon resource as a
        ' cheap check that this icon was assigned.
        Assert.Equal(Global.VentsimHVAC.My.Resources.Resources.ventsimhvac.ToBitmap().GetPixel(8, 8), iconPixel)
        Assert.True(menuItems > 0)
        Assert.False(licensed)
        Assert.True(opened.IsDisposed)
    End Sub

    <Fact>
    Public Sub ASettingReadsItsDefaultAndASavedValueComesBack()
        Dim settings = Global.VentsimHVAC.My.MySettings.Default
        ' Reset gives the defaults, legendWidth 142; writing 1 before Reload shows that 300 comes
        ' back from storage, not from memory, and the Finally restores the defaults for other
        ' runs.
        settings.Reset()
        Assert.Equal(142, settings.legendWidth)
        Try
            settings.legendWidth = 300
            settings.Save()
            settings.legendWidth = 1
            settings.Reload()
            Assert.Equal(300, settings.legendWidth)
        Finally
            settings.Reset()
        End Try
    End Sub

    <Fact>
    Public Sub EveryImageResourceIsThere()
        ' Generated resource properties are Friend Shared, hence the NonPublic flag; a missing
        ' resource makes its getter return Nothing, and the property name becomes the failure
        ' message.
        For Each p In GetType(Global.VentsimHVAC.My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
            If p.PropertyType Is GetType(Bitmap) OrElse p.PropertyType Is GetType(Icon) Then
                Assert.True(p.GetValue(Nothing) IsNot Nothing, p.Name)
            End If
        Next
    End Sub

End Class
