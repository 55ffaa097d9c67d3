Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Label50.Location = New System.Drawing.Point(8, 312)
        Label50.Name = "Label50"
        Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label50.Size = New System.Drawing.Size(36, 13)
        Label50.TabIndex = 106
        Label50.Text = "相性"
        Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label51.BackColor = System.Drawing.SystemColors.Control
        Label51.Cursor = System.Windows.Forms.Cursors.Default
        Label51.ForeColor = System.Drawing.SystemColors.WindowText
        Label51.Location = New System.Drawing.Point(8, 280)
        Label51.Name = "Label51"
        Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label51.Size = New System.Drawing.Size(36, 13)
        Label51.TabIndex = 105
        Label51.Text = "世代"
        Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Frame11.BackColor = System.Drawing.SystemColors.Control
        Frame11.ForeColor = System.Drawing.SystemColors.ControlText
        Frame11.Location = New System.Drawing.Point(228, 16)
        Frame11.Name = "Frame11"
        Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame11.Size = New System.Drawing.Size(178, 165)
        Frame11.TabIndex = 150
        Frame11.TabStop = False
        Frame11.Text = "親近武將"
        Frame12.BackColor = System.Drawing.SystemColors.Control
        Frame12.ForeColor = System.Drawing.SystemColors.ControlText
        Frame12.Location = New System.Drawing.Point(228, 193)
        Frame12.Name = "Frame12"
        Frame12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame12.Size = New System.Drawing.Size(178, 165)
        Frame12.TabIndex = 151
        Frame12.TabStop = False
        Frame12.Text = "厭惡武將"
        TabPage3.BackColor = System.Drawing.SystemColors.Control
        TabPage3.Controls.Add(Combo9)
        TabPage3.Controls.Add(R3D8)
        TabPage3.Controls.Add(L3D8)
        TabPage3.Controls.Add(R3DA)
        TabPage3.Controls.Add(R3D7)
        TabPage3.Controls.Add(R3D6)
        TabPage3.Controls.Add(R3D5)
        TabPage3.Controls.Add(L3DA)
        TabPage3.Controls.Add(L3D7)
        TabPage3.Controls.Add(L3D6)
        TabPage3.Controls.Add(L3D5)
        TabPage3.Controls.Add(R3D4)
        TabPage3.Controls.Add(R3D3)
        TabPage3.Controls.Add(R3D2)
        TabPage3.Controls.Add(R3D1)
        TabPage3.Controls.Add(L3D4)
        TabPage3.Controls.Add(L3D3)
        TabPage3.Controls.Add(L3D2)
        TabPage3.Controls.Add(L3D1)
        TabPage3.Controls.Add(Image1)
        TabPage3.Controls.Add(Frame1)
        TabPage3.Location = New System.Drawing.Point(4, 22)
        TabPage3.Name = "TabPage3"
        TabPage3.Size = New System.Drawing.Size(420, 385)
        TabPage3.TabIndex = 3
        TabPage3.Text = "3D模組"
        Combo9.BackColor = System.Drawing.SystemColors.Window
        Combo9.Cursor = System.Windows.Forms.Cursors.Default
        Combo9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Combo9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Combo9.ForeColor = System.Drawing.SystemColors.WindowText
        Combo9.Items.AddRange(New Object() {"000 - 趙雲(1)", "001 - 諸葛亮(1)", "002 - 關羽(1)", "003 - 曹操(1)", "004 - 張遼(1)", "005 - 劉備(1)", "006 - 呂布(1)", "007 - 周瑜(1)", "008 - 馬超(1)", "009 - 陸遜(1)", "010 - 張飛(1)", "011 - 姜維(1)", "012 - 孫策(1)", "013 - 貂蟬(1)", "014 - 美女", "015 - 美女", "016 - 美女", "017 - 孫尚香(1)", "018 - 夏侯惇(1)", "019 - 甘寧(1)", "020 - 黃忠(1)", "021 - 司馬懿(1)", "022 - 龐統", "023 - 夏侯淵", "024 - 太史慈", "025 - 徐晃(1)", "026 - 張郃(1)", "027 - 許褚", "028 - 猛男", "029 - 猛男", "030 - 典韋", "031 - 大喬", "032 - 小喬", "033 - 黃月英", "034 - 祝融", "035 - 孟獲", "036 - 周泰", "037 - 魯肅", "038 - 龐德", "039 - 郭嘉", "040 - 郭嘉？", "041 - 徐庶", "042 - 荀彧(1)", "043 - 賈詡", "044 - 趙雲(2)", "045 - 諸葛亮(2)", "046 - 關羽(2)", "047 - 曹操(2)", "048 - 張遼(2)", "049 - 劉備(2)", "050 - 呂布(2)", "051 - 周瑜(2)", "052 - 馬超(2)", "053 - 陸遜(2)", "054 - 張飛(2)", "055 - 姜維(2)", "056 - 孫策(2)", "057 - 貂蟬(2)", "058 - 孫尚香(2)", "059 - 夏侯惇(2)", "060 - 甘寧(2)", "061 - 黃忠(2)", "062 - 司馬懿(2)", "063 - 徐晃(2)", "064 - 張郃(2)", "065 - 荀彧(2)", "066 - 黃帝", "067 - 黃后", "068 - 赤帝", "069 - 赤后", "070 - 漢帝", "071 - 烏丸羌", "072 - 山越南蠻白", "073 - 山越南蠻赤", "074 - 武官男赤(1)", "075 - 武官男赤(2)", "076 - 武官男赤(3)", "077 - 武官女赤(1)", "078 - 武官女赤(2)", "079 - 文官男赤(1)", "080 - 文官男赤(2)", "081 - 文官女赤(1)", "082 - 文官女赤(2)", "083 - 武官男青(1)", "084 - 武官男青(2)", "085 - 武官男青(3)", "086 - 武官女青(1)", "087 - 武官女青(2)", "088 - 文官男青(1)", "089 - 文官男青(2)", "090 - 文官女青(1)", "091 - 文官女青(2)", "092 - 武官男黑(1)", "093 - 武官男黑(2)", "094 - 武官男黑(3)", "095 - 武官女黑(1)", "096 - 武官女黑(2)", "097 - 文官男黑(1)", "098 - 文官男黑(2)", "099 - 文官女黑(1)", "100 - 文官女黑(2)", "101 - 武官男黃(1)", "102 - 武官男黃(2)", "103 - 武官男黃(3)", "104 - 武官女黃(1)", "105 - 武官女黃(2)", "106 - 文官男黃(1)", "107 - 文官男黃(2)", "108 - 文官女黃(1)", "109 - 文官女黃(2)", "110 - 武官男白(1)", "111 - 武官男白(2)", "112 - 武官男白(3)", "113 - 武官女白(1)", "114 - 武官女白(2)", "115 - 文官男白(1)", "116 - 文官男白(2)", "117 - 文官女白(1)", "118 - 文官女白(2)", "119 - 武官男綠(1)", "120 - 武官男綠(2)", "121 - 武官男綠(3)", "122 - 武官女綠(1)", "123 - 武官女綠(2)", "124 - 文官男綠(1)", "125 - 文官男綠(2)", "126 - 文官女綠(1)", "127 - 文官女綠(2)", "無"})
        Combo9.Location = New System.Drawing.Point(78, 73)
        Combo9.Name = "Combo9"
        Combo9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Combo9.Size = New System.Drawing.Size(120, 23)
        Combo9.TabIndex = 220
        Combo9.Visible = False
        R3D8.Appearance = System.Windows.Forms.Appearance.Button
        R3D8.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        R3D8.Location = New System.Drawing.Point(33, 269)
        R3D8.Name = "R3D8"
        R3D8.Size = New System.Drawing.Size(39, 23)
        R3D8.TabIndex = 222
        R3D8.Text = "配件"
        R3D8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        R3D8.UseVisualStyleBackColor = True
        L3D8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        L3D8.Location = New System.Drawing.Point(78, 269)
        L3D8.Name = "L3D8"
        L3D8.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        L3D8.Size = New System.Drawing.Size(120, 23)
        L3D8.TabIndex = 221
        L3D8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        R3DA.Appearance = System.Windows.Forms.Appearance.Button
        R3DA.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3DA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3DA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3DA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        R3DA.Location = New System.Drawing.Point(232, 321)
        R3DA.Name = "R3DA"
        R3DA.Size = New System.Drawing.Size(39, 23)
        R3DA.TabIndex = 219
        R3DA.Text = "參照"
        R3DA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        R3DA.UseVisualStyleBackColor = True
        R3D7.Appearance = System.Windows.Forms.Appearance.Button
        R3D7.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        R3D7.Location = New System.Drawing.Point(33, 241)
        R3D7.Name = "R3D7"
        R3D7.Size = New System.Drawing.Size(39, 23)
        R3D7.TabIndex = 217
        R3D7.Text = "箭袋"
        R3D7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        R3D7.UseVisualStyleBackColor = True
        R3D6.Appearance = System.Windows.Forms.Appearance.Button
        R3D6.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        R3D6.Location = New System.Drawing.Point(33, 213)
        R3D6.Name = "R3D6"
        R3D6.Size = New System.Drawing.Size(39, 23)
        R3D6.TabIndex = 216
        R3D6.Text = "下身"
        R3D6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        R3D6.UseVisualStyleBackColor = True
        R3D5.Appearance = System.Windows.Forms.Appearance.Button
        R3D5.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        R3D5.Location = New System.Drawing.Point(33, 185)
        R3D5.Name = "R3D5"
        R3D5.Size = New System.Drawing.Size(39, 23)
        R3D5.TabIndex = 215
        R3D5.Text = "前臂"
        R3D5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        R3D5.UseVisualStyleBackColor = True
        L3DA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        L3DA.Location = New System.Drawing.Point(277, 321)
        L3DA.Name = "L3DA"
        L3DA.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        L3DA.Size = New System.Drawing.Size(120, 23)
        L3DA.TabIndex = 214
        L3DA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        L3D7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        L3D7.Location = New System.Drawing.Point(78, 241)
        L3D7.Name = "L3D7"
        L3D7.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        L3D7.Size = New System.Drawing.Size(120, 23)
        L3D7.TabIndex = 212
        L3D7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        L3D6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        L3D6.Location = New System.Drawing.Point(78, 213)
        L3D6.Name = "L3D6"
        L3D6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        L3D6.Size = New System.Drawing.Size(120, 23)
        L3D6.TabIndex = 211
        L3D6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        L3D5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        L3D5.Location = New System.Drawing.Point(78, 185)
        L3D5.Name = "L3D5"
        L3D5.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        L3D5.Size = New System.Drawing.Size(120, 23)
        L3D5.TabIndex = 210
        L3D5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        R3D4.Appearance = System.Windows.Forms.Appearance.Button
        R3D4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        R3D4.Location = New System.Drawing.Point(33, 157)
        R3D4.Name = "R3D4"
        R3D4.Size = New System.Drawing.Size(39, 23)
        R3D4.TabIndex = 209
        R3D4.Text = "披風"
        R3D4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        R3D4.UseVisualStyleBackColor = True
        R3D3.Appearance = System.Windows.Forms.Appearance.Button
        R3D3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        R3D3.Location = New System.Drawing.Point(33, 129)
        R3D3.Name = "R3D3"
        R3D3.Size = New System.Drawing.Size(39, 23)
        R3D3.TabIndex = 208
        R3D3.Text = "上身"
        R3D3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        R3D3.UseVisualStyleBackColor = True
        R3D2.Appearance = System.Windows.Forms.Appearance.Button
        R3D2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        R3D2.Location = New System.Drawing.Point(33, 101)
        R3D2.Name = "R3D2"
        R3D2.Size = New System.Drawing.Size(39, 23)
        R3D2.TabIndex = 207
        R3D2.Text = "臉"
        R3D2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        R3D2.UseVisualStyleBackColor = True
        R3D1.Appearance = System.Windows.Forms.Appearance.Button
        R3D1.Checked = True
        R3D1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        R3D1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        R3D1.Location = New System.Drawing.Point(33, 73)
        R3D1.Name = "R3D1"
        R3D1.Size = New System.Drawing.Size(39, 23)
        R3D1.TabIndex = 206
        R3D1.TabStop = True
        R3D1.Text = "髮帽"
        R3D1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        R3D1.UseVisualStyleBackColor = True
        L3D4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        L3D4.Location = New System.Drawing.Point(78, 157)
        L3D4.Name = "L3D4"
        L3D4.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        L3D4.Size = New System.Drawing.Size(120, 23)
        L3D4.TabIndex = 204
        L3D4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        L3D3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        L3D3.Location = New System.Drawing.Point(78, 129)
        L3D3.Name = "L3D3"
        L3D3.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        L3D3.Size = New System.Drawing.Size(120, 23)
        L3D3.TabIndex = 203
        L3D3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        L3D2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        L3D2.Location = New System.Drawing.Point(78, 101)
        L3D2.Name = "L3D2"
        L3D2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        L3D2.Size = New System.Drawing.Size(120, 23)
        L3D2.TabIndex = 202
        L3D2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        L3D1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        L3D1.Location = New System.Drawing.Point(78, 73)
        L3D1.Name = "L3D1"
        L3D1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        L3D1.Size = New System.Drawing.Size(120, 23)
        L3D1.TabIndex = 201
        L3D1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Image1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Image1.Cursor = System.Windows.Forms.Cursors.Default
        Image1.Location = New System.Drawing.Point(228, 24)
        Image1.Name = "Image1"
        Image1.Size = New System.Drawing.Size(172, 284)
        Image1.TabIndex = 0
        Image1.TabStop = False
        Frame1.BackColor = System.Drawing.SystemColors.Control
        Frame1.Controls.Add(Combo16)
        Frame1.Controls.Add(Combo27)
        Frame1.Controls.Add(Combo28)
        Frame1.Controls.Add(Label28)
        Frame1.Controls.Add(Label42)
        Frame1.Controls.Add(Label43)
        Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Frame1.Location = New System.Drawing.Point(15, 8)
        Frame1.Name = "Frame1"
        Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame1.Size = New System.Drawing.Size(195, 364)
        Frame1.TabIndex = 110
        Frame1.TabStop = False
        Frame1.Text = "3D模組"
        Combo16.BackColor = System.Drawing.SystemColors.Window
        Combo16.Cursor = System.Windows.Forms.Cursors.Default
        Combo16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Combo16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Combo16.ForeColor = System.Drawing.SystemColors.WindowText
        Combo16.Items.AddRange(New Object() {"0 - 男一般", "1 - 女子", "2 - 男魁武", "3 - 手持扇"})
        Combo16.Location = New System.Drawing.Point(59, 25)
        Combo16.Name = "Combo16"
        Combo16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Combo16.Size = New System.Drawing.Size(80, 23)
        Combo16.TabIndex = 71
        Combo27.BackColor = System.Drawing.SystemColors.Window
        Combo27.Cursor = System.Windows.Forms.Cursors.Default
        Combo27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Combo27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Combo27.ForeColor = System.Drawing.SystemColors.WindowText
        Combo27.Items.AddRange(New Object() {"0 - 普通馬", "1 - 赤兔馬", "2 - 的盧", "3 - 絕影", "4 - 爪黃飛電", "5 - 大宛馬", "255 - 無"})
        Combo27.Location = New System.Drawing.Point(59, 328)
        Combo27.Name = "Combo27"
        Combo27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Combo27.Size = New System.Drawing.Size(120, 23)
        Combo27.TabIndex = 81
        Combo28.BackColor = System.Drawing.SystemColors.Window
        Combo28.Cursor = System.Windows.Forms.Cursors.Default
        Combo28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Combo28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Combo28.ForeColor = System.Drawing.SystemColors.WindowText
        Combo28.Items.AddRange(New Object() {"0 - 普通槍", "1 - 蛇矛", "2 - 青龍偃月刀", "3 - 方天畫戟", "4 - 箭", "5 - 扇", "255 - 無"})
        Combo28.Location = New System.Drawing.Point(59, 300)
        Combo28.Name = "Combo28"
        Combo28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Combo28.Size = New System.Drawing.Size(120, 23)
        Combo28.TabIndex = 80
        Label28.BackColor = System.Drawing.SystemColors.Control
        Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label28.Cursor = System.Windows.Forms.Cursors.Default
        Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Label28.Location = New System.Drawing.Point(14, 25)
        Label28.Name = "Label28"
        Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label28.Size = New System.Drawing.Size(39, 23)
        Label28.TabIndex = 121
        Label28.Text = "骨架"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label42.BackColor = System.Drawing.SystemColors.Control
        Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label42.Cursor = System.Windows.Forms.Cursors.Default
        Label42.ForeColor = System.Drawing.SystemColors.WindowText
        Label42.Location = New System.Drawing.Point(14, 300)
        Label42.Name = "Label42"
        Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label42.Size = New System.Drawing.Size(39, 23)
        Label42.TabIndex = 112
        Label42.Text = "武右"
        Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label43.BackColor = System.Drawing.SystemColors.Control
        Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label43.Cursor = System.Windows.Forms.Cursors.Default
        Label43.ForeColor = System.Drawing.SystemColors.WindowText
        Label43.Location = New System.Drawing.Point(14, 328)
        Label43.Name = "Label43"
        Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label43.Size = New System.Drawing.Size(39, 23)
        Label43.TabIndex = 111
        Label43.Text = "馬"
        Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        TabPage4.BackColor = System.Drawing.SystemColors.Control
        TabPage4.Controls.Add(PictureBox2)
        TabPage4.Controls.Add(GroupBox3)
        TabPage4.Controls.Add(GroupBox2)
        TabPage4.Controls.Add(GroupBox1)
        TabPage4.Location = New System.Drawing.Point(4, 22)
        TabPage4.Name = "TabPage4"
        TabPage4.Padding = New System.Windows.Forms.Padding(3)
        TabPage4.Size = New System.Drawing.Size(420, 385)
        TabPage4.TabIndex = 4
        TabPage4.Text = "頭像設置"
        PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox2.Location = New System.Drawing.Point(6, 6)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New System.Drawing.Size(242, 242)
        PictureBox2.TabIndex = 20
        PictureBox2.TabStop = False
        ToolTip1.SetToolTip(Me.PictureBox2, "按一下確認")
        GroupBox3.Controls.Add(PictureBox3)
        GroupBox3.Controls.Add(ComboBox5)
        GroupBox3.Location = New System.Drawing.Point(259, 146)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(152, 233)
        GroupBox3.TabIndex = 19
        GroupBox3.TabStop = False
        GroupBox3.Text = "爆擊圖設定"
        PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox3.ContextMenuStrip = Me.ContextMenuStrip2
        PictureBox3.Location = New System.Drawing.Point(12, 81)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New System.Drawing.Size(130, 130)
        PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        PictureBox3.TabIndex = 21
        PictureBox3.TabStop = False
        ToolTip1.SetToolTip(Me.PictureBox3, "按滑鼠右鍵替換")
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.替換爆擊圖ToolStripMenuItem, Me.沒事ToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(131, 48)
        Me.替換爆擊圖ToolStripMenuItem.Name = "替換爆擊圖ToolStripMenuItem"
        Me.替換爆擊圖ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.替換爆擊圖ToolStripMenuItem.Text = "替換爆擊圖"
        Me.沒事ToolStripMenuItem.Name = "沒事ToolStripMenuItem"
        Me.沒事ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.沒事ToolStripMenuItem.Text = "沒事"
        ComboBox5.BackColor = System.Drawing.SystemColors.Window
        ComboBox5.Cursor = System.Windows.Forms.Cursors.Default
        ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox5.ForeColor = System.Drawing.SystemColors.WindowText
        ComboBox5.Items.AddRange(New Object() {"00 趙雲(1)", "01 關羽(1)", "02 曹操(1)", "03 諸葛亮(1)", "04 張遼(1)", "05 劉備(1)", "06 呂布(1)", "07 馬超(1)", "08 孫策(1)", "09 周瑜(1)", "10 陸遜(1)", "11 姜維(1)", "12 張飛(1)", "13 司馬懿(1)", "14 黃忠(1)", "15 夏侯惇(1)", "16 甘寧(1)", "17 荀彧(1)", "18 徐晃(1)", "19 張郃(1)", "20 趙雲(2)", "21 關羽(2)", "22 曹操(2)", "23 諸葛亮(2)", "24 張遼(2)", "25 劉備(2)", "26 呂布(2)", "27 馬超(2)", "28 孫策(2)", "29 周瑜(2)", "30 陸遜(2)", "31 姜維(2)", "32 張飛(2)", "33 司馬懿(2)", "34 黃忠(2)", "35 夏侯惇(2)", "36 甘寧(2)", "37 荀彧(2)", "38 徐晃(2)", "39 張郃(2)", "40 孫尚香", "41 貂蟬", "42 徐庶", "43 郭嘉", "44 龐統", "45 賈詡", "46 夏侯淵", "47 太史慈", "48 周泰", "49 龐德", "50 典韋", "51 孟獲", "52 許楮", "53 魯肅", "54 祝融", "55 黃月英", "56 大喬", "57 小喬", "58 武將男", "59 文官男", "60 武將女", "61 文官女"})
        ComboBox5.Location = New System.Drawing.Point(27, 33)
        ComboBox5.Name = "ComboBox5"
        ComboBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        ComboBox5.Size = New System.Drawing.Size(100, 23)
        ComboBox5.TabIndex = 18
        GroupBox2.BackColor = System.Drawing.SystemColors.Control
        GroupBox2.Controls.Add(ToolStrip1)
        GroupBox2.Controls.Add(PicAdd)
        GroupBox2.Controls.Add(PicNormal)
        GroupBox2.Controls.Add(PicNew)
        GroupBox2.Controls.Add(PicOld)
        GroupBox2.Controls.Add(Option1)
        GroupBox2.Controls.Add(Option2)
        GroupBox2.Controls.Add(Option3)
        GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        GroupBox2.Location = New System.Drawing.Point(6, 248)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        GroupBox2.Size = New System.Drawing.Size(242, 131)
        GroupBox2.TabIndex = 16
        GroupBox2.TabStop = False
        ToolStrip1.AutoSize = False
        ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddonList})
        ToolStrip1.Location = New System.Drawing.Point(6, 99)
        ToolStrip1.Name = "ToolStrip1"
        ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        ToolStrip1.ShowItemToolTips = False
        ToolStrip1.Size = New System.Drawing.Size(100, 24)
        ToolStrip1.TabIndex = 13
        ToolStrip1.Text = "ToolStrip1"
        AddonList.AutoSize = False
        AddonList.AutoToolTip = False
        AddonList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        AddonList.Image = CType(resources.GetObject("AddonList.Image"), System.Drawing.Image)
        AddonList.Margin = New System.Windows.Forms.Padding(0)
        AddonList.Name = "AddonList"
        AddonList.Size = New System.Drawing.Size(100, 24)
        AddonList.Text = "追加頭像"
        PicAdd.BackColor = System.Drawing.SystemColors.Window
        PicAdd.Cursor = System.Windows.Forms.Cursors.Default
        PicAdd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        PicAdd.Enabled = False
        PicAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PicAdd.ForeColor = System.Drawing.SystemColors.WindowText
        PicAdd.Location = New System.Drawing.Point(115, 100)
        PicAdd.Name = "PicAdd"
        PicAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        PicAdd.Size = New System.Drawing.Size(120, 23)
        PicAdd.TabIndex = 12
        PicNormal.BackColor = System.Drawing.SystemColors.Window
        PicNormal.Cursor = System.Windows.Forms.Cursors.Default
        PicNormal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        PicNormal.Enabled = False
        PicNormal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PicNormal.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub

End Class
