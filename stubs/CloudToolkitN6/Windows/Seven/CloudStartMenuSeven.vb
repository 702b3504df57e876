' Stand-in for CloudToolkitN6.Windows.Seven.CloudStartMenuSeven (a third-party control no
' registry serves): a panel that holds its child controls.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Windows.Seven

    Public Class CloudStartMenuSeven
        Inherits Panel

        Public Enum ControlOrientation
            Top_Down
            Bottom_Up
        End Enum

        Public Property ButtonsStartPosition As Integer
        Public Property ControlOpacity As Integer
        Public Property FillColor1 As Color
        Public Property FillColor2 As Color
        Public Property FillColor3 As Color
        Public Property FillColor4 As Color
        Public Property HorizontalButtonSpacing As Integer
        Public Property LineColor1 As Color
        Public Property LineColor2 As Color
        Public Property Orientation As ControlOrientation
        Public Property TaskbarText As String
        Public Property VerticalButtonSpacing As Integer
    End Class

End Namespace
