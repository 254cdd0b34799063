Imports Aes_Hacker_Edition

''' <summary>
''' The one main window the tests share: closing it ends the process, as the program does.
''' </summary>
Public Module TestWindows
    Private _main As Form1

    Public Function Main() As Form1
        If _main Is Nothing Then
            _main = New Form1()
            _main.Show()
            Application.DoEvents()
        End If
        Return _main
    End Function
End Module
