' Stand-in for the DevComponents DotNetBar suite: ButtonX on a plain Windows Forms Button that
' paints its own face. Each colour table is a background colour of its own, Checked draws the
' button pressed, and Tooltip shows in a tooltip.

Public Class ButtonX
    Inherits Button

    Private _ColorTable As eButtonColor
    Private _Checked As Boolean
    Private _Tooltip As String
    Private TipWindow As ToolTip

    Public Property Style As eDotNetBarStyle

    Public Property ColorTable() As eButtonColor
        Get
            Return _ColorTable
        End Get
        Set(ByVal value As eButtonColor)
            _ColorTable = value
            Select Case value
                Case eButtonColor.Blue
                    BackColor = Color.AliceBlue
                Case eButtonColor.BlueWithBackground
                    BackColor = Color.LightSteelBlue
                Case eButtonColor.Orange
                    BackColor = Color.PeachPuff
                Case eButtonColor.OrangeWithBackground
                    BackColor = Color.Orange
                Case eButtonColor.Magenta
                    BackColor = Color.Thistle
                Case eButtonColor.Yellow
                    BackColor = Color.Khaki
            End Select
        End Set
    End Property

    Public Property Checked() As Boolean
        Get
            Return _Checked
        End Get
        Set(ByVal value As Boolean)
            _Checked = value
            Invalidate()
        End Set
    End Property

    Public Property Tooltip() As String
        Get
            Return _Tooltip
        End Get
        Set(ByVal value As String)
            _Tooltip = value
            If TipWindow Is Nothing Then TipWindow = New ToolTip()
            TipWindow.SetToolTip(Me, value)
        End Set
    End Property

    ' The face is always painted with its text centred, the one alignment SelnoVex asks for.
    Public Property TextAlignment As eButtonTextAlignment

    ' Text and image fill the whole face, with no padding, so a day number fits a narrow cell.
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        If Image IsNot Nothing Then e.Graphics.DrawImage(Image, (Width - Image.Width) \ 2, (Height - Image.Height) \ 2)
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, If(_Checked, Border3DStyle.Sunken, Border3DStyle.Raised))
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso TipWindow IsNot Nothing Then TipWindow.Dispose()
        MyBase.Dispose(disposing)
    End Sub

End Class
