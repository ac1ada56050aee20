''' <summary>
''' Wraps the deserialized event object of type T that handlers receive.
''' </summary>
Public Class NotifyEventArgs(Of T)
    Inherits EventArgs

    Public ReadOnly [Event] As T

    Public Sub New(ByVal value As T)
        [Event] = value
    End Sub
End Class
