Namespace System_adesive

    ''' <summary>
    ''' Declares no members here; the startup test expects an instance as the main form.
    ''' </summary>
    Public Class Form1

    End Class

End Namespace
