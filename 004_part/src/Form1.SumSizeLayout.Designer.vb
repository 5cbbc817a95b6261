Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改此过程。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.CheckBox281.TabIndex = 59
        Me.CheckBox281.Text = "36"
        Me.CheckBox281.UseVisualStyleBackColor = True
        '
        'CheckBox282
        '
        Me.CheckBox282.AutoSize = True
        Me.CheckBox282.Location = New System.Drawing.Point(371, 94)
        Me.CheckBox282.Name = "CheckBox282"
        Me.CheckBox282.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox282.TabIndex = 60
        Me.CheckBox282.Text = "37"
        Me.CheckBox282.UseVisualStyleBackColor = True
        '
        'CheckBox283
        '
        Me.CheckBox283.AutoSize = True
        Me.CheckBox283.Location = New System.Drawing.Point(218, 94)
        Me.CheckBox283.Name = "CheckBox283"
        Me.CheckBox283.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox283.TabIndex = 57
        Me.CheckBox283.Text = "34"
        Me.CheckBox283.UseVisualStyleBackColor = True
        '
        'CheckBox284
        '
        Me.CheckBox284.AutoSize = True
        Me.CheckBox284.Location = New System.Drawing.Point(269, 94)
        Me.CheckBox284.Name = "CheckBox284"
        Me.CheckBox284.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox284.TabIndex = 58
        Me.CheckBox284.Text = "35"
        Me.CheckBox284.UseVisualStyleBackColor = True
        '
        'CheckBox285
        '
        Me.CheckBox285.AutoSize = True
        Me.CheckBox285.Location = New System.Drawing.Point(116, 94)
        Me.CheckBox285.Name = "CheckBox285"
        Me.CheckBox285.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox285.TabIndex = 55
        Me.CheckBox285.Text = "32"
        Me.CheckBox285.UseVisualStyleBackColor = True
        '
        'CheckBox286
        '
        Me.CheckBox286.AutoSize = True
        Me.CheckBox286.Location = New System.Drawing.Point(167, 94)
        Me.CheckBox286.Name = "CheckBox286"
        Me.CheckBox286.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox286.TabIndex = 56
        Me.CheckBox286.Text = "33"
        Me.CheckBox286.UseVisualStyleBackColor = True
        '
        'CheckBox287
        '
        Me.CheckBox287.AutoSize = True
        Me.CheckBox287.Location = New System.Drawing.Point(14, 94)
        Me.CheckBox287.Name = "CheckBox287"
        Me.CheckBox287.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox287.TabIndex = 53
        Me.CheckBox287.Text = "30"
        Me.CheckBox287.UseVisualStyleBackColor = True
        '
        'CheckBox288
        '
        Me.CheckBox288.AutoSize = True
        Me.CheckBox288.Location = New System.Drawing.Point(65, 94)
        Me.CheckBox288.Name = "CheckBox288"
        Me.CheckBox288.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox288.TabIndex = 54
        Me.CheckBox288.Text = "31"
        Me.CheckBox288.UseVisualStyleBackColor = True
        '
        'CheckBox289
        '
        Me.CheckBox289.AutoSize = True
        Me.CheckBox289.Location = New System.Drawing.Point(422, 75)
        Me.CheckBox289.Name = "CheckBox289"
        Me.CheckBox289.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox289.TabIndex = 51
        Me.CheckBox289.Text = "28"
        Me.CheckBox289.UseVisualStyleBackColor = True
        '
        'CheckBox290
        '
        Me.CheckBox290.AutoSize = True
        Me.CheckBox290.Location = New System.Drawing.Point(473, 75)
        Me.CheckBox290.Name = "CheckBox290"
        Me.CheckBox290.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox290.TabIndex = 52
        Me.CheckBox290.Text = "29"
        Me.CheckBox290.UseVisualStyleBackColor = True
        '
        'CheckBox291
        '
        Me.CheckBox291.AutoSize = True
        Me.CheckBox291.Location = New System.Drawing.Point(320, 75)
        Me.CheckBox291.Name = "CheckBox291"
        Me.CheckBox291.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox291.TabIndex = 49
        Me.CheckBox291.Text = "26"
        Me.CheckBox291.UseVisualStyleBackColor = True
        '
        'CheckBox292
        '
        Me.CheckBox292.AutoSize = True
        Me.CheckBox292.Location = New System.Drawing.Point(371, 75)
        Me.CheckBox292.Name = "CheckBox292"
        Me.CheckBox292.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox292.TabIndex = 50
        Me.CheckBox292.Text = "27"
        Me.CheckBox292.UseVisualStyleBackColor = True
        '
        'CheckBox293
        '
        Me.CheckBox293.AutoSize = True
        Me.CheckBox293.Location = New System.Drawing.Point(218, 75)
        Me.CheckBox293.Name = "CheckBox293"
        Me.CheckBox293.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox293.TabIndex = 47
        Me.CheckBox293.Text = "24"
        Me.CheckBox293.UseVisualStyleBackColor = True
        '
        'CheckBox294
        '
        Me.CheckBox294.AutoSize = True
        Me.CheckBox294.Location = New System.Drawing.Point(269, 75)
        Me.CheckBox294.Name = "CheckBox294"
        Me.CheckBox294.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox294.TabIndex = 48
        Me.CheckBox294.Text = "25"
        Me.CheckBox294.UseVisualStyleBackColor = True
        '
        'CheckBox295
        '
        Me.CheckBox295.AutoSize = True
        Me.CheckBox295.Location = New System.Drawing.Point(116, 75)
        Me.CheckBox295.Name = "CheckBox295"
        Me.CheckBox295.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox295.TabIndex = 45
        Me.CheckBox295.Text = "22"
        Me.CheckBox295.UseVisualStyleBackColor = True
        '
        'CheckBox296
        '
        Me.CheckBox296.AutoSize = True
        Me.CheckBox296.Location = New System.Drawing.Point(167, 75)
        Me.CheckBox296.Name = "CheckBox296"
        Me.CheckBox296.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox296.TabIndex = 46
        Me.CheckBox296.Text = "23"
        Me.CheckBox296.UseVisualStyleBackColor = True
        '
        'CheckBox297
        '
        Me.CheckBox297.AutoSize = True
        Me.CheckBox297.Location = New System.Drawing.Point(14, 75)
        Me.CheckBox297.Name = "CheckBox297"
        Me.CheckBox297.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox297.TabIndex = 43
        Me.CheckBox297.Text = "20"
        Me.CheckBox297.UseVisualStyleBackColor = True
        '
        'CheckBox298
        '
        Me.CheckBox298.AutoSize = True
        Me.CheckBox298.Location = New System.Drawing.Point(65, 75)
        Me.CheckBox298.Name = "CheckBox298"
        Me.CheckBox298.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox298.TabIndex = 44
        Me.CheckBox298.Text = "21"
        Me.CheckBox298.UseVisualStyleBackColor = True
        '
        'CheckBox299
        '
        Me.CheckBox299.AutoSize = True
        Me.CheckBox299.Location = New System.Drawing.Point(422, 53)
        Me.CheckBox299.Name = "CheckBox299"
        Me.CheckBox299.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox299.TabIndex = 41
        Me.CheckBox299.Text = "18"
        Me.CheckBox299.UseVisualStyleBackColor = True
        '
        'CheckBox300
        '
        Me.CheckBox300.AutoSize = True
        Me.CheckBox300.Location = New System.Drawing.Point(473, 53)
        Me.CheckBox300.Name = "CheckBox300"
        Me.CheckBox300.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox300.TabIndex = 42
        Me.CheckBox300.Text = "19"
        Me.CheckBox300.UseVisualStyleBackColor = True
        '
        'CheckBox301
        '
        Me.CheckBox301.AutoSize = True
        Me.CheckBox301.Location = New System.Drawing.Point(320, 53)
        Me.CheckBox301.Name = "CheckBox301"
        Me.CheckBox301.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox301.TabIndex = 39
        Me.CheckBox301.Text = "16"
        Me.CheckBox301.UseVisualStyleBackColor = True
        '
        'CheckBox302
        '
        Me.CheckBox302.AutoSize = True
        Me.CheckBox302.Location = New System.Drawing.Point(371, 53)
        Me.CheckBox302.Name = "CheckBox302"
        Me.CheckBox302.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox302.TabIndex = 40
        Me.CheckBox302.Text = "17"
        Me.CheckBox302.UseVisualStyleBackColor = True
        '
        'CheckBox303
        '
        Me.CheckBox303.AutoSize = True
        Me.CheckBox303.Location = New System.Drawing.Point(218, 53)
        Me.CheckBox303.Name = "CheckBox303"
        Me.CheckBox303.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox303.TabIndex = 37
        Me.CheckBox303.Text = "14"
        Me.CheckBox303.UseVisualStyleBackColor = True
        '
        'CheckBox304
        '
        Me.CheckBox304.AutoSize = True
        Me.CheckBox304.Location = New System.Drawing.Point(269, 53)
        Me.CheckBox304.Name = "CheckBox304"
        Me.CheckBox304.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox304.TabIndex = 38
        Me.CheckBox304.Text = "15"
        Me.CheckBox304.UseVisualStyleBackColor = True
        '
        'CheckBox305
        '
        Me.CheckBox305.AutoSize = True
        Me.CheckBox305.Location = New System.Drawing.Point(116, 53)
        Me.CheckBox305.Name = "CheckBox305"
        Me.CheckBox305.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox305.TabIndex = 35
        Me.CheckBox305.Text = "12"
        Me.CheckBox305.UseVisualStyleBackColor = True
        '
        'CheckBox306
        '
        Me.CheckBox306.AutoSize = True
        Me.CheckBox306.Location = New System.Drawing.Point(167, 53)
        Me.CheckBox306.Name = "CheckBox306"
        Me.CheckBox306.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox306.TabIndex = 36
        Me.CheckBox306.Text = "13"
        Me.CheckBox306.UseVisualStyleBackColor = True
        '
        'CheckBox307
        '
        Me.CheckBox307.AutoSize = True
        Me.CheckBox307.Location = New System.Drawing.Point(14, 53)
        Me.CheckBox307.Name = "CheckBox307"
        Me.CheckBox307.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox307.TabIndex = 33
        Me.CheckBox307.Text = "10"
        Me.CheckBox307.UseVisualStyleBackColor = True
        '
        'CheckBox308
        '
        Me.CheckBox308.AutoSize = True
        Me.CheckBox308.Location = New System.Drawing.Point(65, 53)
        Me.CheckBox308.Name = "CheckBox308"
        Me.CheckBox308.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox308.TabIndex = 34
        Me.CheckBox308.Text = "11"
        Me.CheckBox308.UseVisualStyleBackColor = True
        '
        'CheckBox309
        '
        Me.CheckBox309.AutoSize = True
        Me.CheckBox309.Location = New System.Drawing.Point(422, 31)
        Me.CheckBox309.Name = "CheckBox309"
        Me.CheckBox309.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox309.TabIndex = 31
        Me.CheckBox309.Text = "8"
        Me.CheckBox309.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button27.Location = New System.Drawing.Point(546, 3)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(20, 23)
        Me.Button27.TabIndex = 23
        Me.Button27.Text = "全"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'CheckBox310
        '
        Me.CheckBox310.AutoSize = True
        Me.CheckBox310.Location = New System.Drawing.Point(473, 31)
        Me.CheckBox310.Name = "CheckBox310"
        Me.CheckBox310.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox310.TabIndex = 32
        Me.CheckBox310.Text = "9"
        Me.CheckBox310.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button28.Location = New System.Drawing.Point(575, 3)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(23, 23)
        Me.Button28.TabIndex = 24
        Me.Button28.Text = "清"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'CheckBox311
        '
        Me.CheckBox311.AutoSize = True
        Me.CheckBox311.Location = New System.Drawing.Point(320, 31)
        Me.CheckBox311.Name = "CheckBox311"
        Me.CheckBox311.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox311.TabIndex = 29
        Me.CheckBox311.Text = "6"
        Me.CheckBox311.UseVisualStyleBackColor = True
        '
        'CheckBox312
        '
        Me.CheckBox312.AutoSize = True
        Me.CheckBox312.Location = New System.Drawing.Point(371, 31)
        Me.CheckBox312.Name = "CheckBox312"
        Me.CheckBox312.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox312.TabIndex = 30
        Me.CheckBox312.Text = "7"
        Me.CheckBox312.UseVisualStyleBackColor = True
        '
        'CheckBox313
        '
        Me.CheckBox313.AutoSize = True
        Me.CheckBox313.Location = New System.Drawing.Point(218, 31)
        Me.CheckBox313.Name = "CheckBox313"
        Me.CheckBox313.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox313.TabIndex = 27
        Me.CheckBox313.Text = "4"
        Me.CheckBox313.UseVisualStyleBackColor = True
        '
        'CheckBox314
        '
        Me.CheckBox314.AutoSize = True
        Me.CheckBox314.Location = New System.Drawing.Point(269, 31)
        Me.CheckBox314.Name = "CheckBox314"
        Me.CheckBox314.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox314.TabIndex = 28
        Me.CheckBox314.Text = "5"
        Me.CheckBox314.UseVisualStyleBackColor = True
        '
        'CheckBox315
        '
        Me.CheckBox315.AutoSize = True
        Me.CheckBox315.Location = New System.Drawing.Point(116, 31)
        Me.CheckBox315.Name = "CheckBox315"
        Me.CheckBox315.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox315.TabIndex = 25
        Me.CheckBox315.Text = "2"
        Me.CheckBox315.UseVisualStyleBackColor = True
        '
        'CheckBox316
        '
        Me.CheckBox316.AutoSize = True
        Me.CheckBox316.Location = New System.Drawing.Point(167, 31)
        Me.CheckBox316.Name = "CheckBox316"
        Me.CheckBox316.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox316.TabIndex = 26
        Me.CheckBox316.Text = "3"
        Me.CheckBox316.UseVisualStyleBackColor = True
        '
        'CheckBox317
        '
        Me.CheckBox317.AutoSize = True
        Me.CheckBox317.Location = New System.Drawing.Point(14, 31)
        Me.CheckBox317.Name = "CheckBox317"
        Me.CheckBox317.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox317.TabIndex = 23
        Me.CheckBox317.Text = "0"
        Me.CheckBox317.UseVisualStyleBackColor = True
        '
        'CheckBox318
        '
        Me.CheckBox318.AutoSize = True
        Me.CheckBox318.Location = New System.Drawing.Point(65, 31)
        Me.CheckBox318.Name = "CheckBox318"
        Me.CheckBox318.Size = New System.Drawing.Size(30, 16)
        Me.CheckBox318.TabIndex = 24
        Me.CheckBox318.Text = "1"
        Me.CheckBox318.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(3, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "和值"
        '
        'cbxhz5liu
        '
        Me.cbxhz5liu.AutoSize = True
        Me.cbxhz5liu.Checked = True
        Me.cbxhz5liu.Location = New System.Drawing.Point(65, 7)
        Me.cbxhz5liu.Name = "cbxhz5liu"
        Me.cbxhz5liu.Size = New System.Drawing.Size(35, 16)
        Me.cbxhz5liu.TabIndex = 21
        Me.cbxhz5liu.TabStop = True
        Me.cbxhz5liu.Text = "留"
        Me.cbxhz5liu.UseVisualStyleBackColor = True
        '
        'cbxhz5san
        '
        Me.cbxhz5san.AutoSize = True
        Me.cbxhz5san.Location = New System.Drawing.Point(106, 6)
        Me.cbxhz5san.Name = "cbxhz5san"
        Me.cbxhz5san.Size = New System.Drawing.Size(35, 16)
        Me.cbxhz5san.TabIndex = 22
        Me.cbxhz5san.Text = "删"
        Me.cbxhz5san.UseVisualStyleBackColor = True
        '
        'pldx4
        '
        Me.pldx4.BackColor = System.Drawing.Color.White
        Me.pldx4.BorderColor = System.Drawing.Color.Gray
        Me.pldx4.Controls.Add(Me.CheckBox170)
        Me.pldx4.Controls.Add(Me.CheckBox171)
        Me.pldx4.Controls.Add(Me.CheckBox149)
        Me.pldx4.Controls.Add(Me.CheckBox150)
        Me.pldx4.Controls.Add(Me.CheckBox152)
        Me.pldx4.Controls.Add(Me.CheckBox161)
        Me.pldx4.Controls.Add(Me.CheckBox162)
        Me.pldx4.Controls.Add(Me.CheckBox163)
        Me.pldx4.Controls.Add(Me.CheckBox164)
        Me.pldx4.Controls.Add(Me.Button19)
        Me.pldx4.Controls.Add(Me.Button20)
        Me.pldx4.Controls.Add(Me.CheckBox151)
        Me.pldx4.Controls.Add(Me.CheckBox153)
        Me.pldx4.Controls.Add(Me.CheckBox154)
        Me.pldx4.Controls.Add(Me.CheckBox155)
        Me.pldx4.Controls.Add(Me.CheckBox156)
        Me.pldx4.Controls.Add(Me.CheckBox157)
        Me.pldx4.Controls.Add(Me.CheckBox158)
        Me.pldx4.Controls.Add(Me.Label10)
        Me.pldx4.Controls.Add(Me.cbxdx4liu)
        Me.pldx4.Controls.Add(Me.cbxdx4san)
        Me.pldx4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.pldx4.Location = New System.Drawing.Point(3, 288)
        Me.pldx4.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.pldx4.Name = "pldx4"
        Me.pldx4.Size = New System.Drawing.Size(610, 98)
        Me.pldx4.TabIndex = 22
        Me.pldx4.Visible = False
        '
        'CheckBox170
        '
        Me.CheckBox170.AutoSize = True
        Me.CheckBox170.Location = New System.Drawing.Point(8, 75)
        Me.CheckBox170.Name = "CheckBox170"
        Me.CheckBox170.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox170.TabIndex = 37
        Me.CheckBox170.Text = "大大大小"
        Me.CheckBox170.UseVisualStyleBackColor = True
        '
        'CheckBox171
        '
        Me.CheckBox171.AutoSize = True
        Me.CheckBox171.Location = New System.Drawing.Point(84, 75)
        Me.CheckBox171.Name = "CheckBox171"
        Me.CheckBox171.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox171.TabIndex = 38
        Me.CheckBox171.Text = "大大大大"
        Me.CheckBox171.UseVisualStyleBackColor = True
        '
        'CheckBox149
        '
        Me.CheckBox149.AutoSize = True
        Me.CheckBox149.Location = New System.Drawing.Point(464, 53)
        Me.CheckBox149.Name = "CheckBox149"
        Me.CheckBox149.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox149.TabIndex = 36
        Me.CheckBox149.Text = "大大小大"
        Me.CheckBox149.UseVisualStyleBackColor = True
        '
        'CheckBox150
        '
        Me.CheckBox150.AutoSize = True
        Me.CheckBox150.Location = New System.Drawing.Point(312, 53)
        Me.CheckBox150.Name = "CheckBox150"
        Me.CheckBox150.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox150.TabIndex = 34
        Me.CheckBox150.Text = "大小大大"
        Me.CheckBox150.UseVisualStyleBackColor = True
        '
        'CheckBox152
        '
        Me.CheckBox152.AutoSize = True
        Me.CheckBox152.Location = New System.Drawing.Point(388, 53)
        Me.CheckBox152.Name = "CheckBox152"
        Me.CheckBox152.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox152.TabIndex = 35
        Me.CheckBox152.Text = "大大小小"
        Me.CheckBox152.UseVisualStyleBackColor = True
        '
        'CheckBox161
        '
        Me.CheckBox161.AutoSize = True
        Me.CheckBox161.Location = New System.Drawing.Point(160, 53)
        Me.CheckBox161.Name = "CheckBox161"
        Me.CheckBox161.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox161.TabIndex = 32
        Me.CheckBox161.Text = "大小小大"
        Me.CheckBox161.UseVisualStyleBackColor = True
        '
        'CheckBox162
        '
        Me.CheckBox162.AutoSize = True
        Me.CheckBox162.Location = New System.Drawing.Point(236, 53)
        Me.CheckBox162.Name = "CheckBox162"
        Me.CheckBox162.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox162.TabIndex = 33
        Me.CheckBox162.Text = "大小大小"
        Me.CheckBox162.UseVisualStyleBackColor = True
        '
        'CheckBox163
        '
        Me.CheckBox163.AutoSize = True
        Me.CheckBox163.Location = New System.Drawing.Point(8, 53)
        Me.CheckBox163.Name = "CheckBox163"
        Me.CheckBox163.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox163.TabIndex = 30
        Me.CheckBox163.Text = "小大大大"
        Me.CheckBox163.UseVisualStyleBackColor = True
        '
        'CheckBox164
        '
        Me.CheckBox164.AutoSize = True
        Me.CheckBox164.Location = New System.Drawing.Point(84, 53)
        Me.CheckBox164.Name = "CheckBox164"
        Me.CheckBox164.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox164.TabIndex = 31
        Me.CheckBox164.Text = "大小小小"
        Me.CheckBox164.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.Location = New System.Drawing.Point(546, 3)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(20, 23)
        Me.Button19.TabIndex = 23
        Me.Button19.Text = "全"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Location = New System.Drawing.Point(575, 3)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(23, 23)
        Me.Button20.TabIndex = 24
        Me.Button20.Text = "清"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'CheckBox151
        '
        Me.CheckBox151.AutoSize = True
        Me.CheckBox151.Location = New System.Drawing.Point(464, 30)
        Me.CheckBox151.Name = "CheckBox151"
        Me.CheckBox151.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox151.TabIndex = 29
        Me.CheckBox151.Text = "小大大小"
        Me.CheckBox151.UseVisualStyleBackColor = True
        '
        'CheckBox153
        '
        Me.CheckBox153.AutoSize = True
        Me.CheckBox153.Location = New System.Drawing.Point(312, 31)
        Me.CheckBox153.Name = "CheckBox153"
        Me.CheckBox153.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox153.TabIndex = 27
        Me.CheckBox153.Text = "小大小小"
        Me.CheckBox153.UseVisualStyleBackColor = True
        '
        'CheckBox154
        '
        Me.CheckBox154.AutoSize = True
        Me.CheckBox154.Location = New System.Drawing.Point(388, 31)
        Me.CheckBox154.Name = "CheckBox154"
        Me.CheckBox154.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox154.TabIndex = 28
        Me.CheckBox154.Text = "小大小大"
        Me.CheckBox154.UseVisualStyleBackColor = True
        '
        'CheckBox155
        '
        Me.CheckBox155.AutoSize = True
        Me.CheckBox155.Location = New System.Drawing.Point(160, 31)
        Me.CheckBox155.Name = "CheckBox155"
        Me.CheckBox155.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox155.TabIndex = 25
        Me.CheckBox155.Text = "小小大小"
        Me.CheckBox155.UseVisualStyleBackColor = True
        '
        'CheckBox156
        '
        Me.CheckBox156.AutoSize = True
        Me.CheckBox156.Location = New System.Drawing.Point(236, 31)
        Me.CheckBox156.Name = "CheckBox156"
        Me.CheckBox156.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox156.TabIndex = 26
        Me.CheckBox156.Text = "小小大大"
        Me.CheckBox156.UseVisualStyleBackColor = True
        '
        'CheckBox157
        '
        Me.CheckBox157.AutoSize = True
        Me.CheckBox157.Location = New System.Drawing.Point(8, 31)
        Me.CheckBox157.Name = "CheckBox157"
        Me.CheckBox157.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox157.TabIndex = 23
        Me.CheckBox157.Text = "小小小小"
        Me.CheckBox157.UseVisualStyleBackColor = True
        '
        'CheckBox158
        '
        Me.CheckBox158.AutoSize = True
        Me.CheckBox158.Location = New System.Drawing.Point(84, 31)
        Me.CheckBox158.Name = "CheckBox158"
        Me.CheckBox158.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox158.TabIndex = 24
        Me.CheckBox158.Text = "小小小大"
        Me.CheckBox158.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 7)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "大小"
        '
        'cbxdx4liu
        '
        Me.cbxdx4liu.AutoSize = True
        Me.cbxdx4liu.Checked = True
        Me.cbxdx4liu.Location = New System.Drawing.Point(66, 7)
        Me.cbxdx4liu.Name = "cbxdx4liu"
        Me.cbxdx4liu.Size = New System.Drawing.Size(35, 16)
        Me.cbxdx4liu.TabIndex = 21
        Me.cbxdx4liu.TabStop = True
        Me.cbxdx4liu.Text = "留"
        Me.cbxdx4liu.UseVisualStyleBackColor = True
        '
        'cbxdx4san
        '
        Me.cbxdx4san.AutoSize = True
        Me.cbxdx4san.Location = New System.Drawing.Point(107, 6)
        Me.cbxdx4san.Name = "cbxdx4san"
        Me.cbxdx4san.Size = New System.Drawing.Size(35, 16)
        Me.cbxdx4san.TabIndex = 22
        Me.cbxdx4san.Text = "删"
        Me.cbxdx4san.UseVisualStyleBackColor = True
        '
        'pldx5
        '
        Me.pldx5.BackColor = System.Drawing.Color.White
        Me.pldx5.BorderColor = System.Drawing.Color.Gray
        Me.pldx5.Controls.Add(Me.CheckBox221)
        Me.pldx5.Controls.Add(Me.CheckBox222)
        Me.pldx5.Controls.Add(Me.CheckBox223)
        Me.pldx5.Controls.Add(Me.CheckBox224)
        Me.pldx5.Controls.Add(Me.CheckBox225)
        Me.pldx5.Controls.Add(Me.CheckBox226)
        Me.pldx5.Controls.Add(Me.CheckBox227)
        Me.pldx5.Controls.Add(Me.CheckBox228)
        Me.pldx5.Controls.Add(Me.CheckBox229)
        Me.pldx5.Controls.Add(Me.CheckBox230)
        Me.pldx5.Controls.Add(Me.CheckBox231)
        Me.pldx5.Controls.Add(Me.CheckBox195)
        Me.pldx5.Controls.Add(Me.CheckBox196)
        Me.pldx5.Controls.Add(Me.CheckBox197)
        Me.pldx5.Controls.Add(Me.CheckBox198)
        Me.pldx5.Controls.Add(Me.CheckBox199)
        Me.pldx5.Controls.Add(Me.CheckBox200)
        Me.pldx5.Controls.Add(Me.CheckBox201)
        Me.pldx5.Controls.Add(Me.CheckBox202)
        Me.pldx5.Controls.Add(Me.CheckBox203)
        Me.pldx5.Controls.Add(Me.CheckBox204)
        Me.pldx5.Controls.Add(Me.CheckBox207)
        Me.pldx5.Controls.Add(Me.CheckBox208)
        Me.pldx5.Controls.Add(Me.CheckBox209)
        Me.pldx5.Controls.Add(Me.CheckBox210)
        Me.pldx5.Controls.Add(Me.CheckBox211)
        Me.pldx5.Controls.Add(Me.CheckBox212)
        Me.pldx5.Controls.Add(Me.CheckBox213)
        Me.pldx5.Controls.Add(Me.CheckBox214)
        Me.pldx5.Controls.Add(Me.CheckBox215)
        Me.pldx5.Controls.Add(Me.CheckBox216)
        Me.pldx5.Controls.Add(Me.CheckBox217)
        Me.pldx5.Controls.Add(Me.Button23)
        Me.pldx5.Controls.Add(Me.Button24)
        Me.pldx5.Controls.Add(Me.Label12)
        Me.pldx5.Controls.Add(Me.cbxdx5liu)
        Me.pldx5.Controls.Add(Me.cbxdx5san)
        Me.pldx5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.pldx5.Location = New System.Drawing.Point(3, 397)
        Me.pldx5.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.pldx5.Name = "pldx5"
        Me.pldx5.Size = New System.Drawing.Size(610, 141)
        Me.pldx5.TabIndex = 24
        '
        'CheckBox221
        '
        Me.CheckBox221.AutoSize = True
        Me.CheckBox221.Location = New System.Drawing.Point(182, 119)
        Me.CheckBox221.Name = "CheckBox221"
        Me.CheckBox221.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox221.TabIndex = 74
        Me.CheckBox221.Text = "大大大大小"
        Me.CheckBox221.UseVisualStyleBackColor = True
        '
        'CheckBox222
        '
        Me.CheckBox222.AutoSize = True
        Me.CheckBox222.Location = New System.Drawing.Point(265, 119)
        Me.CheckBox222.Name = "CheckBox222"
        Me.CheckBox222.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox222.TabIndex = 75
        Me.CheckBox222.Text = "大大大大大"
        Me.CheckBox222.UseVisualStyleBackColor = True
        '
        'CheckBox223
        '
        Me.CheckBox223.AutoSize = True
        Me.CheckBox223.Location = New System.Drawing.Point(14, 119)
        Me.CheckBox223.Name = "CheckBox223"
        Me.CheckBox223.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox223.TabIndex = 72
        Me.CheckBox223.Text = "大大大小小"
        Me.CheckBox223.UseVisualStyleBackColor = True
        '
        'CheckBox224
        '
        Me.CheckBox224.AutoSize = True
        Me.CheckBox224.Location = New System.Drawing.Point(98, 119)
        Me.CheckBox224.Name = "CheckBox224"
        Me.CheckBox224.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox224.TabIndex = 73
        Me.CheckBox224.Text = "大大大小大"
        Me.CheckBox224.UseVisualStyleBackColor = True
        '
        'CheckBox225
        '
        Me.CheckBox225.AutoSize = True
        Me.CheckBox225.Location = New System.Drawing.Point(518, 97)
        Me.CheckBox225.Name = "CheckBox225"
        Me.CheckBox225.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox225.TabIndex = 71
        Me.CheckBox225.Text = "大大小大大"
        Me.CheckBox225.UseVisualStyleBackColor = True
        '
        'CheckBox226
        '
        Me.CheckBox226.AutoSize = True
        Me.CheckBox226.Location = New System.Drawing.Point(350, 97)
        Me.CheckBox226.Name = "CheckBox226"
        Me.CheckBox226.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox226.TabIndex = 69
        Me.CheckBox226.Text = "大大小小大"
        Me.CheckBox226.UseVisualStyleBackColor = True
        '
        'CheckBox227
        '
        Me.CheckBox227.AutoSize = True
        Me.CheckBox227.Location = New System.Drawing.Point(434, 97)
        Me.CheckBox227.Name = "CheckBox227"
        Me.CheckBox227.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox227.TabIndex = 70
        Me.CheckBox227.Text = "大大小大小"
        Me.CheckBox227.UseVisualStyleBackColor = True
        '
        'CheckBox228
        '
        Me.CheckBox228.AutoSize = True
        Me.CheckBox228.Location = New System.Drawing.Point(182, 97)
        Me.CheckBox228.Name = "CheckBox228"
        Me.CheckBox228.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox228.TabIndex = 67
        Me.CheckBox228.Text = "大小大大大"
        Me.CheckBox228.UseVisualStyleBackColor = True
        '
        'CheckBox229
        '
        Me.CheckBox229.AutoSize = True
        Me.CheckBox229.Location = New System.Drawing.Point(265, 97)
        Me.CheckBox229.Name = "CheckBox229"
        Me.CheckBox229.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox229.TabIndex = 68
        Me.CheckBox229.Text = "大大小小小"
        Me.CheckBox229.UseVisualStyleBackColor = True
        '
        'CheckBox230
        '
        Me.CheckBox230.AutoSize = True
        Me.CheckBox230.Location = New System.Drawing.Point(14, 97)
        Me.CheckBox230.Name = "CheckBox230"
        Me.CheckBox230.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox230.TabIndex = 65
        Me.CheckBox230.Text = "大小大小大"
        Me.CheckBox230.UseVisualStyleBackColor = True
        '
        'CheckBox231
        '
        Me.CheckBox231.AutoSize = True
        Me.CheckBox231.Location = New System.Drawing.Point(98, 97)
        Me.CheckBox231.Name = "CheckBox231"
        Me.CheckBox231.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox231.TabIndex = 66
        Me.CheckBox231.Text = "大小大大小"
        Me.CheckBox231.UseVisualStyleBackColor = True
        '
        'CheckBox195
        '
        Me.CheckBox195.AutoSize = True
        Me.CheckBox195.Location = New System.Drawing.Point(518, 75)
        Me.CheckBox195.Name = "CheckBox195"
        Me.CheckBox195.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox195.TabIndex = 64
        Me.CheckBox195.Text = "大小大小小"
        Me.CheckBox195.UseVisualStyleBackColor = True
        '
        'CheckBox196
        '
        Me.CheckBox196.AutoSize = True
        Me.CheckBox196.Location = New System.Drawing.Point(350, 75)
        Me.CheckBox196.Name = "CheckBox196"
        Me.CheckBox196.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox196.TabIndex = 62
        Me.CheckBox196.Text = "大小小大小"
        Me.CheckBox196.UseVisualStyleBackColor = True
        '
        'CheckBox197
        '
        Me.CheckBox197.AutoSize = True
        Me.CheckBox197.Location = New System.Drawing.Point(434, 75)
        Me.CheckBox197.Name = "CheckBox197"
        Me.CheckBox197.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox197.TabIndex = 63
        Me.CheckBox197.Text = "大小小大大"
        Me.CheckBox197.UseVisualStyleBackColor = True
        '
        'CheckBox198
        '
        Me.CheckBox198.AutoSize = True
        Me.CheckBox198.Location = New System.Drawing.Point(182, 75)
        Me.CheckBox198.Name = "CheckBox198"
        Me.CheckBox198.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox198.TabIndex = 60
        Me.CheckBox198.Text = "大小小小小"
        Me.CheckBox198.UseVisualStyleBackColor = True
        '
        'CheckBox199
        '
        Me.CheckBox199.AutoSize = True
        Me.CheckBox199.Location = New System.Drawing.Point(265, 75)
        Me.CheckBox199.Name = "CheckBox199"
        Me.CheckBox199.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox199.TabIndex = 61
        Me.CheckBox199.Text = "大小小小大"
        Me.CheckBox199.UseVisualStyleBackColor = True
        '
        'CheckBox200
        '
        Me.CheckBox200.AutoSize = True
        Me.CheckBox200.Location = New System.Drawing.Point(14, 75)
        Me.CheckBox200.Name = "CheckBox200"
        Me.CheckBox200.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox200.TabIndex = 58
        Me.CheckBox200.Text = "小大大大小"
        Me.CheckBox200.UseVisualStyleBackColor = True
        '
        'CheckBox201
        '
        Me.CheckBox201.AutoSize = True
        Me.CheckBox201.Location = New System.Drawing.Point(98, 75)
        Me.CheckBox201.Name = "CheckBox201"
        Me.CheckBox201.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox201.TabIndex = 59
        Me.CheckBox201.Text = "小大大大大"
        Me.CheckBox201.UseVisualStyleBackColor = True
        '
        'CheckBox202
        '
        Me.CheckBox202.AutoSize = True
        Me.CheckBox202.Location = New System.Drawing.Point(518, 53)
        Me.CheckBox202.Name = "CheckBox202"
        Me.CheckBox202.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox202.TabIndex = 57
        Me.CheckBox202.Text = "小大大小大"
        Me.CheckBox202.UseVisualStyleBackColor = True
        '
        'CheckBox203
        '
        Me.CheckBox203.AutoSize = True
        Me.CheckBox203.Location = New System.Drawing.Point(350, 53)
        Me.CheckBox203.Name = "CheckBox203"
        Me.CheckBox203.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox203.TabIndex = 55
        Me.CheckBox203.Text = "小大小大大"
        Me.CheckBox203.UseVisualStyleBackColor = True
        '
        'CheckBox204
        '
        Me.CheckBox204.AutoSize = True
        Me.CheckBox204.Location = New System.Drawing.Point(434, 53)
        Me.CheckBox204.Name = "CheckBox204"
        Me.CheckBox204.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox204.TabIndex = 56
        Me.CheckBox204.Text = "小大大小小"
        Me.CheckBox204.UseVisualStyleBackColor = True
        '
        'CheckBox207
        '
        Me.CheckBox207.AutoSize = True
        Me.CheckBox207.Location = New System.Drawing.Point(182, 53)
        Me.CheckBox207.Name = "CheckBox207"
        Me.CheckBox207.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox207.TabIndex = 53
        Me.CheckBox207.Text = "小大小小大"
        Me.CheckBox207.UseVisualStyleBackColor = True
        '
        'CheckBox208
        '
        Me.CheckBox208.AutoSize = True
        Me.CheckBox208.Location = New System.Drawing.Point(266, 53)
        Me.CheckBox208.Name = "CheckBox208"
        Me.CheckBox208.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox208.TabIndex = 54
        Me.CheckBox208.Text = "小大小大小"
        Me.CheckBox208.UseVisualStyleBackColor = True
        '
        'CheckBox209
        '
        Me.CheckBox209.AutoSize = True
        Me.CheckBox209.Location = New System.Drawing.Point(14, 53)
        Me.CheckBox209.Name = "CheckBox209"
        Me.CheckBox209.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox209.TabIndex = 51
        Me.CheckBox209.Text = "小小大大大"
        Me.CheckBox209.UseVisualStyleBackColor = True
        '
        'CheckBox210
        '
        Me.CheckBox210.AutoSize = True
        Me.CheckBox210.Location = New System.Drawing.Point(98, 53)
        Me.CheckBox210.Name = "CheckBox210"
        Me.CheckBox210.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox210.TabIndex = 52
        Me.CheckBox210.Text = "小大小小小"
        Me.CheckBox210.UseVisualStyleBackColor = True
        '
        'CheckBox211
        '
        Me.CheckBox211.AutoSize = True
        Me.CheckBox211.Location = New System.Drawing.Point(518, 31)
        Me.CheckBox211.Name = "CheckBox211"
        Me.CheckBox211.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox211.TabIndex = 50
        Me.CheckBox211.Text = "小小大大小"
        Me.CheckBox211.UseVisualStyleBackColor = True
        '
        'CheckBox212
        '
        Me.CheckBox212.AutoSize = True
        Me.CheckBox212.Location = New System.Drawing.Point(350, 31)
        Me.CheckBox212.Name = "CheckBox212"
        Me.CheckBox212.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox212.TabIndex = 48
        Me.CheckBox212.Text = "小小大小小"
        Me.CheckBox212.UseVisualStyleBackColor = True
        '
        'CheckBox213
        '
        Me.CheckBox213.AutoSize = True
        Me.CheckBox213.Location = New System.Drawing.Point(434, 31)
        Me.CheckBox213.Name = "CheckBox213"
        Me.CheckBox213.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox213.TabIndex = 49
        Me.CheckBox213.Text = "小小大小大"
        Me.CheckBox213.UseVisualStyleBackColor = True
        '
        'CheckBox214
        '
        Me.CheckBox214.AutoSize = True
        Me.CheckBox214.Location = New System.Drawing.Point(182, 31)
        Me.CheckBox214.Name = "CheckBox214"
        Me.CheckBox214.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox214.TabIndex = 46
        Me.CheckBox214.Text = "小小小大小"
        Me.CheckBox214.UseVisualStyleBackColor = True
        '
        'CheckBox215
        '
        Me.CheckBox215.AutoSize = True
        Me.CheckBox215.Location = New System.Drawing.Point(266, 31)
        Me.CheckBox215.Name = "CheckBox215"
        Me.CheckBox215.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox215.TabIndex = 47
        Me.CheckBox215.Text = "小小小大大"
        Me.CheckBox215.UseVisualStyleBackColor = True
        '
        'CheckBox216
        '
        Me.CheckBox216.AutoSize = True
        Me.CheckBox216.Location = New System.Drawing.Point(14, 31)
        Me.CheckBox216.Name = "CheckBox216"
        Me.CheckBox216.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox216.TabIndex = 44
        Me.CheckBox216.Text = "小小小小小"
        Me.CheckBox216.UseVisualStyleBackColor = True
        '
        'CheckBox217
        '
        Me.CheckBox217.AutoSize = True
        Me.CheckBox217.Location = New System.Drawing.Point(98, 31)
        Me.CheckBox217.Name = "CheckBox217"
        Me.CheckBox217.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox217.TabIndex = 45
        Me.CheckBox217.Text = "小小小小大"
        Me.CheckBox217.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button23.Location = New System.Drawing.Point(546, 3)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(20, 23)
        Me.Button23.TabIndex = 23
        Me.Button23.Text = "全"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button24.Location = New System.Drawing.Point(575, 3)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(23, 23)
        Me.Button24.TabIndex = 24
        Me.Button24.Text = "清"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(3, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "大小"
        '
        'cbxdx5liu
        '
        Me.cbxdx5liu.AutoSize = True
        Me.cbxdx5liu.Checked = True
        Me.cbxdx5liu.Location = New System.Drawing.Point(55, 7)
        Me.cbxdx5liu.Name = "cbxdx5liu"
        Me.cbxdx5liu.Size = New System.Drawing.Size(35, 16)
        Me.cbxdx5liu.TabIndex = 21
        Me.cbxdx5liu.TabStop = True
        Me.cbxdx5liu.Text = "留"
        Me.cbxdx5liu.UseVisualStyleBackColor = True
        '
        'cbxdx5san
        '
        Me.cbxdx5san.AutoSize = True
        Me.cbxdx5san.Location = New System.Drawing.Point(96, 6)
        Me.cbxdx5san.Name = "cbxdx5san"
        Me.cbxdx5san.Size = New System.Drawing.Size(35, 16)
        Me.cbxdx5san.TabIndex = 22
        Me.cbxdx5san.Text = "删"
        Me.cbxdx5san.UseVisualStyleBackColor = True
        '
        'plds4
        '
        Me.plds4.BackColor = System.Drawing.Color.White
        Me.plds4.BorderColor = System.Drawing.Color.Gray
        Me.plds4.Controls.Add(Me.CheckBox177)
        Me.plds4.Controls.Add(Me.CheckBox178)
        Me.plds4.Controls.Add(Me.CheckBox179)
        Me.plds4.Controls.Add(Me.CheckBox180)
        Me.plds4.Controls.Add(Me.CheckBox181)
        Me.plds4.Controls.Add(Me.CheckBox184)
        Me.plds4.Controls.Add(Me.CheckBox185)
        Me.plds4.Controls.Add(Me.CheckBox186)
        Me.plds4.Controls.Add(Me.CheckBox187)
        Me.plds4.Controls.Add(Me.CheckBox188)
        Me.plds4.Controls.Add(Me.CheckBox189)
        Me.plds4.Controls.Add(Me.CheckBox190)
        Me.plds4.Controls.Add(Me.CheckBox191)
        Me.plds4.Controls.Add(Me.CheckBox192)
        Me.plds4.Controls.Add(Me.CheckBox193)
        Me.plds4.Controls.Add(Me.CheckBox194)
        Me.plds4.Controls.Add(Me.Button21)
        Me.plds4.Controls.Add(Me.Button22)
        Me.plds4.Controls.Add(Me.Label11)
        Me.plds4.Controls.Add(Me.cbxds4liu)
        Me.plds4.Controls.Add(Me.cbxds4san)
        Me.plds4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.plds4.Location = New System.Drawing.Point(3, 549)
        Me.plds4.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.plds4.Name = "plds4"
        Me.plds4.Size = New System.Drawing.Size(610, 98)
        Me.plds4.TabIndex = 23
        Me.plds4.Visible = False
        '
        'CheckBox177
        '
        Me.CheckBox177.AutoSize = True
        Me.CheckBox177.Location = New System.Drawing.Point(14, 73)
        Me.CheckBox177.Name = "CheckBox177"
        Me.CheckBox177.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox177.TabIndex = 58
        Me.CheckBox177.Text = "单单单双"
        Me.CheckBox177.UseVisualStyleBackColor = True
        '
        'CheckBox178
        '
        Me.CheckBox178.AutoSize = True
        Me.CheckBox178.Location = New System.Drawing.Point(89, 73)
        Me.CheckBox178.Name = "CheckBox178"
        Me.CheckBox178.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox178.TabIndex = 59
        Me.CheckBox178.Text = "单单单单"
        Me.CheckBox178.UseVisualStyleBackColor = True
        '
        'CheckBox179
        '
        Me.CheckBox179.AutoSize = True
        Me.CheckBox179.Location = New System.Drawing.Point(464, 51)
        Me.CheckBox179.Name = "CheckBox179"
        Me.CheckBox179.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox179.TabIndex = 57
        Me.CheckBox179.Text = "单单双单"
        Me.CheckBox179.UseVisualStyleBackColor = True
        '
        'CheckBox180
        '
        Me.CheckBox180.AutoSize = True
        Me.CheckBox180.Location = New System.Drawing.Point(314, 51)
        Me.CheckBox180.Name = "CheckBox180"
        Me.CheckBox180.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox180.TabIndex = 55
        Me.CheckBox180.Text = "单双单单"
        Me.CheckBox180.UseVisualStyleBackColor = True
        '
        'CheckBox181
        '
        Me.CheckBox181.AutoSize = True
        Me.CheckBox181.Location = New System.Drawing.Point(389, 51)
        Me.CheckBox181.Name = "CheckBox181"
        Me.CheckBox181.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox181.TabIndex = 56
        Me.CheckBox181.Text = "单单双双"
        Me.CheckBox181.UseVisualStyleBackColor = True
        '
        'CheckBox184
        '
        Me.CheckBox184.AutoSize = True
        Me.CheckBox184.Location = New System.Drawing.Point(164, 51)
        Me.CheckBox184.Name = "CheckBox184"
        Me.CheckBox184.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox184.TabIndex = 53
        Me.CheckBox184.Text = "单双双单"
        Me.CheckBox184.UseVisualStyleBackColor = True
        '
        'CheckBox185
        '
        Me.CheckBox185.AutoSize = True
        Me.CheckBox185.Location = New System.Drawing.Point(239, 51)
        Me.CheckBox185.Name = "CheckBox185"
        Me.CheckBox185.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox185.TabIndex = 54
        Me.CheckBox185.Text = "单双单双"
        Me.CheckBox185.UseVisualStyleBackColor = True
        '
        'CheckBox186
        '
        Me.CheckBox186.AutoSize = True
        Me.CheckBox186.Location = New System.Drawing.Point(14, 51)
        Me.CheckBox186.Name = "CheckBox186"
        Me.CheckBox186.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox186.TabIndex = 51
        Me.CheckBox186.Text = "双单单单"
        Me.CheckBox186.UseVisualStyleBackColor = True
        '
        'CheckBox187
        '
        Me.CheckBox187.AutoSize = True
        Me.CheckBox187.Location = New System.Drawing.Point(89, 51)
        Me.CheckBox187.Name = "CheckBox187"
        Me.CheckBox187.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox187.TabIndex = 52
        Me.CheckBox187.Text = "单双双双"
        Me.CheckBox187.UseVisualStyleBackColor = True
        '
        'CheckBox188
        '
        Me.CheckBox188.AutoSize = True
        Me.CheckBox188.Location = New System.Drawing.Point(464, 29)
        Me.CheckBox188.Name = "CheckBox188"
        Me.CheckBox188.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox188.TabIndex = 50
        Me.CheckBox188.Text = "双单单双"
        Me.CheckBox188.UseVisualStyleBackColor = True
        '
        'CheckBox189
        '
        Me.CheckBox189.AutoSize = True
        Me.CheckBox189.Location = New System.Drawing.Point(314, 29)
        Me.CheckBox189.Name = "CheckBox189"
        Me.CheckBox189.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox189.TabIndex = 48
        Me.CheckBox189.Text = "双单双双"
        Me.CheckBox189.UseVisualStyleBackColor = True
        '
        'CheckBox190
        '
        Me.CheckBox190.AutoSize = True
        Me.CheckBox190.Location = New System.Drawing.Point(389, 29)
        Me.CheckBox190.Name = "CheckBox190"
        Me.CheckBox190.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox190.TabIndex = 49
        Me.CheckBox190.Text = "双单双单"
        Me.CheckBox190.UseVisualStyleBackColor = True
        '
        'CheckBox191
        '
        Me.CheckBox191.AutoSize = True
        Me.CheckBox191.Location = New System.Drawing.Point(164, 29)
        Me.CheckBox191.Name = "CheckBox191"
        Me.CheckBox191.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox191.TabIndex = 46
        Me.CheckBox191.Text = "双双单双"
        Me.CheckBox191.UseVisualStyleBackColor = True
        '
        'CheckBox192
        '
        Me.CheckBox192.AutoSize = True
    End Sub


End Class
