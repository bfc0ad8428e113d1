' Stand-in for the vendor framework's label, command button and panel: the WinForms controls
' with the designer properties; a label with WillDrawBorder draws its border.
Imports System.Drawing.Drawing2D

Namespace TELTANORSystem.GUI.Controls

    Partial Public Class TELTANORLabel
        Inherits Label

        Public Property BorderColor As Color = Color.Black
        Public Property BorderDashStyle As DashStyle
        Public Property BorderWidth As Single = 1
        Public Property OnFocusForeColor As Color
        Public Property WillDrawBorder As Boolean

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not WillDrawBorder Then Return
            Using pen As New Pen(BorderColor, BorderWidth) With {.DashStyle = BorderDashStyle}
                e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
            End Using
        End Sub
    End Class

    Partial Public Class TELTANORCommandButton
        Inherits Button

        Public Property EnabledImage As Image
        Public Property DisabledImage As Image
        Public Property EnabledImageFileName As String
        Public Property DisabledImageFileName As String
        Public Property HighlightColor As Color
        Public Property HighlightOnMouseHover As Boolean
        Public Property HighlightPattern As DashStyle
        Public Property HighlightRectOffset As Integer
        Public Property HighlightWidth As Single
    End Class

    Partial Public Class TELTANORPanel
        Inherits Panel

        Public Property BorderColor As Color
        Public Property Curvature As Integer
    End Class

End Namespace
