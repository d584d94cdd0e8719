' Stand-in for the DockPanelSuite theme package (DockPanelSuite.ThemeVS2015), which is not served.
' It fills the extender's factories with plain parts: a pane caption with the panel's text and a
' close button, no tabs and no drag indicators, so end-user docking is to be turned off with it.
Namespace WeifenLuo.WinFormsUI.Docking

    Public Class VS2015LightTheme
        Inherits ThemeBase

        Public Sub New()
            Dim parts As New PlainParts()
            Extender.AutoHideStripFactory = parts
            Extender.AutoHideWindowFactory = parts
            Extender.DockIndicatorFactory = parts
            Extender.DockOutlineFactory = parts
            Extender.DockPaneCaptionFactory = parts
            Extender.DockPaneSplitterControlFactory = parts
            Extender.DockPaneStripFactory = parts
            Extender.DockWindowFactory = parts
            Extender.PaneIndicatorFactory = parts
            Extender.PanelIndicatorFactory = parts
            Extender.WindowSplitterControlFactory = parts
        End Sub

        Private Class PlainParts
            Implements DockPanelExtender.IAutoHideStripFactory, DockPanelExtender.IAutoHideWindowFactory,
                DockPanelExtender.IDockIndicatorFactory, DockPanelExtender.IDockOutlineFactory,
                DockPanelExtender.IDockPaneCaptionFactory, DockPanelExtender.IDockPaneSplitterControlFactory,
                DockPanelExtender.IDockPaneStripFactory, DockPanelExtender.IDockWindowFactory,
                DockPanelExtender.IPaneIndicatorFactory, DockPanelExtender.IPanelIndicatorFactory,
                DockPanelExtender.IWindowSplitterControlFactory

            Public Function CreateAutoHideStrip(ByVal panel As DockPanel) As AutoHideStripBase Implements DockPanelExtender.IAutoHideStripFactory.CreateAutoHideStrip
                Return New PlainAutoHideStrip(panel)
            End Function

            Public Function CreateAutoHideWindow(ByVal panel As DockPanel) As DockPanel.AutoHideWindowControl Implements DockPanelExtender.IAutoHideWindowFactory.CreateAutoHideWindow
                Return New DockPanel.AutoHideWindowControl(panel)
            End Function

            Public Function CreateDockIndicator(ByVal dockDragHandler As DockPanel.DockDragHandler) As DockPanel.DockDragHandler.DockIndicator Implements DockPanelExtender.IDockIndicatorFactory.CreateDockIndicator
                Return New DockPanel.DockDragHandler.DockIndicator(dockDragHandler)
            End Function

            Public Function CreateDockOutline() As DockOutlineBase Implements DockPanelExtender.IDockOutlineFactory.CreateDockOutline
                Return New PlainOutline()
            End Function

            Public Function CreateDockPaneCaption(ByVal pane As DockPane) As DockPaneCaptionBase Implements DockPanelExtender.IDockPaneCaptionFactory.CreateDockPaneCaption
                Return New PlainCaption(pane)
            End Function

            Public Function CreatePaneSplitter(ByVal pane As DockPane) As DockPane.SplitterControlBase Implements DockPanelExtender.IDockPaneSplitterControlFactory.CreateSplitterControl
                Return New DockPane.SplitterControlBase(pane)
            End Function

            Public Function CreateDockPaneStrip(ByVal pane As DockPane) As DockPaneStripBase Implements DockPanelExtender.IDockPaneStripFactory.CreateDockPaneStrip
                Return New PlainStrip(pane)
            End Function

            Public Function CreateDockWindow(ByVal dockPanel As DockPanel, ByVal dockState As DockState) As DockWindow Implements DockPanelExtender.IDockWindowFactory.CreateDockWindow
                Return New PlainDockWindow(dockPanel, dockState)
            End Function

            ' Drag indicators are only made while a drag docks; there are none in this stand-in.
            Public Function CreatePaneIndicator(ByVal theme As ThemeBase) As DockPanel.IPaneIndicator Implements DockPanelExtender.IPaneIndicatorFactory.CreatePaneIndicator
                Return Nothing
            End Function

            Public Function CreatePanelIndicator(ByVal style As DockStyle, ByVal theme As ThemeBase) As DockPanel.IPanelIndicator Implements DockPanelExtender.IPanelIndicatorFactory.CreatePanelIndicator
                Return Nothing
            End Function

            Public Function CreateWindowSplitter(ByVal host As ISplitterHost) As SplitterBase Implements DockPanelExtender.IWindowSplitterControlFactory.CreateSplitterControl
                Return New SplitterBase()
            End Function
        End Class

        Private Class PlainDockWindow
            Inherits DockWindow

            Public Sub New(ByVal dockPanel As DockPanel, ByVal dockState As DockState)
                MyBase.New(dockPanel, dockState)
            End Sub
        End Class

        Private Class PlainOutline
            Inherits DockOutlineBase

            ''' <summary>
            ''' Showing and closing the drag outline do nothing, so no outline appears while a
            ''' window is dragged, whereas DockPanelSuite's own theme draws one.
            ''' </summary>
            Protected Overrides Sub OnShow()
            End Sub

            Protected Overrides Sub OnClose()
            End Sub
        End Class

        ' The pane's caption: its text, and a close button that closes the active content.
        Private Class PlainCaption
            Inherits DockPaneCaptionBase

            Private WithEvents CloseButton As New Button With {.Text = "X", .Dock = DockStyle.Right, .Width = 20, .FlatStyle = FlatStyle.Flat}

            Public Sub New(ByVal pane As DockPane)
                MyBase.New(pane)
                Controls.Add(CloseButton)
            End Sub

            Protected Overrides Function MeasureHeight() As Integer
                ' The caption has a fixed height of 20 pixels and holds only the close button,
                ' while the library's VS2015 caption also has auto-hide and options buttons.
                Return 20
            End Function

            Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
                ' Only the caption text is drawn, over the control's default background, without
                ' the theme's colours for active and inactive panes.
                TextRenderer.DrawText(e.Graphics, DockPane.CaptionText, Font, ClientRectangle, ForeColor, TextFormatFlags.VerticalCenter)
            End Sub

            Protected Overrides Sub OnRefreshChanges()
                Invalidate()
            End Sub

            Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseButton.Click
                DockPane.CloseActiveContent()
            End Sub
        End Class

        ' No tabs are shown: the pane shows its active content.
        Private Class PlainStrip
            Inherits DockPaneStripBase

            Public Sub New(ByVal pane As DockPane)
                MyBase.New(pane)
            End Sub

            Protected Overrides Function MeasureHeight() As Integer
                ' A height of 0 leaves the tab strip with no room, so a pane holding several
                ' contents offers no way to switch between them, unlike the library's themes,
                ' which draw a tab for each.
                Return 0
            End Function

            Protected Overrides Sub EnsureTabVisible(ByVal content As IDockContent)
            End Sub

            ''' <summary>
            ''' Returning -1 means no point ever hits a tab, so clicks on the strip never select a
            ''' content.
            ''' </summary>
            Protected Overrides Function HitTest(ByVal point As Point) As Integer
                Return -1
            End Function

            Public Overrides Function GetOutline(ByVal index As Integer) As System.Drawing.Drawing2D.GraphicsPath
                Return New System.Drawing.Drawing2D.GraphicsPath()
            End Function

            Protected Overrides Function GetTabBounds(ByVal tab As Tab) As Rectangle
                Return Rectangle.Empty
            End Function
        End Class

        Private Class PlainAutoHideStrip
            Inherits AutoHideStripBase

            ' It shows no tabs, and is hidden so that it doesn't cover the docked windows.
            Public Sub New(ByVal panel As DockPanel)
                MyBase.New(panel)
                Visible = False
            End Sub

            Protected Overrides Function MeasureHeight() As Integer
                ' With height 0 and the strip hidden, auto-hidden windows get no tab to reopen
                ' them from, unlike the library's themes.
                Return 0
            End Function

            Protected Overrides Function HitTest(ByVal point As Point) As IDockContent
                Return Nothing
            End Function

            Protected Overrides Function GetTabBounds(ByVal tab As Tab) As Rectangle
                Return Rectangle.Empty
            End Function
        End Class

    End Class

End Namespace
