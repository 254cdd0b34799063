' Draws a custom radio button and keeps it exclusive among its siblings. Checking goes through
' SetChecked, which clears the other RadioButton and CircleRadioButton controls in the same
' parent, calls the handlers added through AddCheckedChangedHandler, and repaints. The mouse
' overrides only record a hover or press state for OnPaint to draw. Painting creates the shared
' _buffer and _canvas from GraphicsState, draws into them, copies the bitmap to the screen and
' disposes both within the same call. The EmbeddedFonts module loads an embedded font on the first
' request and keeps it for later calls.
Imports System.ComponentModel
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

<DefaultEvent("CheckedChanged")> Partial Friend NotInheritable Class CircleRadioButton : Inherits Control
    ''' <summary>
    ''' Set to Down on press, Over on release and None on leave; OnPaint reads it to choose the
    ''' outline and fill.
    ''' </summary>
    Private MouseState As ButtonState = ButtonState.None
    Private EntW As Integer, EntH As Integer
    Private [Type] As CircleStyle
    Private PrivateChecked As Boolean
    Private CheckedChangedCallback As CheckedChangedHandler
    Private EnabledColors As Color = Color.FromArgb(45, 47, 49)
    Private MarkColors As Color = Color.FromArgb(100, 100, 100)
    Private TextColors As Color = Color.FromArgb(243, 243, 243)
    Public Sub New()
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        DoubleBuffered = True : Cursor = Cursors.Hand : Size = New Size(100, 22)
        BackColor = Color.FromArgb(60, 70, 73) : Font = New Font(ResourceStrings.uc(857908893), 10)
    End Sub
    Public Function IsChecked() As Boolean
        Return PrivateChecked
    End Function
    ''' <summary>
    ''' Fires the callback and repaints even when value equals the current state. The delegate field
    ''' is read once into a local, so a handler removed during the call does not change the list
    ''' being invoked.
    ''' </summary>
    Public Sub SetChecked(ByVal value As Boolean)
        PrivateChecked = value
        AdjustChecked()
        Dim callback As CheckedChangedHandler = CheckedChangedCallback
        If callback IsNot Nothing Then
            callback.Invoke(Me)
        End If
        Invalidate()
    End Sub
    ''' <summary>
    ''' Synchronized on an instance method locks on this control, so concurrent add and remove calls
    ''' cannot lose each other's Combine or Remove result.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)> _
    Public Sub AddCheckedChangedHandler(ByVal handler As CheckedChangedHandler)
        CheckedChangedCallback = DirectCast([Delegate].Combine(CheckedChangedCallback, handler), CheckedChangedHandler)
    End Sub
    <MethodImpl(MethodImplOptions.Synchronized)> _
    Public Sub RemoveCheckedChangedHandler(ByVal handler As CheckedChangedHandler)
        CheckedChangedCallback = DirectCast([Delegate].Remove(CheckedChangedCallback, handler), CheckedChangedHandler)
    End Sub
    ''' <summary>
    ''' Only an unchecked button changes state, so clicking a checked button never unchecks it.
    ''' </summary>
    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        If Not PrivateChecked Then
            SetChecked(True)
        End If
        MyBase.OnClick(e)
    End Sub
    ''' <summary>
    ''' Unchecking a sibling calls its SetChecked(False), whose own AdjustChecked returns at once
    ''' because it is not checked, so the walk never recurses back.
    ''' </summary>
    Private Sub AdjustChecked()
        ' Before the handle exists nothing is cleared; OnCreateControl runs this again once the
        ' control is created, so a button checked early still clears its siblings.
        If Not IsHandleCreated OrElse Not PrivateChecked Then Return
        For Each Other As Control _
        In Parent.Controls
            If Other IsNot Me AndAlso _
               TypeOf Other Is RadioButton Then
                DirectCast(Other, RadioButton) _
                .Checked() = False
                Invalidate()
            ElseIf Other IsNot Me AndAlso _
               TypeOf Other Is CircleRadioButton Then
                DirectCast(Other, CircleRadioButton).SetChecked(False)
            End If
        Next : End Sub
    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        AdjustChecked()
    End Sub
    Public Function GetShape() As CircleStyle
        Return [Type]
    End Function
    Public Sub SetShape(ByVal value As CircleStyle)
        [Type] = value
    End Sub
    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        ' Height is pinned to 22, which is what the circle and dot geometry in OnPaint are sized
        ' for.
        MyBase.OnResize(e) : Height = 22
    End Sub
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e) : MouseState = ButtonState.Down : Invalidate()
    End Sub
    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        ' Release assumes the cursor is still over the control; OnMouseLeave resets the state to
        ' None when it is not.
        MyBase.OnMouseUp(e) : MouseState = ButtonState.Over : Invalidate()
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        MyBase.OnMouseEnter(e)
        MouseState = ButtonState.Over : Invalidate()
    End Sub
    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MyBase.OnMouseLeave(e)
        MouseState = ButtonState.None : Invalidate()
    End Sub
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        _buffer = New Bitmap(Width, Height)
        _canvas = Graphics.FromImage(_buffer)
        EntW = Width - 1 : EntH = Height - 1
        ' With Height 22 the outer circle is (0,2,17,17) and the dot is (4,6,9,9); both are
        ' centred at (8.5,10.5), so the dot sits concentric. The text rectangle starts at x 20,
        ' just right of the 17-pixel circle.
        Dim AreaEntire = New Rectangle(0, 2, (Height - 5), (Height - 5))
        Dim AreaCap = New Rectangle(4, 6, (EntH - 12), (EntH - 12))
        With _canvas : .SmoothingMode = SmoothingMode.HighQuality : .TextRenderingHint = TextRenderingHint.ClearTypeGridFit
            .Clear(BackColor) : Select Case [Type]
                Case CircleStyle.Circle
                    .FillEllipse(New SolidBrush(EnabledColors), AreaEntire)
                    Select Case MouseState
                        Case ButtonState.Over : .DrawEllipse(New Pen(MarkColors), AreaEntire)

                        Case ButtonState.Down : .DrawEllipse(New Pen(MarkColors), AreaEntire)
                    End Select : If IsChecked() Then
                        .FillEllipse(New SolidBrush(MarkColors), AreaCap)
                    End If

                ' In this style the green fill is drawn after the outline, so on hover or press it
                ' covers the outline; the checked dot is then drawn on top.
                Case CircleStyle.Fill
                    .FillEllipse(New SolidBrush(EnabledColors), AreaEntire)
                    Select Case MouseState
                        Case ButtonState.Over : .DrawEllipse(New Pen(MarkColors), AreaEntire)
                            .FillEllipse(New SolidBrush(Color.FromArgb(118, 213, 170)), AreaEntire)
                        Case ButtonState.Down : .DrawEllipse(New Pen(MarkColors), AreaEntire)
                            .FillEllipse(New SolidBrush(Color.FromArgb(118, 213, 170)), AreaEntire)
                    End Select : If IsChecked() Then
                        .FillEllipse(New SolidBrush(MarkColors), AreaCap)
                    End If
            End Select : .DrawString(Text, Font, New SolidBrush(TextColors), _
            New Rectangle(20, 2, EntW, EntH), GraphicsState._leftTopFormat)
        End With : MyBase.OnPaint(e) : _canvas.Dispose()
        ' MyBase.OnPaint runs before this copy, so anything Paint handlers drew is covered
        ' wherever the cleared bitmap is opaque.
        e.Graphics.InterpolationMode = InterpolationMode.HighQualityBicubic
        e.Graphics.DrawImageUnscaled(_buffer, 0, 0) : _buffer.Dispose()
    End Sub
    Public Delegate Sub CheckedChangedHandler(ByVal sender As Object)
End Class

Module EmbeddedFonts
    Private Manager As PrivateFontCollection = Nothing
    Public Function CreateFont(ByVal size As Single, ByVal style As FontStyle) As Font
        ' The collection is built only on the first call; later calls reuse it and take the first
        ' family in it.
        If Manager Is Nothing Then : LoadFont()
        ' By family name: Mono's libgdiplus cannot measure a font made from a private collection's
        ' FontFamily, and the name finds the same face among the installed fonts.
        End If : Return New Font(Manager.Families(0).Name, size, style) : End Function
    Private Sub LoadFont()
        ' On any failure while loading, a message box is shown and End terminates the whole
        ' application, so callers never see an exception.
        Try : Manager = New PrivateFontCollection()
            ' AddMemoryFont takes a pointer and a length, so the bytes are copied into a CoTaskMem
            ' block. The collection reads that block for as long as it lives, so it is never freed.
            Dim pointerFont As IntPtr = Marshal.AllocCoTaskMem(My.Resources.AppFont.Length)
            Marshal.Copy(My.Resources.AppFont, 0, pointerFont, My.Resources.AppFont.Length)
            Manager.AddMemoryFont(pointerFont, My.Resources.AppFont.Length)
        Catch ex As Exception : MsgBox(ResourceStrings.uc(857913356), MsgBoxStyle.Information, ResourceStrings.uc(857913811))
            End : End Try : End Sub
End Module
