' Stand-in for the DevComponents DotNetBar suite: RibbonBarMergeContainer as a plain Windows Forms
' Panel that holds buttons, with the style objects the designer sets.

Public Class RibbonBarMergeContainer
    Inherits Panel

    Public Property ColorSchemeStyle As eDotNetBarStyle
    Public ReadOnly Property Style As New StyleSettings
    Public ReadOnly Property StyleMouseDown As New StyleSettings
    Public ReadOnly Property StyleMouseOver As New StyleSettings

End Class
