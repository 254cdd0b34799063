Imports System.Reflection
Imports Aes_Hacker_Edition

''' <summary>
''' The one main window the tests share (closing it ends the process, as the program does), and
''' the means to raise a control's event and to answer the boxes and dialogs it opens.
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

    ''' <summary>
    ''' Calls the protected On... method of a control or timer, which raises its event.
    ''' </summary>
    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    Public Function LeftClick() As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
    End Function

    ''' <summary>
    ''' Runs an action and accepts every box or dialog it opens, typing fileName into a file
    ''' dialog; returns how many there were. A box still open after a few tries is closed.
    ''' </summary>
    Public Function Answering(ByVal action As Action, Optional ByVal fileName As String = Nothing) As Integer
        Dim answered As Integer = 0
        Dim tries As Integer = 0
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                       tries += 1
                                       If tries > 20 Then box.Close() : Continue For
                                       answered += 1
                                       If fileName IsNot Nothing Then
                                           For Each name As ComboBox In Descendants(box).OfType(Of ComboBox)().Where(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                               name.Text = fileName
                                           Next
                                       End If
                                       If box.AcceptButton IsNot Nothing Then box.AcceptButton.PerformClick() Else box.Close()
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return answered
    End Function

    Private Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function
End Module
