Public Class clsEditTools

    ''' <summary>
    ''' 0 while no edit-all is in progress; an edit in progress holds a non-zero pointer.
    ''' </summary>
    Public Shared Property GetEditAllPointer As Integer

End Class
