Public Class frmMainForm

    Friend EditTools As EditToolWindow

    Private Sub frmMainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        EditTools = New EditToolWindow()
        EditTools.Show(DockPanel1)

        'apply the licence state to the menus
        Dim licenseMenus As New clsLicenseMenus(Me)
        licenseMenus.Apply()

    End Sub

    Private Sub EditToolsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditToolsToolStripMenuItem.Click
        EditTools.Show(DockPanel1)
    End Sub

    ''' <summary>
    ''' Turns the pointer for picking sensors in edit-all mode on or off.
    ''' </summary>
    Public Sub SetEditAllSensorPointer(ByVal PickSensor As Boolean)
        Me.Cursor = If(PickSensor, Cursors.Cross, Cursors.Default)
    End Sub

End Class
