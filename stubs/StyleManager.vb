' Stand-in for the DevComponents DotNetBar suite: StyleManager, a component that joins its
' container and holds the style chosen for the whole control.

Public Class StyleManager
    Inherits System.ComponentModel.Component

    Public Property ManagerStyle As eStyle

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        container.Add(Me)
    End Sub

End Class
