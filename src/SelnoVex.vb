' A Windows Forms user control that holds a calendar-style set of controls: labels,
' month-navigation buttons, and two ribbon containers holding year and month buttons. It keeps a
' selected day, a current date and a matching text date as private state, and exposes the first
' two through plain properties. Public fields carry offsets, flags and event text for other code
' to set or read. Two click events are declared but the code here never raises them. Dispose frees
' the designer's component container and then the base control.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<ToolboxBitmap("D:\Files\My Files\VB 2008\PrineRa Soft\PrineRa Cal\PrineRa Cal\ToolboxBitmap1.bmp")> _
Partial Public Class SelnoVex
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls with Handles clauses, and Friend
    ''' exposes them across the assembly.
    ''' </summary>
    Friend WithEvents lblGHDay18 As System.Windows.Forms.Label
    Friend WithEvents lblGHDay19 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnNextMonth As System.Windows.Forms.Button
    Friend WithEvents btnPriorMonth As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LblDate As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents PanelEx7 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx8 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx9 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx11 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RibbonYear As DevComponents.DotNetBar.RibbonBarMergeContainer
    Friend WithEvents BtnYear7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnBack As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnNext As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnYear3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RibbonMonth As DevComponents.DotNetBar.RibbonBarMergeContainer
    Friend WithEvents BtnMonth12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth11 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth10 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnMonth1 As DevComponents.DotNetBar.ButtonX

    ''' <summary>
    ''' Backing field for SelectedDay. The property accepts any integer, including zero or negative
    ''' values, because no range check is made.
    ''' </summary>
    Private _SelectedDay As Integer
    ''' <summary>
    ''' Set once when the instance is created, from the local clock, so it includes the time of day
    ''' and not only the date.
    ''' </summary>
    Private _ThisDate As DateTime = Date.Now
    ''' <summary>
    ''' Computed from a separate Date.Now read, so it can differ slightly from _ThisDate, even by a
    ''' day if creation crosses midnight. The ThisDate setter does not recompute it.
    ''' </summary>
    Private _FarsiDate As String = M2S(Date.Now)
    ''' <summary>
    ''' The day cell that shows today. It stays Nothing until something assigns it, so any use
    ''' must allow for Nothing.
    ''' </summary>
    Dim BtnToday As DevComponents.DotNetBar.ButtonX = Nothing
    ''' <summary>
    ''' Plain string state with no initialiser, so these fields start as Nothing.
    ''' </summary>
    Dim Farsi_Month As String
    Dim Farsi_Day As String
    Dim Farsi_Year As String
    Dim Month1 As String
    Dim Year1 As String
    Dim P_Day_Today As String
    Dim P_Day_select As String
    ''' <summary>
    ''' Public fields with no validation, so any caller can change them at any time.
    ''' </summary>
    Public Change_Ghamari As Boolean
    Public EnableAdd As Boolean
    Public EnableReduce As Boolean
    Public AddDay1 As Double
    Public ReduceDay1 As Double
    Public SHamsi_Event As String
    Public GHamari_Event As String
    Public Miladi_Event As String

    ''' <summary>
    ''' Both delegates have the standard sender and EventArgs signature, so ordinary
    ''' EventHandler-style methods can subscribe.
    ''' </summary>
    Public Event BeforeClicked As BeforeClickedEventHandler
    Public Event AfterClicked As AfterClickedEventHandler
    Public Delegate Sub BeforeClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub AfterClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)

    Public Property SelectedDay() As Integer
        Get
            Return _SelectedDay
        End Get
        Set(ByVal value As Integer)
            ' Stored exactly as given, with no range check and no event raised.
            _SelectedDay = value
        End Set
    End Property

    Public Property ThisDate() As DateTime
        Get
            Return _ThisDate
        End Get
        Set(ByVal value As DateTime)
            ' Only the date is replaced, and _FarsiDate keeps its earlier value.
            _ThisDate = value
        End Set
    End Property

    ''' <summary>
    ''' InitializeComponent creates and lays out the designer controls, so the WithEvents fields
    ''' stay Nothing until it returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'SelnoVex overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base control is disposed even if disposing the components throws.
        Try
            ' Components are released only on an explicit Dispose call, when disposing is True,
            ' and only if the designer created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
