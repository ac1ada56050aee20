''' <summary>
''' Command-line entry point: loads the handler assembly from a path, parses the event type name,
''' reads the XML file, and prints each accepting handler; returns exit code 1 on a wrong argument
''' count.
''' </summary>
Module Program

    Function Main(ByVal args() As String) As Integer
        If args.Length <> 3 Then
            Console.WriteLine("Usage: SoltaNixTeamFoundationEvents <handlers.dll> <event type> <event.xml>")
            Return 1
        End If
        For Each name As String In EventService.Notify(Reflection.Assembly.LoadFrom(args(0)), [Enum].Parse(GetType(EventTypes), args(1)), IO.File.ReadAllText(args(2)))
            Console.WriteLine(name)
        Next
        Return 0
    End Function
End Module
