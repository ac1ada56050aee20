Namespace Handlers
    ''' <summary>
    ''' Base for handlers of one XML event schema T, which derived classes filter with IsValid and
    ''' act on with Run.
    ''' </summary>
    Public MustInherit Class AEventHandler(Of T)

        Public MustOverride Function IsValid(ByVal e As NotifyEventArgs(Of T)) As Boolean

        Public MustOverride Sub Run(ByVal e As NotifyEventArgs(Of T))

        Public Function Notify(ByVal eventXml As String) As Boolean
            ' T must be XML-serializable; malformed XML throws out of Notify and so out of
            ' EventService.Notify.
            Dim e As New NotifyEventArgs(Of T)(New Xml.Serialization.XmlSerializer(GetType(T)).Deserialize(New IO.StringReader(eventXml)))
            ' A rejected event returns False, so the dispatcher leaves this handler off its list.
            If Not IsValid(e) Then Return False
            Run(e)
            Return True
        End Function
    End Class
End Namespace
