<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.superTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.superTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblResult = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Slider1 = New DevComponents.DotNetBar.Controls.Slider()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Start3 = New DevComponents.DotNetBar.ButtonX()
        Me.txtsys = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.txtcontexts = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Start1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.txtlist = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtnewdat = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.labelX3 = New DevComponents.DotNetBar.LabelX()
        Me.panelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Start2 = New DevComponents.DotNetBar.ButtonX()
        Me.txtimage = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.tabfirmware = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.txtrecfd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Start7 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Start6 = New DevComponents.DotNetBar.ButtonX()
        Me.txtrec = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.tabrecovery = New DevComponents.DotNetBar.SuperTabItem()
        Me.superTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Start5 = New DevComponents.DotNetBar.ButtonX()
        Me.txtbootfd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Start4 = New DevComponents.DotNetBar.ButtonX()
        Me.txtboot = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.tabboot = New DevComponents.DotNetBar.SuperTabItem()
        Me.MetroShell1 = New DevComponents.DotNetBar.Metro.MetroShell()
        Me.MetroStatusBar1 = New DevComponents.DotNetBar.Metro.MetroStatusBar()
        Me.cmd = New DevComponents.DotNetBar.SwitchButtonItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker3 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker5 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker4 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker6 = New System.ComponentModel.BackgroundWorker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tipValue = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.superTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.superTabControl1.SuspendLayout()
        Me.superTabControlPanel3.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelEx3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx7.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.superTabControlPanel4.SuspendLayout()
        Me.PanelEx5.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx4.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.OfficeMobile2014
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(199, Byte), Integer)))
        '
        'superTabControl1
        '
        Me.superTabControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.superTabControl1.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.superTabControl1.ControlBox.MenuBox.Name = ""
        Me.superTabControl1.ControlBox.Name = ""
        Me.superTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.superTabControl1.ControlBox.MenuBox, Me.superTabControl1.ControlBox.CloseBox})
        Me.superTabControl1.ControlBox.Visible = False
        Me.superTabControl1.Controls.Add(Me.superTabControlPanel3)
        Me.superTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.superTabControl1.Controls.Add(Me.superTabControlPanel4)
        Me.superTabControl1.ForeColor = System.Drawing.Color.Black
        Me.superTabControl1.ItemPadding.Left = 6
        Me.superTabControl1.ItemPadding.Right = 4
        Me.superTabControl1.ItemPadding.Top = 4
        Me.superTabControl1.Location = New System.Drawing.Point(1, 70)
        Me.superTabControl1.Name = "superTabControl1"
        Me.superTabControl1.ReorderTabsEnabled = False
        Me.superTabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.superTabControl1.SelectedTabIndex = 0
        Me.superTabControl1.Size = New System.Drawing.Size(880, 554)
        Me.superTabControl1.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Left
        Me.superTabControl1.TabFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.superTabControl1.TabHorizontalSpacing = 16
        Me.superTabControl1.TabIndex = 15
        Me.superTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.tabfirmware, Me.tabboot, Me.tabrecovery})
        Me.superTabControl1.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010BackstageBlue
        Me.superTabControl1.TabVerticalSpacing = 8
        '
        'superTabControlPanel3
        '
        Me.superTabControlPanel3.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.BottomRight
        Me.superTabControlPanel3.Controls.Add(Me.PanelEx2)
        Me.superTabControlPanel3.Controls.Add(Me.PanelEx1)
        Me.superTabControlPanel3.Controls.Add(Me.panelEx3)
        Me.superTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.superTabControlPanel3.Location = New System.Drawing.Point(176, 0)
        Me.superTabControlPanel3.Name = "superTabControlPanel3"
        Me.superTabControlPanel3.Size = New System.Drawing.Size(704, 554)
        Me.superTabControlPanel3.TabIndex = 3
        Me.superTabControlPanel3.TabItem = Me.tabfirmware
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.Label6)
        Me.PanelEx2.Controls.Add(Me.lblResult)
        Me.PanelEx2.Controls.Add(Me.Slider1)
        Me.PanelEx2.Controls.Add(Me.RadioButton2)
        Me.PanelEx2.Controls.Add(Me.RadioButton1)
        Me.PanelEx2.Controls.Add(Me.LabelX2)
        Me.PanelEx2.Controls.Add(Me.PictureBox3)
        Me.PanelEx2.Controls.Add(Me.Label4)
        Me.PanelEx2.Controls.Add(Me.Start3)
        Me.PanelEx2.Controls.Add(Me.txtsys)
        Me.PanelEx2.Controls.Add(Me.ButtonX7)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEx2.Location = New System.Drawing.Point(3, 317)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(698, 171)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.Color = System.Drawing.Color.Silver
        Me.PanelEx2.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx2.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(519, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 16)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "MB"
        '
        'lblResult
        '
        Me.lblResult.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.lblResult.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.lblResult.Border.Class = "TextBoxBorder"
        Me.lblResult.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblResult.DisabledBackColor = System.Drawing.Color.White
        Me.lblResult.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.Color.Black
        Me.lblResult.Location = New System.Drawing.Point(482, 71)
        Me.lblResult.MaxLength = 4
        Me.lblResult.Name = "lblResult"
        Me.lblResult.PreventEnterBeep = True
        Me.lblResult.ShortcutsEnabled = False
        Me.lblResult.Size = New System.Drawing.Size(34, 21)
        Me.lblResult.TabIndex = 33
        Me.lblResult.Text = "2048"
        Me.lblResult.WordWrap = False
        '
        'Slider1
        '
        '
        '
        '
        Me.Slider1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Slider1.ForeColor = System.Drawing.Color.Black
        Me.Slider1.LabelWidth = 34
        Me.Slider1.Location = New System.Drawing.Point(131, 73)
        Me.Slider1.Maximum = 2560
        Me.Slider1.Name = "Slider1"
        Me.Slider1.Size = New System.Drawing.Size(332, 16)
        Me.Slider1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Slider1.TabIndex = 31
        Me.Slider1.Text = "Size"
        Me.Slider1.TextColor = System.Drawing.Color.Blue
        Me.Slider1.Value = 2048
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(247, 101)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(130, 20)
        Me.RadioButton2.TabIndex = 29
        Me.RadioButton2.Text = "system.new.dat"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(131, 101)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(99, 20)
        Me.RadioButton1.TabIndex = 28
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "system.img"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dash
        Me.LabelX2.BackgroundStyle.BorderBottomColor = System.Drawing.Color.Gray
        Me.LabelX2.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(3, 0)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(695, 23)
        Me.LabelX2.TabIndex = 25
        Me.LabelX2.Text = "<font color=""#0072BC"">BUILD FIRMWARE</font>"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PictureBox3
        '
        Me.PictureBox3.ForeColor = System.Drawing.Color.Black
        Me.PictureBox3.Location = New System.Drawing.Point(215, 136)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 15
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(13, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 16)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Folder system"
        '
        'Start3
        '
        Me.Start3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Start3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Start3.Location = New System.Drawing.Point(131, 136)
        Me.Start3.Name = "Start3"
        Me.Start3.Size = New System.Drawing.Size(78, 32)
        Me.Start3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Start3.TabIndex = 12
        Me.Start3.Text = "START"
        Me.Start3.TextColor = System.Drawing.Color.Red
        '
        'txtsys
        '
        Me.txtsys.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtsys.Border.Class = "TextBoxBorder"
        Me.txtsys.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtsys.DisabledBackColor = System.Drawing.Color.White
        Me.txtsys.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsys.ForeColor = System.Drawing.Color.Black
        Me.txtsys.Location = New System.Drawing.Point(131, 44)
        Me.txtsys.Name = "txtsys"
        Me.txtsys.PreventEnterBeep = True
        Me.txtsys.Size = New System.Drawing.Size(385, 23)
        Me.txtsys.TabIndex = 10
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX7.Location = New System.Drawing.Point(522, 44)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX7.TabIndex = 9
        Me.ButtonX7.Text = "Browser"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.Label13)
        Me.PanelEx1.Controls.Add(Me.ButtonX3)
        Me.PanelEx1.Controls.Add(Me.txtcontexts)
        Me.PanelEx1.Controls.Add(Me.PictureBox1)
        Me.PanelEx1.Controls.Add(Me.Label2)
        Me.PanelEx1.Controls.Add(Me.Label1)
        Me.PanelEx1.Controls.Add(Me.Start1)
        Me.PanelEx1.Controls.Add(Me.ButtonX2)
        Me.PanelEx1.Controls.Add(Me.txtlist)
        Me.PanelEx1.Controls.Add(Me.txtnewdat)
        Me.PanelEx1.Controls.Add(Me.ButtonX1)
        Me.PanelEx1.Controls.Add(Me.labelX3)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.PanelEx1.Location = New System.Drawing.Point(3, 6)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(698, 186)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.Color = System.Drawing.Color.Silver
        Me.PanelEx1.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx1.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 20
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(13, 109)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(79, 16)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "file_contexts"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Location = New System.Drawing.Point(522, 107)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.TabIndex = 16
        Me.ButtonX3.Text = "Browser"
        '
        'txtcontexts
        '
        Me.txtcontexts.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtcontexts.Border.Class = "TextBoxBorder"
        Me.txtcontexts.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtcontexts.DisabledBackColor = System.Drawing.Color.White
        Me.txtcontexts.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtcontexts.ForeColor = System.Drawing.Color.Black
        Me.txtcontexts.Location = New System.Drawing.Point(131, 108)
        Me.txtcontexts.Name = "txtcontexts"
        Me.txtcontexts.PreventEnterBeep = True
        Me.txtcontexts.Size = New System.Drawing.Size(385, 22)
        Me.txtcontexts.TabIndex = 15
        '
        'PictureBox1
        '
        Me.PictureBox1.ForeColor = System.Drawing.Color.Black
        Me.PictureBox1.Location = New System.Drawing.Point(215, 142)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(13, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "List file"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(13, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 16)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "System.new.dat"
        '
        'Start1
        '
        Me.Start1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Start1.BackColor = System.Drawing.Color.Transparent
        Me.Start1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Start1.Location = New System.Drawing.Point(131, 141)
        Me.Start1.Name = "Start1"
        Me.Start1.Size = New System.Drawing.Size(78, 35)
        Me.Start1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Start1.TabIndex = 11
        Me.Start1.Text = "START"
        Me.Start1.TextColor = System.Drawing.Color.Red
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(522, 75)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 10
        Me.ButtonX2.Text = "Browser"
        '
        'txtlist
        '
        Me.txtlist.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtlist.Border.Class = "TextBoxBorder"
        Me.txtlist.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtlist.DisabledBackColor = System.Drawing.Color.White
        Me.txtlist.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtlist.ForeColor = System.Drawing.Color.Black
        Me.txtlist.Location = New System.Drawing.Point(131, 75)
        Me.txtlist.Name = "txtlist"
        Me.txtlist.PreventEnterBeep = True
        Me.txtlist.Size = New System.Drawing.Size(385, 22)
        Me.txtlist.TabIndex = 9
        '
        'txtnewdat
        '
        Me.txtnewdat.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtnewdat.Border.Class = "TextBoxBorder"
        Me.txtnewdat.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtnewdat.DisabledBackColor = System.Drawing.Color.White
        Me.txtnewdat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtnewdat.ForeColor = System.Drawing.Color.Black
        Me.txtnewdat.Location = New System.Drawing.Point(131, 42)
        Me.txtnewdat.Name = "txtnewdat"
        Me.txtnewdat.PreventEnterBeep = True
        Me.txtnewdat.Size = New System.Drawing.Size(385, 22)
        Me.txtnewdat.TabIndex = 8
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(522, 42)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 7
        Me.ButtonX1.Text = "Browser"
        '
        'labelX3
        '
        Me.labelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.labelX3.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dash
        Me.labelX3.BackgroundStyle.BorderBottomColor = System.Drawing.Color.Gray
        Me.labelX3.BackgroundStyle.BorderBottomWidth = 1
        Me.labelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labelX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelX3.FontBold = True
        Me.labelX3.ForeColor = System.Drawing.Color.Black
        Me.labelX3.Location = New System.Drawing.Point(3, 0)
        Me.labelX3.Name = "labelX3"
        Me.labelX3.Size = New System.Drawing.Size(695, 23)
        Me.labelX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.labelX3.TabIndex = 2
        Me.labelX3.Text = "<font color=""#0072BC"">ANDROID 5x , 6x</font>"
        Me.labelX3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'panelEx3
        '
        Me.panelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.panelEx3.Controls.Add(Me.PictureBox2)
        Me.panelEx3.Controls.Add(Me.Label3)
        Me.panelEx3.Controls.Add(Me.Start2)
        Me.panelEx3.Controls.Add(Me.txtimage)
        Me.panelEx3.Controls.Add(Me.ButtonX4)
        Me.panelEx3.Controls.Add(Me.LabelX1)
        Me.panelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelEx3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelEx3.Location = New System.Drawing.Point(3, 190)
        Me.panelEx3.Name = "panelEx3"
        Me.panelEx3.Size = New System.Drawing.Size(698, 127)
        Me.panelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.panelEx3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.panelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.panelEx3.Style.BorderColor.Color = System.Drawing.Color.Silver
        Me.panelEx3.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.panelEx3.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.panelEx3.Style.GradientAngle = 90
        Me.panelEx3.TabIndex = 16
        '
        'PictureBox2
        '
        Me.PictureBox2.ForeColor = System.Drawing.Color.Black
        Me.PictureBox2.Location = New System.Drawing.Point(215, 85)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(13, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "System.img"
        '
        'Start2
        '
        Me.Start2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Start2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Start2.Location = New System.Drawing.Point(131, 85)
        Me.Start2.Name = "Start2"
        Me.Start2.Size = New System.Drawing.Size(78, 32)
        Me.Start2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Start2.TabIndex = 12
        Me.Start2.Text = "START"
        Me.Start2.TextColor = System.Drawing.Color.Red
        '
        'txtimage
        '
        Me.txtimage.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtimage.Border.Class = "TextBoxBorder"
        Me.txtimage.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtimage.DisabledBackColor = System.Drawing.Color.White
        Me.txtimage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtimage.ForeColor = System.Drawing.Color.Black
        Me.txtimage.Location = New System.Drawing.Point(131, 42)
        Me.txtimage.Name = "txtimage"
        Me.txtimage.PreventEnterBeep = True
        Me.txtimage.Size = New System.Drawing.Size(385, 23)
        Me.txtimage.TabIndex = 10
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Location = New System.Drawing.Point(522, 42)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.TabIndex = 9
        Me.ButtonX4.Text = "Browser"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dash
        Me.LabelX1.BackgroundStyle.BorderBottomColor = System.Drawing.Color.Gray
        Me.LabelX1.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(3, -2)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(695, 23)
        Me.LabelX1.TabIndex = 2
        Me.LabelX1.Text = "<font color=""#0072BC"">ANDROID 4.x</font>"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'tabfirmware
        '
        Me.tabfirmware.AttachedControl = Me.superTabControlPanel3
        Me.tabfirmware.GlobalItem = False
        Me.tabfirmware.Image = CType(resources.GetObject("tabfirmware.Image"), System.Drawing.Image)
        Me.tabfirmware.KeyTips = "P"
        Me.tabfirmware.Name = "tabfirmware"
        Me.tabfirmware.Text = "FIRMWARE"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.PanelEx8)
        Me.SuperTabControlPanel1.Controls.Add(Me.PanelEx7)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(176, 0)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(704, 554)
        Me.SuperTabControlPanel1.TabIndex = 0
        Me.SuperTabControlPanel1.TabItem = Me.tabrecovery
        Me.SuperTabControlPanel1.Visible = False
        '
        'PanelEx8
        '
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx8.Controls.Add(Me.txtrecfd)
        Me.PanelEx8.Controls.Add(Me.PictureBox7)
        Me.PanelEx8.Controls.Add(Me.Label11)
        Me.PanelEx8.Controls.Add(Me.Start7)
        Me.PanelEx8.Controls.Add(Me.ButtonX10)
        Me.PanelEx8.Controls.Add(Me.LabelX6)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.PanelEx8.Location = New System.Drawing.Point(3, 169)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(698, 186)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx8.Style.BorderColor.Color = System.Drawing.Color.Silver
        Me.PanelEx8.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx8.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 45
        '
        'txtrecfd
        '
        Me.txtrecfd.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtrecfd.Border.Class = "TextBoxBorder"
        Me.txtrecfd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtrecfd.DisabledBackColor = System.Drawing.Color.White
        Me.txtrecfd.Enabled = False
        Me.txtrecfd.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtrecfd.ForeColor = System.Drawing.Color.Black
        Me.txtrecfd.Location = New System.Drawing.Point(145, 50)
        Me.txtrecfd.Name = "txtrecfd"
        Me.txtrecfd.PreventEnterBeep = True
        Me.txtrecfd.Size = New System.Drawing.Size(370, 22)
        Me.txtrecfd.TabIndex = 23
        '
        'PictureBox7
        '
        Me.PictureBox7.ForeColor = System.Drawing.Color.Black
        Me.PictureBox7.Location = New System.Drawing.Point(229, 90)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 26
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(13, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 16)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "RECOVERY FOLDER"
        '
        'Start7
        '
        Me.Start7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Start7.BackColor = System.Drawing.Color.Transparent
        Me.Start7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Start7.Location = New System.Drawing.Point(145, 89)
        Me.Start7.Name = "Start7"
        Me.Start7.Size = New System.Drawing.Size(78, 35)
        Me.Start7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Start7.TabIndex = 24
        Me.Start7.Text = "START"
        Me.Start7.TextColor = System.Drawing.Color.Red
        '
        'ButtonX10
        '
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX10.Enabled = False
        Me.ButtonX10.Location = New System.Drawing.Point(527, 50)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX10.TabIndex = 22
        Me.ButtonX10.Text = "Browser"
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dash
        Me.LabelX6.BackgroundStyle.BorderBottomColor = System.Drawing.Color.Gray
        Me.LabelX6.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.FontBold = True
        Me.LabelX6.ForeColor = System.Drawing.Color.Black
        Me.LabelX6.Location = New System.Drawing.Point(3, 6)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(695, 23)
        Me.LabelX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX6.TabIndex = 21
        Me.LabelX6.Text = "<font color=""#0072BC"">REPACK RECOVERY</font>"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx7.Controls.Add(Me.PanelEx6)
        Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.PanelEx7.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(698, 169)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx7.Style.BorderColor.Color = System.Drawing.Color.Silver
        Me.PanelEx7.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx7.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 35
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx6.Controls.Add(Me.PictureBox8)
        Me.PanelEx6.Controls.Add(Me.Label12)
        Me.PanelEx6.Controls.Add(Me.Start6)
        Me.PanelEx6.Controls.Add(Me.txtrec)
        Me.PanelEx6.Controls.Add(Me.ButtonX12)
        Me.PanelEx6.Controls.Add(Me.LabelX7)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.PanelEx6.Location = New System.Drawing.Point(3, 6)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(698, 167)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx6.Style.BorderColor.Color = System.Drawing.Color.Silver
        Me.PanelEx6.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx6.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 24
        '
        'PictureBox8
        '
        Me.PictureBox8.ForeColor = System.Drawing.Color.Black
        Me.PictureBox8.Location = New System.Drawing.Point(229, 81)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 20
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(13, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(103, 16)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "RECOVERY.IMG"
        '
        'Start6
        '
        Me.Start6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Start6.BackColor = System.Drawing.Color.Transparent
        Me.Start6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Start6.Location = New System.Drawing.Point(145, 80)
        Me.Start6.Name = "Start6"
        Me.Start6.Size = New System.Drawing.Size(78, 35)
        Me.Start6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Start6.TabIndex = 18
        Me.Start6.Text = "START"
        Me.Start6.TextColor = System.Drawing.Color.Red
        '
        'txtrec
        '
        Me.txtrec.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtrec.Border.Class = "TextBoxBorder"
        Me.txtrec.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtrec.DisabledBackColor = System.Drawing.Color.White
        Me.txtrec.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtrec.ForeColor = System.Drawing.Color.Black
        Me.txtrec.Location = New System.Drawing.Point(145, 41)
        Me.txtrec.Name = "txtrec"
        Me.txtrec.PreventEnterBeep = True
        Me.txtrec.Size = New System.Drawing.Size(370, 22)
        Me.txtrec.TabIndex = 17
        '
        'ButtonX12
        '
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX12.Location = New System.Drawing.Point(527, 41)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX12.TabIndex = 16
        Me.ButtonX12.Text = "Browser"
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dash
        Me.LabelX7.BackgroundStyle.BorderBottomColor = System.Drawing.Color.Gray
        Me.LabelX7.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.FontBold = True
        Me.LabelX7.ForeColor = System.Drawing.Color.Black
        Me.LabelX7.Location = New System.Drawing.Point(3, 0)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(695, 23)
        Me.LabelX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX7.TabIndex = 15
        Me.LabelX7.Text = "<font color=""#0072BC"">UNPACK RECOVERY</font>"
        Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'tabrecovery
        '
        Me.tabrecovery.AttachedControl = Me.SuperTabControlPanel1
        Me.tabrecovery.GlobalItem = False
        Me.tabrecovery.Image = CType(resources.GetObject("tabrecovery.Image"), System.Drawing.Image)
        Me.tabrecovery.Name = "tabrecovery"
        Me.tabrecovery.Text = "RECOVERY"
        '
        'superTabControlPanel4
        '
        Me.superTabControlPanel4.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.BottomRight
        Me.superTabControlPanel4.Controls.Add(Me.PanelEx5)
        Me.superTabControlPanel4.Controls.Add(Me.PanelEx4)
        Me.superTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.superTabControlPanel4.Location = New System.Drawing.Point(176, 0)
        Me.superTabControlPanel4.Name = "superTabControlPanel4"
        Me.superTabControlPanel4.Padding = New System.Windows.Forms.Padding(12)
        Me.superTabControlPanel4.Size = New System.Drawing.Size(704, 477)
        Me.superTabControlPanel4.TabIndex = 4
        Me.superTabControlPanel4.TabItem = Me.tabboot
        Me.superTabControlPanel4.Visible = False
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.Controls.Add(Me.PictureBox6)
        Me.PanelEx5.Controls.Add(Me.Label9)
        Me.PanelEx5.Controls.Add(Me.Start5)
        Me.PanelEx5.Controls.Add(Me.txtbootfd)
        Me.PanelEx5.Controls.Add(Me.ButtonX8)
        Me.PanelEx5.Controls.Add(Me.LabelX5)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.PanelEx5.Location = New System.Drawing.Point(3, 155)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(698, 155)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.Color = System.Drawing.Color.Silver
        Me.PanelEx5.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx5.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 28
        '
        'PictureBox6
        '
        Me.PictureBox6.ForeColor = System.Drawing.Color.Black
        Me.PictureBox6.Location = New System.Drawing.Point(214, 81)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 14
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(12, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 16)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "BOOT FOLDER"
        '
        'Start5
        '
        Me.Start5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Start5.BackColor = System.Drawing.Color.Transparent
        Me.Start5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Start5.Location = New System.Drawing.Point(130, 80)
        Me.Start5.Name = "Start5"
        Me.Start5.Size = New System.Drawing.Size(78, 35)
        Me.Start5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Start5.TabIndex = 11
        Me.Start5.Text = "START"
        Me.Start5.TextColor = System.Drawing.Color.Red
        '
        'txtbootfd
        '
        Me.txtbootfd.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtbootfd.Border.Class = "TextBoxBorder"
        Me.txtbootfd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtbootfd.DisabledBackColor = System.Drawing.Color.White
        Me.txtbootfd.Enabled = False
        Me.txtbootfd.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtbootfd.ForeColor = System.Drawing.Color.Black
        Me.txtbootfd.Location = New System.Drawing.Point(130, 41)
        Me.txtbootfd.Name = "txtbootfd"
        Me.txtbootfd.PreventEnterBeep = True
        Me.txtbootfd.Size = New System.Drawing.Size(385, 22)
        Me.txtbootfd.TabIndex = 8
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX8.Enabled = False
        Me.ButtonX8.Location = New System.Drawing.Point(521, 41)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX8.TabIndex = 7
        Me.ButtonX8.Text = "Browser"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dash
        Me.LabelX5.BackgroundStyle.BorderBottomColor = System.Drawing.Color.Gray
        Me.LabelX5.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.FontBold = True
        Me.LabelX5.ForeColor = System.Drawing.Color.Black
        Me.LabelX5.Location = New System.Drawing.Point(3, 0)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(695, 23)
        Me.LabelX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX5.TabIndex = 2
        Me.LabelX5.Text = "<font color=""#0072BC"">REPACK BOOT</font>"
        Me.LabelX5.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.PictureBox5)
        Me.PanelEx4.Controls.Add(Me.Label10)
        Me.PanelEx4.Controls.Add(Me.Start4)
        Me.PanelEx4.Controls.Add(Me.txtboot)
        Me.PanelEx4.Controls.Add(Me.ButtonX6)
        Me.PanelEx4.Controls.Add(Me.LabelX4)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.PanelEx4.Location = New System.Drawing.Point(3, 6)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(698, 155)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.Color = System.Drawing.Color.Silver
        Me.PanelEx4.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Left
        Me.PanelEx4.Style.ForeColor.Color = System.Drawing.Color.Gray
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 24
        '
        'PictureBox5
        '
        Me.PictureBox5.ForeColor = System.Drawing.Color.Black
        Me.PictureBox5.Location = New System.Drawing.Point(214, 79)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 14
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(12, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 16)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "BOOT.IMG"
        '
        'Start4
        '
        Me.Start4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Start4.BackColor = System.Drawing.Color.Transparent
        Me.Start4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Start4.Location = New System.Drawing.Point(130, 78)
        Me.Start4.Name = "Start4"
        Me.Start4.Size = New System.Drawing.Size(78, 35)
        Me.Start4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Start4.TabIndex = 11
        Me.Start4.Text = "START"
        Me.Start4.TextColor = System.Drawing.Color.Red
        '
        'txtboot
        '
        Me.txtboot.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtboot.Border.Class = "TextBoxBorder"
        Me.txtboot.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtboot.DisabledBackColor = System.Drawing.Color.White
        Me.txtboot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtboot.ForeColor = System.Drawing.Color.Black
        Me.txtboot.Location = New System.Drawing.Point(130, 39)
        Me.txtboot.Name = "txtboot"
        Me.txtboot.PreventEnterBeep = True
        Me.txtboot.Size = New System.Drawing.Size(385, 22)
        Me.txtboot.TabIndex = 8
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX6.Location = New System.Drawing.Point(521, 39)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX6.TabIndex = 7
        Me.ButtonX6.Text = "Browser"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dash
        Me.LabelX4.BackgroundStyle.BorderBottomColor = System.Drawing.Color.Gray
        Me.LabelX4.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.FontBold = True
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(3, 0)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(695, 23)
        Me.LabelX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX4.TabIndex = 2
        Me.LabelX4.Text = "<font color=""#0072BC"">UNPACK BOOT</font>"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'tabboot
        '
        Me.tabboot.AttachedControl = Me.superTabControlPanel4
        Me.tabboot.GlobalItem = False
        Me.tabboot.Image = CType(resources.GetObject("tabboot.Image"), System.Drawing.Image)
        Me.tabboot.KeyTips = "H"
        Me.tabboot.Name = "tabboot"
        Me.tabboot.Text = "BOOT"
        '
        'MetroShell1
        '
        Me.MetroShell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.MetroShell1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroShell1.CanCustomize = False
        Me.MetroShell1.CaptionVisible = True
        Me.MetroShell1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroShell1.ForeColor = System.Drawing.Color.Black
        Me.MetroShell1.HelpButtonText = Nothing
        Me.MetroShell1.HelpButtonVisible = False
        Me.MetroShell1.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.MetroShell1.Location = New System.Drawing.Point(1, 1)
        Me.MetroShell1.Name = "MetroShell1"
        Me.MetroShell1.SettingsButtonVisible = False
        Me.MetroShell1.Size = New System.Drawing.Size(883, 49)
        '
        '
        '
        Me.MetroShell1.SystemText.MaximizeRibbonText = "&Maximize the Ribbon"
        Me.MetroShell1.SystemText.MinimizeRibbonText = "Mi&nimize the Ribbon"
        Me.MetroShell1.SystemText.QatAddItemText = "&Add to Quick Access Toolbar"
        Me.MetroShell1.SystemText.QatCustomizeMenuLabel = "<b>Customize Quick Access Toolbar</b>"
        Me.MetroShell1.SystemText.QatCustomizeText = "&Customize Quick Access Toolbar..."
        Me.MetroShell1.SystemText.QatDialogAddButton = "&Add >>"
        Me.MetroShell1.SystemText.QatDialogCancelButton = "Cancel"
        Me.MetroShell1.SystemText.QatDialogCaption = "Customize Quick Access Toolbar"
        Me.MetroShell1.SystemText.QatDialogCategoriesLabel = "&Choose commands from:"
        Me.MetroShell1.SystemText.QatDialogOkButton = "OK"
        Me.MetroShell1.SystemText.QatDialogPlacementCheckbox = "&Place Quick Access Toolbar below the Ribbon"
        Me.MetroShell1.SystemText.QatDialogRemoveButton = "&Remove"
        Me.MetroShell1.SystemText.QatPlaceAboveRibbonText = "&Place Quick Access Toolbar above the Ribbon"
        Me.MetroShell1.SystemText.QatPlaceBelowRibbonText = "&Place Quick Access Toolbar below the Ribbon"
        Me.MetroShell1.SystemText.QatRemoveItemText = "&Remove from Quick Access Toolbar"
        Me.MetroShell1.TabIndex = 16
        Me.MetroShell1.TabStripFont = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroShell1.Text = "MetroShell1"
        Me.MetroShell1.UseCustomizeDialog = False
        '
        'MetroStatusBar1
        '
        Me.MetroStatusBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MetroStatusBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.MetroStatusBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroStatusBar1.ContainerControlProcessDialogKey = True
        Me.MetroStatusBar1.DragDropSupport = True
        Me.MetroStatusBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroStatusBar1.ForeColor = System.Drawing.Color.Black
        Me.MetroStatusBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.cmd})
        Me.MetroStatusBar1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        Me.MetroStatusBar1.Location = New System.Drawing.Point(0, 564)
        Me.MetroStatusBar1.Name = "MetroStatusBar1"
        Me.MetroStatusBar1.ResizeHandleVisible = False
        Me.MetroStatusBar1.Size = New System.Drawing.Size(884, 22)
        Me.MetroStatusBar1.TabIndex = 17
        Me.MetroStatusBar1.Text = "MetroStatusBar1"
        '
        'cmd
        '
        Me.cmd.BorderColor = System.Drawing.Color.Transparent
        Me.cmd.ButtonHeight = 20
        Me.cmd.ButtonWidth = 60
        Me.cmd.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        Me.cmd.Name = "cmd"
        Me.cmd.SwitchWidth = 26
        '
        'BackgroundWorker1
        '
        '
        'BackgroundWorker2
        '
        '
        'BackgroundWorker3
        '
        '
        'BackgroundWorker5
        '
        '
        'BackgroundWorker4
        '
        '
        'BackgroundWorker6
        '
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(1, 47)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(883, 24)
        Me.Panel1.TabIndex = 27
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(3, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(199, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Extractor tool created by Mr.Torsatra © 2016"
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Image = CType(resources.GetObject("SuperTabItem1.Image"), System.Drawing.Image)
        Me.SuperTabItem1.KeyTips = "P"
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "FIRMWARE"
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Image = CType(resources.GetObject("SuperTabItem2.Image"), System.Drawing.Image)
        Me.SuperTabItem2.KeyTips = "H"
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "BOOT"
        '
        'Timer1
        '
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(885, 586)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MetroStatusBar1)
        Me.Controls.Add(Me.MetroShell1)
        Me.Controls.Add(Me.superTabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Sizable = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IMG EXTRACTOR V2.6.3"
        CType(Me.superTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.superTabControl1.ResumeLayout(False)
        Me.superTabControlPanel3.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelEx3.ResumeLayout(False)
        Me.panelEx3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.PanelEx8.ResumeLayout(False)
        Me.PanelEx8.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx7.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        Me.PanelEx6.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.superTabControlPanel4.ResumeLayout(False)
        Me.PanelEx5.ResumeLayout(False)
        Me.PanelEx5.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx4.ResumeLayout(False)
        Me.PanelEx4.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Private WithEvents superTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Private WithEvents superTabControlPanel4 As DevComponents.DotNetBar.SuperTabControlPanel
    Private WithEvents tabboot As DevComponents.DotNetBar.SuperTabItem
    Private WithEvents superTabControlPanel3 As DevComponents.DotNetBar.SuperTabControlPanel
    Private WithEvents tabfirmware As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents cmd As DevComponents.DotNetBar.SwitchButtonItem
    Private WithEvents panelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Private WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker3 As System.ComponentModel.BackgroundWorker
    Private WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Private WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Private WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Private WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents BackgroundWorker5 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker4 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker6 As System.ComponentModel.BackgroundWorker
    Private WithEvents SuperTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Private WithEvents tabrecovery As DevComponents.DotNetBar.SuperTabItem
    Private WithEvents MetroShell1 As DevComponents.DotNetBar.Metro.MetroShell
    Private WithEvents MetroStatusBar1 As DevComponents.DotNetBar.Metro.MetroStatusBar
    Private WithEvents Start2 As DevComponents.DotNetBar.ButtonX
    Private WithEvents txtimage As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Private WithEvents Start3 As DevComponents.DotNetBar.ButtonX
    Private WithEvents txtsys As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Private WithEvents Start4 As DevComponents.DotNetBar.ButtonX
    Private WithEvents txtboot As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Private WithEvents Start5 As DevComponents.DotNetBar.ButtonX
    Private WithEvents txtbootfd As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Private WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Private WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Private WithEvents txtcontexts As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Start1 As DevComponents.DotNetBar.ButtonX
    Private WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Private WithEvents txtlist As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents txtnewdat As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Private WithEvents labelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Private WithEvents PanelEx7 As DevComponents.DotNetBar.PanelEx
    Private WithEvents PanelEx6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents Start6 As DevComponents.DotNetBar.ButtonX
    Private WithEvents txtrec As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents ButtonX12 As DevComponents.DotNetBar.ButtonX
    Private WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Private WithEvents PanelEx8 As DevComponents.DotNetBar.PanelEx
    Private WithEvents txtrecfd As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Private WithEvents ButtonX10 As DevComponents.DotNetBar.ButtonX
    Private WithEvents Start7 As DevComponents.DotNetBar.ButtonX
    Private WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents SuperTabItem1 As DevComponents.DotNetBar.SuperTabItem
    Private WithEvents SuperTabItem2 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Slider1 As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents lblResult As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tipValue As System.Windows.Forms.ToolTip

End Class
