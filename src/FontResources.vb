Imports System.Drawing.Text

''' <summary>
''' Its Manager is a separate field from the one in EmbeddedFonts.
''' </summary>
Module FontResources
    Private Manager As PrivateFontCollection = Nothing
End Module
