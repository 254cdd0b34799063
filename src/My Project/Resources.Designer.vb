Option Strict On
Option Explicit On

Namespace My.Resources
    'The files of My Project/Resources, embedded in the program.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private Function Read(ByVal name As String) As Global.System.IO.Stream
            Return GetType(Resources).Assembly.GetManifestResourceStream(name)
        End Function

        'The program's TrueType font.
        Friend ReadOnly Property AppFont() As Byte()
            Get
                Using stream As Global.System.IO.Stream = Read("AppFont.ttf"), copy As New Global.System.IO.MemoryStream()
                    stream.CopyTo(copy)
                    Return copy.ToArray()
                End Using
            End Get
        End Property

        'The program's icon.
        Friend ReadOnly Property AppIcon() As Global.System.Drawing.Icon
            Get
                Using stream As Global.System.IO.Stream = Read("AppIcon.ico")
                    Return New Global.System.Drawing.Icon(stream)
                End Using
            End Get
        End Property
    End Module
End Namespace
