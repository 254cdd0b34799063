' Paints a borderless white window frame with a title, an accent bar and a small caption in the
' bottom-right corner. When created, it makes its form borderless and centred on screen and docks
' itself to fill it. A left-button press inside the top band whose height comes from AllowDrag
' starts a drag, and mouse moves then shift the parent by the cursor position minus the grab
' offset until the button is released. Painting goes through the shared GraphicsState bitmap and
' graphics, which are created and disposed within each OnPaint call.
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D

Friend NotInheritable Class LightTitleBar : Inherits ContainerControl
    Private EntW As Integer, EntH As Integer
    Private EntWasClicked As Boolean
    Private IsCenter As Boolean
    Private SpointDrag As Point
    Private AllowDrag As Object
    Private AccentColor As Color
    Private _SubText As String
    Private _SubFont As Object
    Private _TitleFont As Object
    Private BaseBox As Color
    Private BaseLine As Color
    Private BaseShadow As Color
    Private MainColors As Color
    Private HeaderColors As Color
    Private TextColors As Color
    Public OutlineColor As Color

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' The drag band spans the full width and CInt(AllowDrag) pixels from the top; the offset
        ' inside the control is stored for OnMouseMove.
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
        ' MousePosition is in screen coordinates, so subtracting the grab offset keeps the grabbed
        ' point under the cursor: pressed at (50,10) with the cursor now at (600,400), the parent
        ' moves to (550,390).
        If EntWasClicked Then : Parent.Location = MousePosition - SpointDrag
        End If : End Sub
    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        ' The title bar docks to fill its form, so with no border its origin is the form's origin,
        ' which the drag arithmetic relies on.
        ParentForm.FormBorderStyle = FormBorderStyle.None
        ParentForm.AllowTransparency = False
        ParentForm.TransparencyKey = Color.Fuchsia
        ParentForm.FindForm().StartPosition = FormStartPosition.CenterScreen
        Dock = DockStyle.Fill
        Invalidate()
    End Sub
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        BaseBox = Color.FromArgb(255, 255, 255)
        BaseLine = Color.FromArgb(255, 255, 255)
        BaseShadow = Color.FromArgb(245, 245, 245)
        _buffer = New Bitmap(Width, Height)
        _canvas = Graphics.FromImage(_buffer)
        Me.EntW = Width : Me.EntH = Height
        Dim AreaEntire As New Rectangle(0, 0, EntW, EntH)
        Dim AreaCap As New Rectangle(0, 0, EntW, 40)
        With _canvas 'Smooth the corner, improve the drawing.
            .SmoothingMode = SmoothingMode.HighQuality
            .PixelOffsetMode = PixelOffsetMode.HighQuality
            .TextRenderingHint = TextRenderingHint.ClearTypeGridFit : .Clear(BackColor)
            .FillRectangle(New SolidBrush(BaseLine), AreaEntire) : .FillRectangle(New SolidBrush(BaseBox), AreaCap)
            ' When _TitleFont holds no Font, the control's own Font is used for the title.
            .DrawString(Text, If(DirectCast(_TitleFont, Font), Font), New SolidBrush(Color.Black), New Rectangle(20, 20, EntW, EntH), GraphicsState._leftTopFormat)
            .DrawString(_SubText, DirectCast(_SubFont, Font), New SolidBrush(Color.DimGray), New Rectangle(EntW - 120, EntH - 15, EntW, EntH), GraphicsState._leftTopFormat)
            ' The 150 by 5 accent bar sits at y 15, just above the title text, which starts at y
            ' 20.
            .FillRectangle(New SolidBrush(AccentColor), New Rectangle(20, 15, 150, 5))
            .DrawRectangle(New Pen(BaseShadow), AreaEntire)
        End With
        MyBase.OnPaint(e) : _canvas.Dispose() : e.Graphics.InterpolationMode = InterpolationMode.HighQualityBicubic
        e.Graphics.DrawImageUnscaled(_buffer, 0, 0) : _buffer.Dispose()
    End Sub : End Class
