' Stand-in for the program's hidden strings: a plain replacement that decodes nothing
' and holds no text. Every lookup gives String.Empty.
Public Module ResourceStrings
    Public Function uc(ByVal index As Integer) As String
        Return String.Empty
    End Function

    Public Function GetString(ByVal index As Integer) As String
        Return String.Empty
    End Function
End Module
