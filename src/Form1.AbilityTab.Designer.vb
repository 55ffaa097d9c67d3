Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.Text6.Size = New System.Drawing.Size(41, 22)
        Me.Text6.TabIndex = 21
        Me.Text6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.SystemColors.Window
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Location = New System.Drawing.Point(40, 48)
        Me.Text5.MaxLength = 3
        Me.Text5.Name = "Text5"
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text5.Size = New System.Drawing.Size(41, 22)
        Me.Text5.TabIndex = 20
        Me.Text5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(40, 20)
        Me.Text4.MaxLength = 3
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(41, 22)
        Me.Text4.TabIndex = 19
        Me.Text4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Combo20.BackColor = System.Drawing.SystemColors.Window
        Me.Combo20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo20.Items.AddRange(New Object() {" C", " B", " A", " S"})
        Me.Combo20.Location = New System.Drawing.Point(160, 256)
        Me.Combo20.Name = "Combo20"
        Me.Combo20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo20.Size = New System.Drawing.Size(40, 23)
        Me.Combo20.TabIndex = 35
        Me.Combo21.BackColor = System.Drawing.SystemColors.Window
        Me.Combo21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo21.Items.AddRange(New Object() {" C", " B", " A", " S"})
        Me.Combo21.Location = New System.Drawing.Point(160, 224)
        Me.Combo21.Name = "Combo21"
        Me.Combo21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo21.Size = New System.Drawing.Size(40, 23)
        Me.Combo21.TabIndex = 34
        Me.Combo22.BackColor = System.Drawing.SystemColors.Window
        Me.Combo22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo22.Items.AddRange(New Object() {" C", " B", " A", " S"})
        Me.Combo22.Location = New System.Drawing.Point(160, 192)
        Me.Combo22.Name = "Combo22"
        Me.Combo22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo22.Size = New System.Drawing.Size(40, 23)
        Me.Combo22.TabIndex = 33
        Me.Combo23.BackColor = System.Drawing.SystemColors.Window
        Me.Combo23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo23.Items.AddRange(New Object() {" C", " B", " A", " S"})
        Me.Combo23.Location = New System.Drawing.Point(62, 256)
        Me.Combo23.Name = "Combo23"
        Me.Combo23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo23.Size = New System.Drawing.Size(40, 23)
        Me.Combo23.TabIndex = 32
        Me.Combo24.BackColor = System.Drawing.SystemColors.Window
        Me.Combo24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo24.Items.AddRange(New Object() {" C", " B", " A", " S"})
        Me.Combo24.Location = New System.Drawing.Point(62, 224)
        Me.Combo24.Name = "Combo24"
        Me.Combo24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo24.Size = New System.Drawing.Size(40, 23)
        Me.Combo24.TabIndex = 31
        Me.Combo25.BackColor = System.Drawing.SystemColors.Window
        Me.Combo25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo25.Items.AddRange(New Object() {" C", " B", " A", " S"})
        Me.Combo25.Location = New System.Drawing.Point(62, 192)
        Me.Combo25.Name = "Combo25"
        Me.Combo25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo25.Size = New System.Drawing.Size(40, 23)
        Me.Combo25.TabIndex = 30
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(89, 163)
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New System.Windows.Forms.Padding(2)
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(35, 18)
        Me.Label11.TabIndex = 149
        Me.Label11.Text = "特技"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(4, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 98
        Me.Label4.Text = "統率"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(4, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "武力"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(4, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "知力"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(4, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 95
        Me.Label7.Text = "政治"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(4, 138)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 94
        Me.Label8.Text = "魅力"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label31.Location = New System.Drawing.Point(104, 261)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(56, 13)
        Me.Label31.TabIndex = 93
        Me.Label31.Text = "水軍適性"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label32.Location = New System.Drawing.Point(104, 229)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(56, 13)
        Me.Label32.TabIndex = 92
        Me.Label32.Text = "兵器適性"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label33.Location = New System.Drawing.Point(104, 197)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(56, 13)
        Me.Label33.TabIndex = 91
        Me.Label33.Text = "騎兵適性"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label34.Location = New System.Drawing.Point(6, 261)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(56, 13)
        Me.Label34.TabIndex = 90
        Me.Label34.Text = "弩兵適性"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label35.Location = New System.Drawing.Point(6, 229)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(56, 13)
        Me.Label35.TabIndex = 89
        Me.Label35.Text = "戟兵適性"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label36.Location = New System.Drawing.Point(6, 197)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(56, 13)
        Me.Label36.TabIndex = 88
        Me.Label36.Text = "槍兵適性"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label45.Location = New System.Drawing.Point(4, 166)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(36, 13)
        Me.Label45.TabIndex = 87
        Me.Label45.Text = "總和"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label46.Location = New System.Drawing.Point(40, 160)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(41, 24)
        Me.Label46.TabIndex = 86
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.Check1)
        Me.Frame6.Controls.Add(Me.Check2)
        Me.Frame6.Controls.Add(Me.Check3)
        Me.Frame6.Controls.Add(Me.Check4)
        Me.Frame6.Controls.Add(Me.Check5)
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(18, 311)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(379, 57)
        Me.Frame6.TabIndex = 99
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "舌戰技能"
        Me.Check1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Check1.BackColor = System.Drawing.SystemColors.Control
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(16, 20)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(48, 24)
        Me.Check1.TabIndex = 46
        Me.Check1.Text = "大喝"
        Me.Check1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check1.UseVisualStyleBackColor = False
        Me.Check2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Check2.BackColor = System.Drawing.SystemColors.Control
        Me.Check2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.Location = New System.Drawing.Point(88, 20)
        Me.Check2.Name = "Check2"
        Me.Check2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2.Size = New System.Drawing.Size(48, 24)
        Me.Check2.TabIndex = 47
        Me.Check2.Text = "詭辯"
        Me.Check2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check2.UseVisualStyleBackColor = False
        Me.Check3.Appearance = System.Windows.Forms.Appearance.Button
        Me.Check3.BackColor = System.Drawing.SystemColors.Control
        Me.Check3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.Location = New System.Drawing.Point(160, 20)
        Me.Check3.Name = "Check3"
        Me.Check3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3.Size = New System.Drawing.Size(48, 24)
        Me.Check3.TabIndex = 48
        Me.Check3.Text = "無視"
        Me.Check3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check3.UseVisualStyleBackColor = False
        Me.Check4.Appearance = System.Windows.Forms.Appearance.Button
        Me.Check4.BackColor = System.Drawing.SystemColors.Control
        Me.Check4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4.Location = New System.Drawing.Point(232, 20)
        Me.Check4.Name = "Check4"
        Me.Check4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4.Size = New System.Drawing.Size(48, 24)
        Me.Check4.TabIndex = 49
        Me.Check4.Text = "鎮靜"
        Me.Check4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check4.UseVisualStyleBackColor = False
        Me.Check5.Appearance = System.Windows.Forms.Appearance.Button
        Me.Check5.BackColor = System.Drawing.SystemColors.Control
        Me.Check5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Check5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5.Location = New System.Drawing.Point(304, 20)
        Me.Check5.Name = "Check5"
        Me.Check5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5.Size = New System.Drawing.Size(48, 24)
        Me.Check5.TabIndex = 50
        Me.Check5.Text = "憤怒"
        Me.Check5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check5.UseVisualStyleBackColor = False
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me.Combo19)
        Me.Frame5.Controls.Add(Me.Combo18)
        Me.Frame5.Controls.Add(Me.Combo17)
        Me.Frame5.Controls.Add(Me.Combo8)
        Me.Frame5.Controls.Add(Me.Combo7)
        Me.Frame5.Controls.Add(Me.Combo6)
        Me.Frame5.Controls.Add(Me.Combo5)
        Me.Frame5.Controls.Add(Me.Combo4)
        Me.Frame5.Controls.Add(Me.Combo3)
        Me.Frame5.Controls.Add(Me.Combo2)
        Me.Frame5.Controls.Add(Me.Label30)
        Me.Frame5.Controls.Add(Me.Label29)
        Me.Frame5.Controls.Add(Me.Label20)
        Me.Frame5.Controls.Add(Me.Label18)
        Me.Frame5.Controls.Add(Me.Label17)
        Me.Frame5.Controls.Add(Me.Label16)
        Me.Frame5.Controls.Add(Me.Label15)
        Me.Frame5.Controls.Add(Me.Label14)
        Me.Frame5.Controls.Add(Me.Label13)
        Me.Frame5.Controls.Add(Me.Label12)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(244, 10)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(153, 289)
        Me.Frame5.TabIndex = 135
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "人格特質"
        Me.Combo19.BackColor = System.Drawing.SystemColors.Window
        Me.Combo19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo19.Items.AddRange(New Object() {"女蠻族", "女自大", "女恭敬", "女威嚴", "女普通", "張飛", "男蠻族", "關羽", "男豪放", "男威嚴", "男自大", "男粗暴", "男謙遜", "男殷勤", "男恭敬", "男普通"})
        Me.Combo19.Location = New System.Drawing.Point(56, 174)
        Me.Combo19.Name = "Combo19"
        Me.Combo19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo19.Size = New System.Drawing.Size(76, 23)
        Me.Combo19.TabIndex = 42
        Me.Combo18.BackColor = System.Drawing.SystemColors.Window
        Me.Combo18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo18.Items.AddRange(New Object() {"男膽小", "男冷靜", "男剛膽", "男莽撞", "女冷靜", "女剛膽", "呂布", "諸葛亮"})
        Me.Combo18.Location = New System.Drawing.Point(56, 148)
        Me.Combo18.Name = "Combo18"
        Me.Combo18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo18.Size = New System.Drawing.Size(76, 23)
        Me.Combo18.TabIndex = 41
        Me.Combo17.BackColor = System.Drawing.SystemColors.Window
        Me.Combo17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo17.Items.AddRange(New Object() {"無視", "普通", "重視"})
        Me.Combo17.Location = New System.Drawing.Point(56, 200)
        Me.Combo17.Name = "Combo17"
        Me.Combo17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo17.Size = New System.Drawing.Size(76, 23)
        Me.Combo17.TabIndex = 43
        Me.Combo8.BackColor = System.Drawing.SystemColors.Window
        Me.Combo8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo8.Items.AddRange(New Object() {"重視", "臨機應變", "無所謂"})
        Me.Combo8.Location = New System.Drawing.Point(56, 252)
        Me.Combo8.Name = "Combo8"
        Me.Combo8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo8.Size = New System.Drawing.Size(76, 23)
        Me.Combo8.TabIndex = 45
        Me.Combo7.BackColor = System.Drawing.SystemColors.Window
        Me.Combo7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo7.Items.AddRange(New Object() {"中華統一", "地方統一", "州統一", "維持現狀"})
        Me.Combo7.Location = New System.Drawing.Point(56, 226)
        Me.Combo7.Name = "Combo7"
        Me.Combo7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo7.Size = New System.Drawing.Size(76, 23)
        Me.Combo7.TabIndex = 44
        Me.Combo6.BackColor = System.Drawing.SystemColors.Window
        Me.Combo6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo6.Items.AddRange(New Object() {"膽小", "冷靜", "剛膽", "莽撞"})
        Me.Combo6.Location = New System.Drawing.Point(56, 122)
        Me.Combo6.Name = "Combo6"
        Me.Combo6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo6.Size = New System.Drawing.Size(76, 23)
        Me.Combo6.TabIndex = 40
        Me.Combo5.BackColor = System.Drawing.SystemColors.Window
        Me.Combo5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo5.Items.AddRange(New Object() {"能力", "實績", "名聲", "義理", "任意"})
        Me.Combo5.Location = New System.Drawing.Point(56, 96)
        Me.Combo5.Name = "Combo5"
        Me.Combo5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo5.Size = New System.Drawing.Size(76, 23)
        Me.Combo5.TabIndex = 39
        Me.Combo4.BackColor = System.Drawing.SystemColors.Window
        Me.Combo4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo4.Items.AddRange(New Object() {"極低", "低", "普通", "高", "極高"})
        Me.Combo4.Location = New System.Drawing.Point(56, 70)
        Me.Combo4.Name = "Combo4"
        Me.Combo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo4.Size = New System.Drawing.Size(76, 23)
        Me.Combo4.TabIndex = 38
        Me.Combo3.BackColor = System.Drawing.SystemColors.Window
        Me.Combo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.Items.AddRange(New Object() {"極低", "低", "普通", "高", "極高"})
        Me.Combo3.Location = New System.Drawing.Point(56, 44)
        Me.Combo3.Name = "Combo3"
        Me.Combo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo3.Size = New System.Drawing.Size(76, 23)
        Me.Combo3.TabIndex = 37
        Me.Combo2.BackColor = System.Drawing.SystemColors.Window
        Me.Combo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo2.Items.AddRange(New Object() {"故事", "道理", "時節"})
        Me.Combo2.Location = New System.Drawing.Point(56, 18)
        Me.Combo2.Name = "Combo2"
        Me.Combo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo2.Size = New System.Drawing.Size(76, 23)
        Me.Combo2.TabIndex = 36
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label30.Location = New System.Drawing.Point(11, 180)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(36, 13)
        Me.Label30.TabIndex = 145
        Me.Label30.Text = "語氣"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(11, 154)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(36, 13)
        Me.Label29.TabIndex = 144
        Me.Label29.Text = "聲音"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(11, 206)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(36, 13)
        Me.Label20.TabIndex = 143
        Me.Label20.Text = "擁漢"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(11, 258)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(36, 13)
        Me.Label18.TabIndex = 142
        Me.Label18.Text = "地緣"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(11, 232)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(36, 13)
        Me.Label17.TabIndex = 141
        Me.Label17.Text = "志向"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(11, 128)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(36, 13)
        Me.Label16.TabIndex = 140
        Me.Label16.Text = "性格"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(11, 102)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(36, 13)
        Me.Label15.TabIndex = 139
        Me.Label15.Text = "啟用"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(11, 76)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(36, 13)
        Me.Label14.TabIndex = 138
        Me.Label14.Text = "野心"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(11, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(36, 13)
        Me.Label13.TabIndex = 137
        Me.Label13.Text = "義理"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(11, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(36, 13)
        Me.Label12.TabIndex = 136
        Me.Label12.Text = "舌戰"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.Combo30)
        Me.TabPage2.Controls.Add(Me.RB7)
        Me.TabPage2.Controls.Add(Me.LabelG)
        Me.TabPage2.Controls.Add(Me.RBH5)
        Me.TabPage2.Controls.Add(Me.RBH4)
        Me.TabPage2.Controls.Add(Me.RBH3)
        Me.TabPage2.Controls.Add(Me.RBH2)
        Me.TabPage2.Controls.Add(Me.RBH1)
        Me.TabPage2.Controls.Add(Me.RBL5)
        Me.TabPage2.Controls.Add(Me.RBL4)
        Me.TabPage2.Controls.Add(Me.RBL3)
        Me.TabPage2.Controls.Add(Me.RBL2)
        Me.TabPage2.Controls.Add(Me.RBL1)
        Me.TabPage2.Controls.Add(Me.RB6)
        Me.TabPage2.Controls.Add(Me.RB5)
        Me.TabPage2.Controls.Add(Me.RB4)
        Me.TabPage2.Controls.Add(Me.RB3)
        Me.TabPage2.Controls.Add(Me.RB2)
        Me.TabPage2.Controls.Add(Me.RB1)
        Me.TabPage2.Controls.Add(Me.LabelRH5)
        Me.TabPage2.Controls.Add(Me.LabelRH4)
        Me.TabPage2.Controls.Add(Me.LabelRH3)
        Me.TabPage2.Controls.Add(Me.LabelRH2)
        Me.TabPage2.Controls.Add(Me.LabelRH1)
        Me.TabPage2.Controls.Add(Me.LabelRB5)
        Me.TabPage2.Controls.Add(Me.LabelRB4)
        Me.TabPage2.Controls.Add(Me.LabelRB3)
        Me.TabPage2.Controls.Add(Me.LabelRB2)
        Me.TabPage2.Controls.Add(Me.LabelRB1)
        Me.TabPage2.Controls.Add(Me.LabelF)
        Me.TabPage2.Controls.Add(Me.LabelE)
        Me.TabPage2.Controls.Add(Me.LabelD)
        Me.TabPage2.Controls.Add(Me.LabelC)
        Me.TabPage2.Controls.Add(Me.LabelB)
        Me.TabPage2.Controls.Add(Me.LabelA)
        Me.TabPage2.Controls.Add(Me.Frame8)
        Me.TabPage2.Controls.Add(Me.Frame11)
        Me.TabPage2.Controls.Add(Me.Frame12)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(420, 385)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "人物關係"
        Me.Combo30.BackColor = System.Drawing.SystemColors.Window
        Me.Combo30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo30.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub
End Class
