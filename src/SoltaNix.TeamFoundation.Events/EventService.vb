''' <summary>
''' Dispatches one event to handler classes in an assembly: each type whose EventHandler attribute
''' matches the event type is created through Activator, its Notify given the raw XML, and accepting
''' handlers' names are returned.
''' </summary>
Public Class EventService

    Public Shared Function Notify(ByVal handlers As Reflection.Assembly, ByVal eventType As EventTypes, ByVal eventXml As String) As List(Of String)
        Dim names As New List(Of String)
        For Each handlerType As Type In handlers.GetTypes()
            Dim handlerAttribute As EventHandlerAttribute = Attribute.GetCustomAttribute(handlerType, GetType(EventHandlerAttribute))
            If handlerAttribute IsNot Nothing AndAlso handlerAttribute.EventType = eventType AndAlso Activator.CreateInstance(handlerType).Notify(eventXml) Then
                names.Add(handlerType.Name)
            End If
        Next
        Return names
    End Function
End Class
