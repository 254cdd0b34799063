''' <summary>
''' Declares an empty sealed public class with no members.
''' </summary>
Public NotInheritable Class UnusedMarker
End Class
