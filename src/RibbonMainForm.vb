''' <summary>
''' The ribbon variant of the main window.
''' </summary>
Public Class RibbonMainForm
    Inherits frmMainForm

End Class
