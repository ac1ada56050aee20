''' <summary>
''' Event kinds that handlers register for; the command line parses these by name.
''' </summary>
Public Enum EventTypes
    WorkItemChanged
    ChangeSet
End Enum
