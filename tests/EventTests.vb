''' <summary>
''' Runs the dispatcher against the Demo handler assembly, which it locates through
''' AssignedToHandler's type. One test checks plain XML deserialization of a NodeCreatedEvent.
''' Another shows that a fixture naming System.AssignedTo reaches only AssignedToHandler, while the
''' same XML rewritten to System.State reaches none. The last expects a checkin fixture sent as
''' ChangeSet to reach ChangeSetHandler. Fixtures are read from the working directory.
''' </summary>
Public Class EventTests

    Private Shared Function Notify(ByVal eventType As EventTypes, ByVal eventXml As String) As List(Of String)
        Return EventService.Notify(GetType(SoltaNix.TeamFoundation.Handlers.Demo.AssignedToHandler).Assembly, eventType, eventXml)
    End Function

    <Fact()> _
    Public Sub ReadsNodeCreatedEvent()
        Dim e As NodeCreatedEvent = New Xml.Serialization.XmlSerializer(GetType(NodeCreatedEvent)).Deserialize(New IO.StringReader( _
            "<NodeCreatedEvent><ProjectUri>p:1</ProjectUri><NodeUri>n:2</NodeUri><Name>Web</Name></NodeCreatedEvent>"))
        Assert.Equal({"p:1", "n:2", "Web"}, {e.ProjectUri, e.NodeUri, e.Name})
    End Sub

    <Fact()> _
    Public Sub DeliversAssignedToChangeToAssignedToHandlerOnly()
        Dim eventXml As String = IO.File.ReadAllText("WorkItemChangedEvent.xml")
        Assert.Equal({"AssignedToHandler"}, Notify(EventTypes.WorkItemChanged, eventXml))
        Assert.Empty(Notify(EventTypes.WorkItemChanged, eventXml.Replace("System.AssignedTo", "System.State")))
    End Sub

    <Fact()> _
    Public Sub DeliversCheckinToChangeSetHandler()
        Assert.Equal({"ChangeSetHandler"}, Notify(EventTypes.ChangeSet, IO.File.ReadAllText("CheckinEvent.xml")))
    End Sub
End Class
