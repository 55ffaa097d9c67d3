Partial Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows 表單設計工具產生的程式碼 "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SSTab1 = New System.Windows.Forms.TabControl
        Me.TabPage0 = New System.Windows.Forms.TabPage
        Me.Frame7 = New System.Windows.Forms.GroupBox
        Me.Text14 = New System.Windows.Forms.TextBox
        Me.Frame9 = New System.Windows.Forms.GroupBox
        Me.TextR2 = New System.Windows.Forms.TextBox
        Me.TextR1 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Text13 = New System.Windows.Forms.TextBox
        Me.Combo36 = New System.Windows.Forms.ComboBox
        Me.Text9 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Combo35 = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Text12 = New System.Windows.Forms.TextBox
        Me.Text11 = New System.Windows.Forms.TextBox
        Me.Text10 = New System.Windows.Forms.TextBox
        Me.Combo26 = New System.Windows.Forms.ComboBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Combo52 = New System.Windows.Forms.ComboBox
        Me.Combo51 = New System.Windows.Forms.ComboBox
        Me.Combo50 = New System.Windows.Forms.ComboBox
        Me.Combo49 = New System.Windows.Forms.ComboBox
        Me.Combo48 = New System.Windows.Forms.ComboBox
        Me.Combo1 = New System.Windows.Forms.ComboBox
        Me.Text8 = New System.Windows.Forms.TextBox
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.Text6 = New System.Windows.Forms.TextBox
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Combo20 = New System.Windows.Forms.ComboBox
        Me.Combo21 = New System.Windows.Forms.ComboBox
        Me.Combo22 = New System.Windows.Forms.ComboBox
        Me.Combo23 = New System.Windows.Forms.ComboBox
        Me.Combo24 = New System.Windows.Forms.ComboBox
        Me.Combo25 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.Check2 = New System.Windows.Forms.CheckBox
        Me.Check3 = New System.Windows.Forms.CheckBox
        Me.Check4 = New System.Windows.Forms.CheckBox
        Me.Check5 = New System.Windows.Forms.CheckBox
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.Combo19 = New System.Windows.Forms.ComboBox
        Me.Combo18 = New System.Windows.Forms.ComboBox
        Me.Combo17 = New System.Windows.Forms.ComboBox
        Me.Combo8 = New System.Windows.Forms.ComboBox
        Me.Combo7 = New System.Windows.Forms.ComboBox
        Me.Combo6 = New System.Windows.Forms.ComboBox
        Me.Combo5 = New System.Windows.Forms.ComboBox
        Me.Combo4 = New System.Windows.Forms.ComboBox
        Me.Combo3 = New System.Windows.Forms.ComboBox
        Me.Combo2 = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Combo30 = New System.Windows.Forms.ComboBox
        Me.RB7 = New System.Windows.Forms.RadioButton
        Me.LabelG = New System.Windows.Forms.Label
        Me.RBH5 = New System.Windows.Forms.RadioButton
        Me.RBH4 = New System.Windows.Forms.RadioButton
        Me.RBH3 = New System.Windows.Forms.RadioButton
        Me.RBH2 = New System.Windows.Forms.RadioButton
        Me.RBH1 = New System.Windows.Forms.RadioButton
        Me.RBL5 = New System.Windows.Forms.RadioButton
        Me.RBL4 = New System.Windows.Forms.RadioButton
        Me.RBL3 = New System.Windows.Forms.RadioButton
        Me.RBL2 = New System.Windows.Forms.RadioButton
        Me.RBL1 = New System.Windows.Forms.RadioButton
        Me.RB6 = New System.Windows.Forms.RadioButton
        Me.RB5 = New System.Windows.Forms.RadioButton
        Me.RB4 = New System.Windows.Forms.RadioButton
        Me.RB3 = New System.Windows.Forms.RadioButton
        Me.RB2 = New System.Windows.Forms.RadioButton
        Me.RB1 = New System.Windows.Forms.RadioButton
        Me.LabelRH5 = New System.Windows.Forms.Label
        Me.LabelRH4 = New System.Windows.Forms.Label
        Me.LabelRH3 = New System.Windows.Forms.Label
        Me.LabelRH2 = New System.Windows.Forms.Label
        Me.LabelRH1 = New System.Windows.Forms.Label
        Me.LabelRB5 = New System.Windows.Forms.Label
        Me.LabelRB4 = New System.Windows.Forms.Label
        Me.LabelRB3 = New System.Windows.Forms.Label
        Me.LabelRB2 = New System.Windows.Forms.Label
        Me.LabelRB1 = New System.Windows.Forms.Label
        Me.LabelF = New System.Windows.Forms.Label
        Me.LabelE = New System.Windows.Forms.Label
        Me.LabelD = New System.Windows.Forms.Label
        Me.LabelC = New System.Windows.Forms.Label
        Me.LabelB = New System.Windows.Forms.Label
        Me.LabelA = New System.Windows.Forms.Label
        Me.Frame8 = New System.Windows.Forms.GroupBox
        Me.Text15 = New System.Windows.Forms.TextBox
        Me.Text17 = New System.Windows.Forms.TextBox
        Me.Text16 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Frame11 = New System.Windows.Forms.GroupBox
        Me.Frame12 = New System.Windows.Forms.GroupBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Combo9 = New System.Windows.Forms.ComboBox
        Me.R3D8 = New System.Windows.Forms.RadioButton
        Me.L3D8 = New System.Windows.Forms.Label
        Me.R3DA = New System.Windows.Forms.RadioButton
        Me.R3D7 = New System.Windows.Forms.RadioButton
        Me.R3D6 = New System.Windows.Forms.RadioButton
        Me.R3D5 = New System.Windows.Forms.RadioButton
        Me.L3DA = New System.Windows.Forms.Label
        Me.L3D7 = New System.Windows.Forms.Label
        Me.L3D6 = New System.Windows.Forms.Label
        Me.L3D5 = New System.Windows.Forms.Label
        Me.R3D4 = New System.Windows.Forms.RadioButton
        Me.R3D3 = New System.Windows.Forms.RadioButton
        Me.R3D2 = New System.Windows.Forms.RadioButton
        Me.R3D1 = New System.Windows.Forms.RadioButton
        Me.L3D4 = New System.Windows.Forms.Label
        Me.L3D3 = New System.Windows.Forms.Label
        Me.L3D2 = New System.Windows.Forms.Label
        Me.L3D1 = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Combo16 = New System.Windows.Forms.ComboBox
        Me.Combo27 = New System.Windows.Forms.ComboBox
        Me.Combo28 = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.替換爆擊圖ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.沒事ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.AddonList = New System.Windows.Forms.ToolStripDropDownButton
        Me.PicAdd = New System.Windows.Forms.ComboBox
        Me.PicNormal = New System.Windows.Forms.ComboBox
        Me.PicNew = New System.Windows.Forms.ComboBox
        Me.PicOld = New System.Windows.Forms.ComboBox
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.Option3 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Command1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.List1 = New System.Windows.Forms.ListBox
        Me.List2 = New System.Windows.Forms.ListBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.檔案FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.載入登錄武將ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.儲存登錄武將ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.結束ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.設定OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.遊戲安裝位置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.遊戲語系與版本ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.中文版ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.日文版ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.PK版ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.說明HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.使用說明ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator
        Me.關於本程式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.SeeFolder1 = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFile1 = New System.Windows.Forms.OpenFileDialog
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.刪除新武將ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NothingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.工具TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MadEditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SSTab1.SuspendLayout()
        Me.TabPage0.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(25, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(66, 82)
        Me.PictureBox1.TabIndex = 168
        Me.PictureBox1.TabStop = False
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me.TabPage0)
        Me.SSTab1.Controls.Add(Me.TabPage1)
        Me.SSTab1.Controls.Add(Me.TabPage2)
        Me.SSTab1.Controls.Add(Me.TabPage3)
        Me.SSTab1.Controls.Add(Me.TabPage4)
        Me.SSTab1.Enabled = False
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTab1.Location = New System.Drawing.Point(117, 39)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(428, 411)
        Me.SSTab1.TabIndex = 167
        '
        'TabPage0
        '
        Me.TabPage0.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage0.Controls.Add(Me.Frame7)
        Me.TabPage0.Controls.Add(Me.Frame9)
        Me.TabPage0.Location = New System.Drawing.Point(4, 22)
        Me.TabPage0.Name = "TabPage0"
        Me.TabPage0.Size = New System.Drawing.Size(420, 385)
        Me.TabPage0.TabIndex = 0
        Me.TabPage0.Text = "基本資料"
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.Controls.Add(Me.Text14)
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(8, 147)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(400, 225)
        Me.Frame7.TabIndex = 84
        Me.Frame7.TabStop = False
        Me.Frame7.Text = "列傳"
        '
        'Text14
        '
        Me.Text14.AcceptsReturn = True
        Me.Text14.BackColor = System.Drawing.SystemColors.Window
        Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text14.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.Location = New System.Drawing.Point(8, 16)
        Me.Text14.MaxLength = 250
        Me.Text14.Multiline = True
        Me.Text14.Name = "Text14"
        Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text14.Size = New System.Drawing.Size(382, 203)
        Me.Text14.TabIndex = 17
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.Controls.Add(Me.TextR2)
        Me.Frame9.Controls.Add(Me.TextR1)
        Me.Frame9.Controls.Add(Me.Label9)
        Me.Frame9.Controls.Add(Me.Label10)
        Me.Frame9.Controls.Add(Me.Text13)
        Me.Frame9.Controls.Add(Me.Combo36)
        Me.Frame9.Controls.Add(Me.Text9)
        Me.Frame9.Controls.Add(Me.Label44)
        Me.Frame9.Controls.Add(Me.Combo35)
        Me.Frame9.Controls.Add(Me.Label19)
        Me.Frame9.Controls.Add(Me.Text12)
        Me.Frame9.Controls.Add(Me.Text11)
        Me.Frame9.Controls.Add(Me.Text10)
        Me.Frame9.Controls.Add(Me.Combo26)
        Me.Frame9.Controls.Add(Me.Text3)
        Me.Frame9.Controls.Add(Me.Text2)
        Me.Frame9.Controls.Add(Me.Text1)
        Me.Frame9.Controls.Add(Me.Label56)
        Me.Frame9.Controls.Add(Me.Label55)
        Me.Frame9.Controls.Add(Me.Label39)
        Me.Frame9.Controls.Add(Me.Label38)
        Me.Frame9.Controls.Add(Me.Label37)
        Me.Frame9.Controls.Add(Me.Label40)
        Me.Frame9.Controls.Add(Me.Label1)
        Me.Frame9.Controls.Add(Me.Label2)
        Me.Frame9.Controls.Add(Me.Label3)
        Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame9.Location = New System.Drawing.Point(8, 3)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(400, 138)
        Me.Frame9.TabIndex = 122
        Me.Frame9.TabStop = False
        '
        'TextR2
        '
        Me.TextR2.AcceptsReturn = True
        Me.TextR2.BackColor = System.Drawing.SystemColors.Window
        Me.TextR2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextR2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextR2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextR2.Location = New System.Drawing.Point(259, 52)
        Me.TextR2.MaxLength = 0
        Me.TextR2.Name = "TextR2"
        Me.TextR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextR2.Size = New System.Drawing.Size(130, 21)
        Me.TextR2.TabIndex = 136
        '
        'TextR1
        '
        Me.TextR1.AcceptsReturn = True
        Me.TextR1.BackColor = System.Drawing.SystemColors.Window
        Me.TextR1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextR1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextR1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextR1.Location = New System.Drawing.Point(63, 52)
        Me.TextR1.MaxLength = 0
        Me.TextR1.Name = "TextR1"
        Me.TextR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextR1.Size = New System.Drawing.Size(130, 21)
        Me.TextR1.TabIndex = 135
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(6, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(54, 13)
        Me.Label9.TabIndex = 138
        Me.Label9.Text = "姓名讀音"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(210, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(47, 13)
        Me.Label10.TabIndex = 137
        Me.Label10.Text = "字讀音"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text13
        '
        Me.Text13.AcceptsReturn = True
        Me.Text13.BackColor = System.Drawing.SystemColors.Window
        Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.Location = New System.Drawing.Point(213, 108)
        Me.Text13.MaxLength = 0
        Me.Text13.Name = "Text13"
        Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text13.Size = New System.Drawing.Size(48, 21)
        Me.Text13.TabIndex = 15
        Me.Text13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Combo36
        '
        Me.Combo36.BackColor = System.Drawing.SystemColors.Window
        Me.Combo36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo36.Items.AddRange(New Object() {"幽州", "冀州", "青徐", "兗予", "司隸", "京兆", "涼州", "揚州", "荊北", "荊南", "益州", "南中", "無"})
        Me.Combo36.Location = New System.Drawing.Point(337, 17)
        Me.Combo36.Name = "Combo36"
        Me.Combo36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo36.Size = New System.Drawing.Size(52, 23)
        Me.Combo36.TabIndex = 9
        '
        'Text9
        '
        Me.Text9.AcceptsReturn = True
        Me.Text9.BackColor = System.Drawing.SystemColors.Window
        Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.Location = New System.Drawing.Point(62, 108)
        Me.Text9.MaxLength = 4
        Me.Text9.Name = "Text9"
        Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text9.Size = New System.Drawing.Size(48, 21)
        Me.Text9.TabIndex = 14
        Me.Text9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label44.Location = New System.Drawing.Point(132, 113)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(82, 13)
        Me.Label44.TabIndex = 134
        Me.Label44.Text = "頭像變換年齡"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Combo35
        '
        Me.Combo35.BackColor = System.Drawing.SystemColors.Window
        Me.Combo35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo35.Items.AddRange(New Object() {"自然死亡", "不自然死"})
        Me.Combo35.Location = New System.Drawing.Point(314, 79)
        Me.Combo35.Name = "Combo35"
        Me.Combo35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo35.Size = New System.Drawing.Size(76, 23)
        Me.Combo35.TabIndex = 13
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(6, 113)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(54, 13)
        Me.Label19.TabIndex = 133
        Me.Label19.Text = "頭像編號"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text12
        '
        Me.Text12.AcceptsReturn = True
        Me.Text12.BackColor = System.Drawing.SystemColors.Window
        Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text12.Location = New System.Drawing.Point(232, 80)
        Me.Text12.MaxLength = 3
        Me.Text12.Name = "Text12"
        Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text12.Size = New System.Drawing.Size(42, 21)
        Me.Text12.TabIndex = 12
        Me.Text12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text11
        '
        Me.Text11.AcceptsReturn = True
        Me.Text11.BackColor = System.Drawing.SystemColors.Window
        Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.Location = New System.Drawing.Point(140, 80)
        Me.Text11.MaxLength = 3
        Me.Text11.Name = "Text11"
        Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text11.Size = New System.Drawing.Size(42, 21)
        Me.Text11.TabIndex = 11
        Me.Text11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text10
        '
        Me.Text10.AcceptsReturn = True
        Me.Text10.BackColor = System.Drawing.SystemColors.Window
        Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.Location = New System.Drawing.Point(48, 80)
        Me.Text10.MaxLength = 3
        Me.Text10.Name = "Text10"
        Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text10.Size = New System.Drawing.Size(42, 21)
        Me.Text10.TabIndex = 10
        Me.Text10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Combo26
        '
        Me.Combo26.BackColor = System.Drawing.SystemColors.Window
        Me.Combo26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo26.Items.AddRange(New Object() {"男", "女"})
        Me.Combo26.Location = New System.Drawing.Point(255, 17)
        Me.Combo26.Name = "Combo26"
        Me.Combo26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo26.Size = New System.Drawing.Size(40, 23)
        Me.Combo26.TabIndex = 8
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(166, 15)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(48, 26)
        Me.Text3.TabIndex = 7
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(94, 15)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(48, 26)
        Me.Text2.TabIndex = 6
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(22, 15)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(48, 26)
        Me.Text1.TabIndex = 5
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label56.Location = New System.Drawing.Point(304, 23)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(32, 13)
        Me.Label56.TabIndex = 131
        Me.Label56.Text = "出身"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label55.Location = New System.Drawing.Point(282, 85)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(32, 13)
        Me.Label55.TabIndex = 130
        Me.Label55.Text = "死因"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label39.Location = New System.Drawing.Point(6, 85)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(42, 13)
        Me.Label39.TabIndex = 129
        Me.Label39.Text = "登場年"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label38.Location = New System.Drawing.Point(98, 85)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(42, 13)
        Me.Label38.TabIndex = 128
        Me.Label38.Text = "出生年"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label37.Location = New System.Drawing.Point(190, 85)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(42, 13)
        Me.Label37.TabIndex = 127
        Me.Label37.Text = "死亡年"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label40.Location = New System.Drawing.Point(222, 23)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(32, 13)
        Me.Label40.TabIndex = 126
        Me.Label40.Text = "性別"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(6, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(16, 13)
        Me.Label1.TabIndex = 125
        Me.Label1.Text = "姓"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(78, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(16, 13)
        Me.Label2.TabIndex = 124
        Me.Label2.Text = "名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(150, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(16, 13)
        Me.Label3.TabIndex = 123
        Me.Label3.Text = "字"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.Frame2)
        Me.TabPage1.Controls.Add(Me.Frame6)
        Me.TabPage1.Controls.Add(Me.Frame5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(420, 385)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "能力特質"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.ListBox2)
        Me.Frame2.Controls.Add(Me.Combo52)
        Me.Frame2.Controls.Add(Me.Combo51)
        Me.Frame2.Controls.Add(Me.Combo50)
        Me.Frame2.Controls.Add(Me.Combo49)
        Me.Frame2.Controls.Add(Me.Combo48)
        Me.Frame2.Controls.Add(Me.Combo1)
        Me.Frame2.Controls.Add(Me.Text8)
        Me.Frame2.Controls.Add(Me.Text7)
        Me.Frame2.Controls.Add(Me.Text6)
        Me.Frame2.Controls.Add(Me.Text5)
        Me.Frame2.Controls.Add(Me.Text4)
        Me.Frame2.Controls.Add(Me.Combo20)
        Me.Frame2.Controls.Add(Me.Combo21)
        Me.Frame2.Controls.Add(Me.Combo22)
        Me.Frame2.Controls.Add(Me.Combo23)
        Me.Frame2.Controls.Add(Me.Combo24)
        Me.Frame2.Controls.Add(Me.Combo25)
        Me.Frame2.Controls.Add(Me.Label11)
        Me.Frame2.Controls.Add(Me.Label4)
        Me.Frame2.Controls.Add(Me.Label5)
        Me.Frame2.Controls.Add(Me.Label6)
        Me.Frame2.Controls.Add(Me.Label7)
        Me.Frame2.Controls.Add(Me.Label8)
        Me.Frame2.Controls.Add(Me.Label31)
        Me.Frame2.Controls.Add(Me.Label32)
        Me.Frame2.Controls.Add(Me.Label33)
        Me.Frame2.Controls.Add(Me.Label34)
        Me.Frame2.Controls.Add(Me.Label35)
        Me.Frame2.Controls.Add(Me.Label36)
        Me.Frame2.Controls.Add(Me.Label45)
        Me.Frame2.Controls.Add(Me.Label46)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(18, 10)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(209, 289)
        Me.Frame2.TabIndex = 85
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "能力設定"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 12
        Me.ListBox2.Items.AddRange(New Object() {"於陸上時不考慮ＺＯＣ、對武力低的敵部隊施展戰法成功時會心一擊", "於陸上時不考慮ＺＯＣ", "增加兵器、輸送部隊以外的陸上部隊之移動力", "增加騎兵部隊的移動力", "於水上時不考慮ＺＯＣ", "增加水上的移動力", "無棧道通行的損害；減輕落石的損傷", "增加輸送部隊的移動力", "預防毒泉的傷害", "被攻擊的敵方部隊氣力減少（小）", "被攻擊的敵方部隊氣力減少（大）", "打倒敵方部隊就可回復氣力", "施展一般攻擊時，有 50% 的機率可連續攻擊２次", "於陸上攻擊時，有 50% 的機率不會受到損傷", "於水上攻擊時，有 50% 的機率不會受到損傷", "於森林中攻擊時施展會心一擊", "伏兵成功時施展會心一擊", "攻擊據點、設施、建築物時施展會心一擊", "施展齊攻時，有 50% 的機率讓對方陷入混亂", "擊破敵方部隊時必定可將敵將捕捉到", "擊破敵方部隊時所獲得的技巧點數增為２倍", "擊破敵方部隊時，有機會奪取將敵將的道具", "攻擊時可將敵方部隊的一部分士兵吸收到自軍部隊中", "對武力比自己低的敵方部隊施展一般攻擊時會成為會心一擊", "使井闌、投石的射程增加１區格", "未研究技巧「騎射」時也可施展騎射；騎射可施展會心一擊", "即使沒有建立人際關係（厭惡除外）也可獲得支援攻擊", "若在部隊的士兵不多時被攻擊，有 50% 的機率不會受到損傷", "在敵方攻擊力微弱時被攻擊的話，有 50% 的機率不會受到損傷", "就算被一齊攻擊，也會視之為一般攻擊", "遭受敵方部隊的戰法攻擊時，氣力就會回復", "火以外的攻擊損傷減半，但火攻的損傷將增為２倍", "不會戰死、被俘、負傷", "就算部隊潰滅，同部隊的武將也不會被俘虜", "對武力比自己低的敵方部隊施展槍兵戰法成功時會心一擊", "對武力比自己低的敵方部隊施展戟兵戰法成功時會心一擊", "對武力比自己低的敵方部隊施展弩兵戰法成功時會心一擊", "對武力比自己低的敵方部隊施展騎兵戰法成功時會心一擊", "對武力比自己低的敵方部隊施展水軍戰法成功時會心一擊", "對武力比自己低的敵方部隊施展全戰法成功時會心一擊", "對武力比自己低的敵方部隊施展一般攻擊及戰法成功時會心一擊", "槍兵戰法與戟兵戰法施展成功時會心一擊", "槍兵戰法成功時施展會心一擊", "戟兵戰法成功時施展會心一擊", "弩兵戰法成功時施展會心一擊", "騎兵戰法成功時施展會心一擊", "兵器戰法成功時施展會心一擊", "水軍戰法成功時施展會心一擊", "全戰法成功時施展會心一擊", "對武力比自己低的敵方部隊施展騎兵戰法成功時，必定使其陷入混亂", "可於森林使用弩兵戰法", "以戰法讓敵方部隊移動區格時，有 50% 的機率可讓敵將負傷", "同部隊的武將不會戰死、負傷", "對智力比自己低的敵方部隊施展部隊計略「火計」時必定會成功", "對智力比自己低的敵方部隊施展部隊計略「偽報」時，必定會成功", "對智力比自己低的敵方部隊施展部隊計略「擾亂」時，必定會成功", "對智力比自己低的敵方部隊施展部隊計略「內訌」時，必定會成功", "對智力比自己低的敵方部隊施展全部隊計略時，必定會成功", "對智力比自己低的敵方部隊施展部隊計略成功時會心一擊", "對智力比自己高的敵方部隊施展部隊計略成功時會心一擊", "必定可識破智力比自己低的敵方部隊所施展部隊計略", "必定可識破敵方部隊所施展的部隊計略", "對智力比自己低的敵方部隊施展火計時必會成功；於全火攻有所優勢", "對智力比自己低的敵方部隊施展計略必會成功；於全計略有所優勢", "部隊計略的消費氣力變為１", "增廣１區格可施展部隊計略的範圍", "部隊計略成功時，與對象部隊鄰接的部隊也會遭受計略波及", "部隊計略成功時施展會心一擊", "若識破部隊計略，就可對其施展同樣的計略", "對沒有女性的部隊施戰部隊計略成功率增為２倍", "可施展部隊計略的「妖術」", "可施展部隊計略的「妖術、落雷」", "可防止遭受部隊計略「偽報」", "可防止遭受部隊計略「擾亂」", "可防止遭受部隊計略「偽報、擾亂」", "每回合回復自軍部隊的氣力", "軍樂台的回復氣力效果增為２倍", "軍事設施建設的耐久上昇量增為２倍", "所屬於關所、港口時，士兵不會消費兵糧", "增加徵兵時的士兵數", "增加生產槍、戟、弩之兵裝時的產量", "增加生產軍馬之兵裝時的產量", "生產兵器之兵裝時所需的生產期間減半", "生產艦船之兵裝時所需的生產期間減半", "研究技巧時的費用減半", "若有未發現的在野人士時執行人材探索的話，必定會發現", "於同盟、停戰協定、交換俘虜時容易進入舌戰", "每個月的所屬都市的資金收入增為 1.5 倍", "每季的所屬都市的兵糧收入增為 1.5 倍", "每回合所屬都市都會有資金收入（一次收入將減半）", "每個月所屬都市都會有兵糧收入（一次的收入將減半）", "所屬都市的領內不會出現異族「烏丸」的根據地", "所屬都市的領內不會出現異族「羌族」的根據地", "所屬都市的領內不會出現異族「山越」的根據地", "所屬都市的領內不會出現異族「南蠻」的根據地", "所屬都市的領內不容易出現盜賊或異族的根據地", "所屬相同的武將之忠誠不會下降", "所屬都市不容易出現蝗災、瘟疫", "所屬都市容易出現豐收", "若結婚，雙方的能力全部＋１", "沒有任何特技"})
        Me.ListBox2.Location = New System.Drawing.Point(182, 163)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(16, 16)
        Me.ListBox2.TabIndex = 150
        Me.ListBox2.Visible = False
        '
        'Combo52
        '
        Me.Combo52.BackColor = System.Drawing.SystemColors.Window
        Me.Combo52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo52.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo52.Items.AddRange(New Object() {"維持型(長)", "維持型", "早熟型", "早熟型(長)", "普通型", "普通型(長)", "晚成型(長)", "晚成型", "開眼型"})
        Me.Combo52.Location = New System.Drawing.Point(106, 132)
        Me.Combo52.Name = "Combo52"
        Me.Combo52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo52.Size = New System.Drawing.Size(92, 23)
        Me.Combo52.TabIndex = 28
        '
        'Combo51
        '
        Me.Combo51.BackColor = System.Drawing.SystemColors.Window
        Me.Combo51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo51.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo51.Items.AddRange(New Object() {"維持型(長)", "維持型", "早熟型", "早熟型(長)", "普通型", "普通型(長)", "晚成型(長)", "晚成型", "開眼型"})
        Me.Combo51.Location = New System.Drawing.Point(106, 104)
        Me.Combo51.Name = "Combo51"
        Me.Combo51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo51.Size = New System.Drawing.Size(92, 23)
        Me.Combo51.TabIndex = 27
        '
        'Combo50
        '
        Me.Combo50.BackColor = System.Drawing.SystemColors.Window
        Me.Combo50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo50.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo50.Items.AddRange(New Object() {"維持型(長)", "維持型", "早熟型", "早熟型(長)", "普通型", "普通型(長)", "晚成型(長)", "晚成型", "開眼型"})
        Me.Combo50.Location = New System.Drawing.Point(106, 76)
        Me.Combo50.Name = "Combo50"
        Me.Combo50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo50.Size = New System.Drawing.Size(92, 23)
        Me.Combo50.TabIndex = 26
        '
        'Combo49
        '
        Me.Combo49.BackColor = System.Drawing.SystemColors.Window
        Me.Combo49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo49.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo49.Items.AddRange(New Object() {"維持型(長)", "維持型", "早熟型", "早熟型(長)", "普通型", "普通型(長)", "晚成型(長)", "晚成型", "開眼型"})
        Me.Combo49.Location = New System.Drawing.Point(106, 48)
        Me.Combo49.Name = "Combo49"
        Me.Combo49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo49.Size = New System.Drawing.Size(92, 23)
        Me.Combo49.TabIndex = 25
        '
        'Combo48
        '
        Me.Combo48.BackColor = System.Drawing.SystemColors.Window
        Me.Combo48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo48.Items.AddRange(New Object() {"維持型(長)", "維持型", "早熟型", "早熟型(長)", "普通型", "普通型(長)", "晚成型(長)", "晚成型", "開眼型"})
        Me.Combo48.Location = New System.Drawing.Point(106, 20)
        Me.Combo48.Name = "Combo48"
        Me.Combo48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo48.Size = New System.Drawing.Size(92, 23)
        Me.Combo48.TabIndex = 24
        '
        'Combo1
        '
        Me.Combo1.BackColor = System.Drawing.SystemColors.Window
        Me.Combo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo1.Items.AddRange(New Object() {"00 飛將", "01 遁走", "02 強行", "03 長驅", "04 推進", "05 操舵", "06 踏破", "07 運搬", "08 解毒", "09 掃討", "10 威風", "11 昂揚", "12 連戰", "13 急襲", "14 強襲", "15 亂戰", "16 待伏", "17 攻城", "18 掎角", "19 捕縛", "20 精妙", "21 強奪", "22 心攻", "23 驅逐", "24 射程", "25 白馬", "26 補佐", "27 不屈", "28 金剛", "29 鐵壁", "30 怒髮", "31 藤甲", "32 強運", "33 血路", "34 槍將", "35 戟將", "36 弓將", "37 騎將", "38 水將", "39 勇將", "40 神將", "41 鬥神", "42 槍神", "43 戟神", "44 弓神", "45 騎神", "46 工神", "47 水神", "48 霸王", "49 疾走", "50 射手", "51 猛者", "52 護衛", "53 火攻", "54 言毒", "55 機略", "56 詭計", "57 虛實", "58 妙計", "59 秘計", "60 看破", "61 洞察", "62 火神", "63 神算", "64 百出", "65 鬼謀", "66 連環", "67 深謀", "68 反計", "69 傾國", "70 妖術", "71 鬼門", "72 規律", "73 沉著", "74 明鏡", "75 樂奏", "76 詩想", "77 築城", "78 屯田", "79 名聲", "80 能吏", "81 繁殖", "82 發明", "83 造船", "84 指導", "85 眼力", "86 論客", "87 富豪", "88 米道", "89 徵稅", "90 徵收", "91 親烏", "92 親羌", "93 親越", "94 親蠻", "95 威壓", "96 仁政", "97 風水", "98 祈願", "99 內助", "255 無"})
        Me.Combo1.Location = New System.Drawing.Point(128, 160)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo1.Size = New System.Drawing.Size(70, 23)
        Me.Combo1.TabIndex = 29
        '
        'Text8
        '
        Me.Text8.AcceptsReturn = True
        Me.Text8.BackColor = System.Drawing.SystemColors.Window
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.Location = New System.Drawing.Point(40, 132)
        Me.Text8.MaxLength = 3
        Me.Text8.Name = "Text8"
        Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text8.Size = New System.Drawing.Size(41, 22)
        Me.Text8.TabIndex = 23
        Me.Text8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text7
        '
        Me.Text7.AcceptsReturn = True
        Me.Text7.BackColor = System.Drawing.SystemColors.Window
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.Location = New System.Drawing.Point(40, 104)
        Me.Text7.MaxLength = 3
        Me.Text7.Name = "Text7"
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text7.Size = New System.Drawing.Size(41, 22)
        Me.Text7.TabIndex = 22
        Me.Text7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text6
        '
        Me.Text6.AcceptsReturn = True
        Me.Text6.BackColor = System.Drawing.SystemColors.Window
        Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.Location = New System.Drawing.Point(40, 76)
        Me.Text6.MaxLength = 3
        Me.Text6.Name = "Text6"
        Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
		Me.InitializeComponentPart6()
	End Sub
#End Region
End Class
