' Builds fonts from the embedded AppFont resource, loading it into a private font collection on
' the first call and reusing that collection afterwards. Fonts are created by family name, taking
' the first family in the collection.
Imports System.Drawing.Text
Imports System.Runtime.InteropServices

Module FontResources
    Private Manager As PrivateFontCollection = Nothing
    Public Function GetFont(ByVal size As Single, ByVal style As FontStyle) As Font
        If Manager Is Nothing Then
            Manager = New PrivateFontCollection()
            Dim data As Byte() = My.Resources.AppFont
            Dim pointerFont As IntPtr = Marshal.AllocCoTaskMem(data.Length)
            Marshal.Copy(data, 0, pointerFont, data.Length)
            Manager.AddMemoryFont(pointerFont, data.Length) : Marshal.FreeCoTaskMem(pointerFont)
        End If
        Return New Font(Manager.Families(0).Name, size, style)
    End Function
End Module
