Imports SoltaNix.TeamFoundation.Events
Imports SoltaNix.TeamFoundation.Events.Handlers
Imports SoltaNix.TeamFoundation.EventResource


<EventHandler(EventTypes.ChangeSet, "events.owner@mail.example"), MailSettings()> _
Public Class ChangeSetHandler
    Inherits AEventHandler(Of CheckinEvent)

    Public Overrides Function IsValid(ByVal e As NotifyEventArgs(Of CheckinEvent)) As Boolean
        ' Accepts every check-in notification without looking at e, since the result never depends
        ' on its contents.
        Return True
    End Function

    ''' <summary>
    ''' The body is empty, so handling a check-in event here changes nothing.
    ''' </summary>
    Public Overrides Sub Run(ByVal e As NotifyEventArgs(Of CheckinEvent))

    End Sub
End Class
