Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Ribbon1 = New System.Windows.Forms.Ribbon()
        Me.RibbonOrbMenuItem1 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonOrbMenuItem2 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonOrbMenuItem3 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonOrbMenuItem4 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonSeparator16 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonSeparator4 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonOrbMenuItem5 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonSeparator15 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonOrbMenuItem6 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonOrbMenuItem7 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonSeparator5 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonOrbMenuItem8 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonSeparator14 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonSeparator9 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonOrbMenuItem12 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonSeparator10 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonOrbMenuItem13 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonSeparator11 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonOrbMenuItem14 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonSeparator17 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonOrbMenuItem15 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonOrbOptionButton1 = New System.Windows.Forms.RibbonOrbOptionButton()
        Me.RibbonButton37 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton57 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton58 = New System.Windows.Forms.RibbonButton()
        Me.RibbonTab1 = New System.Windows.Forms.RibbonTab()
        Me.RibbonPanel1 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton1 = New System.Windows.Forms.RibbonButton()
        Me.RibbonSeparator3 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonButton27 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton28 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton2 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton3 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton52 = New System.Windows.Forms.RibbonButton()
        Me.RibbonPanel2 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton4 = New System.Windows.Forms.RibbonButton()
        Me.RibbonSeparator12 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonButton59 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton60 = New System.Windows.Forms.RibbonButton()
        Me.RibbonSeparator13 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonButton61 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton62 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton63 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton64 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton51 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton5 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton7 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton65 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton66 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton67 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton68 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton69 = New System.Windows.Forms.RibbonButton()
        Me.RibbonPanel3 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonItemGroup1 = New System.Windows.Forms.RibbonItemGroup()
        Me.RibbonButton8 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton9 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton10 = New System.Windows.Forms.RibbonButton()
        Me.RibbonItemGroup2 = New System.Windows.Forms.RibbonItemGroup()
        Me.RibbonButton11 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton12 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton13 = New System.Windows.Forms.RibbonButton()
        Me.RibbonSeparator1 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonButton14 = New System.Windows.Forms.RibbonButton()
        Me.RibbonItemGroup3 = New System.Windows.Forms.RibbonItemGroup()
        Me.RibbonButton70 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton71 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton72 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton73 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton74 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton75 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton76 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton77 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton78 = New System.Windows.Forms.RibbonButton()
        Me.RibbonPanel4 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButtonList1 = New System.Windows.Forms.RibbonButtonList()
        Me.RibbonButton16 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton17 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton18 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton19 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton20 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton21 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton22 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton23 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton15 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton26 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton33 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton34 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton35 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton36 = New System.Windows.Forms.RibbonButton()
        Me.RibbonPanel5 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton24 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton25 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButtonList2 = New System.Windows.Forms.RibbonButtonList()
        Me.RibbonButton29 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton30 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton31 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton32 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton43 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton44 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton45 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton46 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton47 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton48 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton49 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton54 = New System.Windows.Forms.RibbonButton()
        Me.RibbonTab2 = New System.Windows.Forms.RibbonTab()
        Me.RibbonPanel6 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton38 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton39 = New System.Windows.Forms.RibbonButton()
        Me.RibbonPanel7 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton40 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton41 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton42 = New System.Windows.Forms.RibbonButton()
        Me.RibbonPanel8 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton55 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton56 = New System.Windows.Forms.RibbonButton()
        Me.RibbonSeparator6 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonOrbMenuItem9 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonSeparator7 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonOrbMenuItem10 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonSeparator8 = New System.Windows.Forms.RibbonSeparator()
        Me.RibbonOrbMenuItem11 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Ribbon1
        '
        Me.Ribbon1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Ribbon1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ribbon1.Location = New System.Drawing.Point(0, 0)
        Me.Ribbon1.Minimized = False
        Me.Ribbon1.Name = "Ribbon1"
        Me.Ribbon1.OrbDropDown.BorderRoundness = 8
        Me.Ribbon1.OrbDropDown.Location = New System.Drawing.Point(0, 0)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonOrbMenuItem1)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonOrbMenuItem2)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonOrbMenuItem3)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonOrbMenuItem4)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonSeparator4)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonOrbMenuItem5)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonOrbMenuItem6)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonOrbMenuItem7)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonSeparator5)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonOrbMenuItem8)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonSeparator9)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonOrbMenuItem12)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonSeparator10)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonOrbMenuItem13)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonSeparator11)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonOrbMenuItem14)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonSeparator17)
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonOrbMenuItem15)
        Me.Ribbon1.OrbDropDown.Name = ""
        Me.Ribbon1.OrbDropDown.OptionItems.Add(Me.RibbonOrbOptionButton1)
        Me.Ribbon1.OrbDropDown.Size = New System.Drawing.Size(527, 618)
        Me.Ribbon1.OrbDropDown.TabIndex = 0
        Me.Ribbon1.OrbImage = CType(resources.GetObject("Ribbon1.OrbImage"), System.Drawing.Image)
        Me.Ribbon1.QuickAcessToolbar.AltKey = Nothing
        Me.Ribbon1.QuickAcessToolbar.Image = Nothing
        Me.Ribbon1.QuickAcessToolbar.Items.Add(Me.RibbonButton37)
        Me.Ribbon1.QuickAcessToolbar.Items.Add(Me.RibbonButton57)
        Me.Ribbon1.QuickAcessToolbar.Items.Add(Me.RibbonButton58)
        Me.Ribbon1.QuickAcessToolbar.Tag = Nothing
        Me.Ribbon1.QuickAcessToolbar.Text = Nothing
        Me.Ribbon1.QuickAcessToolbar.ToolTip = Nothing
        Me.Ribbon1.QuickAcessToolbar.ToolTipImage = Nothing
        Me.Ribbon1.QuickAcessToolbar.ToolTipTitle = Nothing
        Me.Ribbon1.Size = New System.Drawing.Size(946, 138)
        Me.Ribbon1.TabIndex = 0
        Me.Ribbon1.Tabs.Add(Me.RibbonTab1)
        Me.Ribbon1.Tabs.Add(Me.RibbonTab2)
        Me.Ribbon1.TabSpacing = 6
        Me.Ribbon1.Text = "Ribbon1"
        '
        'RibbonOrbMenuItem1
        '
        Me.RibbonOrbMenuItem1.AltKey = Nothing
        Me.RibbonOrbMenuItem1.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem1.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem1.Image = CType(resources.GetObject("RibbonOrbMenuItem1.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem1.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem1.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem1.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonOrbMenuItem1.Tag = Nothing
        Me.RibbonOrbMenuItem1.Text = "New"
        Me.RibbonOrbMenuItem1.ToolTip = Nothing
        Me.RibbonOrbMenuItem1.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem1.ToolTipTitle = Nothing
        '
        'RibbonOrbMenuItem2
        '
        Me.RibbonOrbMenuItem2.AltKey = Nothing
        Me.RibbonOrbMenuItem2.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem2.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem2.Image = CType(resources.GetObject("RibbonOrbMenuItem2.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem2.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem2.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem2.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonOrbMenuItem2.Tag = Nothing
        Me.RibbonOrbMenuItem2.Text = "Open"
        Me.RibbonOrbMenuItem2.ToolTip = Nothing
        Me.RibbonOrbMenuItem2.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem2.ToolTipTitle = Nothing
        '
        'RibbonOrbMenuItem3
        '
        Me.RibbonOrbMenuItem3.AltKey = Nothing
        Me.RibbonOrbMenuItem3.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem3.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem3.Image = CType(resources.GetObject("RibbonOrbMenuItem3.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem3.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem3.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem3.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonOrbMenuItem3.Tag = Nothing
        Me.RibbonOrbMenuItem3.Text = "Save"
        Me.RibbonOrbMenuItem3.ToolTip = Nothing
        Me.RibbonOrbMenuItem3.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem3.ToolTipTitle = Nothing
        '
        'RibbonOrbMenuItem4
        '
        Me.RibbonOrbMenuItem4.AltKey = Nothing
        Me.RibbonOrbMenuItem4.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem4.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem4.DropDownItems.Add(Me.RibbonSeparator16)
        Me.RibbonOrbMenuItem4.Image = CType(resources.GetObject("RibbonOrbMenuItem4.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem4.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem4.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem4.Style = System.Windows.Forms.RibbonButtonStyle.DropDown
        Me.RibbonOrbMenuItem4.Tag = Nothing
        Me.RibbonOrbMenuItem4.Text = "Save As"
        Me.RibbonOrbMenuItem4.ToolTip = Nothing
        Me.RibbonOrbMenuItem4.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem4.ToolTipTitle = Nothing
        '
        'RibbonSeparator16
        '
        Me.RibbonSeparator16.AltKey = Nothing
        Me.RibbonSeparator16.Image = Nothing
        Me.RibbonSeparator16.Tag = Nothing
        Me.RibbonSeparator16.Text = "Save as"
        Me.RibbonSeparator16.ToolTip = Nothing
        Me.RibbonSeparator16.ToolTipImage = Nothing
        Me.RibbonSeparator16.ToolTipTitle = Nothing
        '
        'RibbonSeparator4
        '
        Me.RibbonSeparator4.AltKey = Nothing
        Me.RibbonSeparator4.Image = Nothing
        Me.RibbonSeparator4.Tag = Nothing
        Me.RibbonSeparator4.Text = Nothing
        Me.RibbonSeparator4.ToolTip = Nothing
        Me.RibbonSeparator4.ToolTipImage = Nothing
        Me.RibbonSeparator4.ToolTipTitle = Nothing
        '
        'RibbonOrbMenuItem5
        '
        Me.RibbonOrbMenuItem5.AltKey = Nothing
        Me.RibbonOrbMenuItem5.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem5.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem5.DropDownItems.Add(Me.RibbonSeparator15)
        Me.RibbonOrbMenuItem5.Image = CType(resources.GetObject("RibbonOrbMenuItem5.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem5.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem5.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem5.Style = System.Windows.Forms.RibbonButtonStyle.DropDown
        Me.RibbonOrbMenuItem5.Tag = Nothing
        Me.RibbonOrbMenuItem5.Text = "Print"
        Me.RibbonOrbMenuItem5.ToolTip = Nothing
        Me.RibbonOrbMenuItem5.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem5.ToolTipTitle = Nothing
        '
        'RibbonSeparator15
        '
        Me.RibbonSeparator15.AltKey = Nothing
        Me.RibbonSeparator15.Image = Nothing
        Me.RibbonSeparator15.Tag = Nothing
        Me.RibbonSeparator15.Text = "Print"
        Me.RibbonSeparator15.ToolTip = Nothing
        Me.RibbonSeparator15.ToolTipImage = Nothing
        Me.RibbonSeparator15.ToolTipTitle = Nothing
        '
        'RibbonOrbMenuItem6
        '
        Me.RibbonOrbMenuItem6.AltKey = Nothing
        Me.RibbonOrbMenuItem6.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem6.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem6.Image = CType(resources.GetObject("RibbonOrbMenuItem6.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem6.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem6.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem6.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonOrbMenuItem6.Tag = Nothing
        Me.RibbonOrbMenuItem6.Text = "From scanner or camera"
        Me.RibbonOrbMenuItem6.ToolTip = Nothing
        Me.RibbonOrbMenuItem6.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem6.ToolTipTitle = Nothing
        '
        'RibbonOrbMenuItem7
        '
        Me.RibbonOrbMenuItem7.AltKey = Nothing
        Me.RibbonOrbMenuItem7.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem7.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem7.Image = CType(resources.GetObject("RibbonOrbMenuItem7.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem7.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem7.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem7.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonOrbMenuItem7.Tag = Nothing
        Me.RibbonOrbMenuItem7.Text = "Send in e-mail"
        Me.RibbonOrbMenuItem7.ToolTip = Nothing
        Me.RibbonOrbMenuItem7.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem7.ToolTipTitle = Nothing
        '
        'RibbonSeparator5
        '
        Me.RibbonSeparator5.AltKey = Nothing
        Me.RibbonSeparator5.Image = Nothing
        Me.RibbonSeparator5.Tag = Nothing
        Me.RibbonSeparator5.Text = Nothing
        Me.RibbonSeparator5.ToolTip = Nothing
        Me.RibbonSeparator5.ToolTipImage = Nothing
        Me.RibbonSeparator5.ToolTipTitle = Nothing
        '
        'RibbonOrbMenuItem8
        '
        Me.RibbonOrbMenuItem8.AltKey = Nothing
        Me.RibbonOrbMenuItem8.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem8.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem8.DropDownItems.Add(Me.RibbonSeparator14)
        Me.RibbonOrbMenuItem8.Image = CType(resources.GetObject("RibbonOrbMenuItem8.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem8.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem8.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem8.Style = System.Windows.Forms.RibbonButtonStyle.DropDown
        Me.RibbonOrbMenuItem8.Tag = Nothing
        Me.RibbonOrbMenuItem8.Text = "Set as desktop background"
        Me.RibbonOrbMenuItem8.ToolTip = Nothing
        Me.RibbonOrbMenuItem8.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem8.ToolTipTitle = Nothing
        '
        'RibbonSeparator14
        '
        Me.RibbonSeparator14.AltKey = Nothing
        Me.RibbonSeparator14.Image = Nothing
        Me.RibbonSeparator14.Tag = Nothing
        Me.RibbonSeparator14.Text = "Set as desktop background"
        Me.RibbonSeparator14.ToolTip = Nothing
        Me.RibbonSeparator14.ToolTipImage = Nothing
        Me.RibbonSeparator14.ToolTipTitle = Nothing
        '
        'RibbonSeparator9
        '
        Me.RibbonSeparator9.AltKey = Nothing
        Me.RibbonSeparator9.Image = Nothing
        Me.RibbonSeparator9.Tag = Nothing
        Me.RibbonSeparator9.Text = Nothing
        Me.RibbonSeparator9.ToolTip = Nothing
        Me.RibbonSeparator9.ToolTipImage = Nothing
        Me.RibbonSeparator9.ToolTipTitle = Nothing
        '
        'RibbonOrbMenuItem12
        '
        Me.RibbonOrbMenuItem12.AltKey = Nothing
        Me.RibbonOrbMenuItem12.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem12.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem12.Image = CType(resources.GetObject("RibbonOrbMenuItem12.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem12.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem12.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem12.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonOrbMenuItem12.Tag = Nothing
        Me.RibbonOrbMenuItem12.Text = "Properties"
        Me.RibbonOrbMenuItem12.ToolTip = Nothing
        Me.RibbonOrbMenuItem12.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem12.ToolTipTitle = Nothing
        '
        'RibbonSeparator10
        '
        Me.RibbonSeparator10.AltKey = Nothing
        Me.RibbonSeparator10.Image = Nothing
        Me.RibbonSeparator10.Tag = Nothing
        Me.RibbonSeparator10.Text = Nothing
        Me.RibbonSeparator10.ToolTip = Nothing
        Me.RibbonSeparator10.ToolTipImage = Nothing
        Me.RibbonSeparator10.ToolTipTitle = Nothing
        '
        'RibbonOrbMenuItem13
        '
        Me.RibbonOrbMenuItem13.AltKey = Nothing
        Me.RibbonOrbMenuItem13.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem13.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem13.Image = CType(resources.GetObject("RibbonOrbMenuItem13.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem13.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem13.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem13.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonOrbMenuItem13.Tag = Nothing
        Me.RibbonOrbMenuItem13.Text = "About PaintRibbon"
        Me.RibbonOrbMenuItem13.ToolTip = Nothing
        Me.RibbonOrbMenuItem13.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem13.ToolTipTitle = Nothing
        '
        'RibbonSeparator11
        '
        Me.RibbonSeparator11.AltKey = Nothing
        Me.RibbonSeparator11.Image = Nothing
        Me.RibbonSeparator11.Tag = Nothing
        Me.RibbonSeparator11.Text = Nothing
        Me.RibbonSeparator11.ToolTip = Nothing
        Me.RibbonSeparator11.ToolTipImage = Nothing
        Me.RibbonSeparator11.ToolTipTitle = Nothing
        '
        'RibbonOrbMenuItem14
        '
        Me.RibbonOrbMenuItem14.AltKey = Nothing
        Me.RibbonOrbMenuItem14.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem14.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem14.Image = CType(resources.GetObject("RibbonOrbMenuItem14.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem14.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem14.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem14.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonOrbMenuItem14.Tag = Nothing
        Me.RibbonOrbMenuItem14.Text = "Exit"
        Me.RibbonOrbMenuItem14.ToolTip = Nothing
        Me.RibbonOrbMenuItem14.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem14.ToolTipTitle = Nothing
        '
        'RibbonSeparator17
        '
        Me.RibbonSeparator17.AltKey = Nothing
        Me.RibbonSeparator17.Image = Nothing
        Me.RibbonSeparator17.Tag = Nothing
        Me.RibbonSeparator17.Text = Nothing
        Me.RibbonSeparator17.ToolTip = Nothing
        Me.RibbonSeparator17.ToolTipImage = Nothing
        Me.RibbonSeparator17.ToolTipTitle = Nothing
        '
        'RibbonOrbMenuItem15
        '
        Me.RibbonOrbMenuItem15.AltKey = Nothing
        Me.RibbonOrbMenuItem15.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem15.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem15.Image = CType(resources.GetObject("RibbonOrbMenuItem15.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem15.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem15.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem15.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonOrbMenuItem15.Tag = Nothing
        Me.RibbonOrbMenuItem15.Text = "Register Paintribbon"
        Me.RibbonOrbMenuItem15.ToolTip = Nothing
        Me.RibbonOrbMenuItem15.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem15.ToolTipTitle = Nothing
        '
        'RibbonOrbOptionButton1
        '
        Me.RibbonOrbOptionButton1.AltKey = Nothing
        Me.RibbonOrbOptionButton1.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonOrbOptionButton1.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbOptionButton1.Image = CType(resources.GetObject("RibbonOrbOptionButton1.Image"), System.Drawing.Image)
        Me.RibbonOrbOptionButton1.SmallImage = CType(resources.GetObject("RibbonOrbOptionButton1.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbOptionButton1.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonOrbOptionButton1.Tag = Nothing
        Me.RibbonOrbOptionButton1.Text = "Check For Updates"
        Me.RibbonOrbOptionButton1.ToolTip = Nothing
        Me.RibbonOrbOptionButton1.ToolTipImage = Nothing
        Me.RibbonOrbOptionButton1.ToolTipTitle = Nothing
        '
        'RibbonButton37
        '
        Me.RibbonButton37.AltKey = Nothing
        Me.RibbonButton37.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton37.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton37.Image = CType(resources.GetObject("RibbonButton37.Image"), System.Drawing.Image)
        Me.RibbonButton37.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton37.SmallImage = CType(resources.GetObject("RibbonButton37.SmallImage"), System.Drawing.Image)
        Me.RibbonButton37.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton37.Tag = Nothing
        Me.RibbonButton37.Text = "RibbonButton37"
        Me.RibbonButton37.ToolTip = Nothing
        Me.RibbonButton37.ToolTipImage = Nothing
        Me.RibbonButton37.ToolTipTitle = Nothing
        '
        'RibbonButton57
        '
        Me.RibbonButton57.AltKey = Nothing
        Me.RibbonButton57.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton57.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton57.Image = CType(resources.GetObject("RibbonButton57.Image"), System.Drawing.Image)
        Me.RibbonButton57.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton57.SmallImage = CType(resources.GetObject("RibbonButton57.SmallImage"), System.Drawing.Image)
        Me.RibbonButton57.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton57.Tag = Nothing
        Me.RibbonButton57.Text = "RibbonButton57"
        Me.RibbonButton57.ToolTip = Nothing
        Me.RibbonButton57.ToolTipImage = Nothing
        Me.RibbonButton57.ToolTipTitle = Nothing
        '
        'RibbonButton58
        '
        Me.RibbonButton58.AltKey = Nothing
        Me.RibbonButton58.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton58.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton58.Image = CType(resources.GetObject("RibbonButton58.Image"), System.Drawing.Image)
        Me.RibbonButton58.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton58.SmallImage = CType(resources.GetObject("RibbonButton58.SmallImage"), System.Drawing.Image)
        Me.RibbonButton58.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton58.Tag = Nothing
        Me.RibbonButton58.Text = "RibbonButton58"
        Me.RibbonButton58.ToolTip = Nothing
        Me.RibbonButton58.ToolTipImage = Nothing
        Me.RibbonButton58.ToolTipTitle = Nothing
        '
        'RibbonTab1
        '
        Me.RibbonTab1.Panels.Add(Me.RibbonPanel1)
        Me.RibbonTab1.Panels.Add(Me.RibbonPanel2)
        Me.RibbonTab1.Panels.Add(Me.RibbonPanel3)
        Me.RibbonTab1.Panels.Add(Me.RibbonPanel4)
        Me.RibbonTab1.Panels.Add(Me.RibbonPanel5)
        Me.RibbonTab1.Tag = Nothing
        Me.RibbonTab1.Text = "Home"
        '
        'RibbonPanel1
        '
        Me.RibbonPanel1.Image = CType(resources.GetObject("RibbonPanel1.Image"), System.Drawing.Image)
        Me.RibbonPanel1.Items.Add(Me.RibbonButton1)
        Me.RibbonPanel1.Items.Add(Me.RibbonButton2)
        Me.RibbonPanel1.Items.Add(Me.RibbonButton3)
        Me.RibbonPanel1.Items.Add(Me.RibbonButton52)
        Me.RibbonPanel1.Tag = Nothing
        Me.RibbonPanel1.Text = "Clipboard"
        '
        'RibbonButton1
        '
        Me.RibbonButton1.AltKey = Nothing
        Me.RibbonButton1.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton1.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton1.DropDownItems.Add(Me.RibbonSeparator3)
        Me.RibbonButton1.DropDownItems.Add(Me.RibbonButton27)
        Me.RibbonButton1.DropDownItems.Add(Me.RibbonButton28)
        Me.RibbonButton1.Image = CType(resources.GetObject("RibbonButton1.Image"), System.Drawing.Image)
        Me.RibbonButton1.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton1.SmallImage = CType(resources.GetObject("RibbonButton1.SmallImage"), System.Drawing.Image)
        Me.RibbonButton1.Style = System.Windows.Forms.RibbonButtonStyle.SplitDropDown
        Me.RibbonButton1.Tag = Nothing
        Me.RibbonButton1.Text = "Paste"
        Me.RibbonButton1.ToolTip = Nothing
        Me.RibbonButton1.ToolTipImage = Nothing
        Me.RibbonButton1.ToolTipTitle = Nothing
        '
        'RibbonSeparator3
        '
        Me.RibbonSeparator3.AltKey = Nothing
        Me.RibbonSeparator3.Image = Nothing
        Me.RibbonSeparator3.Tag = Nothing
        Me.RibbonSeparator3.Text = "Paste Options"
        Me.RibbonSeparator3.ToolTip = Nothing
        Me.RibbonSeparator3.ToolTipImage = Nothing
        Me.RibbonSeparator3.ToolTipTitle = Nothing
        '
        'RibbonButton27
        '
        Me.RibbonButton27.AltKey = Nothing
        Me.RibbonButton27.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton27.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton27.Image = CType(resources.GetObject("RibbonButton27.Image"), System.Drawing.Image)
        Me.RibbonButton27.SmallImage = CType(resources.GetObject("RibbonButton27.SmallImage"), System.Drawing.Image)
        Me.RibbonButton27.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton27.Tag = Nothing
        Me.RibbonButton27.Text = "Paste"
        Me.RibbonButton27.ToolTip = Nothing
        Me.RibbonButton27.ToolTipImage = Nothing
        Me.RibbonButton27.ToolTipTitle = Nothing
        '
        'RibbonButton28
        '
        Me.RibbonButton28.AltKey = Nothing
        Me.RibbonButton28.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton28.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton28.Image = CType(resources.GetObject("RibbonButton28.Image"), System.Drawing.Image)
        Me.RibbonButton28.SmallImage = CType(resources.GetObject("RibbonButton28.SmallImage"), System.Drawing.Image)
        Me.RibbonButton28.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton28.Tag = Nothing
        Me.RibbonButton28.Text = "Paste From"
        Me.RibbonButton28.ToolTip = Nothing
        Me.RibbonButton28.ToolTipImage = Nothing
        Me.RibbonButton28.ToolTipTitle = Nothing
        '
        'RibbonButton2
        '
        Me.RibbonButton2.AltKey = Nothing
        Me.RibbonButton2.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton2.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton2.Image = CType(resources.GetObject("RibbonButton2.Image"), System.Drawing.Image)
        Me.RibbonButton2.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton2.SmallImage = CType(resources.GetObject("RibbonButton2.SmallImage"), System.Drawing.Image)
        Me.RibbonButton2.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton2.Tag = Nothing
        Me.RibbonButton2.Text = "Cut"
        Me.RibbonButton2.ToolTip = Nothing
        Me.RibbonButton2.ToolTipImage = Nothing
        Me.RibbonButton2.ToolTipTitle = Nothing
        '
        'RibbonButton3
        '
        Me.RibbonButton3.AltKey = Nothing
        Me.RibbonButton3.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton3.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton3.Image = CType(resources.GetObject("RibbonButton3.Image"), System.Drawing.Image)
        Me.RibbonButton3.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton3.SmallImage = CType(resources.GetObject("RibbonButton3.SmallImage"), System.Drawing.Image)
        Me.RibbonButton3.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton3.Tag = Nothing
        Me.RibbonButton3.Text = "Copy"
        Me.RibbonButton3.ToolTip = Nothing
        Me.RibbonButton3.ToolTipImage = Nothing
        Me.RibbonButton3.ToolTipTitle = Nothing
        '
        'RibbonButton52
        '
        Me.RibbonButton52.AltKey = Nothing
        Me.RibbonButton52.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton52.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton52.Image = CType(resources.GetObject("RibbonButton52.Image"), System.Drawing.Image)
        Me.RibbonButton52.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton52.MinSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton52.SmallImage = CType(resources.GetObject("RibbonButton52.SmallImage"), System.Drawing.Image)
        Me.RibbonButton52.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton52.Tag = Nothing
        Me.RibbonButton52.Text = Nothing
        Me.RibbonButton52.ToolTip = Nothing
        Me.RibbonButton52.ToolTipImage = Nothing
        Me.RibbonButton52.ToolTipTitle = Nothing
        '
        'RibbonPanel2
        '
        Me.RibbonPanel2.Image = CType(resources.GetObject("RibbonPanel2.Image"), System.Drawing.Image)
        Me.RibbonPanel2.Items.Add(Me.RibbonButton4)
        Me.RibbonPanel2.Items.Add(Me.RibbonButton51)
        Me.RibbonPanel2.Items.Add(Me.RibbonButton5)
        Me.RibbonPanel2.Items.Add(Me.RibbonButton7)
        Me.RibbonPanel2.Tag = Nothing
        Me.RibbonPanel2.Text = "Image"
        '
        'RibbonButton4
        '
        Me.RibbonButton4.AltKey = Nothing
        Me.RibbonButton4.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton4.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton4.DropDownItems.Add(Me.RibbonSeparator12)
        Me.RibbonButton4.DropDownItems.Add(Me.RibbonButton59)
        Me.RibbonButton4.DropDownItems.Add(Me.RibbonButton60)
        Me.RibbonButton4.DropDownItems.Add(Me.RibbonSeparator13)
        Me.RibbonButton4.DropDownItems.Add(Me.RibbonButton61)
        Me.RibbonButton4.DropDownItems.Add(Me.RibbonButton62)
        Me.RibbonButton4.DropDownItems.Add(Me.RibbonButton63)
        Me.RibbonButton4.DropDownItems.Add(Me.RibbonButton64)
        Me.RibbonButton4.Image = CType(resources.GetObject("RibbonButton4.Image"), System.Drawing.Image)
        Me.RibbonButton4.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton4.SmallImage = CType(resources.GetObject("RibbonButton4.SmallImage"), System.Drawing.Image)
        Me.RibbonButton4.Style = System.Windows.Forms.RibbonButtonStyle.SplitDropDown
        Me.RibbonButton4.Tag = Nothing
        Me.RibbonButton4.Text = "Select"
        Me.RibbonButton4.ToolTip = Nothing
        Me.RibbonButton4.ToolTipImage = Nothing
        Me.RibbonButton4.ToolTipTitle = Nothing
        '
        'RibbonSeparator12
        '
        Me.RibbonSeparator12.AltKey = Nothing
        Me.RibbonSeparator12.Image = Nothing
        Me.RibbonSeparator12.Tag = Nothing
        Me.RibbonSeparator12.Text = "Selection shapes"
        Me.RibbonSeparator12.ToolTip = Nothing
        Me.RibbonSeparator12.ToolTipImage = Nothing
        Me.RibbonSeparator12.ToolTipTitle = Nothing
        '
        'RibbonButton59
        '
        Me.RibbonButton59.AltKey = Nothing
        Me.RibbonButton59.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton59.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton59.Image = CType(resources.GetObject("RibbonButton59.Image"), System.Drawing.Image)
        Me.RibbonButton59.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton59.SmallImage = CType(resources.GetObject("RibbonButton59.SmallImage"), System.Drawing.Image)
        Me.RibbonButton59.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton59.Tag = Nothing
        Me.RibbonButton59.Text = "Rectangular Selection"
        Me.RibbonButton59.ToolTip = Nothing
        Me.RibbonButton59.ToolTipImage = Nothing
        Me.RibbonButton59.ToolTipTitle = Nothing
        '
        'RibbonButton60
        '
        Me.RibbonButton60.AltKey = Nothing
        Me.RibbonButton60.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton60.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton60.Image = CType(resources.GetObject("RibbonButton60.Image"), System.Drawing.Image)
        Me.RibbonButton60.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton60.SmallImage = CType(resources.GetObject("RibbonButton60.SmallImage"), System.Drawing.Image)
        Me.RibbonButton60.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton60.Tag = Nothing
        Me.RibbonButton60.Text = "Free-form selection"
        Me.RibbonButton60.ToolTip = Nothing
        Me.RibbonButton60.ToolTipImage = Nothing
        Me.RibbonButton60.ToolTipTitle = Nothing
        '
        'RibbonSeparator13
        '
        Me.RibbonSeparator13.AltKey = Nothing
        Me.RibbonSeparator13.Image = Nothing
        Me.RibbonSeparator13.Tag = Nothing
        Me.RibbonSeparator13.Text = "Selection options"
        Me.RibbonSeparator13.ToolTip = Nothing
        Me.RibbonSeparator13.ToolTipImage = Nothing
        Me.RibbonSeparator13.ToolTipTitle = Nothing
        '
        'RibbonButton61
        '
        Me.RibbonButton61.AltKey = Nothing
        Me.RibbonButton61.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton61.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton61.Image = CType(resources.GetObject("RibbonButton61.Image"), System.Drawing.Image)
        Me.RibbonButton61.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton61.SmallImage = CType(resources.GetObject("RibbonButton61.SmallImage"), System.Drawing.Image)
        Me.RibbonButton61.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton61.Tag = Nothing
        Me.RibbonButton61.Text = "Select all"
        Me.RibbonButton61.ToolTip = Nothing
        Me.RibbonButton61.ToolTipImage = Nothing
        Me.RibbonButton61.ToolTipTitle = Nothing
        '
        'RibbonButton62
        '
        Me.RibbonButton62.AltKey = Nothing
        Me.RibbonButton62.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton62.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton62.Image = CType(resources.GetObject("RibbonButton62.Image"), System.Drawing.Image)
        Me.RibbonButton62.SmallImage = CType(resources.GetObject("RibbonButton62.SmallImage"), System.Drawing.Image)
        Me.RibbonButton62.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton62.Tag = Nothing
        Me.RibbonButton62.Text = "Invert selection"
        Me.RibbonButton62.ToolTip = Nothing
        Me.RibbonButton62.ToolTipImage = Nothing
        Me.RibbonButton62.ToolTipTitle = Nothing
        '
        'RibbonButton63
        '
        Me.RibbonButton63.AltKey = Nothing
        Me.RibbonButton63.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton63.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton63.Image = CType(resources.GetObject("RibbonButton63.Image"), System.Drawing.Image)
        Me.RibbonButton63.SmallImage = CType(resources.GetObject("RibbonButton63.SmallImage"), System.Drawing.Image)
        Me.RibbonButton63.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton63.Tag = Nothing
        Me.RibbonButton63.Text = "Delete"
        Me.RibbonButton63.ToolTip = Nothing
        Me.RibbonButton63.ToolTipImage = Nothing
        Me.RibbonButton63.ToolTipTitle = Nothing
        '
        'RibbonButton64
        '
        Me.RibbonButton64.AltKey = Nothing
        Me.RibbonButton64.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton64.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton64.Image = CType(resources.GetObject("RibbonButton64.Image"), System.Drawing.Image)
        Me.RibbonButton64.SmallImage = CType(resources.GetObject("RibbonButton64.SmallImage"), System.Drawing.Image)
        Me.RibbonButton64.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton64.Tag = Nothing
        Me.RibbonButton64.Text = "Transparent selection"
        Me.RibbonButton64.ToolTip = Nothing
        Me.RibbonButton64.ToolTipImage = Nothing
        Me.RibbonButton64.ToolTipTitle = Nothing
        '
        'RibbonButton51
        '
        Me.RibbonButton51.AltKey = Nothing
        Me.RibbonButton51.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton51.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton51.Image = CType(resources.GetObject("RibbonButton51.Image"), System.Drawing.Image)
        Me.RibbonButton51.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton51.MinSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton51.SmallImage = CType(resources.GetObject("RibbonButton51.SmallImage"), System.Drawing.Image)
        Me.RibbonButton51.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton51.Tag = Nothing
        Me.RibbonButton51.Text = "Crop"
        Me.RibbonButton51.ToolTip = Nothing
        Me.RibbonButton51.ToolTipImage = Nothing
        Me.RibbonButton51.ToolTipTitle = Nothing
        '
        'RibbonButton5
        '
        Me.RibbonButton5.AltKey = Nothing
        Me.RibbonButton5.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton5.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton5.Image = CType(resources.GetObject("RibbonButton5.Image"), System.Drawing.Image)
        Me.RibbonButton5.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton5.SmallImage = CType(resources.GetObject("RibbonButton5.SmallImage"), System.Drawing.Image)
        Me.RibbonButton5.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton5.Tag = Nothing
        Me.RibbonButton5.Text = "Resize"
        Me.RibbonButton5.ToolTip = Nothing
        Me.RibbonButton5.ToolTipImage = Nothing
        Me.RibbonButton5.ToolTipTitle = Nothing
        '
        'RibbonButton7
        '
        Me.RibbonButton7.AltKey = Nothing
        Me.RibbonButton7.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton7.DropDownArrowSize = New System.Drawing.Size(3, 1)
        Me.RibbonButton7.DropDownItems.Add(Me.RibbonButton65)
        Me.RibbonButton7.DropDownItems.Add(Me.RibbonButton66)
        Me.RibbonButton7.DropDownItems.Add(Me.RibbonButton67)
        Me.RibbonButton7.DropDownItems.Add(Me.RibbonButton68)
        Me.RibbonButton7.DropDownItems.Add(Me.RibbonButton69)
        Me.RibbonButton7.Image = CType(resources.GetObject("RibbonButton7.Image"), System.Drawing.Image)
        Me.RibbonButton7.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton7.MinSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton7.SmallImage = CType(resources.GetObject("RibbonButton7.SmallImage"), System.Drawing.Image)
        Me.RibbonButton7.Style = System.Windows.Forms.RibbonButtonStyle.DropDown
        Me.RibbonButton7.Tag = Nothing
        Me.RibbonButton7.Text = "Rotate"
        Me.RibbonButton7.ToolTip = Nothing
        Me.RibbonButton7.ToolTipImage = Nothing
        Me.RibbonButton7.ToolTipTitle = Nothing
        '
        'RibbonButton65
        '
        Me.RibbonButton65.AltKey = Nothing
        Me.RibbonButton65.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton65.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton65.Image = CType(resources.GetObject("RibbonButton65.Image"), System.Drawing.Image)
        Me.RibbonButton65.SmallImage = CType(resources.GetObject("RibbonButton65.SmallImage"), System.Drawing.Image)
        Me.RibbonButton65.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton65.Tag = Nothing
        Me.RibbonButton65.Text = "Rotate right 90°"
        Me.RibbonButton65.ToolTip = Nothing
        Me.RibbonButton65.ToolTipImage = Nothing
        Me.RibbonButton65.ToolTipTitle = Nothing
        '
        'RibbonButton66
        '
        Me.RibbonButton66.AltKey = Nothing
        Me.RibbonButton66.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton66.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton66.Image = CType(resources.GetObject("RibbonButton66.Image"), System.Drawing.Image)
        Me.RibbonButton66.SmallImage = CType(resources.GetObject("RibbonButton66.SmallImage"), System.Drawing.Image)
        Me.RibbonButton66.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton66.Tag = Nothing
        Me.RibbonButton66.Text = "Rotate left 90°"
        Me.RibbonButton66.ToolTip = Nothing
        Me.RibbonButton66.ToolTipImage = Nothing
        Me.RibbonButton66.ToolTipTitle = Nothing
        '
        'RibbonButton67
        '
        Me.RibbonButton67.AltKey = Nothing
        Me.RibbonButton67.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton67.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton67.Image = CType(resources.GetObject("RibbonButton67.Image"), System.Drawing.Image)
        Me.RibbonButton67.SmallImage = CType(resources.GetObject("RibbonButton67.SmallImage"), System.Drawing.Image)
        Me.RibbonButton67.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton67.Tag = Nothing
        Me.RibbonButton67.Text = "Rotate 180°"
        Me.RibbonButton67.ToolTip = Nothing
        Me.RibbonButton67.ToolTipImage = Nothing
        Me.RibbonButton67.ToolTipTitle = Nothing
        '
        'RibbonButton68
        '
        Me.RibbonButton68.AltKey = Nothing
        Me.RibbonButton68.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton68.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton68.Image = CType(resources.GetObject("RibbonButton68.Image"), System.Drawing.Image)
        Me.RibbonButton68.SmallImage = CType(resources.GetObject("RibbonButton68.SmallImage"), System.Drawing.Image)
        Me.RibbonButton68.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton68.Tag = Nothing
        Me.RibbonButton68.Text = "Flip vertical"
        Me.RibbonButton68.ToolTip = Nothing
        Me.RibbonButton68.ToolTipImage = Nothing
        Me.RibbonButton68.ToolTipTitle = Nothing
        '
        'RibbonButton69
        '
        Me.RibbonButton69.AltKey = Nothing
        Me.RibbonButton69.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton69.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton69.Image = CType(resources.GetObject("RibbonButton69.Image"), System.Drawing.Image)
        Me.RibbonButton69.SmallImage = CType(resources.GetObject("RibbonButton69.SmallImage"), System.Drawing.Image)
        Me.RibbonButton69.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton69.Tag = Nothing
        Me.RibbonButton69.Text = "Flip horizontal"
        Me.RibbonButton69.ToolTip = Nothing
        Me.RibbonButton69.ToolTipImage = Nothing
        Me.RibbonButton69.ToolTipTitle = Nothing
        '
        'RibbonPanel3
        '
        Me.RibbonPanel3.Image = CType(resources.GetObject("RibbonPanel3.Image"), System.Drawing.Image)
        Me.RibbonPanel3.Items.Add(Me.RibbonItemGroup1)
        Me.RibbonPanel3.Items.Add(Me.RibbonItemGroup2)
        Me.RibbonPanel3.Items.Add(Me.RibbonSeparator1)
        Me.RibbonPanel3.Items.Add(Me.RibbonButton14)
        Me.RibbonPanel3.Tag = Nothing
        Me.RibbonPanel3.Text = "Tools"
        '
        'RibbonItemGroup1
        '
        Me.RibbonItemGroup1.AltKey = Nothing
        Me.RibbonItemGroup1.Image = Nothing
        Me.RibbonItemGroup1.Items.Add(Me.RibbonButton8)
        Me.RibbonItemGroup1.Items.Add(Me.RibbonButton9)
        Me.RibbonItemGroup1.Items.Add(Me.RibbonButton10)
        Me.RibbonItemGroup1.Tag = Nothing
        Me.RibbonItemGroup1.Text = Nothing
        Me.RibbonItemGroup1.ToolTip = Nothing
        Me.RibbonItemGroup1.ToolTipImage = Nothing
        Me.RibbonItemGroup1.ToolTipTitle = Nothing
        '
        'RibbonButton8
        '
        Me.RibbonButton8.AltKey = Nothing
        Me.RibbonButton8.CheckOnClick = True
        Me.RibbonButton8.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton8.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton8.Image = CType(resources.GetObject("RibbonButton8.Image"), System.Drawing.Image)
        Me.RibbonButton8.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton8.SmallImage = CType(resources.GetObject("RibbonButton8.SmallImage"), System.Drawing.Image)
        Me.RibbonButton8.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton8.Tag = Nothing
        Me.RibbonButton8.Text = Nothing
        Me.RibbonButton8.ToolTip = Nothing
        Me.RibbonButton8.ToolTipImage = Nothing
        Me.RibbonButton8.ToolTipTitle = Nothing
        '
        'RibbonButton9
        '
        Me.RibbonButton9.AltKey = Nothing
        Me.RibbonButton9.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton9.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton9.Image = CType(resources.GetObject("RibbonButton9.Image"), System.Drawing.Image)
        Me.RibbonButton9.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton9.SmallImage = CType(resources.GetObject("RibbonButton9.SmallImage"), System.Drawing.Image)
        Me.RibbonButton9.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton9.Tag = Nothing
        Me.RibbonButton9.Text = Nothing
        Me.RibbonButton9.ToolTip = Nothing
        Me.RibbonButton9.ToolTipImage = Nothing
        Me.RibbonButton9.ToolTipTitle = Nothing
        '
        'RibbonButton10
        '
        Me.RibbonButton10.AltKey = Nothing
        Me.RibbonButton10.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton10.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton10.Image = CType(resources.GetObject("RibbonButton10.Image"), System.Drawing.Image)
        Me.RibbonButton10.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton10.SmallImage = CType(resources.GetObject("RibbonButton10.SmallImage"), System.Drawing.Image)
        Me.RibbonButton10.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton10.Tag = Nothing
        Me.RibbonButton10.Text = Nothing
        Me.RibbonButton10.ToolTip = Nothing
        Me.RibbonButton10.ToolTipImage = Nothing
        Me.RibbonButton10.ToolTipTitle = Nothing
        '
        'RibbonItemGroup2
        '
        Me.RibbonItemGroup2.AltKey = Nothing
        Me.RibbonItemGroup2.Image = Nothing
        Me.RibbonItemGroup2.Items.Add(Me.RibbonButton11)
        Me.RibbonItemGroup2.Items.Add(Me.RibbonButton12)
        Me.RibbonItemGroup2.Items.Add(Me.RibbonButton13)
        Me.RibbonItemGroup2.Tag = Nothing
        Me.RibbonItemGroup2.Text = Nothing
        Me.RibbonItemGroup2.ToolTip = Nothing
        Me.RibbonItemGroup2.ToolTipImage = Nothing
        Me.RibbonItemGroup2.ToolTipTitle = Nothing
        '
        'RibbonButton11
        '
        Me.RibbonButton11.AltKey = Nothing
        Me.RibbonButton11.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton11.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton11.Image = CType(resources.GetObject("RibbonButton11.Image"), System.Drawing.Image)
        Me.RibbonButton11.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton11.SmallImage = CType(resources.GetObject("RibbonButton11.SmallImage"), System.Drawing.Image)
        Me.RibbonButton11.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton11.Tag = Nothing
        Me.RibbonButton11.Text = Nothing
        Me.RibbonButton11.ToolTip = Nothing
        Me.RibbonButton11.ToolTipImage = Nothing
        Me.RibbonButton11.ToolTipTitle = Nothing
        '
        'RibbonButton12
        '
        Me.RibbonButton12.AltKey = Nothing
        Me.RibbonButton12.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton12.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton12.Image = CType(resources.GetObject("RibbonButton12.Image"), System.Drawing.Image)
        Me.RibbonButton12.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton12.SmallImage = CType(resources.GetObject("RibbonButton12.SmallImage"), System.Drawing.Image)
        Me.RibbonButton12.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton12.Tag = Nothing
        Me.RibbonButton12.Text = Nothing
        Me.RibbonButton12.ToolTip = Nothing
        Me.RibbonButton12.ToolTipImage = Nothing
        Me.RibbonButton12.ToolTipTitle = Nothing
        '
        'RibbonButton13
        '
        Me.RibbonButton13.AltKey = Nothing
        Me.RibbonButton13.CheckOnClick = True
        Me.RibbonButton13.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton13.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton13.Image = CType(resources.GetObject("RibbonButton13.Image"), System.Drawing.Image)
        Me.RibbonButton13.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton13.SmallImage = CType(resources.GetObject("RibbonButton13.SmallImage"), System.Drawing.Image)
        Me.RibbonButton13.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton13.Tag = Nothing
        Me.RibbonButton13.Text = Nothing
        Me.RibbonButton13.ToolTip = Nothing
        Me.RibbonButton13.ToolTipImage = Nothing
        Me.RibbonButton13.ToolTipTitle = Nothing
        '
        'RibbonSeparator1
        '
        Me.RibbonSeparator1.AltKey = Nothing
        Me.RibbonSeparator1.Image = Nothing
        Me.RibbonSeparator1.Tag = Nothing
        Me.RibbonSeparator1.Text = Nothing
        Me.RibbonSeparator1.ToolTip = Nothing
        Me.RibbonSeparator1.ToolTipImage = Nothing
        Me.RibbonSeparator1.ToolTipTitle = Nothing
        '
        'RibbonButton14
        '
        Me.RibbonButton14.AltKey = Nothing
        Me.RibbonButton14.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton14.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton14.DropDownItems.Add(Me.RibbonItemGroup3)
        Me.RibbonButton14.Image = CType(resources.GetObject("RibbonButton14.Image"), System.Drawing.Image)
        Me.RibbonButton14.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton14.MinSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton14.SmallImage = CType(resources.GetObject("RibbonButton14.SmallImage"), System.Drawing.Image)
        Me.RibbonButton14.Style = System.Windows.Forms.RibbonButtonStyle.SplitDropDown
        Me.RibbonButton14.Tag = Nothing
        Me.RibbonButton14.Text = "Brushes"
        Me.RibbonButton14.ToolTip = Nothing
        Me.RibbonButton14.ToolTipImage = Nothing
        Me.RibbonButton14.ToolTipTitle = Nothing
        '
        'RibbonItemGroup3
        '
        Me.RibbonItemGroup3.AltKey = Nothing
        Me.RibbonItemGroup3.Image = Nothing
        Me.RibbonItemGroup3.Items.Add(Me.RibbonButton70)
        Me.RibbonItemGroup3.Items.Add(Me.RibbonButton71)
        Me.RibbonItemGroup3.Items.Add(Me.RibbonButton72)
        Me.RibbonItemGroup3.Items.Add(Me.RibbonButton73)
        Me.RibbonItemGroup3.Items.Add(Me.RibbonButton74)
        Me.RibbonItemGroup3.Items.Add(Me.RibbonButton75)
        Me.RibbonItemGroup3.Items.Add(Me.RibbonButton76)
        Me.RibbonItemGroup3.Items.Add(Me.RibbonButton77)
        Me.RibbonItemGroup3.Items.Add(Me.RibbonButton78)
        Me.RibbonItemGroup3.MinSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonItemGroup3.Tag = Nothing
        Me.RibbonItemGroup3.Text = Nothing
        Me.RibbonItemGroup3.ToolTip = Nothing
        Me.RibbonItemGroup3.ToolTipImage = Nothing
        Me.RibbonItemGroup3.ToolTipTitle = Nothing
        '
        'RibbonButton70
        '
        Me.RibbonButton70.AltKey = Nothing
        Me.RibbonButton70.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton70.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton70.Image = CType(resources.GetObject("RibbonButton70.Image"), System.Drawing.Image)
        Me.RibbonButton70.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton70.MinSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton70.SmallImage = CType(resources.GetObject("RibbonButton70.SmallImage"), System.Drawing.Image)
        Me.RibbonButton70.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton70.Tag = Nothing
        Me.RibbonButton70.Text = Nothing
        Me.RibbonButton70.ToolTip = "Brush"
        Me.RibbonButton70.ToolTipImage = Nothing
        Me.RibbonButton70.ToolTipTitle = "Brush"
        '
        'RibbonButton71
        '
        Me.RibbonButton71.AltKey = Nothing
        Me.RibbonButton71.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton71.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton71.Image = CType(resources.GetObject("RibbonButton71.Image"), System.Drawing.Image)
        Me.RibbonButton71.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton71.MinSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton71.SmallImage = CType(resources.GetObject("RibbonButton71.SmallImage"), System.Drawing.Image)
        Me.RibbonButton71.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton71.Tag = Nothing
        Me.RibbonButton71.Text = Nothing
        Me.RibbonButton71.ToolTip = Nothing
        Me.RibbonButton71.ToolTipImage = Nothing
        Me.RibbonButton71.ToolTipTitle = Nothing
        '
        'RibbonButton72
        '
        Me.RibbonButton72.AltKey = Nothing
        Me.RibbonButton72.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton72.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton72.Image = CType(resources.GetObject("RibbonButton72.Image"), System.Drawing.Image)
        Me.RibbonButton72.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton72.MinSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton72.SmallImage = CType(resources.GetObject("RibbonButton72.SmallImage"), System.Drawing.Image)
        Me.RibbonButton72.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton72.Tag = Nothing
        Me.RibbonButton72.Text = Nothing
        Me.RibbonButton72.ToolTip = Nothing
        Me.RibbonButton72.ToolTipImage = Nothing
        Me.RibbonButton72.ToolTipTitle = Nothing
        '
        'RibbonButton73
        '
        Me.RibbonButton73.AltKey = Nothing
        Me.RibbonButton73.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton73.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton73.Image = CType(resources.GetObject("RibbonButton73.Image"), System.Drawing.Image)
        Me.RibbonButton73.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton73.MinSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton73.SmallImage = CType(resources.GetObject("RibbonButton73.SmallImage"), System.Drawing.Image)
        Me.RibbonButton73.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton73.Tag = Nothing
        Me.RibbonButton73.Text = Nothing
        Me.RibbonButton73.ToolTip = Nothing
        Me.RibbonButton73.ToolTipImage = Nothing
        Me.RibbonButton73.ToolTipTitle = Nothing
        '
        'RibbonButton74
        '
        Me.RibbonButton74.AltKey = Nothing
        Me.RibbonButton74.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton74.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton74.Image = CType(resources.GetObject("RibbonButton74.Image"), System.Drawing.Image)
        Me.RibbonButton74.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton74.MinSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton74.SmallImage = CType(resources.GetObject("RibbonButton74.SmallImage"), System.Drawing.Image)
        Me.RibbonButton74.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton74.Tag = Nothing
        Me.RibbonButton74.Text = Nothing
        Me.RibbonButton74.ToolTip = Nothing
        Me.RibbonButton74.ToolTipImage = Nothing
        Me.RibbonButton74.ToolTipTitle = Nothing
        '
        'RibbonButton75
        '
        Me.RibbonButton75.AltKey = Nothing
        Me.RibbonButton75.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton75.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton75.Image = CType(resources.GetObject("RibbonButton75.Image"), System.Drawing.Image)
        Me.RibbonButton75.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton75.MinSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton75.SmallImage = CType(resources.GetObject("RibbonButton75.SmallImage"), System.Drawing.Image)
        Me.RibbonButton75.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton75.Tag = Nothing
        Me.RibbonButton75.Text = Nothing
        Me.RibbonButton75.ToolTip = Nothing
        Me.RibbonButton75.ToolTipImage = Nothing
        Me.RibbonButton75.ToolTipTitle = Nothing
        '
        'RibbonButton76
        '
        Me.RibbonButton76.AltKey = Nothing
        Me.RibbonButton76.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton76.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton76.Image = CType(resources.GetObject("RibbonButton76.Image"), System.Drawing.Image)
        Me.RibbonButton76.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton76.MinSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton76.SmallImage = CType(resources.GetObject("RibbonButton76.SmallImage"), System.Drawing.Image)
        Me.RibbonButton76.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton76.Tag = Nothing
        Me.RibbonButton76.Text = Nothing
        Me.RibbonButton76.ToolTip = Nothing
        Me.RibbonButton76.ToolTipImage = Nothing
        Me.RibbonButton76.ToolTipTitle = Nothing
        '
        'RibbonButton77
        '
        Me.RibbonButton77.AltKey = Nothing
        Me.RibbonButton77.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton77.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton77.Image = CType(resources.GetObject("RibbonButton77.Image"), System.Drawing.Image)
        Me.RibbonButton77.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton77.MinSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton77.SmallImage = CType(resources.GetObject("RibbonButton77.SmallImage"), System.Drawing.Image)
        Me.RibbonButton77.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton77.Tag = Nothing
        Me.RibbonButton77.Text = Nothing
        Me.RibbonButton77.ToolTip = Nothing
        Me.RibbonButton77.ToolTipImage = Nothing
        Me.RibbonButton77.ToolTipTitle = Nothing
        '
        'RibbonButton78
        '
        Me.RibbonButton78.AltKey = Nothing
        Me.RibbonButton78.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton78.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton78.Image = CType(resources.GetObject("RibbonButton78.Image"), System.Drawing.Image)
        Me.RibbonButton78.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton78.MinSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton78.SmallImage = CType(resources.GetObject("RibbonButton78.SmallImage"), System.Drawing.Image)
        Me.RibbonButton78.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton78.Tag = Nothing
        Me.RibbonButton78.Text = Nothing
        Me.RibbonButton78.ToolTip = Nothing
        Me.RibbonButton78.ToolTipImage = Nothing
        Me.RibbonButton78.ToolTipTitle = Nothing
        '
        'RibbonPanel4
        '
        Me.RibbonPanel4.Image = CType(resources.GetObject("RibbonPanel4.Image"), System.Drawing.Image)
        Me.RibbonPanel4.Items.Add(Me.RibbonButtonList1)
        Me.RibbonPanel4.Items.Add(Me.RibbonButton15)
        Me.RibbonPanel4.Tag = Nothing
        Me.RibbonPanel4.Text = "Shapes"
        '
        'RibbonButtonList1
        '
        Me.RibbonButtonList1.AltKey = Nothing
        Me.RibbonButtonList1.Buttons.Add(Me.RibbonButton16)
        Me.RibbonButtonList1.Buttons.Add(Me.RibbonButton17)
        Me.RibbonButtonList1.Buttons.Add(Me.RibbonButton18)
        Me.RibbonButtonList1.Buttons.Add(Me.RibbonButton19)
        Me.RibbonButtonList1.Buttons.Add(Me.RibbonButton20)
        Me.RibbonButtonList1.Buttons.Add(Me.RibbonButton21)
        Me.RibbonButtonList1.Buttons.Add(Me.RibbonButton22)
        Me.RibbonButtonList1.Buttons.Add(Me.RibbonButton23)
        Me.RibbonButtonList1.ButtonsSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButtonList1.FlowToBottom = False
        Me.RibbonButtonList1.Image = Nothing
        Me.RibbonButtonList1.ItemsSizeInDropwDownMode = New System.Drawing.Size(7, 5)
        Me.RibbonButtonList1.ItemsWideInLargeMode = 4
        Me.RibbonButtonList1.Tag = Nothing
        Me.RibbonButtonList1.Text = Nothing
        Me.RibbonButtonList1.ToolTip = Nothing
        Me.RibbonButtonList1.ToolTipImage = Nothing
        Me.RibbonButtonList1.ToolTipTitle = Nothing
        '
        'RibbonButton16
        '
        Me.RibbonButton16.AltKey = Nothing
        Me.RibbonButton16.Checked = True
        Me.RibbonButton16.CheckOnClick = True
        Me.RibbonButton16.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton16.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton16.Image = CType(resources.GetObject("RibbonButton16.Image"), System.Drawing.Image)
        Me.RibbonButton16.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton16.SmallImage = CType(resources.GetObject("RibbonButton16.SmallImage"), System.Drawing.Image)
        Me.RibbonButton16.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton16.Tag = Nothing
        Me.RibbonButton16.Text = Nothing
        Me.RibbonButton16.ToolTip = Nothing
        Me.RibbonButton16.ToolTipImage = Nothing
        Me.RibbonButton16.ToolTipTitle = Nothing
        '
        'RibbonButton17
        '
        Me.RibbonButton17.AltKey = Nothing
        Me.RibbonButton17.CheckOnClick = True
        Me.RibbonButton17.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton17.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton17.Image = CType(resources.GetObject("RibbonButton17.Image"), System.Drawing.Image)
        Me.RibbonButton17.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton17.SmallImage = CType(resources.GetObject("RibbonButton17.SmallImage"), System.Drawing.Image)
        Me.RibbonButton17.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton17.Tag = Nothing
        Me.RibbonButton17.Text = Nothing
        Me.RibbonButton17.ToolTip = Nothing
        Me.RibbonButton17.ToolTipImage = Nothing
        Me.RibbonButton17.ToolTipTitle = Nothing
        '
        'RibbonButton18
        '
        Me.RibbonButton18.AltKey = Nothing
        Me.RibbonButton18.CheckOnClick = True
        Me.RibbonButton18.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton18.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton18.Image = CType(resources.GetObject("RibbonButton18.Image"), System.Drawing.Image)
        Me.RibbonButton18.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton18.SmallImage = CType(resources.GetObject("RibbonButton18.SmallImage"), System.Drawing.Image)
        Me.RibbonButton18.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton18.Tag = Nothing
        Me.RibbonButton18.Text = Nothing
        Me.RibbonButton18.ToolTip = Nothing
        Me.RibbonButton18.ToolTipImage = Nothing
        Me.RibbonButton18.ToolTipTitle = Nothing
        '
        'RibbonButton19
        '
        Me.RibbonButton19.AltKey = Nothing
        Me.RibbonButton19.CheckOnClick = True
        Me.RibbonButton19.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton19.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton19.Image = CType(resources.GetObject("RibbonButton19.Image"), System.Drawing.Image)
        Me.RibbonButton19.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton19.SmallImage = CType(resources.GetObject("RibbonButton19.SmallImage"), System.Drawing.Image)
        Me.RibbonButton19.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton19.Tag = Nothing
        Me.RibbonButton19.Text = Nothing
        Me.RibbonButton19.ToolTip = Nothing
        Me.RibbonButton19.ToolTipImage = Nothing
        Me.RibbonButton19.ToolTipTitle = Nothing
        '
        'RibbonButton20
        '
        Me.RibbonButton20.AltKey = Nothing
        Me.RibbonButton20.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton20.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton20.Image = CType(resources.GetObject("RibbonButton20.Image"), System.Drawing.Image)
        Me.RibbonButton20.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton20.SmallImage = CType(resources.GetObject("RibbonButton20.SmallImage"), System.Drawing.Image)
        Me.RibbonButton20.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton20.Tag = Nothing
        Me.RibbonButton20.Text = Nothing
        Me.RibbonButton20.ToolTip = Nothing
        Me.RibbonButton20.ToolTipImage = Nothing
        Me.RibbonButton20.ToolTipTitle = Nothing
        '
        'RibbonButton21
        '
        Me.RibbonButton21.AltKey = Nothing
        Me.RibbonButton21.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton21.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton21.Image = CType(resources.GetObject("RibbonButton21.Image"), System.Drawing.Image)
        Me.RibbonButton21.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton21.SmallImage = CType(resources.GetObject("RibbonButton21.SmallImage"), System.Drawing.Image)
        Me.RibbonButton21.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton21.Tag = Nothing
        Me.RibbonButton21.Text = Nothing
        Me.RibbonButton21.ToolTip = Nothing
        Me.RibbonButton21.ToolTipImage = Nothing
        Me.RibbonButton21.ToolTipTitle = Nothing
        '
        'RibbonButton22
        '
        Me.RibbonButton22.AltKey = Nothing
        Me.RibbonButton22.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton22.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton22.Image = CType(resources.GetObject("RibbonButton22.Image"), System.Drawing.Image)
        Me.RibbonButton22.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton22.SmallImage = CType(resources.GetObject("RibbonButton22.SmallImage"), System.Drawing.Image)
        Me.RibbonButton22.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton22.Tag = Nothing
        Me.RibbonButton22.Text = Nothing
        Me.RibbonButton22.ToolTip = Nothing
        Me.RibbonButton22.ToolTipImage = Nothing
        Me.RibbonButton22.ToolTipTitle = Nothing
        '
        'RibbonButton23
        '
        Me.RibbonButton23.AltKey = Nothing
        Me.RibbonButton23.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton23.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton23.Image = CType(resources.GetObject("RibbonButton23.Image"), System.Drawing.Image)
        Me.RibbonButton23.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton23.SmallImage = CType(resources.GetObject("RibbonButton23.SmallImage"), System.Drawing.Image)
        Me.RibbonButton23.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton23.Tag = Nothing
        Me.RibbonButton23.Text = Nothing
        Me.RibbonButton23.ToolTip = Nothing
        Me.RibbonButton23.ToolTipImage = Nothing
        Me.RibbonButton23.ToolTipTitle = Nothing
        '
        'RibbonButton15
        '
        Me.RibbonButton15.AltKey = Nothing
        Me.RibbonButton15.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton15.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton15.DropDownItems.Add(Me.RibbonButton26)
        Me.RibbonButton15.DropDownItems.Add(Me.RibbonButton33)
        Me.RibbonButton15.DropDownItems.Add(Me.RibbonButton34)
        Me.RibbonButton15.DropDownItems.Add(Me.RibbonButton35)
        Me.RibbonButton15.DropDownItems.Add(Me.RibbonButton36)
        Me.RibbonButton15.Image = CType(resources.GetObject("RibbonButton15.Image"), System.Drawing.Image)
        Me.RibbonButton15.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton15.SmallImage = CType(resources.GetObject("RibbonButton15.SmallImage"), System.Drawing.Image)
        Me.RibbonButton15.Style = System.Windows.Forms.RibbonButtonStyle.SplitDropDown
        Me.RibbonButton15.Tag = Nothing
        Me.RibbonButton15.Text = "Size"
        Me.RibbonButton15.ToolTip = Nothing
        Me.RibbonButton15.ToolTipImage = Nothing
        Me.RibbonButton15.ToolTipTitle = Nothing
        '
        'RibbonButton26
        '
        Me.RibbonButton26.AltKey = Nothing
        Me.RibbonButton26.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton26.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton26.Image = CType(resources.GetObject("RibbonButton26.Image"), System.Drawing.Image)
        Me.RibbonButton26.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton26.SmallImage = CType(resources.GetObject("RibbonButton26.SmallImage"), System.Drawing.Image)
        Me.RibbonButton26.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton26.Tag = Nothing
        Me.RibbonButton26.Text = Nothing
        Me.RibbonButton26.ToolTip = Nothing
        Me.RibbonButton26.ToolTipImage = Nothing
        Me.RibbonButton26.ToolTipTitle = Nothing
        '
        'RibbonButton33
        '
        Me.RibbonButton33.AltKey = Nothing
        Me.RibbonButton33.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton33.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton33.Image = CType(resources.GetObject("RibbonButton33.Image"), System.Drawing.Image)
        Me.RibbonButton33.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton33.SmallImage = CType(resources.GetObject("RibbonButton33.SmallImage"), System.Drawing.Image)
        Me.RibbonButton33.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton33.Tag = Nothing
        Me.RibbonButton33.Text = Nothing
        Me.RibbonButton33.ToolTip = Nothing
        Me.RibbonButton33.ToolTipImage = Nothing
        Me.RibbonButton33.ToolTipTitle = Nothing
        '
        'RibbonButton34
        '
        Me.RibbonButton34.AltKey = Nothing
        Me.RibbonButton34.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton34.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton34.Image = CType(resources.GetObject("RibbonButton34.Image"), System.Drawing.Image)
        Me.RibbonButton34.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton34.SmallImage = CType(resources.GetObject("RibbonButton34.SmallImage"), System.Drawing.Image)
        Me.RibbonButton34.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton34.Tag = Nothing
        Me.RibbonButton34.Text = Nothing
        Me.RibbonButton34.ToolTip = Nothing
        Me.RibbonButton34.ToolTipImage = Nothing
        Me.RibbonButton34.ToolTipTitle = Nothing
        '
        'RibbonButton35
        '
        Me.RibbonButton35.AltKey = Nothing
        Me.RibbonButton35.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton35.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton35.Image = CType(resources.GetObject("RibbonButton35.Image"), System.Drawing.Image)
        Me.RibbonButton35.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton35.SmallImage = CType(resources.GetObject("RibbonButton35.SmallImage"), System.Drawing.Image)
        Me.RibbonButton35.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton35.Tag = Nothing
        Me.RibbonButton35.Text = Nothing
        Me.RibbonButton35.ToolTip = Nothing
        Me.RibbonButton35.ToolTipImage = Nothing
        Me.RibbonButton35.ToolTipTitle = Nothing
        '
        'RibbonButton36
        '
        Me.RibbonButton36.AltKey = Nothing
        Me.RibbonButton36.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonButton36.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton36.Image = CType(resources.GetObject("RibbonButton36.Image"), System.Drawing.Image)
        Me.RibbonButton36.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton36.SmallImage = CType(resources.GetObject("RibbonButton36.SmallImage"), System.Drawing.Image)
        Me.RibbonButton36.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton36.Tag = Nothing
        Me.RibbonButton36.Text = Nothing
        Me.RibbonButton36.ToolTip = Nothing
        Me.RibbonButton36.ToolTipImage = Nothing
        Me.RibbonButton36.ToolTipTitle = Nothing
        '
        'RibbonPanel5
        '
        Me.RibbonPanel5.Image = CType(resources.GetObject("RibbonPanel5.Image"), System.Drawing.Image)
        Me.RibbonPanel5.Items.Add(Me.RibbonButton24)
        Me.RibbonPanel5.Items.Add(Me.RibbonButton25)
        Me.RibbonPanel5.Items.Add(Me.RibbonButtonList2)
        Me.RibbonPanel5.Items.Add(Me.RibbonButton54)
        Me.RibbonPanel5.Tag = Nothing
        Me.RibbonPanel5.Text = "Colors"
        '
        'RibbonButton24
        '
        Me.RibbonButton24.AltKey = Nothing
        Me.RibbonButton24.Checked = True
        Me.RibbonButton24.CheckOnClick = True
        Me.RibbonButton24.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton24.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton24.Image = CType(resources.GetObject("RibbonButton24.Image"), System.Drawing.Image)
        Me.RibbonButton24.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton24.SmallImage = CType(resources.GetObject("RibbonButton24.SmallImage"), System.Drawing.Image)
        Me.RibbonButton24.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton24.Tag = Nothing
        Me.RibbonButton24.Text = "Color 1"
        Me.RibbonButton24.ToolTip = Nothing
        Me.RibbonButton24.ToolTipImage = Nothing
        Me.RibbonButton24.ToolTipTitle = Nothing
        '
        'RibbonButton25
        '
        Me.RibbonButton25.AltKey = Nothing
        Me.RibbonButton25.CheckOnClick = True
        Me.RibbonButton25.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton25.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton25.Image = CType(resources.GetObject("RibbonButton25.Image"), System.Drawing.Image)
        Me.RibbonButton25.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton25.SmallImage = CType(resources.GetObject("RibbonButton25.SmallImage"), System.Drawing.Image)
        Me.RibbonButton25.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton25.Tag = Nothing
        Me.RibbonButton25.Text = "Color 2"
        Me.RibbonButton25.ToolTip = Nothing
        Me.RibbonButton25.ToolTipImage = Nothing
        Me.RibbonButton25.ToolTipTitle = Nothing
        '
        'RibbonButtonList2
        '
        Me.RibbonButtonList2.AltKey = Nothing
        Me.RibbonButtonList2.Buttons.Add(Me.RibbonButton29)
        Me.RibbonButtonList2.Buttons.Add(Me.RibbonButton30)
        Me.RibbonButtonList2.Buttons.Add(Me.RibbonButton31)
        Me.RibbonButtonList2.Buttons.Add(Me.RibbonButton32)
        Me.RibbonButtonList2.Buttons.Add(Me.RibbonButton43)
        Me.RibbonButtonList2.Buttons.Add(Me.RibbonButton44)
        Me.RibbonButtonList2.Buttons.Add(Me.RibbonButton45)
        Me.RibbonButtonList2.Buttons.Add(Me.RibbonButton46)
        Me.RibbonButtonList2.Buttons.Add(Me.RibbonButton47)
        Me.RibbonButtonList2.Buttons.Add(Me.RibbonButton48)
        Me.RibbonButtonList2.Buttons.Add(Me.RibbonButton49)
        Me.RibbonButtonList2.ButtonsSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButtonList2.FlowToBottom = False
        Me.RibbonButtonList2.Image = Nothing
        Me.RibbonButtonList2.ItemsSizeInDropwDownMode = New System.Drawing.Size(7, 5)
        Me.RibbonButtonList2.ItemsWideInLargeMode = 6
        Me.RibbonButtonList2.Tag = Nothing
        Me.RibbonButtonList2.Text = Nothing
        Me.RibbonButtonList2.ToolTip = Nothing
        Me.RibbonButtonList2.ToolTipImage = Nothing
        Me.RibbonButtonList2.ToolTipTitle = Nothing
        '
        'RibbonButton29
        '
        Me.RibbonButton29.AltKey = Nothing
        Me.RibbonButton29.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton29.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton29.Image = CType(resources.GetObject("RibbonButton29.Image"), System.Drawing.Image)
        Me.RibbonButton29.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton29.SmallImage = CType(resources.GetObject("RibbonButton29.SmallImage"), System.Drawing.Image)
        Me.RibbonButton29.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton29.Tag = Nothing
        Me.RibbonButton29.Text = Nothing
        Me.RibbonButton29.ToolTip = Nothing
        Me.RibbonButton29.ToolTipImage = Nothing
        Me.RibbonButton29.ToolTipTitle = Nothing
        '
        'RibbonButton30
        '
        Me.RibbonButton30.AltKey = Nothing
        Me.RibbonButton30.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton30.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton30.Image = CType(resources.GetObject("RibbonButton30.Image"), System.Drawing.Image)
        Me.RibbonButton30.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton30.SmallImage = CType(resources.GetObject("RibbonButton30.SmallImage"), System.Drawing.Image)
        Me.RibbonButton30.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton30.Tag = Nothing
        Me.RibbonButton30.Text = Nothing
        Me.RibbonButton30.ToolTip = Nothing
        Me.RibbonButton30.ToolTipImage = Nothing
        Me.RibbonButton30.ToolTipTitle = Nothing
        '
        'RibbonButton31
        '
        Me.RibbonButton31.AltKey = Nothing
        Me.RibbonButton31.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton31.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton31.Image = CType(resources.GetObject("RibbonButton31.Image"), System.Drawing.Image)
        Me.RibbonButton31.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton31.SmallImage = CType(resources.GetObject("RibbonButton31.SmallImage"), System.Drawing.Image)
        Me.RibbonButton31.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton31.Tag = Nothing
        Me.RibbonButton31.Text = Nothing
        Me.RibbonButton31.ToolTip = Nothing
        Me.RibbonButton31.ToolTipImage = Nothing
        Me.RibbonButton31.ToolTipTitle = Nothing
        '
        'RibbonButton32
        '
        Me.RibbonButton32.AltKey = Nothing
        Me.RibbonButton32.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton32.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton32.Image = CType(resources.GetObject("RibbonButton32.Image"), System.Drawing.Image)
        Me.RibbonButton32.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton32.SmallImage = CType(resources.GetObject("RibbonButton32.SmallImage"), System.Drawing.Image)
        Me.RibbonButton32.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton32.Tag = Nothing
        Me.RibbonButton32.Text = Nothing
        Me.RibbonButton32.ToolTip = Nothing
        Me.RibbonButton32.ToolTipImage = Nothing
        Me.RibbonButton32.ToolTipTitle = Nothing
        '
        'RibbonButton43
        '
        Me.RibbonButton43.AltKey = Nothing
        Me.RibbonButton43.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton43.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton43.Image = CType(resources.GetObject("RibbonButton43.Image"), System.Drawing.Image)
        Me.RibbonButton43.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton43.SmallImage = CType(resources.GetObject("RibbonButton43.SmallImage"), System.Drawing.Image)
        Me.RibbonButton43.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton43.Tag = Nothing
        Me.RibbonButton43.Text = Nothing
        Me.RibbonButton43.ToolTip = Nothing
        Me.RibbonButton43.ToolTipImage = Nothing
        Me.RibbonButton43.ToolTipTitle = Nothing
        '
        'RibbonButton44
        '
        Me.RibbonButton44.AltKey = Nothing
        Me.RibbonButton44.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton44.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton44.Image = CType(resources.GetObject("RibbonButton44.Image"), System.Drawing.Image)
        Me.RibbonButton44.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton44.SmallImage = CType(resources.GetObject("RibbonButton44.SmallImage"), System.Drawing.Image)
        Me.RibbonButton44.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton44.Tag = Nothing
        Me.RibbonButton44.Text = Nothing
        Me.RibbonButton44.ToolTip = Nothing
        Me.RibbonButton44.ToolTipImage = Nothing
        Me.RibbonButton44.ToolTipTitle = Nothing
        '
        'RibbonButton45
        '
        Me.RibbonButton45.AltKey = Nothing
        Me.RibbonButton45.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton45.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton45.Image = CType(resources.GetObject("RibbonButton45.Image"), System.Drawing.Image)
        Me.RibbonButton45.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton45.SmallImage = CType(resources.GetObject("RibbonButton45.SmallImage"), System.Drawing.Image)
        Me.RibbonButton45.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton45.Tag = Nothing
        Me.RibbonButton45.Text = Nothing
        Me.RibbonButton45.ToolTip = Nothing
        Me.RibbonButton45.ToolTipImage = Nothing
        Me.RibbonButton45.ToolTipTitle = Nothing
        '
        'RibbonButton46
        '
        Me.RibbonButton46.AltKey = Nothing
        Me.RibbonButton46.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton46.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton46.Image = CType(resources.GetObject("RibbonButton46.Image"), System.Drawing.Image)
        Me.RibbonButton46.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton46.SmallImage = CType(resources.GetObject("RibbonButton46.SmallImage"), System.Drawing.Image)
        Me.RibbonButton46.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton46.Tag = Nothing
        Me.RibbonButton46.Text = Nothing
        Me.RibbonButton46.ToolTip = Nothing
        Me.RibbonButton46.ToolTipImage = Nothing
        Me.RibbonButton46.ToolTipTitle = Nothing
        '
        'RibbonButton47
        '
        Me.RibbonButton47.AltKey = Nothing
        Me.RibbonButton47.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton47.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton47.Image = CType(resources.GetObject("RibbonButton47.Image"), System.Drawing.Image)
        Me.RibbonButton47.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton47.SmallImage = CType(resources.GetObject("RibbonButton47.SmallImage"), System.Drawing.Image)
        Me.RibbonButton47.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton47.Tag = Nothing
        Me.RibbonButton47.Text = Nothing
        Me.RibbonButton47.ToolTip = Nothing
        Me.RibbonButton47.ToolTipImage = Nothing
        Me.RibbonButton47.ToolTipTitle = Nothing
        '
        'RibbonButton48
        '
        Me.RibbonButton48.AltKey = Nothing
        Me.RibbonButton48.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton48.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton48.Image = CType(resources.GetObject("RibbonButton48.Image"), System.Drawing.Image)
        Me.RibbonButton48.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton48.SmallImage = CType(resources.GetObject("RibbonButton48.SmallImage"), System.Drawing.Image)
        Me.RibbonButton48.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton48.Tag = Nothing
        Me.RibbonButton48.Text = Nothing
        Me.RibbonButton48.ToolTip = Nothing
        Me.RibbonButton48.ToolTipImage = Nothing
        Me.RibbonButton48.ToolTipTitle = Nothing
        '
        'RibbonButton49
        '
        Me.RibbonButton49.AltKey = Nothing
        Me.RibbonButton49.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton49.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton49.Image = CType(resources.GetObject("RibbonButton49.Image"), System.Drawing.Image)
        Me.RibbonButton49.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Compact
        Me.RibbonButton49.SmallImage = CType(resources.GetObject("RibbonButton49.SmallImage"), System.Drawing.Image)
        Me.RibbonButton49.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton49.Tag = Nothing
        Me.RibbonButton49.Text = Nothing
        Me.RibbonButton49.ToolTip = Nothing
        Me.RibbonButton49.ToolTipImage = Nothing
        Me.RibbonButton49.ToolTipTitle = Nothing
        '
        'RibbonButton54
        '
        Me.RibbonButton54.AltKey = Nothing
        Me.RibbonButton54.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton54.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton54.Image = CType(resources.GetObject("RibbonButton54.Image"), System.Drawing.Image)
        Me.RibbonButton54.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton54.SmallImage = CType(resources.GetObject("RibbonButton54.SmallImage"), System.Drawing.Image)
        Me.RibbonButton54.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton54.Tag = Nothing
        Me.RibbonButton54.Text = "Edit colors"
        Me.RibbonButton54.ToolTip = Nothing
        Me.RibbonButton54.ToolTipImage = Nothing
        Me.RibbonButton54.ToolTipTitle = Nothing
        '
        'RibbonTab2
        '
        Me.RibbonTab2.Panels.Add(Me.RibbonPanel6)
        Me.RibbonTab2.Panels.Add(Me.RibbonPanel7)
        Me.RibbonTab2.Panels.Add(Me.RibbonPanel8)
        Me.RibbonTab2.Tag = Nothing
        Me.RibbonTab2.Text = "View"
        '
        'RibbonPanel6
        '
        Me.RibbonPanel6.Items.Add(Me.RibbonButton38)
        Me.RibbonPanel6.Items.Add(Me.RibbonButton39)
        Me.RibbonPanel6.Tag = Nothing
        Me.RibbonPanel6.Text = "Zoom"
        '
        'RibbonButton38
        '
        Me.RibbonButton38.AltKey = Nothing
        Me.RibbonButton38.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton38.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton38.Image = CType(resources.GetObject("RibbonButton38.Image"), System.Drawing.Image)
        Me.RibbonButton38.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton38.SmallImage = CType(resources.GetObject("RibbonButton38.SmallImage"), System.Drawing.Image)
        Me.RibbonButton38.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton38.Tag = Nothing
        Me.RibbonButton38.Text = "Zoom in"
        Me.RibbonButton38.ToolTip = Nothing
        Me.RibbonButton38.ToolTipImage = Nothing
        Me.RibbonButton38.ToolTipTitle = Nothing
        '
        'RibbonButton39
        '
        Me.RibbonButton39.AltKey = Nothing
        Me.RibbonButton39.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton39.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton39.Image = CType(resources.GetObject("RibbonButton39.Image"), System.Drawing.Image)
        Me.RibbonButton39.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton39.SmallImage = CType(resources.GetObject("RibbonButton39.SmallImage"), System.Drawing.Image)
        Me.RibbonButton39.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton39.Tag = Nothing
        Me.RibbonButton39.Text = "Zoom out"
        Me.RibbonButton39.ToolTip = Nothing
        Me.RibbonButton39.ToolTipImage = Nothing
        Me.RibbonButton39.ToolTipTitle = Nothing
        '
        'RibbonPanel7
        '
        Me.RibbonPanel7.Items.Add(Me.RibbonButton40)
        Me.RibbonPanel7.Items.Add(Me.RibbonButton41)
        Me.RibbonPanel7.Items.Add(Me.RibbonButton42)
        Me.RibbonPanel7.Tag = Nothing
        Me.RibbonPanel7.Text = "Show Or Hide"
        '
        'RibbonButton40
        '
        Me.RibbonButton40.AltKey = Nothing
        Me.RibbonButton40.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton40.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton40.Image = CType(resources.GetObject("RibbonButton40.Image"), System.Drawing.Image)
        Me.RibbonButton40.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton40.SmallImage = CType(resources.GetObject("RibbonButton40.SmallImage"), System.Drawing.Image)
        Me.RibbonButton40.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton40.Tag = Nothing
        Me.RibbonButton40.Text = "Rulers"
        Me.RibbonButton40.ToolTip = Nothing
        Me.RibbonButton40.ToolTipImage = Nothing
        Me.RibbonButton40.ToolTipTitle = Nothing
        '
        'RibbonButton41
        '
        Me.RibbonButton41.AltKey = Nothing
        Me.RibbonButton41.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton41.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton41.Image = CType(resources.GetObject("RibbonButton41.Image"), System.Drawing.Image)
        Me.RibbonButton41.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton41.SmallImage = CType(resources.GetObject("RibbonButton41.SmallImage"), System.Drawing.Image)
        Me.RibbonButton41.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton41.Tag = Nothing
        Me.RibbonButton41.Text = "Gridlines"
        Me.RibbonButton41.ToolTip = Nothing
        Me.RibbonButton41.ToolTipImage = Nothing
        Me.RibbonButton41.ToolTipTitle = Nothing
        '
        'RibbonButton42
        '
        Me.RibbonButton42.AltKey = Nothing
        Me.RibbonButton42.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton42.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton42.Image = CType(resources.GetObject("RibbonButton42.Image"), System.Drawing.Image)
        Me.RibbonButton42.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Medium
        Me.RibbonButton42.SmallImage = CType(resources.GetObject("RibbonButton42.SmallImage"), System.Drawing.Image)
        Me.RibbonButton42.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton42.Tag = Nothing
        Me.RibbonButton42.Text = "Status bar"
        Me.RibbonButton42.ToolTip = Nothing
        Me.RibbonButton42.ToolTipImage = Nothing
        Me.RibbonButton42.ToolTipTitle = Nothing
        '
        'RibbonPanel8
        '
        Me.RibbonPanel8.Items.Add(Me.RibbonButton55)
        Me.RibbonPanel8.Items.Add(Me.RibbonButton56)
        Me.RibbonPanel8.Tag = Nothing
        Me.RibbonPanel8.Text = "Display"
        '
        'RibbonButton55
        '
        Me.RibbonButton55.AltKey = Nothing
        Me.RibbonButton55.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton55.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton55.Image = CType(resources.GetObject("RibbonButton55.Image"), System.Drawing.Image)
        Me.RibbonButton55.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton55.SmallImage = CType(resources.GetObject("RibbonButton55.SmallImage"), System.Drawing.Image)
        Me.RibbonButton55.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton55.Tag = Nothing
        Me.RibbonButton55.Text = "Full screen"
        Me.RibbonButton55.ToolTip = Nothing
        Me.RibbonButton55.ToolTipImage = Nothing
        Me.RibbonButton55.ToolTipTitle = Nothing
        '
        'RibbonButton56
        '
        Me.RibbonButton56.AltKey = Nothing
        Me.RibbonButton56.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Down
        Me.RibbonButton56.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonButton56.Image = CType(resources.GetObject("RibbonButton56.Image"), System.Drawing.Image)
        Me.RibbonButton56.MaxSizeMode = System.Windows.Forms.RibbonElementSizeMode.Large
        Me.RibbonButton56.SmallImage = CType(resources.GetObject("RibbonButton56.SmallImage"), System.Drawing.Image)
        Me.RibbonButton56.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonButton56.Tag = Nothing
        Me.RibbonButton56.Text = "Thumbnail"
        Me.RibbonButton56.ToolTip = Nothing
        Me.RibbonButton56.ToolTipImage = Nothing
        Me.RibbonButton56.ToolTipTitle = Nothing
        '
        'RibbonSeparator6
        '
        Me.RibbonSeparator6.AltKey = Nothing
        Me.RibbonSeparator6.Image = Nothing
        Me.RibbonSeparator6.Tag = Nothing
        Me.RibbonSeparator6.Text = Nothing
        Me.RibbonSeparator6.ToolTip = Nothing
        Me.RibbonSeparator6.ToolTipImage = Nothing
        Me.RibbonSeparator6.ToolTipTitle = Nothing
        '
        'RibbonOrbMenuItem9
        '
        Me.RibbonOrbMenuItem9.AltKey = Nothing
        Me.RibbonOrbMenuItem9.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem9.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem9.Image = CType(resources.GetObject("RibbonOrbMenuItem9.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem9.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem9.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem9.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonOrbMenuItem9.Tag = Nothing
        Me.RibbonOrbMenuItem9.Text = "Properties"
        Me.RibbonOrbMenuItem9.ToolTip = Nothing
        Me.RibbonOrbMenuItem9.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem9.ToolTipTitle = Nothing
        '
        'RibbonSeparator7
        '
        Me.RibbonSeparator7.AltKey = Nothing
        Me.RibbonSeparator7.Image = Nothing
        Me.RibbonSeparator7.Tag = Nothing
        Me.RibbonSeparator7.Text = Nothing
        Me.RibbonSeparator7.ToolTip = Nothing
        Me.RibbonSeparator7.ToolTipImage = Nothing
        Me.RibbonSeparator7.ToolTipTitle = Nothing
        '
        'RibbonOrbMenuItem10
        '
        Me.RibbonOrbMenuItem10.AltKey = Nothing
        Me.RibbonOrbMenuItem10.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem10.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem10.Image = CType(resources.GetObject("RibbonOrbMenuItem10.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem10.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem10.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem10.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonOrbMenuItem10.Tag = Nothing
        Me.RibbonOrbMenuItem10.Text = "About RibbonPaint"
        Me.RibbonOrbMenuItem10.ToolTip = Nothing
        Me.RibbonOrbMenuItem10.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem10.ToolTipTitle = Nothing
        '
        'RibbonSeparator8
        '
        Me.RibbonSeparator8.AltKey = Nothing
        Me.RibbonSeparator8.Image = Nothing
        Me.RibbonSeparator8.Tag = Nothing
        Me.RibbonSeparator8.Text = Nothing
        Me.RibbonSeparator8.ToolTip = Nothing
        Me.RibbonSeparator8.ToolTipImage = Nothing
        Me.RibbonSeparator8.ToolTipTitle = Nothing
        '
        'RibbonOrbMenuItem11
        '
        Me.RibbonOrbMenuItem11.AltKey = Nothing
        Me.RibbonOrbMenuItem11.DropDownArrowDirection = System.Windows.Forms.RibbonArrowDirection.Left
        Me.RibbonOrbMenuItem11.DropDownArrowSize = New System.Drawing.Size(5, 3)
        Me.RibbonOrbMenuItem11.Image = CType(resources.GetObject("RibbonOrbMenuItem11.Image"), System.Drawing.Image)
        Me.RibbonOrbMenuItem11.SmallImage = CType(resources.GetObject("RibbonOrbMenuItem11.SmallImage"), System.Drawing.Image)
        Me.RibbonOrbMenuItem11.Style = System.Windows.Forms.RibbonButtonStyle.Normal
        Me.RibbonOrbMenuItem11.Tag = Nothing
        Me.RibbonOrbMenuItem11.Text = "Exit"
        Me.RibbonOrbMenuItem11.ToolTip = Nothing
        Me.RibbonOrbMenuItem11.ToolTipImage = Nothing
        Me.RibbonOrbMenuItem11.ToolTipTitle = Nothing
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Picture Files (*.pic)|*.pic|All Files (*.*)|*.*"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "Untitled1"
        Me.SaveFileDialog1.Filter = "Picture Files (*.pic)|*.pic|All Files (*.*)|*.*"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBox1.Location = New System.Drawing.Point(0, 137)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(819, 460)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(0, 139)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(573, 431)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 649)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(946, 28)
        Me.Panel1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(336, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "819 x 460"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(469, 28)
        Me.PictureBox4.TabIndex = 1
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(747, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(199, 28)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(946, 677)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Ribbon1)
        Me.Controls.Add(Me.PictureBox2)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(962, 38)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PaintRibbon"
        Me.TransparencyKey = System.Drawing.Color.OliveDrab
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
