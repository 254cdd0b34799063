' These are owner-drawn WinForms pieces: SkinControl paints a window surface, and
' GradientProgressBar paints a filled bar with its percentage. Both draw onto a new bitmap on
' every paint and copy it to the screen in one call. Their setters store a value and call
' Invalidate, so the next paint picks it up. The file also holds enums for circle style, button
' state and crypt direction, a context menu with a drop-shadow switch, and the CheckedChanged
' event of CircleRadioButton.
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D

Public Enum CircleStyle
    Circle
    Fill
End Enum

Public Enum ButtonState
    None
    Over
    Down
End Enum

Public Enum CryptOperation
    Encrypt
    Decrypt
End Enum

Partial Friend NotInheritable Class CircleRadioButton
    ''' <summary>
    ''' Subscribing and unsubscribing go through the class's add and remove helpers. Raising calls
    ''' CheckedChangedCallback only when it is set, so a raise with no handler does nothing.
    ''' </summary>
    Public Custom Event CheckedChanged As CheckedChangedHandler
        AddHandler(ByVal value As CheckedChangedHandler)
            AddCheckedChangedHandler(value)
        End AddHandler
        RemoveHandler(ByVal value As CheckedChangedHandler)
            RemoveCheckedChangedHandler(value)
        End RemoveHandler
        RaiseEvent(ByVal sender As Object)
            If CheckedChangedCallback IsNot Nothing Then CheckedChangedCallback.Invoke(sender)
        End RaiseEvent
    End Event
End Class

''' <summary>
''' The window's whole surface: background (gradient or BackColor), border, title and shadow.
''' </summary>
Friend NotInheritable Class SkinControl : Inherits ContainerControl
    Private StartColor As Color = Color.Black
    Private EndColor As Color = Color.Gray
    Private BorderColor As Color = Color.Gray
    Private ShadowColor As Color = Color.Black
    Private TitleColor As Color = Color.White
    Private HasShadow As Boolean
    Private HasGradient As Boolean

    Public Sub New()
        ' UserPaint with double buffering means OnPaint draws everything itself, and ResizeRedraw
        ' repaints the whole surface on each resize.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
    End Sub
    Public Sub SetStartColor(ByVal value As Color)
        StartColor = value : Invalidate()
    End Sub
    Public Sub SetEndColor(ByVal value As Color)
        EndColor = value : Invalidate()
    End Sub
    Public Sub SetBorderColor(ByVal value As Color)
        BorderColor = value : Invalidate()
    End Sub
    Public Sub SetShadowColor(ByVal value As Color)
        ShadowColor = value : Invalidate()
    End Sub
    Public Sub SetShadow(ByVal value As Boolean)
        HasShadow = value : Invalidate()
    End Sub
    Public Sub SetGradient(ByVal value As Boolean)
        HasGradient = value : Invalidate()
    End Sub
    Public Sub SetTitleColor(ByVal value As Color)
        TitleColor = value : Invalidate()
    End Sub
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        ' A zero width or height would make the Bitmap constructor throw, so nothing is drawn in
        ' that case.
        If Width <= 0 OrElse Height <= 0 Then Return
        _buffer = New Bitmap(Width, Height)
        _canvas = Graphics.FromImage(_buffer)
        ' DrawRectangle covers width+1 pixels, so Width-1 keeps the 1-pixel border exactly inside
        ' the bitmap.
        Dim AreaEntire As New Rectangle(0, 0, Width - 1, Height - 1)
        With _canvas
            .SmoothingMode = SmoothingMode.HighQuality
            .TextRenderingHint = TextRenderingHint.ClearTypeGridFit
            If HasGradient Then
                ' At 90 degrees the gradient runs top to bottom, with StartColor at the top edge.
                .FillRectangle(New LinearGradientBrush(New Rectangle(0, 0, Width, Height), StartColor, EndColor, 90.0F), 0, 0, Width, Height)
            Else
                .Clear(BackColor)
            End If
            ' The 3-pixel shadow pen is centred on a rectangle inset by 1, and the border drawn
            ' next goes over its outer edge.
            If HasShadow Then .DrawRectangle(New Pen(ShadowColor, 3), New Rectangle(1, 1, Width - 3, Height - 3))
            .DrawRectangle(New Pen(BorderColor), AreaEntire)
            .DrawString(Text, Font, New SolidBrush(TitleColor), New Rectangle(10, 8, Width, Height), GraphicsState._leftTopFormat)
        End With
        ' The canvas is released before its bitmap is copied and then disposed, since both are
        ' rebuilt on every paint.
        MyBase.OnPaint(e) : _canvas.Dispose()
        e.Graphics.DrawImageUnscaled(_buffer, 0, 0) : _buffer.Dispose()
    End Sub
End Class

Friend NotInheritable Class ContextMenuControl : Inherits ContextMenuStrip
    Public Sub SetDropShadow(ByVal value As Boolean)
        DropShadowEnabled = value
    End Sub
End Class

''' <summary>
''' A bar filled from the left up to Value of Maximum, with its percentage in the middle.
''' </summary>
Friend NotInheritable Class GradientProgressBar : Inherits Control
    Private _maximum As Integer = 100
    Private _value As Integer
    Public Property BarColor As Color = Color.Black
    Public Property OutLineColor As Color = Color.SpringGreen

    Public Sub New()
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
    End Sub
    Public Property Maximum As Integer
        Get
            Return _maximum
        End Get
        Set(ByVal value As Integer)
            ' Maximum never drops below 1, so the divisions by _maximum cannot divide by zero.
            ' Reassigning Value re-clamps the current value to the new maximum and refreshes the
            ' percentage.
            _maximum = Math.Max(1, value) : Me.Value = _value
        End Set
    End Property
    Public Property Value As Integer
        Get
            Return _value
        End Get
        Set(ByVal value As Integer)
            ' The percentage is rounded with CInt, which rounds halves to even: 1 of 8 is 12.5 and
            ' shows as "12%", and 1 of 3 shows "33%".
            _value = Math.Max(0, Math.Min(_maximum, value))
            Text = CInt(_value * 100 / _maximum) & "%"
            Invalidate()
        End Set
    End Property
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        If Width <= 0 OrElse Height <= 0 Then Return
        _buffer = New Bitmap(Width, Height)
        _canvas = Graphics.FromImage(_buffer)
        With _canvas
            .SmoothingMode = SmoothingMode.HighQuality
            .Clear(BackColor)
            ' Scales the inner width between the two outline columns: Width 202 at 50 of 100 fills
            ' 100 pixels, starting at x=1.
            Dim filled As Integer = CInt((Width - 2) * _value / _maximum)
            ' With no filled pixels the fill is skipped. The brush spans the whole control and
            ' runs vertically from ForeColor at the top to BarColor.
            If filled > 0 Then .FillRectangle(New LinearGradientBrush(New Rectangle(0, 0, Width, Height), ForeColor, BarColor, 90.0F), 1, 1, filled, Height - 2)
            .DrawRectangle(New Pen(OutLineColor), New Rectangle(0, 0, Width - 1, Height - 1))
            .DrawString(Text, Font, New SolidBrush(OutLineColor), New Rectangle(0, 0, Width, Height), GraphicsState._centerFormat)
        End With
        MyBase.OnPaint(e) : _canvas.Dispose()
        e.Graphics.DrawImageUnscaled(_buffer, 0, 0) : _buffer.Dispose()
    End Sub
End Class
