' Stand-in for the DevComponents DotNetBar suite: PanelEx on a plain Windows Forms Panel. It fills
' itself with its two background colours and draws its border, so a panel one pixel wide or high
' is a separator line.

Public Class PanelEx
    Inherits Panel

    Public Property CanvasColor As Color
    Public Property ColorSchemeStyle As eDotNetBarStyle
    Public ReadOnly Property Style As New StyleSettings

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Using Fill As New Drawing2D.LinearGradientBrush(ClientRectangle, Style.BackColor1.Color, Style.BackColor2.Color, Style.GradientAngle)
            e.Graphics.FillRectangle(Fill, ClientRectangle)
        End Using
        If Style.Border = eBorderType.SingleLine Then
            Using Line As New Pen(Style.BorderColor.Color)
                Line.DashStyle = Style.BorderDashStyle
                e.Graphics.DrawRectangle(Line, 0, 0, Width - 1, Height - 1)
            End Using
        End If
        MyBase.OnPaint(e)
    End Sub

End Class
