Partial Class SelnoVex
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents BtnDay36 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay35 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay34 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay33 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay32 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay31 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay30 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay29 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay28 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay27 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay26 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay25 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay24 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay23 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay22 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay21 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay42 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay41 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lblTodayTitle As System.Windows.Forms.LinkLabel
    Friend WithEvents LBlWeekDay1 As System.Windows.Forms.Label
    Friend WithEvents LBlWeekDay2 As System.Windows.Forms.Label
    Friend WithEvents LBlWeekDay3 As System.Windows.Forms.Label
    Friend WithEvents LBlWeekDay4 As System.Windows.Forms.Label
    Friend WithEvents LBlWeekDay5 As System.Windows.Forms.Label
    Friend WithEvents LBlWeekDay6 As System.Windows.Forms.Label
    Friend WithEvents LBlWeekDay7 As System.Windows.Forms.Label
    Friend WithEvents lblMiLDay42 As System.Windows.Forms.Label
    Friend WithEvents lblMiLDay41 As System.Windows.Forms.Label
End Class
