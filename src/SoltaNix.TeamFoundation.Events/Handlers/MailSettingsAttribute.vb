Namespace Handlers
    ''' <summary>
    ''' Carries no data, so a class bears it purely as a marker.
    ''' </summary>
    Public Class MailSettingsAttribute
        Inherits Attribute
    End Class
End Namespace
