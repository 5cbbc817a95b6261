Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        'CheckBox192
        Me.CheckBox192.Location = New System.Drawing.Point(239, 29)
        Me.CheckBox192.Name = "CheckBox192"
        Me.CheckBox192.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox192.TabIndex = 47
        Me.CheckBox192.Text = "双双单单"
        Me.CheckBox192.UseVisualStyleBackColor = True
        'CheckBox193
        Me.CheckBox193.AutoSize = True
        Me.CheckBox193.Location = New System.Drawing.Point(14, 29)
        Me.CheckBox193.Name = "CheckBox193"
        Me.CheckBox193.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox193.TabIndex = 44
        Me.CheckBox193.Text = "双双双双"
        Me.CheckBox193.UseVisualStyleBackColor = True
        'CheckBox194
        Me.CheckBox194.AutoSize = True
        Me.CheckBox194.Location = New System.Drawing.Point(89, 29)
        Me.CheckBox194.Name = "CheckBox194"
        Me.CheckBox194.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox194.TabIndex = 45
        Me.CheckBox194.Text = "双双双单"
        Me.CheckBox194.UseVisualStyleBackColor = True
        'Button21
        Me.Button21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button21.Location = New System.Drawing.Point(546, 3)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(20, 23)
        Me.Button21.TabIndex = 23
        Me.Button21.Text = "全"
        Me.Button21.UseVisualStyleBackColor = True
        'Button22
        Me.Button22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button22.Location = New System.Drawing.Point(575, 3)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(23, 23)
        Me.Button22.TabIndex = 24
        Me.Button22.Text = "清"
        Me.Button22.UseVisualStyleBackColor = True
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 12)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "单双"
        'cbxds4liu
        Me.cbxds4liu.AutoSize = True
        Me.cbxds4liu.Checked = True
        Me.cbxds4liu.Location = New System.Drawing.Point(68, 7)
        Me.cbxds4liu.Name = "cbxds4liu"
        Me.cbxds4liu.Size = New System.Drawing.Size(35, 16)
        Me.cbxds4liu.TabIndex = 21
        Me.cbxds4liu.TabStop = True
        Me.cbxds4liu.Text = "留"
        Me.cbxds4liu.UseVisualStyleBackColor = True
        'cbxds4san
        Me.cbxds4san.AutoSize = True
        Me.cbxds4san.Location = New System.Drawing.Point(109, 6)
        Me.cbxds4san.Name = "cbxds4san"
        Me.cbxds4san.Size = New System.Drawing.Size(35, 16)
        Me.cbxds4san.TabIndex = 22
        Me.cbxds4san.Text = "删"
        Me.cbxds4san.UseVisualStyleBackColor = True
        'plds5
        Me.plds5.BackColor = System.Drawing.Color.White
        Me.plds5.BorderColor = System.Drawing.Color.Gray
        Me.plds5.Controls.Add(Me.CheckBox235)
        Me.plds5.Controls.Add(Me.CheckBox236)
        Me.plds5.Controls.Add(Me.CheckBox237)
        Me.plds5.Controls.Add(Me.CheckBox238)
        Me.plds5.Controls.Add(Me.CheckBox239)
        Me.plds5.Controls.Add(Me.CheckBox240)
        Me.plds5.Controls.Add(Me.CheckBox241)
        Me.plds5.Controls.Add(Me.CheckBox242)
        Me.plds5.Controls.Add(Me.CheckBox243)
        Me.plds5.Controls.Add(Me.CheckBox244)
        Me.plds5.Controls.Add(Me.CheckBox245)
        Me.plds5.Controls.Add(Me.CheckBox246)
        Me.plds5.Controls.Add(Me.CheckBox247)
        Me.plds5.Controls.Add(Me.CheckBox248)
        Me.plds5.Controls.Add(Me.CheckBox249)
        Me.plds5.Controls.Add(Me.CheckBox250)
        Me.plds5.Controls.Add(Me.CheckBox251)
        Me.plds5.Controls.Add(Me.CheckBox252)
        Me.plds5.Controls.Add(Me.CheckBox253)
        Me.plds5.Controls.Add(Me.CheckBox254)
        Me.plds5.Controls.Add(Me.CheckBox255)
        Me.plds5.Controls.Add(Me.CheckBox256)
        Me.plds5.Controls.Add(Me.CheckBox257)
        Me.plds5.Controls.Add(Me.CheckBox258)
        Me.plds5.Controls.Add(Me.CheckBox259)
        Me.plds5.Controls.Add(Me.CheckBox260)
        Me.plds5.Controls.Add(Me.CheckBox261)
        Me.plds5.Controls.Add(Me.CheckBox262)
        Me.plds5.Controls.Add(Me.CheckBox263)
        Me.plds5.Controls.Add(Me.CheckBox264)
        Me.plds5.Controls.Add(Me.CheckBox265)
        Me.plds5.Controls.Add(Me.CheckBox266)
        Me.plds5.Controls.Add(Me.Button25)
        Me.plds5.Controls.Add(Me.Button26)
        Me.plds5.Controls.Add(Me.Label13)
        Me.plds5.Controls.Add(Me.cbxds5liu)
        Me.plds5.Controls.Add(Me.cbxds5san)
        Me.plds5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.plds5.Location = New System.Drawing.Point(3, 658)
        Me.plds5.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.plds5.Name = "plds5"
        Me.plds5.Size = New System.Drawing.Size(610, 141)
        Me.plds5.TabIndex = 25
        'CheckBox235
        Me.CheckBox235.AutoSize = True
        Me.CheckBox235.Location = New System.Drawing.Point(182, 119)
        Me.CheckBox235.Name = "CheckBox235"
        Me.CheckBox235.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox235.TabIndex = 74
        Me.CheckBox235.Text = "单单单单双"
        Me.CheckBox235.UseVisualStyleBackColor = True
        'CheckBox236
        Me.CheckBox236.AutoSize = True
        Me.CheckBox236.Location = New System.Drawing.Point(266, 119)
        Me.CheckBox236.Name = "CheckBox236"
        Me.CheckBox236.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox236.TabIndex = 75
        Me.CheckBox236.Text = "单单单单单"
        Me.CheckBox236.UseVisualStyleBackColor = True
        'CheckBox237
        Me.CheckBox237.AutoSize = True
        Me.CheckBox237.Location = New System.Drawing.Point(14, 119)
        Me.CheckBox237.Name = "CheckBox237"
        Me.CheckBox237.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox237.TabIndex = 72
        Me.CheckBox237.Text = "单单单双双"
        Me.CheckBox237.UseVisualStyleBackColor = True
        'CheckBox238
        Me.CheckBox238.AutoSize = True
        Me.CheckBox238.Location = New System.Drawing.Point(98, 119)
        Me.CheckBox238.Name = "CheckBox238"
        Me.CheckBox238.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox238.TabIndex = 73
        Me.CheckBox238.Text = "单单单双单"
        Me.CheckBox238.UseVisualStyleBackColor = True
        'CheckBox239
        Me.CheckBox239.AutoSize = True
        Me.CheckBox239.Location = New System.Drawing.Point(518, 97)
        Me.CheckBox239.Name = "CheckBox239"
        Me.CheckBox239.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox239.TabIndex = 71
        Me.CheckBox239.Text = "单单双单单"
        Me.CheckBox239.UseVisualStyleBackColor = True
        'CheckBox240
        Me.CheckBox240.AutoSize = True
        Me.CheckBox240.Location = New System.Drawing.Point(350, 97)
        Me.CheckBox240.Name = "CheckBox240"
        Me.CheckBox240.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox240.TabIndex = 69
        Me.CheckBox240.Text = "单单双双单"
        Me.CheckBox240.UseVisualStyleBackColor = True
        'CheckBox241
        Me.CheckBox241.AutoSize = True
        Me.CheckBox241.Location = New System.Drawing.Point(434, 97)
        Me.CheckBox241.Name = "CheckBox241"
        Me.CheckBox241.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox241.TabIndex = 70
        Me.CheckBox241.Text = "单单双单双"
        Me.CheckBox241.UseVisualStyleBackColor = True
        'CheckBox242
        Me.CheckBox242.AutoSize = True
        Me.CheckBox242.Location = New System.Drawing.Point(182, 97)
        Me.CheckBox242.Name = "CheckBox242"
        Me.CheckBox242.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox242.TabIndex = 67
        Me.CheckBox242.Text = "单双单单单"
        Me.CheckBox242.UseVisualStyleBackColor = True
        'CheckBox243
        Me.CheckBox243.AutoSize = True
        Me.CheckBox243.Location = New System.Drawing.Point(266, 97)
        Me.CheckBox243.Name = "CheckBox243"
        Me.CheckBox243.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox243.TabIndex = 68
        Me.CheckBox243.Text = "单单双双双"
        Me.CheckBox243.UseVisualStyleBackColor = True
        'CheckBox244
        Me.CheckBox244.AutoSize = True
        Me.CheckBox244.Location = New System.Drawing.Point(14, 97)
        Me.CheckBox244.Name = "CheckBox244"
        Me.CheckBox244.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox244.TabIndex = 65
        Me.CheckBox244.Text = "单双单双单"
        Me.CheckBox244.UseVisualStyleBackColor = True
        'CheckBox245
        Me.CheckBox245.AutoSize = True
        Me.CheckBox245.Location = New System.Drawing.Point(98, 97)
        Me.CheckBox245.Name = "CheckBox245"
        Me.CheckBox245.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox245.TabIndex = 66
        Me.CheckBox245.Text = "单双单单双"
        Me.CheckBox245.UseVisualStyleBackColor = True
        'CheckBox246
        Me.CheckBox246.AutoSize = True
        Me.CheckBox246.Location = New System.Drawing.Point(518, 75)
        Me.CheckBox246.Name = "CheckBox246"
        Me.CheckBox246.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox246.TabIndex = 64
        Me.CheckBox246.Text = "单双单双双"
        Me.CheckBox246.UseVisualStyleBackColor = True
        'CheckBox247
        Me.CheckBox247.AutoSize = True
        Me.CheckBox247.Location = New System.Drawing.Point(350, 75)
        Me.CheckBox247.Name = "CheckBox247"
        Me.CheckBox247.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox247.TabIndex = 62
        Me.CheckBox247.Text = "单双双单双"
        Me.CheckBox247.UseVisualStyleBackColor = True
        'CheckBox248
        Me.CheckBox248.AutoSize = True
        Me.CheckBox248.Location = New System.Drawing.Point(434, 75)
        Me.CheckBox248.Name = "CheckBox248"
        Me.CheckBox248.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox248.TabIndex = 63
        Me.CheckBox248.Text = "单双双单单"
        Me.CheckBox248.UseVisualStyleBackColor = True
        'CheckBox249
        Me.CheckBox249.AutoSize = True
        Me.CheckBox249.Location = New System.Drawing.Point(182, 75)
        Me.CheckBox249.Name = "CheckBox249"
        Me.CheckBox249.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox249.TabIndex = 60
        Me.CheckBox249.Text = "单双双双双"
        Me.CheckBox249.UseVisualStyleBackColor = True
        'CheckBox250
        Me.CheckBox250.AutoSize = True
        Me.CheckBox250.Location = New System.Drawing.Point(266, 75)
        Me.CheckBox250.Name = "CheckBox250"
        Me.CheckBox250.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox250.TabIndex = 61
        Me.CheckBox250.Text = "单双双双单"
        Me.CheckBox250.UseVisualStyleBackColor = True
        'CheckBox251
        Me.CheckBox251.AutoSize = True
        Me.CheckBox251.Location = New System.Drawing.Point(14, 75)
        Me.CheckBox251.Name = "CheckBox251"
        Me.CheckBox251.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox251.TabIndex = 58
        Me.CheckBox251.Text = "双单单单双"
        Me.CheckBox251.UseVisualStyleBackColor = True
        'CheckBox252
        Me.CheckBox252.AutoSize = True
        Me.CheckBox252.Location = New System.Drawing.Point(98, 75)
        Me.CheckBox252.Name = "CheckBox252"
        Me.CheckBox252.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox252.TabIndex = 59
        Me.CheckBox252.Text = "双单单单单"
        Me.CheckBox252.UseVisualStyleBackColor = True
        'CheckBox253
        Me.CheckBox253.AutoSize = True
        Me.CheckBox253.Location = New System.Drawing.Point(518, 53)
        Me.CheckBox253.Name = "CheckBox253"
        Me.CheckBox253.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox253.TabIndex = 57
        Me.CheckBox253.Text = "双单单双单"
        Me.CheckBox253.UseVisualStyleBackColor = True
        'CheckBox254
        Me.CheckBox254.AutoSize = True
        Me.CheckBox254.Location = New System.Drawing.Point(350, 53)
        Me.CheckBox254.Name = "CheckBox254"
        Me.CheckBox254.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox254.TabIndex = 55
        Me.CheckBox254.Text = "双单双单单"
        Me.CheckBox254.UseVisualStyleBackColor = True
        'CheckBox255
        Me.CheckBox255.AutoSize = True
        Me.CheckBox255.Location = New System.Drawing.Point(434, 53)
        Me.CheckBox255.Name = "CheckBox255"
        Me.CheckBox255.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox255.TabIndex = 56
        Me.CheckBox255.Text = "双单单双双"
        Me.CheckBox255.UseVisualStyleBackColor = True
        'CheckBox256
        Me.CheckBox256.AutoSize = True
        Me.CheckBox256.Location = New System.Drawing.Point(182, 53)
        Me.CheckBox256.Name = "CheckBox256"
        Me.CheckBox256.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox256.TabIndex = 53
        Me.CheckBox256.Text = "双单双双单"
        Me.CheckBox256.UseVisualStyleBackColor = True
        'CheckBox257
        Me.CheckBox257.AutoSize = True
        Me.CheckBox257.Location = New System.Drawing.Point(266, 53)
        Me.CheckBox257.Name = "CheckBox257"
        Me.CheckBox257.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox257.TabIndex = 54
        Me.CheckBox257.Text = "双单双单双"
        Me.CheckBox257.UseVisualStyleBackColor = True
        'CheckBox258
        Me.CheckBox258.AutoSize = True
        Me.CheckBox258.Location = New System.Drawing.Point(14, 53)
        Me.CheckBox258.Name = "CheckBox258"
        Me.CheckBox258.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox258.TabIndex = 51
        Me.CheckBox258.Text = "双双单单单"
        Me.CheckBox258.UseVisualStyleBackColor = True
        'CheckBox259
        Me.CheckBox259.AutoSize = True
        Me.CheckBox259.Location = New System.Drawing.Point(98, 53)
        Me.CheckBox259.Name = "CheckBox259"
        Me.CheckBox259.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox259.TabIndex = 52
        Me.CheckBox259.Text = "双单双双双"
        Me.CheckBox259.UseVisualStyleBackColor = True
        'CheckBox260
        Me.CheckBox260.AutoSize = True
        Me.CheckBox260.Location = New System.Drawing.Point(518, 31)
        Me.CheckBox260.Name = "CheckBox260"
        Me.CheckBox260.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox260.TabIndex = 50
        Me.CheckBox260.Text = "双双单单双"
        Me.CheckBox260.UseVisualStyleBackColor = True
        'CheckBox261
        Me.CheckBox261.AutoSize = True
        Me.CheckBox261.Location = New System.Drawing.Point(350, 31)
        Me.CheckBox261.Name = "CheckBox261"
        Me.CheckBox261.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox261.TabIndex = 48
        Me.CheckBox261.Text = "双双单双双"
        Me.CheckBox261.UseVisualStyleBackColor = True
        'CheckBox262
        Me.CheckBox262.AutoSize = True
        Me.CheckBox262.Location = New System.Drawing.Point(434, 31)
        Me.CheckBox262.Name = "CheckBox262"
        Me.CheckBox262.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox262.TabIndex = 49
        Me.CheckBox262.Text = "双双单双单"
        Me.CheckBox262.UseVisualStyleBackColor = True
        'CheckBox263
        Me.CheckBox263.AutoSize = True
        Me.CheckBox263.Location = New System.Drawing.Point(182, 31)
        Me.CheckBox263.Name = "CheckBox263"
        Me.CheckBox263.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox263.TabIndex = 46
        Me.CheckBox263.Text = "双双双单双"
        Me.CheckBox263.UseVisualStyleBackColor = True
        'CheckBox264
        Me.CheckBox264.AutoSize = True
        Me.CheckBox264.Location = New System.Drawing.Point(266, 31)
        Me.CheckBox264.Name = "CheckBox264"
        Me.CheckBox264.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox264.TabIndex = 47
        Me.CheckBox264.Text = "双双双单单"
        Me.CheckBox264.UseVisualStyleBackColor = True
        'CheckBox265
        Me.CheckBox265.AutoSize = True
        Me.CheckBox265.Location = New System.Drawing.Point(14, 31)
        Me.CheckBox265.Name = "CheckBox265"
        Me.CheckBox265.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox265.TabIndex = 44
        Me.CheckBox265.Text = "双双双双双"
        Me.CheckBox265.UseVisualStyleBackColor = True
        'CheckBox266
        Me.CheckBox266.AutoSize = True
        Me.CheckBox266.Location = New System.Drawing.Point(98, 31)
        Me.CheckBox266.Name = "CheckBox266"
        Me.CheckBox266.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox266.TabIndex = 45
        Me.CheckBox266.Text = "双双双双单"
        Me.CheckBox266.UseVisualStyleBackColor = True
        'Button25
        Me.Button25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.Location = New System.Drawing.Point(546, 3)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(20, 23)
        Me.Button25.TabIndex = 23
        Me.Button25.Text = "全"
        Me.Button25.UseVisualStyleBackColor = True
        'Button26
        Me.Button26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button26.Location = New System.Drawing.Point(575, 3)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(23, 23)
        Me.Button26.TabIndex = 24
        Me.Button26.Text = "清"
        Me.Button26.UseVisualStyleBackColor = True
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "单双"
        'cbxds5liu
        Me.cbxds5liu.AutoSize = True
        Me.cbxds5liu.Checked = True
        Me.cbxds5liu.Location = New System.Drawing.Point(55, 7)
        Me.cbxds5liu.Name = "cbxds5liu"
        Me.cbxds5liu.Size = New System.Drawing.Size(35, 16)
        Me.cbxds5liu.TabIndex = 21
        Me.cbxds5liu.TabStop = True
        Me.cbxds5liu.Text = "留"
        Me.cbxds5liu.UseVisualStyleBackColor = True
        'cbxds5san
        Me.cbxds5san.AutoSize = True
        Me.cbxds5san.Location = New System.Drawing.Point(96, 6)
        Me.cbxds5san.Name = "cbxds5san"
        Me.cbxds5san.Size = New System.Drawing.Size(35, 16)
        Me.cbxds5san.TabIndex = 22
        Me.cbxds5san.Text = "删"
        Me.cbxds5san.UseVisualStyleBackColor = True
        'RichTextBox1
        Me.RichTextBox1.ContextMenuStrip = Me.cms2
        Me.RichTextBox1.Location = New System.Drawing.Point(4, 522)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(871, 163)
        Me.RichTextBox1.TabIndex = 23
        Me.RichTextBox1.Text = ""
        'lblnum
        Me.lblnum.BackColor = System.Drawing.Color.Transparent
        Me.lblnum.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblnum.ForeColor = System.Drawing.Color.Red
        Me.lblnum.Location = New System.Drawing.Point(886, 548)
        Me.lblnum.Name = "lblnum"
        Me.lblnum.Size = New System.Drawing.Size(127, 23)
        Me.lblnum.TabIndex = 24
        Me.lblnum.Text = "共 0 注"
        Me.lblnum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Button1
        Me.Button1.BackColor = System.Drawing.SystemColors.Desktop
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(881, 583)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(134, 40)
        Me.Button1.TabIndex = 25
        Me.Button1.Text = "生成大底"
        Me.Button1.UseVisualStyleBackColor = False
        'btnCopy
        Me.btnCopy.BackColor = System.Drawing.SystemColors.Desktop
        Me.btnCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopy.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.btnCopy.ForeColor = System.Drawing.Color.White
        Me.btnCopy.Location = New System.Drawing.Point(881, 629)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(67, 40)
        Me.btnCopy.TabIndex = 26
        Me.btnCopy.Text = "复制"
        Me.btnCopy.UseVisualStyleBackColor = False
        'btnSave
        Me.btnSave.BackColor = System.Drawing.SystemColors.Desktop
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(948, 629)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(67, 40)
        Me.btnSave.TabIndex = 27
        Me.btnSave.Text = "清空"
        Me.btnSave.UseVisualStyleBackColor = False
        'cbxstar4
        Me.cbxstar4.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbxstar4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbxstar4.Location = New System.Drawing.Point(7, 1)
        Me.cbxstar4.Name = "cbxstar4"
        Me.cbxstar4.Size = New System.Drawing.Size(90, 27)
        Me.cbxstar4.TabIndex = 28
        Me.cbxstar4.Text = " 四星缩水 "
        Me.cbxstar4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbxstar4.UseVisualStyleBackColor = True
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.cbxstar5)
        Me.Panel1.Controls.Add(Me.cbxstar4)
        Me.Panel1.Location = New System.Drawing.Point(414, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(196, 28)
        Me.Panel1.TabIndex = 29
        'cbxstar5
        Me.cbxstar5.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbxstar5.Checked = True
        Me.cbxstar5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbxstar5.Location = New System.Drawing.Point(99, 1)
        Me.cbxstar5.Name = "cbxstar5"
        Me.cbxstar5.Size = New System.Drawing.Size(90, 27)
        Me.cbxstar5.TabIndex = 29
        Me.cbxstar5.TabStop = True
        Me.cbxstar5.Text = " 五星缩水 "
        Me.cbxstar5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbxstar5.UseVisualStyleBackColor = True
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.Location = New System.Drawing.Point(57, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(170, 22)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "神圣四星五星缩水工具"
        'ibtClose
        Me.ibtClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ibtClose.BackColor = System.Drawing.Color.Transparent
        Me.ibtClose.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ibtClose.img_Default = My.Resources.Resources.btnclose
        Me.ibtClose.img_MouseDown = My.Resources.Resources.btnclosedown
        Me.ibtClose.img_MouseMove = My.Resources.Resources.btnclosedown
        Me.ibtClose.img_NoEnable = My.Resources.Resources.btnclosenoable
        Me.ibtClose.Location = New System.Drawing.Point(1004, 6)
        Me.ibtClose.Name = "ibtClose"
        Me.ibtClose.Size = New System.Drawing.Size(12, 12)
        Me.ibtClose.TabIndex = 16
        Me.ibtClose.Text = "ImgButton2"
        'ibgMin
        Me.ibgMin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ibgMin.BackColor = System.Drawing.Color.Transparent
        Me.ibgMin.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ibgMin.img_Default = My.Resources.Resources.btnmin
        Me.ibgMin.img_MouseDown = My.Resources.Resources.btnmindown
        Me.ibgMin.img_MouseMove = My.Resources.Resources.btnmindown
        Me.ibgMin.img_NoEnable = My.Resources.Resources.btnminnoabel
        Me.ibgMin.Location = New System.Drawing.Point(984, 6)
        Me.ibgMin.Name = "ibgMin"
        Me.ibgMin.Size = New System.Drawing.Size(12, 12)
        Me.ibgMin.TabIndex = 15
        Me.ibgMin.Text = "ImgButton1"
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1025, 690)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblnum)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.ibtClose)
        Me.Controls.Add(Me.ibgMin)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.FlowLayoutPanel2)
        Me.Controls.Add(Me.Label15)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "神圣四星五星缩水工具"
        Me.cms2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.plDan.ResumeLayout(False)
        Me.plDan.PerformLayout()
        Me.pl1.ResumeLayout(False)
        Me.pl1.PerformLayout()
        Me.pl2.ResumeLayout(False)
        Me.pl2.PerformLayout()
        Me.pl3.ResumeLayout(False)
        Me.pl3.PerformLayout()
        Me.pl4.ResumeLayout(False)
        Me.pl4.PerformLayout()
        Me.pl5.ResumeLayout(False)
        Me.pl5.PerformLayout()
        Me.plkd.ResumeLayout(False)
        Me.plkd.PerformLayout()
        Me.plhe.ResumeLayout(False)
        Me.plhe.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.plhezhi4.ResumeLayout(False)
        Me.plhezhi4.PerformLayout()
        Me.plhezhi5.ResumeLayout(False)
        Me.plhezhi5.PerformLayout()
        Me.pldx4.ResumeLayout(False)
        Me.pldx4.PerformLayout()
        Me.pldx5.ResumeLayout(False)
        Me.pldx5.PerformLayout()
        Me.plds4.ResumeLayout(False)
        Me.plds4.PerformLayout()
        Me.plds5.ResumeLayout(False)
        Me.plds5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
