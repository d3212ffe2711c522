Partial Public Class SelnoVex
    Friend WithEvents BtnDay1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents BtnDay2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay10 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay11 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay13 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay14 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay15 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay16 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay17 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay18 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay19 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay20 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay40 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay39 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay38 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnDay37 As DevComponents.DotNetBar.ButtonX

End Class
