Imports SoltaNix.TeamFoundation.Events
Imports SoltaNix.TeamFoundation.Events.Handlers
Imports SoltaNix.TeamFoundation.EventResource

<EventHandler(EventTypes.WorkItemChanged, "events.owner@mail.example"), MailSettings()> _
Public Class MyWITChangedHandler
    Inherits AEventHandler(Of WorkItemChangedEvent)

    Public Overrides Function IsValid(ByVal e As NotifyEventArgs(Of WorkItemChangedEvent)) As Boolean
        ' Rejects every work item change notification whatever e holds, since the result never
        ' depends on its contents.
        Return False
    End Function

    ''' <summary>
    ''' The body is empty, so handling a work item change here has no effect.
    ''' </summary>
    Public Overrides Sub Run(ByVal e As NotifyEventArgs(Of WorkItemChangedEvent))

    End Sub
End Class
