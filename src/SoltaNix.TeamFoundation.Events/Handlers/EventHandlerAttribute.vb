Namespace Handlers
    ''' <summary>
    ''' Marks a class for dispatch; EventService skips classes without it and matches on EventType
    ''' alone.
    ''' </summary>
    Public Class EventHandlerAttribute
        Inherits Attribute

        Public ReadOnly EventType As EventTypes
        Public ReadOnly Owner As String

        Public Sub New(ByVal eventType As EventTypes, ByVal owner As String)
            Me.EventType = eventType
            Me.Owner = owner
        End Sub
    End Class
End Namespace
