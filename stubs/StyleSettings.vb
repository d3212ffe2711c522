' Stand-in for the DevComponents DotNetBar suite: the style object behind PanelEx.Style and
' RibbonBarMergeContainer.Style, and the colour that a part of the colour scheme gives.

Public Class StyleSettings
    Public Property Alignment As StringAlignment
    Public ReadOnly Property BackColor1 As New SchemeColor
    Public ReadOnly Property BackColor2 As New SchemeColor
    Public ReadOnly Property BorderColor As New SchemeColor
    Public ReadOnly Property ForeColor As New SchemeColor
    Public Property Border As eBorderType
    Public Property BorderDashStyle As Drawing2D.DashStyle
    Public Property GradientAngle As Integer
    Public Property [Class] As String
    Public Property CornerType As eCornerType
End Class

Public Class SchemeColor
    Public Property ColorSchemePart As eColorSchemePart

    ''' <summary>
    ''' Fixed system colours per part, Control for any unlisted one, where DotNetBar reads the
    ''' active colour scheme.
    ''' </summary>
    Public ReadOnly Property Color() As Color
        Get
            Select Case ColorSchemePart
                Case eColorSchemePart.PanelBackground2
                    Return SystemColors.ControlLight
                Case eColorSchemePart.PanelBorder
                    Return SystemColors.ControlDark
                Case eColorSchemePart.PanelText
                    Return SystemColors.ControlText
                Case Else
                    Return SystemColors.Control
            End Select
        End Get
    End Property
End Class
