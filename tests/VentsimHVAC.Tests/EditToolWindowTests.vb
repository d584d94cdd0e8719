Imports VentsimHVAC
Imports WeifenLuo.WinFormsUI.Docking

Public Class EditToolWindowTests

    <Fact>
    Public Sub TheEditToolsDockRightHideOnCloseAndTheMenuShowsThemAgain()
        Using form As New frmMainForm()
            form.Show()
            Dim tools As EditToolWindow = form.EditTools
            Assert.Equal(DockState.DockRight, tools.DockState)

            ' Closing through the pane is what the caption's close button does; the window is
            ' expected to be hidden, not disposed.
            tools.Pane.CloseActiveContent()
            Assert.Equal(DockState.Hidden, tools.DockState)
            Assert.False(tools.IsDisposed())

            ' PerformClick runs the menu handler, which shows the same EditTools instance in
            ' DockPanel1 again.
            form.EditToolsToolStripMenuItem.PerformClick()
            Assert.Same(tools, form.EditTools)
            Assert.Equal(DockState.DockRight, tools.DockState)
        End Using
    End Sub

End Class
