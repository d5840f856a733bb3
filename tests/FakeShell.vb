''' <summary>
''' Takes the place of the Windows shell that connecterDialog2 creates by its ProgId (Mono's
''' CreateObject finds a loaded class by that name): the Control Panel holds Network Connections,
''' with one Local Area Connection that offers the verbs a test gives it.
''' </summary>
<Runtime.InteropServices.ProgId("Shell.Application")>
Public Class FakeShell
    Public Shared Verbs As String() = {}

    Public Function [NameSpace](folder As Integer) As Object
        Dim connection = New With {.Name = "Local Area Connection", .Verbs = Verbs.Select(Function(name) New FakeVerb With {.Name = name}).ToList()}
        Return New With {.Items = {New With {.Name = "Network Connections", .GetFolder = New With {.Items = {connection}}}}}
    End Function
End Class

Public Class FakeVerb
    ''' <summary>The name of the last verb that ran.</summary>
    Public Shared Done As String
    Public Name As String

    Public Sub DoIt()
        Done = Name
    End Sub
End Class
