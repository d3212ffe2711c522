Partial Class SelnoVex
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelnoVex))
        Me.BtnDay1 = New DevComponents.DotNetBar.ButtonX()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.BtnDay2 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay3 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay4 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay5 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay6 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay7 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay8 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay9 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay10 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay11 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay12 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay13 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay14 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay15 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay16 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay17 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay18 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay19 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay20 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay40 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay39 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay38 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay37 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay36 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay35 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay34 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay33 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay32 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay31 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay30 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay29 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay28 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay27 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay26 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay25 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay24 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay23 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay22 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay21 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay42 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnDay41 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.lblTodayTitle = New System.Windows.Forms.LinkLabel()
        Me.LBlWeekDay1 = New System.Windows.Forms.Label()
        Me.LBlWeekDay2 = New System.Windows.Forms.Label()
        Me.LBlWeekDay3 = New System.Windows.Forms.Label()
        Me.LBlWeekDay4 = New System.Windows.Forms.Label()
        Me.LBlWeekDay5 = New System.Windows.Forms.Label()
        Me.LBlWeekDay6 = New System.Windows.Forms.Label()
        Me.LBlWeekDay7 = New System.Windows.Forms.Label()
        Me.lblMiLDay42 = New System.Windows.Forms.Label()
        Me.lblMiLDay41 = New System.Windows.Forms.Label()
        Me.lblMiLDay40 = New System.Windows.Forms.Label()
        Me.lblMiLDay39 = New System.Windows.Forms.Label()
        Me.lblMiLDay38 = New System.Windows.Forms.Label()
        Me.lblMiLDay37 = New System.Windows.Forms.Label()
        Me.lblMiLDay1 = New System.Windows.Forms.Label()
        Me.lblMiLDay36 = New System.Windows.Forms.Label()
        Me.lblMiLDay2 = New System.Windows.Forms.Label()
        Me.lblMiLDay35 = New System.Windows.Forms.Label()
        Me.lblMiLDay3 = New System.Windows.Forms.Label()
        Me.lblMiLDay34 = New System.Windows.Forms.Label()
        Me.lblMiLDay4 = New System.Windows.Forms.Label()
        Me.lblMiLDay33 = New System.Windows.Forms.Label()
        Me.lblMiLDay5 = New System.Windows.Forms.Label()
        Me.lblMiLDay32 = New System.Windows.Forms.Label()
        Me.lblMiLDay6 = New System.Windows.Forms.Label()
        Me.lblMiLDay31 = New System.Windows.Forms.Label()
        Me.lblMiLDay7 = New System.Windows.Forms.Label()
        Me.lblMiLDay30 = New System.Windows.Forms.Label()
        Me.lblMiLDay8 = New System.Windows.Forms.Label()
        Me.lblMiLDay29 = New System.Windows.Forms.Label()
        Me.lblMiLDay9 = New System.Windows.Forms.Label()
        Me.lblMiLDay28 = New System.Windows.Forms.Label()
        Me.lblMiLDay10 = New System.Windows.Forms.Label()
        Me.lblMiLDay27 = New System.Windows.Forms.Label()
        Me.lblMiLDay11 = New System.Windows.Forms.Label()
        Me.lblMiLDay26 = New System.Windows.Forms.Label()
        Me.lblMiLDay12 = New System.Windows.Forms.Label()
        Me.lblMiLDay25 = New System.Windows.Forms.Label()
        Me.lblMiLDay13 = New System.Windows.Forms.Label()
        Me.lblMiLDay24 = New System.Windows.Forms.Label()
        Me.lblMiLDay14 = New System.Windows.Forms.Label()
        Me.lblMiLDay23 = New System.Windows.Forms.Label()
        Me.lblMiLDay15 = New System.Windows.Forms.Label()
        Me.lblMiLDay22 = New System.Windows.Forms.Label()
        Me.lblMiLDay16 = New System.Windows.Forms.Label()
        Me.lblMiLDay21 = New System.Windows.Forms.Label()
        Me.lblMiLDay17 = New System.Windows.Forms.Label()
        Me.lblMiLDay20 = New System.Windows.Forms.Label()
        Me.lblMiLDay18 = New System.Windows.Forms.Label()
        Me.lblMiLDay19 = New System.Windows.Forms.Label()
        Me.lblGHDay42 = New System.Windows.Forms.Label()
        Me.lblGHDay41 = New System.Windows.Forms.Label()
        Me.lblGHDay40 = New System.Windows.Forms.Label()
        Me.lblGHDay39 = New System.Windows.Forms.Label()
        Me.lblGHDay38 = New System.Windows.Forms.Label()
        Me.lblGHDay37 = New System.Windows.Forms.Label()
        Me.lblGHDay1 = New System.Windows.Forms.Label()
        Me.lblGHDay36 = New System.Windows.Forms.Label()
        Me.lblGHDay2 = New System.Windows.Forms.Label()
        Me.lblGHDay35 = New System.Windows.Forms.Label()
        Me.lblGHDay3 = New System.Windows.Forms.Label()
        Me.lblGHDay34 = New System.Windows.Forms.Label()
        Me.lblGHDay4 = New System.Windows.Forms.Label()
        Me.lblGHDay33 = New System.Windows.Forms.Label()
        Me.lblGHDay5 = New System.Windows.Forms.Label()
        Me.lblGHDay32 = New System.Windows.Forms.Label()
        Me.lblGHDay6 = New System.Windows.Forms.Label()
        Me.lblGHDay31 = New System.Windows.Forms.Label()
        Me.lblGHDay7 = New System.Windows.Forms.Label()
        Me.lblGHDay30 = New System.Windows.Forms.Label()
        Me.lblGHDay8 = New System.Windows.Forms.Label()
        Me.lblGHDay29 = New System.Windows.Forms.Label()
        Me.lblGHDay9 = New System.Windows.Forms.Label()
        Me.lblGHDay28 = New System.Windows.Forms.Label()
        Me.lblGHDay10 = New System.Windows.Forms.Label()
        Me.lblGHDay27 = New System.Windows.Forms.Label()
        Me.lblGHDay11 = New System.Windows.Forms.Label()
        Me.lblGHDay26 = New System.Windows.Forms.Label()
        Me.lblGHDay12 = New System.Windows.Forms.Label()
        Me.lblGHDay25 = New System.Windows.Forms.Label()
        Me.lblGHDay13 = New System.Windows.Forms.Label()
        Me.lblGHDay24 = New System.Windows.Forms.Label()
        Me.lblGHDay14 = New System.Windows.Forms.Label()
        Me.lblGHDay23 = New System.Windows.Forms.Label()
        Me.lblGHDay15 = New System.Windows.Forms.Label()
        Me.lblGHDay22 = New System.Windows.Forms.Label()
        Me.lblGHDay16 = New System.Windows.Forms.Label()
        Me.lblGHDay21 = New System.Windows.Forms.Label()
        Me.lblGHDay17 = New System.Windows.Forms.Label()
        Me.lblGHDay20 = New System.Windows.Forms.Label()
        Me.lblGHDay18 = New System.Windows.Forms.Label()
        Me.lblGHDay19 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnNextMonth = New System.Windows.Forms.Button()
        Me.btnPriorMonth = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LblDate = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx10 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx11 = New DevComponents.DotNetBar.PanelEx()
        Me.RibbonYear = New DevComponents.DotNetBar.RibbonBarMergeContainer()
        Me.BtnYear7 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear8 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear9 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear4 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear5 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear6 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear1 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear2 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnBack = New DevComponents.DotNetBar.ButtonX()
        Me.BtnNext = New DevComponents.DotNetBar.ButtonX()
        Me.BtnYear3 = New DevComponents.DotNetBar.ButtonX()
        Me.RibbonMonth = New DevComponents.DotNetBar.RibbonBarMergeContainer()
        Me.BtnMonth12 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth11 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth10 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth9 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth8 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth7 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth6 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth5 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth4 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth3 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth2 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnMonth1 = New DevComponents.DotNetBar.ButtonX()
        Me.RibbonYear.SuspendLayout()
        Me.RibbonMonth.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnDay1
        '
        Me.BtnDay1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay1.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay1.Location = New System.Drawing.Point(353, 203)
        Me.BtnDay1.Name = "BtnDay1"
        Me.BtnDay1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay1.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay1.TabIndex = 0
        Me.BtnDay1.Text = "1"
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        '
        'BtnDay2
        '
        Me.BtnDay2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay2.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay2.Location = New System.Drawing.Point(385, 203)
        Me.BtnDay2.Name = "BtnDay2"
        Me.BtnDay2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay2.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay2.TabIndex = 1
        Me.BtnDay2.Text = "1"
        '
        'BtnDay3
        '
        Me.BtnDay3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay3.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay3.Location = New System.Drawing.Point(417, 203)
        Me.BtnDay3.Name = "BtnDay3"
        Me.BtnDay3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay3.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay3.TabIndex = 2
        Me.BtnDay3.Text = "1"
        '
        'BtnDay4
        '
        Me.BtnDay4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay4.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay4.Location = New System.Drawing.Point(449, 203)
        Me.BtnDay4.Name = "BtnDay4"
        Me.BtnDay4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay4.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay4.TabIndex = 3
        Me.BtnDay4.Text = "1"
        '
        'BtnDay5
        '
        Me.BtnDay5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay5.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay5.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay5.Location = New System.Drawing.Point(481, 203)
        Me.BtnDay5.Name = "BtnDay5"
        Me.BtnDay5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay5.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay5.TabIndex = 4
        Me.BtnDay5.Text = "1"
        '
        'BtnDay6
        '
        Me.BtnDay6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay6.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay6.Location = New System.Drawing.Point(513, 203)
        Me.BtnDay6.Name = "BtnDay6"
        Me.BtnDay6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay6.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay6.TabIndex = 5
        Me.BtnDay6.Text = "1"
        '
        'BtnDay7
        '
        Me.BtnDay7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay7.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay7.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay7.Location = New System.Drawing.Point(545, 203)
        Me.BtnDay7.Name = "BtnDay7"
        Me.BtnDay7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay7.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay7.TabIndex = 6
        Me.BtnDay7.Text = "1"
        '
        'BtnDay8
        '
        Me.BtnDay8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay8.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay8.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay8.Location = New System.Drawing.Point(577, 203)
        Me.BtnDay8.Name = "BtnDay8"
        Me.BtnDay8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay8.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay8.TabIndex = 7
        Me.BtnDay8.Text = "1"
        '
        'BtnDay9
        '
        Me.BtnDay9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay9.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay9.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay9.Location = New System.Drawing.Point(609, 203)
        Me.BtnDay9.Name = "BtnDay9"
        Me.BtnDay9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay9.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay9.TabIndex = 8
        Me.BtnDay9.Text = "1"
        '
        'BtnDay10
        '
        Me.BtnDay10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay10.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay10.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay10.Location = New System.Drawing.Point(641, 203)
        Me.BtnDay10.Name = "BtnDay10"
        Me.BtnDay10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay10.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay10.TabIndex = 9
        Me.BtnDay10.Text = "1"
        '
        'BtnDay11
        '
        Me.BtnDay11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay11.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay11.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay11.Location = New System.Drawing.Point(353, 232)
        Me.BtnDay11.Name = "BtnDay11"
        Me.BtnDay11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay11.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay11.TabIndex = 10
        Me.BtnDay11.Text = "1"
        '
        'BtnDay12
        '
        Me.BtnDay12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay12.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay12.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay12.Location = New System.Drawing.Point(385, 232)
        Me.BtnDay12.Name = "BtnDay12"
        Me.BtnDay12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay12.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay12.TabIndex = 11
        Me.BtnDay12.Text = "1"
        '
        'BtnDay13
        '
        Me.BtnDay13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay13.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay13.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay13.Location = New System.Drawing.Point(417, 232)
        Me.BtnDay13.Name = "BtnDay13"
        Me.BtnDay13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay13.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay13.TabIndex = 12
        Me.BtnDay13.Text = "1"
        '
        'BtnDay14
        '
        Me.BtnDay14.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay14.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay14.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay14.Location = New System.Drawing.Point(449, 232)
        Me.BtnDay14.Name = "BtnDay14"
        Me.BtnDay14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay14.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay14.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay14.TabIndex = 13
        Me.BtnDay14.Text = "1"
        '
        'BtnDay15
        '
        Me.BtnDay15.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay15.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay15.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay15.Location = New System.Drawing.Point(481, 232)
        Me.BtnDay15.Name = "BtnDay15"
        Me.BtnDay15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay15.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay15.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay15.TabIndex = 14
        Me.BtnDay15.Text = "1"
        '
        'BtnDay16
        '
        Me.BtnDay16.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay16.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay16.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay16.Location = New System.Drawing.Point(513, 232)
        Me.BtnDay16.Name = "BtnDay16"
        Me.BtnDay16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay16.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay16.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay16.TabIndex = 15
        Me.BtnDay16.Text = "1"
        '
        'BtnDay17
        '
        Me.BtnDay17.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay17.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay17.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay17.Location = New System.Drawing.Point(545, 232)
        Me.BtnDay17.Name = "BtnDay17"
        Me.BtnDay17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay17.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay17.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay17.TabIndex = 16
        Me.BtnDay17.Text = "1"
        '
        'BtnDay18
        '
        Me.BtnDay18.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay18.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay18.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay18.Location = New System.Drawing.Point(577, 232)
        Me.BtnDay18.Name = "BtnDay18"
        Me.BtnDay18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay18.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay18.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay18.TabIndex = 17
        Me.BtnDay18.Text = "1"
        '
        'BtnDay19
        '
        Me.BtnDay19.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay19.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay19.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay19.Location = New System.Drawing.Point(609, 232)
        Me.BtnDay19.Name = "BtnDay19"
        Me.BtnDay19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay19.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay19.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay19.TabIndex = 18
        Me.BtnDay19.Text = "1"
        '
        'BtnDay20
        '
        Me.BtnDay20.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay20.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay20.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay20.Location = New System.Drawing.Point(641, 232)
        Me.BtnDay20.Name = "BtnDay20"
        Me.BtnDay20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay20.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay20.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay20.TabIndex = 19
        Me.BtnDay20.Text = "1"
        '
        'BtnDay40
        '
        Me.BtnDay40.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay40.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay40.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay40.Location = New System.Drawing.Point(641, 290)
        Me.BtnDay40.Name = "BtnDay40"
        Me.BtnDay40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay40.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay40.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay40.TabIndex = 39
        Me.BtnDay40.Text = "1"
        '
        'BtnDay39
        '
        Me.BtnDay39.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay39.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay39.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay39.Location = New System.Drawing.Point(609, 290)
        Me.BtnDay39.Name = "BtnDay39"
        Me.BtnDay39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay39.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay39.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay39.TabIndex = 38
        Me.BtnDay39.Text = "1"
        '
        'BtnDay38
        '
        Me.BtnDay38.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay38.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay38.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay38.Location = New System.Drawing.Point(577, 290)
        Me.BtnDay38.Name = "BtnDay38"
        Me.BtnDay38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay38.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay38.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay38.TabIndex = 37
        Me.BtnDay38.Text = "1"
        '
        'BtnDay37
        '
        Me.BtnDay37.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay37.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay37.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay37.Location = New System.Drawing.Point(545, 290)
        Me.BtnDay37.Name = "BtnDay37"
        Me.BtnDay37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay37.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay37.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay37.TabIndex = 36
        Me.BtnDay37.Text = "1"
        '
        'BtnDay36
        '
        Me.BtnDay36.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay36.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay36.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay36.Location = New System.Drawing.Point(513, 290)
        Me.BtnDay36.Name = "BtnDay36"
        Me.BtnDay36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay36.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay36.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay36.TabIndex = 35
        Me.BtnDay36.Text = "1"
        '
        'BtnDay35
        '
        Me.BtnDay35.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay35.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay35.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay35.Location = New System.Drawing.Point(481, 290)
        Me.BtnDay35.Name = "BtnDay35"
        Me.BtnDay35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay35.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay35.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay35.TabIndex = 34
        Me.BtnDay35.Text = "1"
        '
        'BtnDay34
        '
        Me.BtnDay34.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay34.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay34.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay34.Location = New System.Drawing.Point(449, 290)
        Me.BtnDay34.Name = "BtnDay34"
        Me.BtnDay34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay34.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay34.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay34.TabIndex = 33
        Me.BtnDay34.Text = "1"
        '
        'BtnDay33
        '
        Me.BtnDay33.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay33.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay33.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay33.Location = New System.Drawing.Point(417, 290)
        Me.BtnDay33.Name = "BtnDay33"
        Me.BtnDay33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay33.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay33.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay33.TabIndex = 32
        Me.BtnDay33.Text = "1"
        '
        'BtnDay32
        '
        Me.BtnDay32.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay32.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay32.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay32.Location = New System.Drawing.Point(385, 290)
        Me.BtnDay32.Name = "BtnDay32"
        Me.BtnDay32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay32.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay32.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay32.TabIndex = 31
        Me.BtnDay32.Text = "1"
        '
        'BtnDay31
        '
        Me.BtnDay31.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay31.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay31.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay31.Location = New System.Drawing.Point(353, 290)
        Me.BtnDay31.Name = "BtnDay31"
        Me.BtnDay31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay31.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay31.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay31.TabIndex = 30
        Me.BtnDay31.Text = "1"
        '
        'BtnDay30
        '
        Me.BtnDay30.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay30.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay30.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay30.Location = New System.Drawing.Point(641, 261)
        Me.BtnDay30.Name = "BtnDay30"
        Me.BtnDay30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay30.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay30.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay30.TabIndex = 29
        Me.BtnDay30.Text = "1"
        '
        'BtnDay29
        '
        Me.BtnDay29.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay29.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay29.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay29.Location = New System.Drawing.Point(609, 261)
        Me.BtnDay29.Name = "BtnDay29"
        Me.BtnDay29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay29.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay29.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay29.TabIndex = 28
        Me.BtnDay29.Text = "1"
        '
        'BtnDay28
        '
        Me.BtnDay28.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay28.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay28.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay28.Location = New System.Drawing.Point(577, 261)
        Me.BtnDay28.Name = "BtnDay28"
        Me.BtnDay28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay28.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay28.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay28.TabIndex = 27
        Me.BtnDay28.Text = "1"
        '
        'BtnDay27
        '
        Me.BtnDay27.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay27.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay27.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay27.Location = New System.Drawing.Point(545, 261)
        Me.BtnDay27.Name = "BtnDay27"
        Me.BtnDay27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay27.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay27.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay27.TabIndex = 26
        Me.BtnDay27.Text = "1"
        '
        'BtnDay26
        '
        Me.BtnDay26.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay26.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay26.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay26.Location = New System.Drawing.Point(513, 261)
        Me.BtnDay26.Name = "BtnDay26"
        Me.BtnDay26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay26.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay26.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay26.TabIndex = 25
        Me.BtnDay26.Text = "1"
        '
        'BtnDay25
        '
        Me.BtnDay25.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay25.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay25.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay25.Location = New System.Drawing.Point(481, 261)
        Me.BtnDay25.Name = "BtnDay25"
        Me.BtnDay25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay25.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay25.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay25.TabIndex = 24
        Me.BtnDay25.Text = "1"
        '
        'BtnDay24
        '
        Me.BtnDay24.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay24.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay24.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay24.Location = New System.Drawing.Point(449, 261)
        Me.BtnDay24.Name = "BtnDay24"
        Me.BtnDay24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay24.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay24.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay24.TabIndex = 23
        Me.BtnDay24.Text = "1"
        '
        'BtnDay23
        '
        Me.BtnDay23.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay23.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay23.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay23.Location = New System.Drawing.Point(417, 261)
        Me.BtnDay23.Name = "BtnDay23"
        Me.BtnDay23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay23.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay23.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay23.TabIndex = 22
        Me.BtnDay23.Text = "1"
        '
        'BtnDay22
        '
        Me.BtnDay22.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay22.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay22.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay22.Location = New System.Drawing.Point(385, 261)
        Me.BtnDay22.Name = "BtnDay22"
        Me.BtnDay22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay22.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay22.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay22.TabIndex = 21
        Me.BtnDay22.Text = "1"
        '
        'BtnDay21
        '
        Me.BtnDay21.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay21.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay21.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay21.Location = New System.Drawing.Point(353, 261)
        Me.BtnDay21.Name = "BtnDay21"
        Me.BtnDay21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay21.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay21.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay21.TabIndex = 20
        Me.BtnDay21.Text = "1"
        '
        'BtnDay42
        '
        Me.BtnDay42.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay42.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay42.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay42.Location = New System.Drawing.Point(385, 319)
        Me.BtnDay42.Name = "BtnDay42"
        Me.BtnDay42.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay42.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay42.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay42.TabIndex = 41
        Me.BtnDay42.Text = "1"
        '
        'BtnDay41
        '
        Me.BtnDay41.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDay41.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDay41.Font = New System.Drawing.Font("B Homa", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnDay41.Location = New System.Drawing.Point(353, 319)
        Me.BtnDay41.Name = "BtnDay41"
        Me.BtnDay41.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnDay41.Size = New System.Drawing.Size(26, 23)
        Me.BtnDay41.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDay41.TabIndex = 40
        Me.BtnDay41.Text = "1"
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx6.Location = New System.Drawing.Point(49, 15)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(1, 150)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx6.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 1229
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.Location = New System.Drawing.Point(86, 15)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(1, 150)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx5.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 1228
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Location = New System.Drawing.Point(123, 15)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(1, 150)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx4.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 1227
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Location = New System.Drawing.Point(161, 15)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(1, 150)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx3.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 1226
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Location = New System.Drawing.Point(197, 15)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(1, 150)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 1225
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Location = New System.Drawing.Point(234, 15)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(1, 150)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 1224
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Image = CType(resources.GetObject("ButtonX2.Image"), System.Drawing.Image)
        Me.ButtonX2.Location = New System.Drawing.Point(8, 159)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(20, 22)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 1232
        Me.ButtonX2.Tooltip = "ماه قبل"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.BackColor = System.Drawing.Color.Transparent
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(253, 159)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(20, 22)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 1231
        Me.ButtonX1.Tooltip = "ماه بعد"
        '
        'lblTodayTitle
        '
        Me.lblTodayTitle.AutoSize = True
        Me.lblTodayTitle.Location = New System.Drawing.Point(88, 168)
        Me.lblTodayTitle.Name = "lblTodayTitle"
        Me.lblTodayTitle.Size = New System.Drawing.Size(56, 13)
        Me.lblTodayTitle.TabIndex = 1233
        Me.lblTodayTitle.TabStop = True
        Me.lblTodayTitle.Text = "LinkLabel1"
        '
        'LBlWeekDay1
        '
        Me.LBlWeekDay1.AutoSize = True
        Me.LBlWeekDay1.BackColor = System.Drawing.Color.Transparent
        Me.LBlWeekDay1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBlWeekDay1.Location = New System.Drawing.Point(243, 12)
        Me.LBlWeekDay1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LBlWeekDay1.Name = "LBlWeekDay1"
        Me.LBlWeekDay1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBlWeekDay1.Size = New System.Drawing.Size(24, 16)
        Me.LBlWeekDay1.TabIndex = 1240
        Me.LBlWeekDay1.Text = "ش"
        '
        'LBlWeekDay2
        '
        Me.LBlWeekDay2.AutoSize = True
        Me.LBlWeekDay2.BackColor = System.Drawing.Color.Transparent
        Me.LBlWeekDay2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBlWeekDay2.Location = New System.Drawing.Point(208, 12)
        Me.LBlWeekDay2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LBlWeekDay2.Name = "LBlWeekDay2"
        Me.LBlWeekDay2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBlWeekDay2.Size = New System.Drawing.Size(19, 16)
        Me.LBlWeekDay2.TabIndex = 1239
        Me.LBlWeekDay2.Text = "ی"
        '
        'LBlWeekDay3
        '
        Me.LBlWeekDay3.AutoSize = True
        Me.LBlWeekDay3.BackColor = System.Drawing.Color.Transparent
        Me.LBlWeekDay3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBlWeekDay3.Location = New System.Drawing.Point(173, 12)
        Me.LBlWeekDay3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LBlWeekDay3.Name = "LBlWeekDay3"
        Me.LBlWeekDay3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBlWeekDay3.Size = New System.Drawing.Size(14, 16)
        Me.LBlWeekDay3.TabIndex = 1238
        Me.LBlWeekDay3.Text = "د"
        '
        'LBlWeekDay4
        '
        Me.LBlWeekDay4.AutoSize = True
        Me.LBlWeekDay4.BackColor = System.Drawing.Color.Transparent
        Me.LBlWeekDay4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBlWeekDay4.Location = New System.Drawing.Point(131, 12)
        Me.LBlWeekDay4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LBlWeekDay4.Name = "LBlWeekDay4"
        Me.LBlWeekDay4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBlWeekDay4.Size = New System.Drawing.Size(24, 16)
        Me.LBlWeekDay4.TabIndex = 1237
        Me.LBlWeekDay4.Text = "س"
        '
        'LBlWeekDay5
        '
        Me.LBlWeekDay5.AutoSize = True
        Me.LBlWeekDay5.BackColor = System.Drawing.Color.Transparent
        Me.LBlWeekDay5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBlWeekDay5.Location = New System.Drawing.Point(98, 12)
        Me.LBlWeekDay5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LBlWeekDay5.Name = "LBlWeekDay5"
        Me.LBlWeekDay5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBlWeekDay5.Size = New System.Drawing.Size(16, 16)
        Me.LBlWeekDay5.TabIndex = 1236
        Me.LBlWeekDay5.Text = "چ"
        '
        'LBlWeekDay6
        '
        Me.LBlWeekDay6.AutoSize = True
        Me.LBlWeekDay6.BackColor = System.Drawing.Color.Transparent
        Me.LBlWeekDay6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBlWeekDay6.Location = New System.Drawing.Point(61, 12)
        Me.LBlWeekDay6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LBlWeekDay6.Name = "LBlWeekDay6"
        Me.LBlWeekDay6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBlWeekDay6.Size = New System.Drawing.Size(19, 16)
        Me.LBlWeekDay6.TabIndex = 1235
        Me.LBlWeekDay6.Text = "پ"
        '
        'LBlWeekDay7
        '
        Me.LBlWeekDay7.AutoSize = True
        Me.LBlWeekDay7.BackColor = System.Drawing.Color.Transparent
        Me.LBlWeekDay7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBlWeekDay7.ForeColor = System.Drawing.Color.Red
        Me.LBlWeekDay7.Location = New System.Drawing.Point(25, 12)
        Me.LBlWeekDay7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LBlWeekDay7.Name = "LBlWeekDay7"
        Me.LBlWeekDay7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBlWeekDay7.Size = New System.Drawing.Size(16, 16)
        Me.LBlWeekDay7.TabIndex = 1234
        Me.LBlWeekDay7.Text = "ج"
        '
        'lblMiLDay42
        '
        Me.lblMiLDay42.AutoSize = True
        Me.lblMiLDay42.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay42.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay42.Location = New System.Drawing.Point(371, 462)
        Me.lblMiLDay42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay42.Name = "lblMiLDay42"
        Me.lblMiLDay42.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay42.TabIndex = 1282
        Me.lblMiLDay42.Text = "1"
        Me.lblMiLDay42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay41
        '
        Me.lblMiLDay41.AutoSize = True
        Me.lblMiLDay41.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay41.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay41.Location = New System.Drawing.Point(351, 462)
        Me.lblMiLDay41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay41.Name = "lblMiLDay41"
        Me.lblMiLDay41.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay41.TabIndex = 1281
        Me.lblMiLDay41.Text = "1"
        Me.lblMiLDay41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay40
        '
        Me.lblMiLDay40.AutoSize = True
        Me.lblMiLDay40.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay40.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay40.Location = New System.Drawing.Point(521, 433)
        Me.lblMiLDay40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay40.Name = "lblMiLDay40"
        Me.lblMiLDay40.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay40.TabIndex = 1280
        Me.lblMiLDay40.Text = "1"
        Me.lblMiLDay40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay39
        '
        Me.lblMiLDay39.AutoSize = True
        Me.lblMiLDay39.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay39.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay39.Location = New System.Drawing.Point(504, 433)
        Me.lblMiLDay39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay39.Name = "lblMiLDay39"
        Me.lblMiLDay39.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay39.TabIndex = 1279
        Me.lblMiLDay39.Text = "1"
        Me.lblMiLDay39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay38
        '
        Me.lblMiLDay38.AutoSize = True
        Me.lblMiLDay38.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay38.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay38.Location = New System.Drawing.Point(485, 433)
        Me.lblMiLDay38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay38.Name = "lblMiLDay38"
        Me.lblMiLDay38.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay38.TabIndex = 1278
        Me.lblMiLDay38.Text = "1"
        Me.lblMiLDay38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay37
        '
        Me.lblMiLDay37.AutoSize = True
        Me.lblMiLDay37.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay37.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay37.Location = New System.Drawing.Point(465, 433)
        Me.lblMiLDay37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay37.Name = "lblMiLDay37"
        Me.lblMiLDay37.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay37.TabIndex = 1277
        Me.lblMiLDay37.Text = "1"
        Me.lblMiLDay37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay1
        '
        Me.lblMiLDay1.AutoSize = True
        Me.lblMiLDay1.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay1.Location = New System.Drawing.Point(351, 363)
        Me.lblMiLDay1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay1.Name = "lblMiLDay1"
        Me.lblMiLDay1.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay1.TabIndex = 1241
        Me.lblMiLDay1.Text = "1"
        Me.lblMiLDay1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay36
        '
        Me.lblMiLDay36.AutoSize = True
        Me.lblMiLDay36.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay36.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay36.Location = New System.Drawing.Point(447, 433)
        Me.lblMiLDay36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay36.Name = "lblMiLDay36"
        Me.lblMiLDay36.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay36.TabIndex = 1276
        Me.lblMiLDay36.Text = "1"
        Me.lblMiLDay36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay2
        '
        Me.lblMiLDay2.AutoSize = True
        Me.lblMiLDay2.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay2.Location = New System.Drawing.Point(371, 363)
        Me.lblMiLDay2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay2.Name = "lblMiLDay2"
        Me.lblMiLDay2.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay2.TabIndex = 1242
        Me.lblMiLDay2.Text = "1"
        Me.lblMiLDay2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay35
        '
        Me.lblMiLDay35.AutoSize = True
        Me.lblMiLDay35.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay35.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay35.Location = New System.Drawing.Point(428, 433)
        Me.lblMiLDay35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay35.Name = "lblMiLDay35"
        Me.lblMiLDay35.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay35.TabIndex = 1275
        Me.lblMiLDay35.Text = "1"
        Me.lblMiLDay35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay3
        '
        Me.lblMiLDay3.AutoSize = True
        Me.lblMiLDay3.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay3.Location = New System.Drawing.Point(390, 363)
        Me.lblMiLDay3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay3.Name = "lblMiLDay3"
        Me.lblMiLDay3.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay3.TabIndex = 1243
        Me.lblMiLDay3.Text = "1"
        Me.lblMiLDay3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay34
        '
        Me.lblMiLDay34.AutoSize = True
        Me.lblMiLDay34.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay34.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay34.Location = New System.Drawing.Point(409, 433)
        Me.lblMiLDay34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay34.Name = "lblMiLDay34"
        Me.lblMiLDay34.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay34.TabIndex = 1274
        Me.lblMiLDay34.Text = "1"
        Me.lblMiLDay34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay4
        '
        Me.lblMiLDay4.AutoSize = True
        Me.lblMiLDay4.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay4.Location = New System.Drawing.Point(409, 363)
        Me.lblMiLDay4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay4.Name = "lblMiLDay4"
        Me.lblMiLDay4.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay4.TabIndex = 1244
        Me.lblMiLDay4.Text = "1"
        Me.lblMiLDay4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay33
        '
        Me.lblMiLDay33.AutoSize = True
        Me.lblMiLDay33.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay33.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay33.Location = New System.Drawing.Point(390, 433)
        Me.lblMiLDay33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay33.Name = "lblMiLDay33"
        Me.lblMiLDay33.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay33.TabIndex = 1273
        Me.lblMiLDay33.Text = "1"
        Me.lblMiLDay33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay5
        '
        Me.lblMiLDay5.AutoSize = True
        Me.lblMiLDay5.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay5.Location = New System.Drawing.Point(428, 363)
        Me.lblMiLDay5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay5.Name = "lblMiLDay5"
        Me.lblMiLDay5.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay5.TabIndex = 1245
        Me.lblMiLDay5.Text = "1"
        Me.lblMiLDay5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay32
        '
        Me.lblMiLDay32.AutoSize = True
        Me.lblMiLDay32.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay32.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay32.Location = New System.Drawing.Point(371, 433)
        Me.lblMiLDay32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay32.Name = "lblMiLDay32"
        Me.lblMiLDay32.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay32.TabIndex = 1272
        Me.lblMiLDay32.Text = "1"
        Me.lblMiLDay32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay6
        '
        Me.lblMiLDay6.AutoSize = True
        Me.lblMiLDay6.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay6.Location = New System.Drawing.Point(447, 363)
        Me.lblMiLDay6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay6.Name = "lblMiLDay6"
        Me.lblMiLDay6.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay6.TabIndex = 1246
        Me.lblMiLDay6.Text = "1"
        Me.lblMiLDay6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay31
        '
        Me.lblMiLDay31.AutoSize = True
        Me.lblMiLDay31.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay31.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay31.Location = New System.Drawing.Point(351, 433)
        Me.lblMiLDay31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay31.Name = "lblMiLDay31"
        Me.lblMiLDay31.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay31.TabIndex = 1271
        Me.lblMiLDay31.Text = "1"
        Me.lblMiLDay31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay7
        '
        Me.lblMiLDay7.AutoSize = True
        Me.lblMiLDay7.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay7.Location = New System.Drawing.Point(465, 363)
        Me.lblMiLDay7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay7.Name = "lblMiLDay7"
        Me.lblMiLDay7.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay7.TabIndex = 1247
        Me.lblMiLDay7.Text = "1"
        Me.lblMiLDay7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay30
        '
        Me.lblMiLDay30.AutoSize = True
        Me.lblMiLDay30.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay30.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay30.Location = New System.Drawing.Point(521, 410)
        Me.lblMiLDay30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay30.Name = "lblMiLDay30"
        Me.lblMiLDay30.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay30.TabIndex = 1270
        Me.lblMiLDay30.Text = "1"
        Me.lblMiLDay30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay8
        '
        Me.lblMiLDay8.AutoSize = True
        Me.lblMiLDay8.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay8.Location = New System.Drawing.Point(485, 363)
        Me.lblMiLDay8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay8.Name = "lblMiLDay8"
        Me.lblMiLDay8.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay8.TabIndex = 1248
        Me.lblMiLDay8.Text = "1"
        Me.lblMiLDay8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay29
        '
        Me.lblMiLDay29.AutoSize = True
        Me.lblMiLDay29.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay29.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay29.Location = New System.Drawing.Point(504, 410)
        Me.lblMiLDay29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay29.Name = "lblMiLDay29"
        Me.lblMiLDay29.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay29.TabIndex = 1269
        Me.lblMiLDay29.Text = "1"
        Me.lblMiLDay29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay9
        '
        Me.lblMiLDay9.AutoSize = True
        Me.lblMiLDay9.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay9.Location = New System.Drawing.Point(504, 363)
        Me.lblMiLDay9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay9.Name = "lblMiLDay9"
        Me.lblMiLDay9.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay9.TabIndex = 1249
        Me.lblMiLDay9.Text = "1"
        Me.lblMiLDay9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay28
        '
        Me.lblMiLDay28.AutoSize = True
        Me.lblMiLDay28.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay28.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay28.Location = New System.Drawing.Point(485, 410)
        Me.lblMiLDay28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay28.Name = "lblMiLDay28"
        Me.lblMiLDay28.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay28.TabIndex = 1268
        Me.lblMiLDay28.Text = "1"
        Me.lblMiLDay28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay10
        '
        Me.lblMiLDay10.AutoSize = True
        Me.lblMiLDay10.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay10.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay10.Location = New System.Drawing.Point(521, 363)
        Me.lblMiLDay10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay10.Name = "lblMiLDay10"
        Me.lblMiLDay10.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay10.TabIndex = 1250
        Me.lblMiLDay10.Text = "1"
        Me.lblMiLDay10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay27
        '
        Me.lblMiLDay27.AutoSize = True
        Me.lblMiLDay27.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay27.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay27.Location = New System.Drawing.Point(465, 410)
        Me.lblMiLDay27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay27.Name = "lblMiLDay27"
        Me.lblMiLDay27.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay27.TabIndex = 1267
        Me.lblMiLDay27.Text = "1"
        Me.lblMiLDay27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay11
        '
        Me.lblMiLDay11.AutoSize = True
        Me.lblMiLDay11.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay11.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay11.Location = New System.Drawing.Point(351, 387)
        Me.lblMiLDay11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay11.Name = "lblMiLDay11"
        Me.lblMiLDay11.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay11.TabIndex = 1251
        Me.lblMiLDay11.Text = "1"
        Me.lblMiLDay11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay26
        '
        Me.lblMiLDay26.AutoSize = True
        Me.lblMiLDay26.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay26.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay26.Location = New System.Drawing.Point(447, 410)
        Me.lblMiLDay26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay26.Name = "lblMiLDay26"
        Me.lblMiLDay26.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay26.TabIndex = 1266
        Me.lblMiLDay26.Text = "1"
        Me.lblMiLDay26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay12
        '
        Me.lblMiLDay12.AutoSize = True
        Me.lblMiLDay12.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay12.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay12.Location = New System.Drawing.Point(371, 387)
        Me.lblMiLDay12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay12.Name = "lblMiLDay12"
        Me.lblMiLDay12.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay12.TabIndex = 1252
        Me.lblMiLDay12.Text = "1"
        Me.lblMiLDay12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay25
        '
        Me.lblMiLDay25.AutoSize = True
        Me.lblMiLDay25.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay25.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay25.Location = New System.Drawing.Point(428, 410)
        Me.lblMiLDay25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay25.Name = "lblMiLDay25"
        Me.lblMiLDay25.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay25.TabIndex = 1265
        Me.lblMiLDay25.Text = "1"
        Me.lblMiLDay25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay13
        '
        Me.lblMiLDay13.AutoSize = True
        Me.lblMiLDay13.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay13.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay13.Location = New System.Drawing.Point(390, 387)
        Me.lblMiLDay13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay13.Name = "lblMiLDay13"
        Me.lblMiLDay13.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay13.TabIndex = 1253
        Me.lblMiLDay13.Text = "1"
        Me.lblMiLDay13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay24
        '
        Me.lblMiLDay24.AutoSize = True
        Me.lblMiLDay24.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay24.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay24.Location = New System.Drawing.Point(409, 410)
        Me.lblMiLDay24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay24.Name = "lblMiLDay24"
        Me.lblMiLDay24.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay24.TabIndex = 1264
        Me.lblMiLDay24.Text = "1"
        Me.lblMiLDay24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay14
        '
        Me.lblMiLDay14.AutoSize = True
        Me.lblMiLDay14.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay14.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay14.Location = New System.Drawing.Point(409, 387)
        Me.lblMiLDay14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay14.Name = "lblMiLDay14"
        Me.lblMiLDay14.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay14.TabIndex = 1254
        Me.lblMiLDay14.Text = "1"
        Me.lblMiLDay14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay23
        '
        Me.lblMiLDay23.AutoSize = True
        Me.lblMiLDay23.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay23.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay23.Location = New System.Drawing.Point(390, 410)
        Me.lblMiLDay23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay23.Name = "lblMiLDay23"
        Me.lblMiLDay23.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay23.TabIndex = 1263
        Me.lblMiLDay23.Text = "1"
        Me.lblMiLDay23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay15
        '
        Me.lblMiLDay15.AutoSize = True
        Me.lblMiLDay15.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay15.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay15.Location = New System.Drawing.Point(428, 387)
        Me.lblMiLDay15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay15.Name = "lblMiLDay15"
        Me.lblMiLDay15.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay15.TabIndex = 1255
        Me.lblMiLDay15.Text = "1"
        Me.lblMiLDay15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay22
        '
        Me.lblMiLDay22.AutoSize = True
        Me.lblMiLDay22.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay22.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay22.Location = New System.Drawing.Point(371, 410)
        Me.lblMiLDay22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay22.Name = "lblMiLDay22"
        Me.lblMiLDay22.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay22.TabIndex = 1262
        Me.lblMiLDay22.Text = "1"
        Me.lblMiLDay22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay16
        '
        Me.lblMiLDay16.AutoSize = True
        Me.lblMiLDay16.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay16.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay16.Location = New System.Drawing.Point(447, 387)
        Me.lblMiLDay16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay16.Name = "lblMiLDay16"
        Me.lblMiLDay16.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay16.TabIndex = 1256
        Me.lblMiLDay16.Text = "1"
        Me.lblMiLDay16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay21
        '
        Me.lblMiLDay21.AutoSize = True
        Me.lblMiLDay21.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay21.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay21.Location = New System.Drawing.Point(351, 410)
        Me.lblMiLDay21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay21.Name = "lblMiLDay21"
        Me.lblMiLDay21.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay21.TabIndex = 1261
        Me.lblMiLDay21.Text = "1"
        Me.lblMiLDay21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay17
        '
        Me.lblMiLDay17.AutoSize = True
        Me.lblMiLDay17.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay17.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay17.Location = New System.Drawing.Point(465, 387)
        Me.lblMiLDay17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay17.Name = "lblMiLDay17"
        Me.lblMiLDay17.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay17.TabIndex = 1257
        Me.lblMiLDay17.Text = "1"
        Me.lblMiLDay17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay20
        '
        Me.lblMiLDay20.AutoSize = True
        Me.lblMiLDay20.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay20.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay20.Location = New System.Drawing.Point(521, 387)
        Me.lblMiLDay20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay20.Name = "lblMiLDay20"
        Me.lblMiLDay20.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay20.TabIndex = 1260
        Me.lblMiLDay20.Text = "1"
        Me.lblMiLDay20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay18
        '
        Me.lblMiLDay18.AutoSize = True
        Me.lblMiLDay18.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay18.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay18.Location = New System.Drawing.Point(485, 387)
        Me.lblMiLDay18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay18.Name = "lblMiLDay18"
        Me.lblMiLDay18.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay18.TabIndex = 1258
        Me.lblMiLDay18.Text = "1"
        Me.lblMiLDay18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiLDay19
        '
        Me.lblMiLDay19.AutoSize = True
        Me.lblMiLDay19.BackColor = System.Drawing.Color.Transparent
        Me.lblMiLDay19.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiLDay19.Location = New System.Drawing.Point(504, 387)
        Me.lblMiLDay19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMiLDay19.Name = "lblMiLDay19"
        Me.lblMiLDay19.Size = New System.Drawing.Size(10, 11)
        Me.lblMiLDay19.TabIndex = 1259
        Me.lblMiLDay19.Text = "1"
        Me.lblMiLDay19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay42
        '
        Me.lblGHDay42.AutoSize = True
        Me.lblGHDay42.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay42.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay42.Location = New System.Drawing.Point(569, 470)
        Me.lblGHDay42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay42.Name = "lblGHDay42"
        Me.lblGHDay42.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay42.TabIndex = 1324
        Me.lblGHDay42.Text = "1"
        Me.lblGHDay42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay41
        '
        Me.lblGHDay41.AutoSize = True
        Me.lblGHDay41.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay41.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay41.Location = New System.Drawing.Point(549, 470)
        Me.lblGHDay41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay41.Name = "lblGHDay41"
        Me.lblGHDay41.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay41.TabIndex = 1323
        Me.lblGHDay41.Text = "1"
        Me.lblGHDay41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay40
        '
        Me.lblGHDay40.AutoSize = True
        Me.lblGHDay40.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay40.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay40.Location = New System.Drawing.Point(719, 441)
        Me.lblGHDay40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay40.Name = "lblGHDay40"
        Me.lblGHDay40.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay40.TabIndex = 1322
        Me.lblGHDay40.Text = "1"
        Me.lblGHDay40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay39
        '
        Me.lblGHDay39.AutoSize = True
        Me.lblGHDay39.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay39.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay39.Location = New System.Drawing.Point(702, 441)
        Me.lblGHDay39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay39.Name = "lblGHDay39"
        Me.lblGHDay39.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay39.TabIndex = 1321
        Me.lblGHDay39.Text = "1"
        Me.lblGHDay39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay38
        '
        Me.lblGHDay38.AutoSize = True
        Me.lblGHDay38.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay38.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay38.Location = New System.Drawing.Point(683, 441)
        Me.lblGHDay38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay38.Name = "lblGHDay38"
        Me.lblGHDay38.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay38.TabIndex = 1320
        Me.lblGHDay38.Text = "1"
        Me.lblGHDay38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay37
        '
        Me.lblGHDay37.AutoSize = True
        Me.lblGHDay37.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay37.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay37.Location = New System.Drawing.Point(663, 441)
        Me.lblGHDay37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay37.Name = "lblGHDay37"
        Me.lblGHDay37.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay37.TabIndex = 1319
        Me.lblGHDay37.Text = "1"
        Me.lblGHDay37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay1
        '
        Me.lblGHDay1.AutoSize = True
        Me.lblGHDay1.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay1.Location = New System.Drawing.Point(549, 363)
        Me.lblGHDay1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay1.Name = "lblGHDay1"
        Me.lblGHDay1.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay1.TabIndex = 1283
        Me.lblGHDay1.Text = "1"
        Me.lblGHDay1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay36
        '
        Me.lblGHDay36.AutoSize = True
        Me.lblGHDay36.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay36.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay36.Location = New System.Drawing.Point(645, 441)
        Me.lblGHDay36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay36.Name = "lblGHDay36"
        Me.lblGHDay36.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay36.TabIndex = 1318
        Me.lblGHDay36.Text = "1"
        Me.lblGHDay36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay2
        '
        Me.lblGHDay2.AutoSize = True
        Me.lblGHDay2.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay2.Location = New System.Drawing.Point(569, 363)
        Me.lblGHDay2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay2.Name = "lblGHDay2"
        Me.lblGHDay2.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay2.TabIndex = 1284
        Me.lblGHDay2.Text = "1"
        Me.lblGHDay2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay35
        '
        Me.lblGHDay35.AutoSize = True
        Me.lblGHDay35.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay35.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay35.Location = New System.Drawing.Point(626, 441)
        Me.lblGHDay35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay35.Name = "lblGHDay35"
        Me.lblGHDay35.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay35.TabIndex = 1317
        Me.lblGHDay35.Text = "1"
        Me.lblGHDay35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay3
        '
        Me.lblGHDay3.AutoSize = True
        Me.lblGHDay3.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay3.Location = New System.Drawing.Point(588, 363)
        Me.lblGHDay3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay3.Name = "lblGHDay3"
        Me.lblGHDay3.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay3.TabIndex = 1285
        Me.lblGHDay3.Text = "1"
        Me.lblGHDay3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay34
        '
        Me.lblGHDay34.AutoSize = True
        Me.lblGHDay34.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay34.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay34.Location = New System.Drawing.Point(607, 441)
        Me.lblGHDay34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay34.Name = "lblGHDay34"
        Me.lblGHDay34.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay34.TabIndex = 1316
        Me.lblGHDay34.Text = "1"
        Me.lblGHDay34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay4
        '
        Me.lblGHDay4.AutoSize = True
        Me.lblGHDay4.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay4.Location = New System.Drawing.Point(607, 363)
        Me.lblGHDay4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay4.Name = "lblGHDay4"
        Me.lblGHDay4.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay4.TabIndex = 1286
        Me.lblGHDay4.Text = "1"
        Me.lblGHDay4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay33
        '
        Me.lblGHDay33.AutoSize = True
        Me.lblGHDay33.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay33.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay33.Location = New System.Drawing.Point(588, 441)
        Me.lblGHDay33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay33.Name = "lblGHDay33"
        Me.lblGHDay33.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay33.TabIndex = 1315
        Me.lblGHDay33.Text = "1"
        Me.lblGHDay33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay5
        '
        Me.lblGHDay5.AutoSize = True
        Me.lblGHDay5.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay5.Location = New System.Drawing.Point(626, 363)
        Me.lblGHDay5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay5.Name = "lblGHDay5"
        Me.lblGHDay5.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay5.TabIndex = 1287
        Me.lblGHDay5.Text = "1"
        Me.lblGHDay5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay32
        '
        Me.lblGHDay32.AutoSize = True
        Me.lblGHDay32.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay32.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay32.Location = New System.Drawing.Point(569, 441)
        Me.lblGHDay32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay32.Name = "lblGHDay32"
        Me.lblGHDay32.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay32.TabIndex = 1314
        Me.lblGHDay32.Text = "1"
        Me.lblGHDay32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay6
        '
        Me.lblGHDay6.AutoSize = True
        Me.lblGHDay6.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay6.Location = New System.Drawing.Point(645, 363)
        Me.lblGHDay6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay6.Name = "lblGHDay6"
        Me.lblGHDay6.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay6.TabIndex = 1288
        Me.lblGHDay6.Text = "1"
        Me.lblGHDay6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay31
        '
        Me.lblGHDay31.AutoSize = True
        Me.lblGHDay31.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay31.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay31.Location = New System.Drawing.Point(549, 441)
        Me.lblGHDay31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay31.Name = "lblGHDay31"
        Me.lblGHDay31.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay31.TabIndex = 1313
        Me.lblGHDay31.Text = "1"
        Me.lblGHDay31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay7
        '
        Me.lblGHDay7.AutoSize = True
        Me.lblGHDay7.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay7.Location = New System.Drawing.Point(663, 363)
        Me.lblGHDay7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay7.Name = "lblGHDay7"
        Me.lblGHDay7.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay7.TabIndex = 1289
        Me.lblGHDay7.Text = "1"
        Me.lblGHDay7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay30
        '
        Me.lblGHDay30.AutoSize = True
        Me.lblGHDay30.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay30.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay30.Location = New System.Drawing.Point(719, 418)
        Me.lblGHDay30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay30.Name = "lblGHDay30"
        Me.lblGHDay30.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay30.TabIndex = 1312
        Me.lblGHDay30.Text = "1"
        Me.lblGHDay30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay8
        '
        Me.lblGHDay8.AutoSize = True
        Me.lblGHDay8.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay8.Location = New System.Drawing.Point(683, 363)
        Me.lblGHDay8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay8.Name = "lblGHDay8"
        Me.lblGHDay8.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay8.TabIndex = 1290
        Me.lblGHDay8.Text = "1"
        Me.lblGHDay8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay29
        '
        Me.lblGHDay29.AutoSize = True
        Me.lblGHDay29.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay29.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay29.Location = New System.Drawing.Point(702, 418)
        Me.lblGHDay29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay29.Name = "lblGHDay29"
        Me.lblGHDay29.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay29.TabIndex = 1311
        Me.lblGHDay29.Text = "1"
        Me.lblGHDay29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay9
        '
        Me.lblGHDay9.AutoSize = True
        Me.lblGHDay9.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay9.Location = New System.Drawing.Point(702, 363)
        Me.lblGHDay9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay9.Name = "lblGHDay9"
        Me.lblGHDay9.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay9.TabIndex = 1291
        Me.lblGHDay9.Text = "1"
        Me.lblGHDay9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay28
        '
        Me.lblGHDay28.AutoSize = True
        Me.lblGHDay28.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay28.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay28.Location = New System.Drawing.Point(683, 418)
        Me.lblGHDay28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay28.Name = "lblGHDay28"
        Me.lblGHDay28.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay28.TabIndex = 1310
        Me.lblGHDay28.Text = "1"
        Me.lblGHDay28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay10
        '
        Me.lblGHDay10.AutoSize = True
        Me.lblGHDay10.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay10.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay10.Location = New System.Drawing.Point(719, 363)
        Me.lblGHDay10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay10.Name = "lblGHDay10"
        Me.lblGHDay10.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay10.TabIndex = 1292
        Me.lblGHDay10.Text = "1"
        Me.lblGHDay10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay27
        '
        Me.lblGHDay27.AutoSize = True
        Me.lblGHDay27.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay27.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay27.Location = New System.Drawing.Point(663, 418)
        Me.lblGHDay27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay27.Name = "lblGHDay27"
        Me.lblGHDay27.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay27.TabIndex = 1309
        Me.lblGHDay27.Text = "1"
        Me.lblGHDay27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay11
        '
        Me.lblGHDay11.AutoSize = True
        Me.lblGHDay11.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay11.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay11.Location = New System.Drawing.Point(549, 387)
        Me.lblGHDay11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay11.Name = "lblGHDay11"
        Me.lblGHDay11.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay11.TabIndex = 1293
        Me.lblGHDay11.Text = "1"
        Me.lblGHDay11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay26
        '
        Me.lblGHDay26.AutoSize = True
        Me.lblGHDay26.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay26.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay26.Location = New System.Drawing.Point(645, 418)
        Me.lblGHDay26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay26.Name = "lblGHDay26"
        Me.lblGHDay26.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay26.TabIndex = 1308
        Me.lblGHDay26.Text = "1"
        Me.lblGHDay26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay12
        '
        Me.lblGHDay12.AutoSize = True
        Me.lblGHDay12.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay12.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay12.Location = New System.Drawing.Point(569, 387)
        Me.lblGHDay12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay12.Name = "lblGHDay12"
        Me.lblGHDay12.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay12.TabIndex = 1294
        Me.lblGHDay12.Text = "1"
        Me.lblGHDay12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay25
        '
        Me.lblGHDay25.AutoSize = True
        Me.lblGHDay25.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay25.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay25.Location = New System.Drawing.Point(626, 418)
        Me.lblGHDay25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay25.Name = "lblGHDay25"
        Me.lblGHDay25.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay25.TabIndex = 1307
        Me.lblGHDay25.Text = "1"
        Me.lblGHDay25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay13
        '
        Me.lblGHDay13.AutoSize = True
        Me.lblGHDay13.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay13.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay13.Location = New System.Drawing.Point(588, 387)
        Me.lblGHDay13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay13.Name = "lblGHDay13"
        Me.lblGHDay13.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay13.TabIndex = 1295
        Me.lblGHDay13.Text = "1"
        Me.lblGHDay13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay24
        '
        Me.lblGHDay24.AutoSize = True
        Me.lblGHDay24.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay24.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay24.Location = New System.Drawing.Point(607, 418)
        Me.lblGHDay24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay24.Name = "lblGHDay24"
        Me.lblGHDay24.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay24.TabIndex = 1306
        Me.lblGHDay24.Text = "1"
        Me.lblGHDay24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay14
        '
        Me.lblGHDay14.AutoSize = True
        Me.lblGHDay14.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay14.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay14.Location = New System.Drawing.Point(607, 387)
        Me.lblGHDay14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay14.Name = "lblGHDay14"
        Me.lblGHDay14.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay14.TabIndex = 1296
        Me.lblGHDay14.Text = "1"
        Me.lblGHDay14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay23
        '
        Me.lblGHDay23.AutoSize = True
        Me.lblGHDay23.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay23.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay23.Location = New System.Drawing.Point(588, 418)
        Me.lblGHDay23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay23.Name = "lblGHDay23"
        Me.lblGHDay23.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay23.TabIndex = 1305
        Me.lblGHDay23.Text = "1"
        Me.lblGHDay23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay15
        '
        Me.lblGHDay15.AutoSize = True
        Me.lblGHDay15.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay15.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay15.Location = New System.Drawing.Point(626, 387)
        Me.lblGHDay15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay15.Name = "lblGHDay15"
        Me.lblGHDay15.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay15.TabIndex = 1297
        Me.lblGHDay15.Text = "1"
        Me.lblGHDay15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay22
        '
        Me.lblGHDay22.AutoSize = True
        Me.lblGHDay22.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay22.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay22.Location = New System.Drawing.Point(569, 418)
        Me.lblGHDay22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay22.Name = "lblGHDay22"
        Me.lblGHDay22.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay22.TabIndex = 1304
        Me.lblGHDay22.Text = "1"
        Me.lblGHDay22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay16
        '
        Me.lblGHDay16.AutoSize = True
        Me.lblGHDay16.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay16.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay16.Location = New System.Drawing.Point(645, 387)
        Me.lblGHDay16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay16.Name = "lblGHDay16"
        Me.lblGHDay16.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay16.TabIndex = 1298
        Me.lblGHDay16.Text = "1"
        Me.lblGHDay16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay21
        '
        Me.lblGHDay21.AutoSize = True
        Me.lblGHDay21.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay21.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay21.Location = New System.Drawing.Point(549, 418)
        Me.lblGHDay21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay21.Name = "lblGHDay21"
        Me.lblGHDay21.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay21.TabIndex = 1303
        Me.lblGHDay21.Text = "1"
        Me.lblGHDay21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay17
        '
        Me.lblGHDay17.AutoSize = True
        Me.lblGHDay17.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay17.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay17.Location = New System.Drawing.Point(663, 387)
        Me.lblGHDay17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay17.Name = "lblGHDay17"
        Me.lblGHDay17.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay17.TabIndex = 1299
        Me.lblGHDay17.Text = "1"
        Me.lblGHDay17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay20
        '
        Me.lblGHDay20.AutoSize = True
        Me.lblGHDay20.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay20.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay20.Location = New System.Drawing.Point(719, 387)
        Me.lblGHDay20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay20.Name = "lblGHDay20"
        Me.lblGHDay20.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay20.TabIndex = 1302
        Me.lblGHDay20.Text = "1"
        Me.lblGHDay20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay18
        '
        Me.lblGHDay18.AutoSize = True
        Me.lblGHDay18.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay18.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay18.Location = New System.Drawing.Point(683, 387)
        Me.lblGHDay18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay18.Name = "lblGHDay18"
        Me.lblGHDay18.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay18.TabIndex = 1300
        Me.lblGHDay18.Text = "1"
        Me.lblGHDay18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGHDay19
        '
        Me.lblGHDay19.AutoSize = True
        Me.lblGHDay19.BackColor = System.Drawing.Color.Transparent
        Me.lblGHDay19.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGHDay19.Location = New System.Drawing.Point(702, 387)
        Me.lblGHDay19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGHDay19.Name = "lblGHDay19"
        Me.lblGHDay19.Size = New System.Drawing.Size(10, 11)
        Me.lblGHDay19.TabIndex = 1301
        Me.lblGHDay19.Text = "1"
        Me.lblGHDay19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(697, 60)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 26)
        Me.Button1.TabIndex = 1326
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnNextMonth
        '
        Me.btnNextMonth.Location = New System.Drawing.Point(728, 15)
        Me.btnNextMonth.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btnNextMonth.Name = "btnNextMonth"
        Me.btnNextMonth.Size = New System.Drawing.Size(31, 33)
        Me.btnNextMonth.TabIndex = 1327
        Me.btnNextMonth.Text = ">"
        Me.btnNextMonth.UseVisualStyleBackColor = True
        '
        'btnPriorMonth
        '
        Me.btnPriorMonth.Location = New System.Drawing.Point(694, 15)
        Me.btnPriorMonth.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btnPriorMonth.Name = "btnPriorMonth"
        Me.btnPriorMonth.Size = New System.Drawing.Size(32, 33)
        Me.btnPriorMonth.TabIndex = 1325
        Me.btnPriorMonth.Text = "<"
        Me.btnPriorMonth.UseVisualStyleBackColor = True
        '
        'LblDate
        '
        Me.LblDate.AutoSize = True
        Me.LblDate.Location = New System.Drawing.Point(499, 168)
        Me.LblDate.Name = "LblDate"
        Me.LblDate.Size = New System.Drawing.Size(38, 13)
        Me.LblDate.TabIndex = 1330
        Me.LblDate.Text = "Label1"
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(13, 3)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(260, 13)
        Me.lblTitle.TabIndex = 1331
        Me.lblTitle.Text = "Label1"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx7.Location = New System.Drawing.Point(13, 51)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(260, 1)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx7.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx7.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 1332
        '
        'PanelEx8
        '
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx8.Location = New System.Drawing.Point(13, 72)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(260, 1)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx8.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 1333
        '
        'PanelEx9
        '
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx9.Location = New System.Drawing.Point(13, 95)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Size = New System.Drawing.Size(260, 1)
        Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx9.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx9.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx9.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx9.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx9.Style.GradientAngle = 90
        Me.PanelEx9.TabIndex = 1334
        '
        'PanelEx10
        '
        Me.PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx10.Location = New System.Drawing.Point(13, 117)
        Me.PanelEx10.Name = "PanelEx10"
        Me.PanelEx10.Size = New System.Drawing.Size(260, 1)
        Me.PanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx10.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx10.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx10.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx10.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.PanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx10.Style.GradientAngle = 90
        Me.PanelEx10.TabIndex = 1335
        '
        'PanelEx11
        '
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx11.Location = New System.Drawing.Point(13, 139)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Size = New System.Drawing.Size(260, 1)
        Me.PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx11.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx11.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx11.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx11.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.PanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx11.Style.GradientAngle = 90
        Me.PanelEx11.TabIndex = 1336
        '
        'RibbonYear
        '
        Me.RibbonYear.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonYear.Controls.Add(Me.BtnYear7)
        Me.RibbonYear.Controls.Add(Me.BtnYear8)
        Me.RibbonYear.Controls.Add(Me.BtnYear9)
        Me.RibbonYear.Controls.Add(Me.BtnYear4)
        Me.RibbonYear.Controls.Add(Me.BtnYear5)
        Me.RibbonYear.Controls.Add(Me.BtnYear6)
        Me.RibbonYear.Controls.Add(Me.BtnYear1)
        Me.RibbonYear.Controls.Add(Me.BtnYear2)
        Me.RibbonYear.Controls.Add(Me.BtnBack)
        Me.RibbonYear.Controls.Add(Me.BtnNext)
        Me.RibbonYear.Controls.Add(Me.BtnYear3)
        Me.RibbonYear.Location = New System.Drawing.Point(0, 563)
        Me.RibbonYear.Name = "RibbonYear"
        Me.RibbonYear.Size = New System.Drawing.Size(273, 181)
        '
        '
        '
        Me.RibbonYear.Style.Class = ""
        Me.RibbonYear.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonYear.StyleMouseDown.Class = ""
        Me.RibbonYear.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonYear.StyleMouseOver.Class = ""
        Me.RibbonYear.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonYear.TabIndex = 1337
        Me.RibbonYear.Visible = False
        '
        'BtnYear7
        '
        Me.BtnYear7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear7.ColorTable = DevComponents.DotNetBar.eButtonColor.Yellow
        Me.BtnYear7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear7.Location = New System.Drawing.Point(6, 121)
        Me.BtnYear7.Name = "BtnYear7"
        Me.BtnYear7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear7.Size = New System.Drawing.Size(85, 37)
        Me.BtnYear7.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnYear7.TabIndex = 1208
        '
        'BtnYear8
        '
        Me.BtnYear8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear8.ColorTable = DevComponents.DotNetBar.eButtonColor.Yellow
        Me.BtnYear8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear8.Location = New System.Drawing.Point(94, 121)
        Me.BtnYear8.Name = "BtnYear8"
        Me.BtnYear8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear8.Size = New System.Drawing.Size(85, 37)
        Me.BtnYear8.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnYear8.TabIndex = 1209
        '
        'BtnYear9
        '
        Me.BtnYear9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear9.ColorTable = DevComponents.DotNetBar.eButtonColor.Yellow
        Me.BtnYear9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear9.Location = New System.Drawing.Point(182, 121)
        Me.BtnYear9.Name = "BtnYear9"
        Me.BtnYear9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear9.Size = New System.Drawing.Size(85, 37)
        Me.BtnYear9.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnYear9.TabIndex = 1210
        '
        'BtnYear4
        '
        Me.BtnYear4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear4.ColorTable = DevComponents.DotNetBar.eButtonColor.Yellow
        Me.BtnYear4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear4.Location = New System.Drawing.Point(6, 77)
        Me.BtnYear4.Name = "BtnYear4"
        Me.BtnYear4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear4.Size = New System.Drawing.Size(85, 37)
        Me.BtnYear4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnYear4.TabIndex = 1205
        '
        'BtnYear5
        '
        Me.BtnYear5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear5.ColorTable = DevComponents.DotNetBar.eButtonColor.Yellow
        Me.BtnYear5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear5.Location = New System.Drawing.Point(94, 77)
        Me.BtnYear5.Name = "BtnYear5"
        Me.BtnYear5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear5.Size = New System.Drawing.Size(85, 37)
        Me.BtnYear5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnYear5.TabIndex = 1206
        '
        'BtnYear6
        '
        Me.BtnYear6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear6.ColorTable = DevComponents.DotNetBar.eButtonColor.Yellow
        Me.BtnYear6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear6.Location = New System.Drawing.Point(182, 77)
        Me.BtnYear6.Name = "BtnYear6"
        Me.BtnYear6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear6.Size = New System.Drawing.Size(85, 37)
        Me.BtnYear6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnYear6.TabIndex = 1207
        '
        'BtnYear1
        '
        Me.BtnYear1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear1.ColorTable = DevComponents.DotNetBar.eButtonColor.Yellow
        Me.BtnYear1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear1.Location = New System.Drawing.Point(6, 33)
        Me.BtnYear1.Name = "BtnYear1"
        Me.BtnYear1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear1.Size = New System.Drawing.Size(85, 37)
        Me.BtnYear1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnYear1.TabIndex = 1202
        '
        'BtnYear2
        '
        Me.BtnYear2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear2.ColorTable = DevComponents.DotNetBar.eButtonColor.Yellow
        Me.BtnYear2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear2.Location = New System.Drawing.Point(94, 33)
        Me.BtnYear2.Name = "BtnYear2"
        Me.BtnYear2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear2.Size = New System.Drawing.Size(85, 37)
        Me.BtnYear2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnYear2.TabIndex = 1203
        '
        'BtnBack
        '
        Me.BtnBack.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnBack.BackColor = System.Drawing.Color.Transparent
        Me.BtnBack.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnBack.Image = CType(resources.GetObject("BtnBack.Image"), System.Drawing.Image)
        Me.BtnBack.Location = New System.Drawing.Point(6, 4)
        Me.BtnBack.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.BtnBack.Name = "BtnBack"
        Me.BtnBack.Size = New System.Drawing.Size(14, 22)
        Me.BtnBack.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnBack.TabIndex = 1201
        '
        'BtnNext
        '
        Me.BtnNext.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnNext.BackColor = System.Drawing.Color.Transparent
        Me.BtnNext.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnNext.Image = CType(resources.GetObject("BtnNext.Image"), System.Drawing.Image)
        Me.BtnNext.Location = New System.Drawing.Point(253, 4)
        Me.BtnNext.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(14, 22)
        Me.BtnNext.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnNext.TabIndex = 1200
        '
        'BtnYear3
        '
        Me.BtnYear3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYear3.ColorTable = DevComponents.DotNetBar.eButtonColor.Yellow
        Me.BtnYear3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnYear3.Location = New System.Drawing.Point(182, 33)
        Me.BtnYear3.Name = "BtnYear3"
        Me.BtnYear3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnYear3.Size = New System.Drawing.Size(85, 37)
        Me.BtnYear3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnYear3.TabIndex = 1204
        '
        'RibbonMonth
        '
        Me.RibbonMonth.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonMonth.Controls.Add(Me.BtnMonth12)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth11)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth10)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth9)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth8)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth7)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth6)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth5)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth4)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth3)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth2)
        Me.RibbonMonth.Controls.Add(Me.BtnMonth1)
        Me.RibbonMonth.Location = New System.Drawing.Point(0, 343)
        Me.RibbonMonth.Name = "RibbonMonth"
        Me.RibbonMonth.Size = New System.Drawing.Size(273, 181)
        '
        '
        '
        Me.RibbonMonth.Style.Class = ""
        Me.RibbonMonth.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonMonth.StyleMouseDown.Class = ""
        Me.RibbonMonth.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RibbonMonth.StyleMouseOver.Class = ""
        Me.RibbonMonth.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonMonth.TabIndex = 1338
        Me.RibbonMonth.Visible = False
        '
        'BtnMonth12
        '
        Me.BtnMonth12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth12.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth12.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.BtnMonth12.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth12.Location = New System.Drawing.Point(5, 137)
        Me.BtnMonth12.Name = "BtnMonth12"
        Me.BtnMonth12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth12.Size = New System.Drawing.Size(85, 37)
        Me.BtnMonth12.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnMonth12.TabIndex = 11112
        Me.BtnMonth12.Tag = "12"
        Me.BtnMonth12.Text = "اسفند"
        '
        'BtnMonth11
        '
        Me.BtnMonth11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth11.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth11.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.BtnMonth11.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth11.Location = New System.Drawing.Point(94, 137)
        Me.BtnMonth11.Name = "BtnMonth11"
        Me.BtnMonth11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth11.Size = New System.Drawing.Size(85, 37)
        Me.BtnMonth11.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnMonth11.TabIndex = 1111
        Me.BtnMonth11.Tag = "11"
        Me.BtnMonth11.Text = "بهمن"
        '
        'BtnMonth10
        '
        Me.BtnMonth10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth10.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth10.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.BtnMonth10.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth10.Location = New System.Drawing.Point(183, 137)
        Me.BtnMonth10.Name = "BtnMonth10"
        Me.BtnMonth10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth10.Size = New System.Drawing.Size(85, 37)
        Me.BtnMonth10.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnMonth10.TabIndex = 1110
        Me.BtnMonth10.Tag = "10"
        Me.BtnMonth10.Text = "دی"
        '
        'BtnMonth9
        '
        Me.BtnMonth9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth9.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth9.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.BtnMonth9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth9.Location = New System.Drawing.Point(5, 94)
        Me.BtnMonth9.Name = "BtnMonth9"
        Me.BtnMonth9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth9.Size = New System.Drawing.Size(85, 37)
        Me.BtnMonth9.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnMonth9.TabIndex = 1109
        Me.BtnMonth9.Tag = "9"
        Me.BtnMonth9.Text = "آذر"
        '
        'BtnMonth8
        '
        Me.BtnMonth8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth8.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth8.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.BtnMonth8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth8.Location = New System.Drawing.Point(94, 94)
        Me.BtnMonth8.Name = "BtnMonth8"
        Me.BtnMonth8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth8.Size = New System.Drawing.Size(85, 37)
        Me.BtnMonth8.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnMonth8.TabIndex = 1108
        Me.BtnMonth8.Tag = "8"
        Me.BtnMonth8.Text = "آبان"
        '
        'BtnMonth7
        '
        Me.BtnMonth7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth7.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth7.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.BtnMonth7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth7.Location = New System.Drawing.Point(183, 94)
        Me.BtnMonth7.Name = "BtnMonth7"
        Me.BtnMonth7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth7.Size = New System.Drawing.Size(85, 37)
        Me.BtnMonth7.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnMonth7.TabIndex = 1107
        Me.BtnMonth7.Tag = "7"
        Me.BtnMonth7.Text = "مهر"
        '
        'BtnMonth6
        '
        Me.BtnMonth6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth6.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth6.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.BtnMonth6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth6.Location = New System.Drawing.Point(5, 51)
        Me.BtnMonth6.Name = "BtnMonth6"
        Me.BtnMonth6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth6.Size = New System.Drawing.Size(85, 37)
        Me.BtnMonth6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnMonth6.TabIndex = 1106
        Me.BtnMonth6.Tag = "6"
        Me.BtnMonth6.Text = "شهریور"
        '
        'BtnMonth5
        '
        Me.BtnMonth5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth5.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth5.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.BtnMonth5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth5.Location = New System.Drawing.Point(94, 51)
        Me.BtnMonth5.Name = "BtnMonth5"
        Me.BtnMonth5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth5.Size = New System.Drawing.Size(85, 37)
        Me.BtnMonth5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnMonth5.TabIndex = 1105
        Me.BtnMonth5.Tag = "5"
        Me.BtnMonth5.Text = "مرداد"
        '
        'BtnMonth4
        '
        Me.BtnMonth4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth4.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth4.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.BtnMonth4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth4.Location = New System.Drawing.Point(183, 51)
        Me.BtnMonth4.Name = "BtnMonth4"
        Me.BtnMonth4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth4.Size = New System.Drawing.Size(85, 37)
        Me.BtnMonth4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnMonth4.TabIndex = 1104
        Me.BtnMonth4.Tag = "4"
        Me.BtnMonth4.Text = "تیر"
        '
        'BtnMonth3
        '
        Me.BtnMonth3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth3.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth3.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.BtnMonth3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth3.Location = New System.Drawing.Point(5, 8)
        Me.BtnMonth3.Name = "BtnMonth3"
        Me.BtnMonth3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth3.Size = New System.Drawing.Size(85, 37)
        Me.BtnMonth3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnMonth3.TabIndex = 1103
        Me.BtnMonth3.Tag = "3"
        Me.BtnMonth3.Text = "خرداد"
        '
        'BtnMonth2
        '
        Me.BtnMonth2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth2.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth2.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.BtnMonth2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth2.Location = New System.Drawing.Point(94, 8)
        Me.BtnMonth2.Name = "BtnMonth2"
        Me.BtnMonth2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth2.Size = New System.Drawing.Size(85, 37)
        Me.BtnMonth2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnMonth2.TabIndex = 1102
        Me.BtnMonth2.Tag = "2"
        Me.BtnMonth2.Text = "اردیبهشت"
        '
        'BtnMonth1
        '
        Me.BtnMonth1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnMonth1.BackColor = System.Drawing.Color.Transparent
        Me.BtnMonth1.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.BtnMonth1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMonth1.Location = New System.Drawing.Point(183, 8)
        Me.BtnMonth1.Name = "BtnMonth1"
        Me.BtnMonth1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BtnMonth1.Size = New System.Drawing.Size(85, 37)
        Me.BtnMonth1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BtnMonth1.TabIndex = 1101
        Me.BtnMonth1.Tag = "1"
        Me.BtnMonth1.Text = "فروردین"
        '
        'SelnoVex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RibbonMonth)
        Me.Controls.Add(Me.RibbonYear)
        Me.Controls.Add(Me.PanelEx11)
        Me.Controls.Add(Me.PanelEx10)
        Me.Controls.Add(Me.PanelEx9)
        Me.Controls.Add(Me.PanelEx8)
        Me.Controls.Add(Me.PanelEx7)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.LblDate)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnNextMonth)
        Me.Controls.Add(Me.btnPriorMonth)
        Me.Controls.Add(Me.lblGHDay42)
        Me.Controls.Add(Me.lblGHDay41)
        Me.Controls.Add(Me.lblGHDay40)
        Me.Controls.Add(Me.lblGHDay39)
        Me.Controls.Add(Me.lblGHDay38)
        Me.Controls.Add(Me.lblGHDay37)
        Me.Controls.Add(Me.lblGHDay1)
        Me.Controls.Add(Me.lblGHDay36)
        Me.Controls.Add(Me.lblGHDay2)
        Me.Controls.Add(Me.lblGHDay35)
        Me.Controls.Add(Me.lblGHDay3)
        Me.Controls.Add(Me.lblGHDay34)
        Me.Controls.Add(Me.lblGHDay4)
        Me.Controls.Add(Me.lblGHDay33)
        Me.Controls.Add(Me.lblGHDay5)
        Me.Controls.Add(Me.lblGHDay32)
        Me.Controls.Add(Me.lblGHDay6)
        Me.Controls.Add(Me.lblGHDay31)
        Me.Controls.Add(Me.lblGHDay7)
        Me.Controls.Add(Me.lblGHDay30)
        Me.Controls.Add(Me.lblGHDay8)
        Me.Controls.Add(Me.lblGHDay29)
        Me.Controls.Add(Me.lblGHDay9)
        Me.Controls.Add(Me.lblGHDay28)
        Me.Controls.Add(Me.lblGHDay10)
        Me.Controls.Add(Me.lblGHDay27)
        Me.Controls.Add(Me.lblGHDay11)
        Me.Controls.Add(Me.lblGHDay26)
        Me.Controls.Add(Me.lblGHDay12)
        Me.Controls.Add(Me.lblGHDay25)
        Me.Controls.Add(Me.lblGHDay13)
        Me.Controls.Add(Me.lblGHDay24)
        Me.Controls.Add(Me.lblGHDay14)
        Me.Controls.Add(Me.lblGHDay23)
        Me.Controls.Add(Me.lblGHDay15)
        Me.Controls.Add(Me.lblGHDay22)
        Me.Controls.Add(Me.lblGHDay16)
        Me.Controls.Add(Me.lblGHDay21)
        Me.Controls.Add(Me.lblGHDay17)
        Me.Controls.Add(Me.lblGHDay20)
        Me.Controls.Add(Me.lblGHDay18)
        Me.Controls.Add(Me.lblGHDay19)
        Me.Controls.Add(Me.lblMiLDay42)
        Me.Controls.Add(Me.lblMiLDay41)
        Me.Controls.Add(Me.lblMiLDay40)
        Me.Controls.Add(Me.lblMiLDay39)
        Me.Controls.Add(Me.lblMiLDay38)
        Me.Controls.Add(Me.lblMiLDay37)
        Me.Controls.Add(Me.lblMiLDay1)
        Me.Controls.Add(Me.lblMiLDay36)
        Me.Controls.Add(Me.lblMiLDay2)
        Me.Controls.Add(Me.lblMiLDay35)
        Me.Controls.Add(Me.lblMiLDay3)
        Me.Controls.Add(Me.lblMiLDay34)
        Me.Controls.Add(Me.lblMiLDay4)
        Me.Controls.Add(Me.lblMiLDay33)
        Me.Controls.Add(Me.lblMiLDay5)
        Me.Controls.Add(Me.lblMiLDay32)
        Me.Controls.Add(Me.lblMiLDay6)
        Me.Controls.Add(Me.lblMiLDay31)
        Me.Controls.Add(Me.lblMiLDay7)
        Me.Controls.Add(Me.lblMiLDay30)
        Me.Controls.Add(Me.lblMiLDay8)
        Me.Controls.Add(Me.lblMiLDay29)
        Me.Controls.Add(Me.lblMiLDay9)
        Me.Controls.Add(Me.lblMiLDay28)
        Me.Controls.Add(Me.lblMiLDay10)
        Me.Controls.Add(Me.lblMiLDay27)
        Me.Controls.Add(Me.lblMiLDay11)
        Me.Controls.Add(Me.lblMiLDay26)
        Me.Controls.Add(Me.lblMiLDay12)
        Me.Controls.Add(Me.lblMiLDay25)
        Me.Controls.Add(Me.lblMiLDay13)
        Me.Controls.Add(Me.lblMiLDay24)
        Me.Controls.Add(Me.lblMiLDay14)
        Me.Controls.Add(Me.lblMiLDay23)
        Me.Controls.Add(Me.lblMiLDay15)
        Me.Controls.Add(Me.lblMiLDay22)
        Me.Controls.Add(Me.lblMiLDay16)
        Me.Controls.Add(Me.lblMiLDay21)
        Me.Controls.Add(Me.lblMiLDay17)
        Me.Controls.Add(Me.lblMiLDay20)
        Me.Controls.Add(Me.lblMiLDay18)
        Me.Controls.Add(Me.lblMiLDay19)
        Me.Controls.Add(Me.LBlWeekDay1)
        Me.Controls.Add(Me.LBlWeekDay2)
        Me.Controls.Add(Me.LBlWeekDay3)
        Me.Controls.Add(Me.LBlWeekDay4)
        Me.Controls.Add(Me.LBlWeekDay5)
        Me.Controls.Add(Me.LBlWeekDay6)
        Me.Controls.Add(Me.LBlWeekDay7)
        Me.Controls.Add(Me.lblTodayTitle)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.PanelEx6)
        Me.Controls.Add(Me.PanelEx5)
        Me.Controls.Add(Me.PanelEx4)
        Me.Controls.Add(Me.PanelEx3)
        Me.Controls.Add(Me.PanelEx2)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.BtnDay42)
        Me.Controls.Add(Me.BtnDay41)
        Me.Controls.Add(Me.BtnDay40)
        Me.Controls.Add(Me.BtnDay39)
        Me.Controls.Add(Me.BtnDay38)
        Me.Controls.Add(Me.BtnDay37)
        Me.Controls.Add(Me.BtnDay36)
        Me.Controls.Add(Me.BtnDay35)
        Me.Controls.Add(Me.BtnDay34)
        Me.Controls.Add(Me.BtnDay33)
        Me.Controls.Add(Me.BtnDay32)
        Me.Controls.Add(Me.BtnDay31)
        Me.Controls.Add(Me.BtnDay30)
        Me.Controls.Add(Me.BtnDay29)
        Me.Controls.Add(Me.BtnDay28)
        Me.Controls.Add(Me.BtnDay27)
        Me.Controls.Add(Me.BtnDay26)
        Me.Controls.Add(Me.BtnDay25)
        Me.Controls.Add(Me.BtnDay24)
        Me.Controls.Add(Me.BtnDay23)
        Me.Controls.Add(Me.BtnDay22)
        Me.Controls.Add(Me.BtnDay21)
        Me.Controls.Add(Me.BtnDay20)
        Me.Controls.Add(Me.BtnDay19)
        Me.Controls.Add(Me.BtnDay18)
        Me.Controls.Add(Me.BtnDay17)
        Me.Controls.Add(Me.BtnDay16)
        Me.Controls.Add(Me.BtnDay15)
        Me.Controls.Add(Me.BtnDay14)
        Me.Controls.Add(Me.BtnDay13)
        Me.Controls.Add(Me.BtnDay12)
        Me.Controls.Add(Me.BtnDay11)
        Me.Controls.Add(Me.BtnDay10)
        Me.Controls.Add(Me.BtnDay9)
        Me.Controls.Add(Me.BtnDay8)
        Me.Controls.Add(Me.BtnDay7)
        Me.Controls.Add(Me.BtnDay6)
        Me.Controls.Add(Me.BtnDay5)
        Me.Controls.Add(Me.BtnDay4)
        Me.Controls.Add(Me.BtnDay3)
        Me.Controls.Add(Me.BtnDay2)
        Me.Controls.Add(Me.BtnDay1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Name = "SelnoVex"
        Me.Size = New System.Drawing.Size(776, 747)
        Me.RibbonYear.ResumeLayout(False)
        Me.RibbonMonth.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
