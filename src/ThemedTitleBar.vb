' Provides a shared drawing context and string formats, and a dark or light title bar that paints
' a window frame with a 40-pixel header band, a title, a bottom-right caption and a side accent
' bar. The GraphicsState fields are used by every painted control in this program, so each OnPaint
' must create them, draw, copy the bitmap to the screen and dispose them before returning. Like
' the light variant, the bar makes its form borderless, centred and fully covered when created,
' and lets the user drag the form by a top band whose height comes from AllowDrag.
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D

Module GraphicsState
    ''' <summary>
    ''' Shared by every control's OnPaint; valid only during one paint call, after which it is
    ''' disposed.
    ''' </summary>
    Friend _canvas As Graphics 'Gdi+ context.
    Friend _buffer As Bitmap 'Background bitmap.
    Friend _brandColor As Color = Color.FromArgb(35, 168, 109)
    ''' <summary>
    ''' Reused across draws by every control; these formats align text to the top-left or to the
    ''' centre of the layout rectangle.
    ''' </summary>
    Friend _leftTopFormat As New StringFormat With {.Alignment = StringAlignment.Near, _
                                                    .LineAlignment = StringAlignment.Near}
    Friend _centerFormat As New StringFormat With {.Alignment = StringAlignment.Center, _
                                                   .LineAlignment = StringAlignment.Center}
End Module

Friend NotInheritable Class ThemedTitleBar : Inherits ContainerControl
    Private EntW As Integer, EntH As Integer
    Private EntWasClicked As Boolean
    Private IsCenter As Boolean
    Private SpointDrag As Point
    Private AllowDrag As Object
    Private IsLight As Boolean
    Private AccentColor As Color
    Private _SubText As String
    Private _SubFont As Object = New Font(FontFamily.GenericSansSerif, 8)
    Private HeaderColors As Color
    Private MainColors As Color
    Private BaseShadow As Color
    Private TextColors As Color
    Private LineColors As Color
    Private BoxColors As Color
    Public HighlightColor As Color
    ''' <summary>
    ''' OnPaint reassigns MainColors from IsLight on each paint, so a value stored here lasts only
    ''' until the next repaint; the same holds for BorderColor and HeaderColor.
    ''' </summary>
    Public Property BaseColor As Color
        Get
            Return MainColors
        End Get
        Set(ByVal value As Color)
            MainColors = value : Invalidate()
        End Set
    End Property
    Public Property BorderColor As Color
        Get
            Return BaseShadow
        End Get
        Set(ByVal value As Color)
            BaseShadow = value : Invalidate()
        End Set
    End Property
    Public Property HeaderColor As Color
        Get
            Return HeaderColors
        End Get
        Set(ByVal value As Color)
            HeaderColors = value : Invalidate()
        End Set
    End Property
    Public Property HeaderMaximize As Boolean
    Public Property HeaderMinimize As Boolean
    Public Property ExitButtonFlatAppearanceColor As Color
    Public Property MaximizeButtonFlatAppearanceColor As Color

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' A left press inside the top CInt(AllowDrag) pixels records the offset within the control
        ' that OnMouseMove subtracts from the screen cursor position.
        If e.Button = MouseButtons.Left And New Rectangle(0, 0, Width, CInt(AllowDrag)).Contains(e.Location) Then
            EntWasClicked = True : SpointDrag = e.Location
        End If
    End Sub
    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        EntWasClicked = False
    End Sub
    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        ' With the bar docked to fill a borderless form, the form moves so the grabbed point stays
        ' under the cursor.
        If EntWasClicked Then : Parent.Location = MousePosition - SpointDrag
        End If : End Sub
    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        ParentForm.FormBorderStyle = FormBorderStyle.None
        ParentForm.AllowTransparency = False
        ParentForm.TransparencyKey = Color.Fuchsia
        ParentForm.FindForm().StartPosition = FormStartPosition.CenterScreen
        Dock = DockStyle.Fill
        Invalidate()
    End Sub
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        ' The header, body, border and text colours are rebuilt from IsLight on every paint: white
        ' with black border and text, or black with light grey border and text.
        If IsLight Then
            HeaderColors = Color.FromArgb(255, 255, 255)
            MainColors = Color.FromArgb(255, 255, 255)
            BaseShadow = Color.FromArgb(0, 0, 0)
            TextColors = Color.FromArgb(0, 0, 0)
        Else
            HeaderColors = Color.FromArgb(0, 0, 0)
            MainColors = Color.FromArgb(0, 0, 0)
            BaseShadow = Color.FromArgb(200, 200, 200)
            TextColors = Color.FromArgb(200, 200, 200)
        End If : _buffer = New Bitmap(Width, Height)
        _canvas = Graphics.FromImage(_buffer)
        Me.EntW = Width : Me.EntH = Height
        Dim AreaEntire As New Rectangle(0, 0, EntW, EntH)
        Dim AreaCap As New Rectangle(0, 0, EntW, 40)
        With _canvas 'Smooth the corner, improve the drawing.
            .SmoothingMode = SmoothingMode.HighQuality
            .PixelOffsetMode = PixelOffsetMode.HighQuality
            .TextRenderingHint = TextRenderingHint.ClearTypeGridFit : .Clear(BackColor)
            .FillRectangle(New SolidBrush(MainColors), AreaEntire) : .FillRectangle(New SolidBrush(HeaderColors), AreaCap)
            .DrawString(Text, Font, New SolidBrush(TextColors), New Rectangle(23, 10, EntW, EntH), GraphicsState._leftTopFormat)
            ' Anchored 120 px from the right and 15 px from the bottom. On a 400x300 form it
            ' starts at (280,285).
            .DrawString(_SubText, DirectCast(_SubFont, Font), New SolidBrush(Color.DimGray), New Rectangle(EntW - 120, EntH - 15, EntW, EntH), GraphicsState._leftTopFormat)
            ' The 12 by 50 accent bar starts at y 40, just under the 40-pixel header band, one
            ' pixel in from the left border.
            .FillRectangle(New SolidBrush(AccentColor), New Rectangle(1, 40, 12, 50))
            .DrawRectangle(New Pen(BaseShadow), AreaEntire)
        End With
        MyBase.OnPaint(e) : _canvas.Dispose() : e.Graphics.InterpolationMode = InterpolationMode.HighQualityBicubic
        e.Graphics.DrawImageUnscaled(_buffer, 0, 0) : _buffer.Dispose()
    End Sub : End Class
