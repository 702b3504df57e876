' Stand-in for CloudToolkitN6.CloudDesktopButton (a third-party control no registry serves):
' a focusable control that paints its Icon and ControlText and raises Click.
Imports System.Drawing
Imports System.Windows.Forms

Public Class CloudDesktopButton
    Inherits Control

    Private _icon As Image
    Private _text As String = ""
    Private _border As BorderStyle = BorderStyle.None

    Public Sub New()
        SetStyle(ControlStyles.Selectable Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        TabStop = True
    End Sub

    Public Property Icon As Image
        Get
            Return _icon
        End Get
        Set(value As Image)
            _icon = value
            Invalidate()
        End Set
    End Property

    Public Property ControlText As String
        Get
            Return _text
        End Get
        Set(value As String)
            _text = If(value, "")
            Invalidate()
        End Set
    End Property

    Public Property BorderStyle As BorderStyle
        Get
            Return _border
        End Get
        Set(value As BorderStyle)
            _border = value
            Invalidate()
        End Set
    End Property

    Public Property AnimationSpeed As Integer
    Public Property BackgroundOpacity As Integer
    Public Property BackgroundOpacity_MouseDown As Integer
    Public Property BorderColor As Color
    Public Property BorderOpacity As Integer
    Public Property BorderWidth As Integer
    Public Property CornerRadius As Integer
    Public Property DrawBlackTextBackground As Boolean
    Public Property FillColor As Color

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        Focus()
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Space Then OnClick(EventArgs.Empty)
        MyBase.OnKeyDown(e)
    End Sub

    Protected Overrides Sub OnGotFocus(e As EventArgs)
        Invalidate()
        MyBase.OnGotFocus(e)
    End Sub

    Protected Overrides Sub OnLostFocus(e As EventArgs)
        Invalidate()
        MyBase.OnLostFocus(e)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g As Graphics = e.Graphics
        Dim textHeight As Integer = If(_text = "", 0, Font.Height + 4)
        If _icon IsNot Nothing Then
            Dim side As Integer = Math.Max(1, Math.Min(Width - 4, Height - textHeight - 4))
            g.DrawImage(_icon, (Width - side) \ 2, 2, side, side)
        End If
        If _text <> "" Then
            TextRenderer.DrawText(g, _text, Font, New Rectangle(0, Height - textHeight, Width, textHeight), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End If
        If _border <> BorderStyle.None OrElse Focused Then
            ControlPaint.DrawBorder(g, ClientRectangle, If(Focused, SystemColors.Highlight, BorderColor), ButtonBorderStyle.Solid)
        End If
    End Sub
End Class
