' Every test holds a window of its own; they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A form that holds the calendar and shows it, as a host program does, so the calendar loads.
''' </summary>
Public Class HostForm
    Inherits Form

    Public ReadOnly Calendar As New SelnoVex.SelnoVex With {.Size = New Size(276, 185)}

    Public Sub New()
        Controls.Add(Calendar)
        Show()
    End Sub

    Public Function Part(ByVal Name As String) As Control
        Return Calendar.Controls(Name)
    End Function

    Public Function Cell(ByVal Index As Integer) As ButtonX
        Return CType(Part("BtnDay" & Index), ButtonX)
    End Function

    ''' <summary>
    ''' The one day cell that shows as selected.
    ''' </summary>
    Public Function Selected() As ButtonX
        Return Assert.Single(Enumerable.Range(1, 42).Select(Function(i) Cell(i)).Where(Function(b) b.Checked))
    End Function

    ''' <summary>
    ''' Raises a part's event as a click on it does, through its own On... method.
    ''' </summary>
    Public Sub Raise(ByVal Name As String, ByVal Method As String, ByVal Args As EventArgs)
        Dim Target As Control = Part(Name)
        Target.GetType().GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {Args})
    End Sub

    ''' <summary>
    ''' Walks with the calendar's own arrows to the Persian month Year/Month.
    ''' </summary>
    Public Sub ShowMonth(ByVal Year As Integer, ByVal Month As Integer)
        Dim Peg As New PersianCalendar
        Dim Steps As Integer = Year * 12 + Month - (Peg.GetYear(Calendar.ThisDate) * 12 + Peg.GetMonth(Calendar.ThisDate))
        For i As Integer = 1 To Math.Abs(Steps)
            CType(Part(If(Steps > 0, "ButtonX1", "ButtonX2")), ButtonX).PerformClick()
        Next
    End Sub

End Class
