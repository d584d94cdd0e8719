''' <summary>
''' Closing only hides this panel; it first docks on the right.
''' </summary>
Public Class EditToolWindow

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub EditToolWindow_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged

    End Sub

    Public Function IsDisposed() As Boolean
        Return MyBase.IsDisposed
    End Function

End Class
