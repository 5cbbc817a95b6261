Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.cbx46.Location = New System.Drawing.Point(236, 31)
        Me.cbx46.Name = "cbx46"
        Me.cbx46.Size = New System.Drawing.Size(30, 16)
        Me.cbx46.TabIndex = 29
        Me.cbx46.Text = "6"
        Me.cbx46.UseVisualStyleBackColor = True
        '
        'cbx47
        '
        Me.cbx47.AutoSize = True
        Me.cbx47.Location = New System.Drawing.Point(273, 31)
        Me.cbx47.Name = "cbx47"
        Me.cbx47.Size = New System.Drawing.Size(30, 16)
        Me.cbx47.TabIndex = 30
        Me.cbx47.Text = "7"
        Me.cbx47.UseVisualStyleBackColor = True
        '
        'cbx44
        '
        Me.cbx44.AutoSize = True
        Me.cbx44.Location = New System.Drawing.Point(162, 31)
        Me.cbx44.Name = "cbx44"
        Me.cbx44.Size = New System.Drawing.Size(30, 16)
        Me.cbx44.TabIndex = 27
        Me.cbx44.Text = "4"
        Me.cbx44.UseVisualStyleBackColor = True
        '
        'cbx45
        '
        Me.cbx45.AutoSize = True
        Me.cbx45.Location = New System.Drawing.Point(199, 31)
        Me.cbx45.Name = "cbx45"
        Me.cbx45.Size = New System.Drawing.Size(30, 16)
        Me.cbx45.TabIndex = 28
        Me.cbx45.Text = "5"
        Me.cbx45.UseVisualStyleBackColor = True
        '
        'cbx42
        '
        Me.cbx42.AutoSize = True
        Me.cbx42.Location = New System.Drawing.Point(88, 31)
        Me.cbx42.Name = "cbx42"
        Me.cbx42.Size = New System.Drawing.Size(30, 16)
        Me.cbx42.TabIndex = 25
        Me.cbx42.Text = "2"
        Me.cbx42.UseVisualStyleBackColor = True
        '
        'cbx43
        '
        Me.cbx43.AutoSize = True
        Me.cbx43.Location = New System.Drawing.Point(125, 31)
        Me.cbx43.Name = "cbx43"
        Me.cbx43.Size = New System.Drawing.Size(30, 16)
        Me.cbx43.TabIndex = 26
        Me.cbx43.Text = "3"
        Me.cbx43.UseVisualStyleBackColor = True
        '
        'cbx40
        '
        Me.cbx40.AutoSize = True
        Me.cbx40.Location = New System.Drawing.Point(14, 31)
        Me.cbx40.Name = "cbx40"
        Me.cbx40.Size = New System.Drawing.Size(30, 16)
        Me.cbx40.TabIndex = 23
        Me.cbx40.Text = "0"
        Me.cbx40.UseVisualStyleBackColor = True
        '
        'cbx41
        '
        Me.cbx41.AutoSize = True
        Me.cbx41.Location = New System.Drawing.Point(51, 31)
        Me.cbx41.Name = "cbx41"
        Me.cbx41.Size = New System.Drawing.Size(30, 16)
        Me.cbx41.TabIndex = 24
        Me.cbx41.Text = "1"
        Me.cbx41.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "第四位"
        '
        'cbx4liu
        '
        Me.cbx4liu.AutoSize = True
        Me.cbx4liu.Checked = True
        Me.cbx4liu.Location = New System.Drawing.Point(51, 7)
        Me.cbx4liu.Name = "cbx4liu"
        Me.cbx4liu.Size = New System.Drawing.Size(35, 16)
        Me.cbx4liu.TabIndex = 21
        Me.cbx4liu.TabStop = True
        Me.cbx4liu.Text = "留"
        Me.cbx4liu.UseVisualStyleBackColor = True
        '
        'cbx4san
        '
        Me.cbx4san.AutoSize = True
        Me.cbx4san.Location = New System.Drawing.Point(88, 6)
        Me.cbx4san.Name = "cbx4san"
        Me.cbx4san.Size = New System.Drawing.Size(35, 16)
        Me.cbx4san.TabIndex = 22
        Me.cbx4san.Text = "删"
        Me.cbx4san.UseVisualStyleBackColor = True
        '
        'pl5
        '
        Me.pl5.BackColor = System.Drawing.Color.White
        Me.pl5.BorderColor = System.Drawing.Color.Gray
        Me.pl5.Controls.Add(Me.cbx58)
        Me.pl5.Controls.Add(Me.Button11)
        Me.pl5.Controls.Add(Me.cbx59)
        Me.pl5.Controls.Add(Me.Button12)
        Me.pl5.Controls.Add(Me.cbx56)
        Me.pl5.Controls.Add(Me.cbx57)
        Me.pl5.Controls.Add(Me.cbx54)
        Me.pl5.Controls.Add(Me.cbx55)
        Me.pl5.Controls.Add(Me.cbx52)
        Me.pl5.Controls.Add(Me.cbx53)
        Me.pl5.Controls.Add(Me.cbx50)
        Me.pl5.Controls.Add(Me.cbx51)
        Me.pl5.Controls.Add(Me.Label6)
        Me.pl5.Controls.Add(Me.cbx5liu)
        Me.pl5.Controls.Add(Me.cbx5san)
        Me.pl5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.pl5.Location = New System.Drawing.Point(3, 282)
        Me.pl5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.pl5.Name = "pl5"
        Me.pl5.Size = New System.Drawing.Size(390, 51)
        Me.pl5.TabIndex = 25
        '
        'cbx58
        '
        Me.cbx58.AutoSize = True
        Me.cbx58.Location = New System.Drawing.Point(310, 31)
        Me.cbx58.Name = "cbx58"
        Me.cbx58.Size = New System.Drawing.Size(30, 16)
        Me.cbx58.TabIndex = 31
        Me.cbx58.Text = "8"
        Me.cbx58.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Location = New System.Drawing.Point(332, 3)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(20, 23)
        Me.Button11.TabIndex = 23
        Me.Button11.Text = "全"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'cbx59
        '
        Me.cbx59.AutoSize = True
        Me.cbx59.Location = New System.Drawing.Point(347, 31)
        Me.cbx59.Name = "cbx59"
        Me.cbx59.Size = New System.Drawing.Size(30, 16)
        Me.cbx59.TabIndex = 32
        Me.cbx59.Text = "9"
        Me.cbx59.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Location = New System.Drawing.Point(361, 3)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(23, 23)
        Me.Button12.TabIndex = 24
        Me.Button12.Text = "清"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'cbx56
        '
        Me.cbx56.AutoSize = True
        Me.cbx56.Location = New System.Drawing.Point(236, 31)
        Me.cbx56.Name = "cbx56"
        Me.cbx56.Size = New System.Drawing.Size(30, 16)
        Me.cbx56.TabIndex = 29
        Me.cbx56.Text = "6"
        Me.cbx56.UseVisualStyleBackColor = True
        '
        'cbx57
        '
        Me.cbx57.AutoSize = True
        Me.cbx57.Location = New System.Drawing.Point(273, 31)
        Me.cbx57.Name = "cbx57"
        Me.cbx57.Size = New System.Drawing.Size(30, 16)
        Me.cbx57.TabIndex = 30
        Me.cbx57.Text = "7"
        Me.cbx57.UseVisualStyleBackColor = True
        '
        'cbx54
        '
        Me.cbx54.AutoSize = True
        Me.cbx54.Location = New System.Drawing.Point(162, 31)
        Me.cbx54.Name = "cbx54"
        Me.cbx54.Size = New System.Drawing.Size(30, 16)
        Me.cbx54.TabIndex = 27
        Me.cbx54.Text = "4"
        Me.cbx54.UseVisualStyleBackColor = True
        '
        'cbx55
        '
        Me.cbx55.AutoSize = True
        Me.cbx55.Location = New System.Drawing.Point(199, 31)
        Me.cbx55.Name = "cbx55"
        Me.cbx55.Size = New System.Drawing.Size(30, 16)
        Me.cbx55.TabIndex = 28
        Me.cbx55.Text = "5"
        Me.cbx55.UseVisualStyleBackColor = True
        '
        'cbx52
        '
        Me.cbx52.AutoSize = True
        Me.cbx52.Location = New System.Drawing.Point(88, 31)
        Me.cbx52.Name = "cbx52"
        Me.cbx52.Size = New System.Drawing.Size(30, 16)
        Me.cbx52.TabIndex = 25
        Me.cbx52.Text = "2"
        Me.cbx52.UseVisualStyleBackColor = True
        '
        'cbx53
        '
        Me.cbx53.AutoSize = True
        Me.cbx53.Location = New System.Drawing.Point(125, 31)
        Me.cbx53.Name = "cbx53"
        Me.cbx53.Size = New System.Drawing.Size(30, 16)
        Me.cbx53.TabIndex = 26
        Me.cbx53.Text = "3"
        Me.cbx53.UseVisualStyleBackColor = True
        '
        'cbx50
        '
        Me.cbx50.AutoSize = True
        Me.cbx50.Location = New System.Drawing.Point(14, 31)
        Me.cbx50.Name = "cbx50"
        Me.cbx50.Size = New System.Drawing.Size(30, 16)
        Me.cbx50.TabIndex = 23
        Me.cbx50.Text = "0"
        Me.cbx50.UseVisualStyleBackColor = True
        '
        'cbx51
        '
        Me.cbx51.AutoSize = True
        Me.cbx51.Location = New System.Drawing.Point(51, 31)
        Me.cbx51.Name = "cbx51"
        Me.cbx51.Size = New System.Drawing.Size(30, 16)
        Me.cbx51.TabIndex = 24
        Me.cbx51.Text = "1"
        Me.cbx51.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "第五位"
        '
        'cbx5liu
        '
        Me.cbx5liu.AutoSize = True
        Me.cbx5liu.Checked = True
        Me.cbx5liu.Location = New System.Drawing.Point(51, 7)
        Me.cbx5liu.Name = "cbx5liu"
        Me.cbx5liu.Size = New System.Drawing.Size(35, 16)
        Me.cbx5liu.TabIndex = 21
        Me.cbx5liu.TabStop = True
        Me.cbx5liu.Text = "留"
        Me.cbx5liu.UseVisualStyleBackColor = True
        '
        'cbx5san
        '
        Me.cbx5san.AutoSize = True
        Me.cbx5san.Location = New System.Drawing.Point(88, 6)
        Me.cbx5san.Name = "cbx5san"
        Me.cbx5san.Size = New System.Drawing.Size(35, 16)
        Me.cbx5san.TabIndex = 22
        Me.cbx5san.Text = "删"
        Me.cbx5san.UseVisualStyleBackColor = True
        '
        'plkd
        '
        Me.plkd.BackColor = System.Drawing.Color.White
        Me.plkd.BorderColor = System.Drawing.Color.Gray
        Me.plkd.Controls.Add(Me.cbxkd8)
        Me.plkd.Controls.Add(Me.Button13)
        Me.plkd.Controls.Add(Me.cbxkd9)
        Me.plkd.Controls.Add(Me.Button14)
        Me.plkd.Controls.Add(Me.cbxkd6)
        Me.plkd.Controls.Add(Me.cbxkd7)
        Me.plkd.Controls.Add(Me.cbxkd4)
        Me.plkd.Controls.Add(Me.cbxkd5)
        Me.plkd.Controls.Add(Me.cbxkd2)
        Me.plkd.Controls.Add(Me.cbxkd3)
        Me.plkd.Controls.Add(Me.cbxkd0)
        Me.plkd.Controls.Add(Me.cbxkd1)
        Me.plkd.Controls.Add(Me.Label7)
        Me.plkd.Controls.Add(Me.cbxkdliu)
        Me.plkd.Controls.Add(Me.cbxkdsan)
        Me.plkd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.plkd.Location = New System.Drawing.Point(3, 338)
        Me.plkd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.plkd.Name = "plkd"
        Me.plkd.Size = New System.Drawing.Size(390, 51)
        Me.plkd.TabIndex = 26
        '
        'cbxkd8
        '
        Me.cbxkd8.AutoSize = True
        Me.cbxkd8.Location = New System.Drawing.Point(310, 31)
        Me.cbxkd8.Name = "cbxkd8"
        Me.cbxkd8.Size = New System.Drawing.Size(30, 16)
        Me.cbxkd8.TabIndex = 31
        Me.cbxkd8.Text = "8"
        Me.cbxkd8.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.Location = New System.Drawing.Point(332, 3)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(20, 23)
        Me.Button13.TabIndex = 23
        Me.Button13.Text = "全"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'cbxkd9
        '
        Me.cbxkd9.AutoSize = True
        Me.cbxkd9.Location = New System.Drawing.Point(347, 31)
        Me.cbxkd9.Name = "cbxkd9"
        Me.cbxkd9.Size = New System.Drawing.Size(30, 16)
        Me.cbxkd9.TabIndex = 32
        Me.cbxkd9.Text = "9"
        Me.cbxkd9.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button14.Location = New System.Drawing.Point(361, 3)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(23, 23)
        Me.Button14.TabIndex = 24
        Me.Button14.Text = "清"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'cbxkd6
        '
        Me.cbxkd6.AutoSize = True
        Me.cbxkd6.Location = New System.Drawing.Point(236, 31)
        Me.cbxkd6.Name = "cbxkd6"
        Me.cbxkd6.Size = New System.Drawing.Size(30, 16)
        Me.cbxkd6.TabIndex = 29
        Me.cbxkd6.Text = "6"
        Me.cbxkd6.UseVisualStyleBackColor = True
        '
        'cbxkd7
        '
        Me.cbxkd7.AutoSize = True
        Me.cbxkd7.Location = New System.Drawing.Point(273, 31)
        Me.cbxkd7.Name = "cbxkd7"
        Me.cbxkd7.Size = New System.Drawing.Size(30, 16)
        Me.cbxkd7.TabIndex = 30
        Me.cbxkd7.Text = "7"
        Me.cbxkd7.UseVisualStyleBackColor = True
        '
        'cbxkd4
        '
        Me.cbxkd4.AutoSize = True
        Me.cbxkd4.Location = New System.Drawing.Point(162, 31)
        Me.cbxkd4.Name = "cbxkd4"
        Me.cbxkd4.Size = New System.Drawing.Size(30, 16)
        Me.cbxkd4.TabIndex = 27
        Me.cbxkd4.Text = "4"
        Me.cbxkd4.UseVisualStyleBackColor = True
        '
        'cbxkd5
        '
        Me.cbxkd5.AutoSize = True
        Me.cbxkd5.Location = New System.Drawing.Point(199, 31)
        Me.cbxkd5.Name = "cbxkd5"
        Me.cbxkd5.Size = New System.Drawing.Size(30, 16)
        Me.cbxkd5.TabIndex = 28
        Me.cbxkd5.Text = "5"
        Me.cbxkd5.UseVisualStyleBackColor = True
        '
        'cbxkd2
        '
        Me.cbxkd2.AutoSize = True
        Me.cbxkd2.Location = New System.Drawing.Point(88, 31)
        Me.cbxkd2.Name = "cbxkd2"
        Me.cbxkd2.Size = New System.Drawing.Size(30, 16)
        Me.cbxkd2.TabIndex = 25
        Me.cbxkd2.Text = "2"
        Me.cbxkd2.UseVisualStyleBackColor = True
        '
        'cbxkd3
        '
        Me.cbxkd3.AutoSize = True
        Me.cbxkd3.Location = New System.Drawing.Point(125, 31)
        Me.cbxkd3.Name = "cbxkd3"
        Me.cbxkd3.Size = New System.Drawing.Size(30, 16)
        Me.cbxkd3.TabIndex = 26
        Me.cbxkd3.Text = "3"
        Me.cbxkd3.UseVisualStyleBackColor = True
        '
        'cbxkd0
        '
        Me.cbxkd0.AutoSize = True
        Me.cbxkd0.Location = New System.Drawing.Point(14, 31)
        Me.cbxkd0.Name = "cbxkd0"
        Me.cbxkd0.Size = New System.Drawing.Size(30, 16)
        Me.cbxkd0.TabIndex = 23
        Me.cbxkd0.Text = "0"
        Me.cbxkd0.UseVisualStyleBackColor = True
        '
        'cbxkd1
        '
        Me.cbxkd1.AutoSize = True
        Me.cbxkd1.Location = New System.Drawing.Point(51, 31)
        Me.cbxkd1.Name = "cbxkd1"
        Me.cbxkd1.Size = New System.Drawing.Size(30, 16)
        Me.cbxkd1.TabIndex = 24
        Me.cbxkd1.Text = "1"
        Me.cbxkd1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "跨度"
        '
        'cbxkdliu
        '
        Me.cbxkdliu.AutoSize = True
        Me.cbxkdliu.Checked = True
        Me.cbxkdliu.Location = New System.Drawing.Point(51, 7)
        Me.cbxkdliu.Name = "cbxkdliu"
        Me.cbxkdliu.Size = New System.Drawing.Size(35, 16)
        Me.cbxkdliu.TabIndex = 21
        Me.cbxkdliu.TabStop = True
        Me.cbxkdliu.Text = "留"
        Me.cbxkdliu.UseVisualStyleBackColor = True
        '
        'cbxkdsan
        '
        Me.cbxkdsan.AutoSize = True
        Me.cbxkdsan.Location = New System.Drawing.Point(88, 6)
        Me.cbxkdsan.Name = "cbxkdsan"
        Me.cbxkdsan.Size = New System.Drawing.Size(35, 16)
        Me.cbxkdsan.TabIndex = 22
        Me.cbxkdsan.Text = "删"
        Me.cbxkdsan.UseVisualStyleBackColor = True
        '
        'plhe
        '
        Me.plhe.BackColor = System.Drawing.Color.White
        Me.plhe.BorderColor = System.Drawing.Color.Gray
        Me.plhe.Controls.Add(Me.cbxhe8)
        Me.plhe.Controls.Add(Me.Button15)
        Me.plhe.Controls.Add(Me.cbxhe9)
        Me.plhe.Controls.Add(Me.Button16)
        Me.plhe.Controls.Add(Me.cbxhe6)
        Me.plhe.Controls.Add(Me.cbxhe7)
        Me.plhe.Controls.Add(Me.cbxhe4)
        Me.plhe.Controls.Add(Me.cbxhe5)
        Me.plhe.Controls.Add(Me.cbxhe2)
        Me.plhe.Controls.Add(Me.cbxhe3)
        Me.plhe.Controls.Add(Me.cbxhe0)
        Me.plhe.Controls.Add(Me.cbxhe1)
        Me.plhe.Controls.Add(Me.Label8)
        Me.plhe.Controls.Add(Me.cbxheliu)
        Me.plhe.Controls.Add(Me.cbxhesan)
        Me.plhe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.plhe.Location = New System.Drawing.Point(3, 394)
        Me.plhe.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.plhe.Name = "plhe"
        Me.plhe.Size = New System.Drawing.Size(390, 51)
        Me.plhe.TabIndex = 27
        '
        'cbxhe8
        '
        Me.cbxhe8.AutoSize = True
        Me.cbxhe8.Location = New System.Drawing.Point(310, 31)
        Me.cbxhe8.Name = "cbxhe8"
        Me.cbxhe8.Size = New System.Drawing.Size(30, 16)
        Me.cbxhe8.TabIndex = 31
        Me.cbxhe8.Text = "8"
        Me.cbxhe8.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button15.Location = New System.Drawing.Point(332, 3)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(20, 23)
        Me.Button15.TabIndex = 23
        Me.Button15.Text = "全"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'cbxhe9
        '
        Me.cbxhe9.AutoSize = True
        Me.cbxhe9.Location = New System.Drawing.Point(347, 31)
        Me.cbxhe9.Name = "cbxhe9"
        Me.cbxhe9.Size = New System.Drawing.Size(30, 16)
        Me.cbxhe9.TabIndex = 32
        Me.cbxhe9.Text = "9"
        Me.cbxhe9.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button16.Location = New System.Drawing.Point(361, 3)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(23, 23)
        Me.Button16.TabIndex = 24
        Me.Button16.Text = "清"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'cbxhe6
        '
        Me.cbxhe6.AutoSize = True
        Me.cbxhe6.Location = New System.Drawing.Point(236, 31)
        Me.cbxhe6.Name = "cbxhe6"
        Me.cbxhe6.Size = New System.Drawing.Size(30, 16)
        Me.cbxhe6.TabIndex = 29
        Me.cbxhe6.Text = "6"
        Me.cbxhe6.UseVisualStyleBackColor = True
        '
        'cbxhe7
        '
        Me.cbxhe7.AutoSize = True
        Me.cbxhe7.Location = New System.Drawing.Point(273, 31)
        Me.cbxhe7.Name = "cbxhe7"
        Me.cbxhe7.Size = New System.Drawing.Size(30, 16)
        Me.cbxhe7.TabIndex = 30
        Me.cbxhe7.Text = "7"
        Me.cbxhe7.UseVisualStyleBackColor = True
        '
        'cbxhe4
        '
        Me.cbxhe4.AutoSize = True
        Me.cbxhe4.Location = New System.Drawing.Point(162, 31)
        Me.cbxhe4.Name = "cbxhe4"
        Me.cbxhe4.Size = New System.Drawing.Size(30, 16)
        Me.cbxhe4.TabIndex = 27
        Me.cbxhe4.Text = "4"
        Me.cbxhe4.UseVisualStyleBackColor = True
        '
        'cbxhe5
        '
        Me.cbxhe5.AutoSize = True
        Me.cbxhe5.Location = New System.Drawing.Point(199, 31)
        Me.cbxhe5.Name = "cbxhe5"
        Me.cbxhe5.Size = New System.Drawing.Size(30, 16)
        Me.cbxhe5.TabIndex = 28
        Me.cbxhe5.Text = "5"
        Me.cbxhe5.UseVisualStyleBackColor = True
        '
        'cbxhe2
        '
        Me.cbxhe2.AutoSize = True
        Me.cbxhe2.Location = New System.Drawing.Point(88, 31)
        Me.cbxhe2.Name = "cbxhe2"
        Me.cbxhe2.Size = New System.Drawing.Size(30, 16)
        Me.cbxhe2.TabIndex = 25
        Me.cbxhe2.Text = "2"
        Me.cbxhe2.UseVisualStyleBackColor = True
        '
        'cbxhe3
        '
        Me.cbxhe3.AutoSize = True
        Me.cbxhe3.Location = New System.Drawing.Point(125, 31)
        Me.cbxhe3.Name = "cbxhe3"
        Me.cbxhe3.Size = New System.Drawing.Size(30, 16)
        Me.cbxhe3.TabIndex = 26
        Me.cbxhe3.Text = "3"
        Me.cbxhe3.UseVisualStyleBackColor = True
        '
        'cbxhe0
        '
        Me.cbxhe0.AutoSize = True
        Me.cbxhe0.Location = New System.Drawing.Point(14, 31)
        Me.cbxhe0.Name = "cbxhe0"
        Me.cbxhe0.Size = New System.Drawing.Size(30, 16)
        Me.cbxhe0.TabIndex = 23
        Me.cbxhe0.Text = "0"
        Me.cbxhe0.UseVisualStyleBackColor = True
        '
        'cbxhe1
        '
        Me.cbxhe1.AutoSize = True
        Me.cbxhe1.Location = New System.Drawing.Point(51, 31)
        Me.cbxhe1.Name = "cbxhe1"
        Me.cbxhe1.Size = New System.Drawing.Size(30, 16)
        Me.cbxhe1.TabIndex = 24
        Me.cbxhe1.Text = "1"
        Me.cbxhe1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "合值"
        '
        'cbxheliu
        '
        Me.cbxheliu.AutoSize = True
        Me.cbxheliu.Checked = True
        Me.cbxheliu.Location = New System.Drawing.Point(51, 7)
        Me.cbxheliu.Name = "cbxheliu"
        Me.cbxheliu.Size = New System.Drawing.Size(35, 16)
        Me.cbxheliu.TabIndex = 21
        Me.cbxheliu.TabStop = True
        Me.cbxheliu.Text = "留"
        Me.cbxheliu.UseVisualStyleBackColor = True
        '
        'cbxhesan
        '
        Me.cbxhesan.AutoSize = True
        Me.cbxhesan.Location = New System.Drawing.Point(88, 6)
        Me.cbxhesan.Name = "cbxhesan"
        Me.cbxhesan.Size = New System.Drawing.Size(35, 16)
        Me.cbxhesan.TabIndex = 22
        Me.cbxhesan.Text = "删"
        Me.cbxhesan.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel2.Controls.Add(Me.plhezhi4)
        Me.FlowLayoutPanel2.Controls.Add(Me.plhezhi5)
        Me.FlowLayoutPanel2.Controls.Add(Me.pldx4)
        Me.FlowLayoutPanel2.Controls.Add(Me.pldx5)
        Me.FlowLayoutPanel2.Controls.Add(Me.plds4)
        Me.FlowLayoutPanel2.Controls.Add(Me.plds5)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(405, 65)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(618, 459)
        Me.FlowLayoutPanel2.TabIndex = 22
        '
        'plhezhi4
        '
        Me.plhezhi4.BackColor = System.Drawing.Color.White
        Me.plhezhi4.BorderColor = System.Drawing.Color.Gray
        Me.plhezhi4.Controls.Add(Me.cbxhz36)
        Me.plhezhi4.Controls.Add(Me.cbxhz34)
        Me.plhezhi4.Controls.Add(Me.cbxhz35)
        Me.plhezhi4.Controls.Add(Me.cbxhz32)
        Me.plhezhi4.Controls.Add(Me.cbxhz33)
        Me.plhezhi4.Controls.Add(Me.cbxhz30)
        Me.plhezhi4.Controls.Add(Me.cbxhz31)
        Me.plhezhi4.Controls.Add(Me.cbxhz28)
        Me.plhezhi4.Controls.Add(Me.cbxhz29)
        Me.plhezhi4.Controls.Add(Me.cbxhz26)
        Me.plhezhi4.Controls.Add(Me.cbxhz27)
        Me.plhezhi4.Controls.Add(Me.cbxhz24)
        Me.plhezhi4.Controls.Add(Me.cbxhz25)
        Me.plhezhi4.Controls.Add(Me.cbxhz22)
        Me.plhezhi4.Controls.Add(Me.cbxhz23)
        Me.plhezhi4.Controls.Add(Me.cbxhz20)
        Me.plhezhi4.Controls.Add(Me.cbxhz21)
        Me.plhezhi4.Controls.Add(Me.cbxhz18)
        Me.plhezhi4.Controls.Add(Me.cbxhz19)
        Me.plhezhi4.Controls.Add(Me.cbxhz16)
        Me.plhezhi4.Controls.Add(Me.cbxhz17)
        Me.plhezhi4.Controls.Add(Me.cbxhz14)
        Me.plhezhi4.Controls.Add(Me.cbxhz15)
        Me.plhezhi4.Controls.Add(Me.cbxhz12)
        Me.plhezhi4.Controls.Add(Me.cbxhz13)
        Me.plhezhi4.Controls.Add(Me.cbxhz10)
        Me.plhezhi4.Controls.Add(Me.cbxhz11)
        Me.plhezhi4.Controls.Add(Me.cbxhz8)
        Me.plhezhi4.Controls.Add(Me.Button17)
        Me.plhezhi4.Controls.Add(Me.cbxhz9)
        Me.plhezhi4.Controls.Add(Me.Button18)
        Me.plhezhi4.Controls.Add(Me.cbxhz6)
        Me.plhezhi4.Controls.Add(Me.cbxhz7)
        Me.plhezhi4.Controls.Add(Me.cbxhz4)
        Me.plhezhi4.Controls.Add(Me.cbxhz5)
        Me.plhezhi4.Controls.Add(Me.cbxhz2)
        Me.plhezhi4.Controls.Add(Me.cbxhz3)
        Me.plhezhi4.Controls.Add(Me.cbxhz0)
        Me.plhezhi4.Controls.Add(Me.cbxhz1)
        Me.plhezhi4.Controls.Add(Me.Label9)
        Me.plhezhi4.Controls.Add(Me.cbxhz4liu)
        Me.plhezhi4.Controls.Add(Me.cbxhz4san)
        Me.plhezhi4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.plhezhi4.Location = New System.Drawing.Point(3, 8)
        Me.plhezhi4.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.plhezhi4.Name = "plhezhi4"
        Me.plhezhi4.Size = New System.Drawing.Size(610, 119)
        Me.plhezhi4.TabIndex = 21
        Me.plhezhi4.Visible = False
        '
        'cbxhz36
        '
        Me.cbxhz36.AutoSize = True
        Me.cbxhz36.Location = New System.Drawing.Point(320, 94)
        Me.cbxhz36.Name = "cbxhz36"
        Me.cbxhz36.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz36.TabIndex = 59
        Me.cbxhz36.Text = "36"
        Me.cbxhz36.UseVisualStyleBackColor = True
        '
        'cbxhz34
        '
        Me.cbxhz34.AutoSize = True
        Me.cbxhz34.Location = New System.Drawing.Point(218, 94)
        Me.cbxhz34.Name = "cbxhz34"
        Me.cbxhz34.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz34.TabIndex = 57
        Me.cbxhz34.Text = "34"
        Me.cbxhz34.UseVisualStyleBackColor = True
        '
        'cbxhz35
        '
        Me.cbxhz35.AutoSize = True
        Me.cbxhz35.Location = New System.Drawing.Point(269, 94)
        Me.cbxhz35.Name = "cbxhz35"
        Me.cbxhz35.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz35.TabIndex = 58
        Me.cbxhz35.Text = "35"
        Me.cbxhz35.UseVisualStyleBackColor = True
        '
        'cbxhz32
        '
        Me.cbxhz32.AutoSize = True
        Me.cbxhz32.Location = New System.Drawing.Point(116, 94)
        Me.cbxhz32.Name = "cbxhz32"
        Me.cbxhz32.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz32.TabIndex = 55
        Me.cbxhz32.Text = "32"
        Me.cbxhz32.UseVisualStyleBackColor = True
        '
        'cbxhz33
        '
        Me.cbxhz33.AutoSize = True
        Me.cbxhz33.Location = New System.Drawing.Point(167, 94)
        Me.cbxhz33.Name = "cbxhz33"
        Me.cbxhz33.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz33.TabIndex = 56
        Me.cbxhz33.Text = "33"
        Me.cbxhz33.UseVisualStyleBackColor = True
        '
        'cbxhz30
        '
        Me.cbxhz30.AutoSize = True
        Me.cbxhz30.Location = New System.Drawing.Point(14, 94)
        Me.cbxhz30.Name = "cbxhz30"
        Me.cbxhz30.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz30.TabIndex = 53
        Me.cbxhz30.Text = "30"
        Me.cbxhz30.UseVisualStyleBackColor = True
        '
        'cbxhz31
        '
        Me.cbxhz31.AutoSize = True
        Me.cbxhz31.Location = New System.Drawing.Point(65, 94)
        Me.cbxhz31.Name = "cbxhz31"
        Me.cbxhz31.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz31.TabIndex = 54
        Me.cbxhz31.Text = "31"
        Me.cbxhz31.UseVisualStyleBackColor = True
        '
        'cbxhz28
        '
        Me.cbxhz28.AutoSize = True
        Me.cbxhz28.Location = New System.Drawing.Point(422, 75)
        Me.cbxhz28.Name = "cbxhz28"
        Me.cbxhz28.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz28.TabIndex = 51
        Me.cbxhz28.Text = "28"
        Me.cbxhz28.UseVisualStyleBackColor = True
        '
        'cbxhz29
        '
        Me.cbxhz29.AutoSize = True
        Me.cbxhz29.Location = New System.Drawing.Point(473, 75)
        Me.cbxhz29.Name = "cbxhz29"
        Me.cbxhz29.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz29.TabIndex = 52
        Me.cbxhz29.Text = "29"
        Me.cbxhz29.UseVisualStyleBackColor = True
        '
        'cbxhz26
        '
        Me.cbxhz26.AutoSize = True
        Me.cbxhz26.Location = New System.Drawing.Point(320, 75)
        Me.cbxhz26.Name = "cbxhz26"
        Me.cbxhz26.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz26.TabIndex = 49
        Me.cbxhz26.Text = "26"
        Me.cbxhz26.UseVisualStyleBackColor = True
        '
        'cbxhz27
        '
        Me.cbxhz27.AutoSize = True
        Me.cbxhz27.Location = New System.Drawing.Point(371, 75)
        Me.cbxhz27.Name = "cbxhz27"
        Me.cbxhz27.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz27.TabIndex = 50
        Me.cbxhz27.Text = "27"
        Me.cbxhz27.UseVisualStyleBackColor = True
        '
        'cbxhz24
        '
        Me.cbxhz24.AutoSize = True
        Me.cbxhz24.Location = New System.Drawing.Point(218, 75)
        Me.cbxhz24.Name = "cbxhz24"
        Me.cbxhz24.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz24.TabIndex = 47
        Me.cbxhz24.Text = "24"
        Me.cbxhz24.UseVisualStyleBackColor = True
        '
        'cbxhz25
        '
        Me.cbxhz25.AutoSize = True
        Me.cbxhz25.Location = New System.Drawing.Point(269, 75)
        Me.cbxhz25.Name = "cbxhz25"
        Me.cbxhz25.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz25.TabIndex = 48
        Me.cbxhz25.Text = "25"
        Me.cbxhz25.UseVisualStyleBackColor = True
        '
        'cbxhz22
        '
        Me.cbxhz22.AutoSize = True
        Me.cbxhz22.Location = New System.Drawing.Point(116, 75)
        Me.cbxhz22.Name = "cbxhz22"
        Me.cbxhz22.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz22.TabIndex = 45
        Me.cbxhz22.Text = "22"
        Me.cbxhz22.UseVisualStyleBackColor = True
        '
        'cbxhz23
        '
        Me.cbxhz23.AutoSize = True
        Me.cbxhz23.Location = New System.Drawing.Point(167, 75)
        Me.cbxhz23.Name = "cbxhz23"
        Me.cbxhz23.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz23.TabIndex = 46
        Me.cbxhz23.Text = "23"
        Me.cbxhz23.UseVisualStyleBackColor = True
        '
        'cbxhz20
        '
        Me.cbxhz20.AutoSize = True
        Me.cbxhz20.Location = New System.Drawing.Point(14, 75)
        Me.cbxhz20.Name = "cbxhz20"
        Me.cbxhz20.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz20.TabIndex = 43
        Me.cbxhz20.Text = "20"
        Me.cbxhz20.UseVisualStyleBackColor = True
        '
        'cbxhz21
        '
        Me.cbxhz21.AutoSize = True
        Me.cbxhz21.Location = New System.Drawing.Point(65, 75)
        Me.cbxhz21.Name = "cbxhz21"
        Me.cbxhz21.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz21.TabIndex = 44
        Me.cbxhz21.Text = "21"
        Me.cbxhz21.UseVisualStyleBackColor = True
        '
        'cbxhz18
        '
        Me.cbxhz18.AutoSize = True
        Me.cbxhz18.Location = New System.Drawing.Point(422, 53)
        Me.cbxhz18.Name = "cbxhz18"
        Me.cbxhz18.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz18.TabIndex = 41
        Me.cbxhz18.Text = "18"
        Me.cbxhz18.UseVisualStyleBackColor = True
        '
        'cbxhz19
        '
        Me.cbxhz19.AutoSize = True
        Me.cbxhz19.Location = New System.Drawing.Point(473, 53)
        Me.cbxhz19.Name = "cbxhz19"
        Me.cbxhz19.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz19.TabIndex = 42
        Me.cbxhz19.Text = "19"
        Me.cbxhz19.UseVisualStyleBackColor = True
        '
        'cbxhz16
        '
        Me.cbxhz16.AutoSize = True
        Me.cbxhz16.Location = New System.Drawing.Point(320, 53)
        Me.cbxhz16.Name = "cbxhz16"
        Me.cbxhz16.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz16.TabIndex = 39
        Me.cbxhz16.Text = "16"
        Me.cbxhz16.UseVisualStyleBackColor = True
        '
        'cbxhz17
        '
        Me.cbxhz17.AutoSize = True
        Me.cbxhz17.Location = New System.Drawing.Point(371, 53)
        Me.cbxhz17.Name = "cbxhz17"
        Me.cbxhz17.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz17.TabIndex = 40
        Me.cbxhz17.Text = "17"
        Me.cbxhz17.UseVisualStyleBackColor = True
        '
        'cbxhz14
        '
        Me.cbxhz14.AutoSize = True
        Me.cbxhz14.Location = New System.Drawing.Point(218, 53)
        Me.cbxhz14.Name = "cbxhz14"
        Me.cbxhz14.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz14.TabIndex = 37
        Me.cbxhz14.Text = "14"
        Me.cbxhz14.UseVisualStyleBackColor = True
        '
        'cbxhz15
        '
        Me.cbxhz15.AutoSize = True
        Me.cbxhz15.Location = New System.Drawing.Point(269, 53)
        Me.cbxhz15.Name = "cbxhz15"
        Me.cbxhz15.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz15.TabIndex = 38
        Me.cbxhz15.Text = "15"
        Me.cbxhz15.UseVisualStyleBackColor = True
        '
        'cbxhz12
        '
        Me.cbxhz12.AutoSize = True
        Me.cbxhz12.Location = New System.Drawing.Point(116, 53)
        Me.cbxhz12.Name = "cbxhz12"
        Me.cbxhz12.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz12.TabIndex = 35
        Me.cbxhz12.Text = "12"
        Me.cbxhz12.UseVisualStyleBackColor = True
        '
        'cbxhz13
        '
        Me.cbxhz13.AutoSize = True
        Me.cbxhz13.Location = New System.Drawing.Point(167, 53)
        Me.cbxhz13.Name = "cbxhz13"
        Me.cbxhz13.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz13.TabIndex = 36
        Me.cbxhz13.Text = "13"
        Me.cbxhz13.UseVisualStyleBackColor = True
        '
        'cbxhz10
        '
        Me.cbxhz10.AutoSize = True
        Me.cbxhz10.Location = New System.Drawing.Point(14, 53)
        Me.cbxhz10.Name = "cbxhz10"
        Me.cbxhz10.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz10.TabIndex = 33
        Me.cbxhz10.Text = "10"
        Me.cbxhz10.UseVisualStyleBackColor = True
        '
        'cbxhz11
        '
        Me.cbxhz11.AutoSize = True
        Me.cbxhz11.Location = New System.Drawing.Point(65, 53)
        Me.cbxhz11.Name = "cbxhz11"
        Me.cbxhz11.Size = New System.Drawing.Size(36, 16)
        Me.cbxhz11.TabIndex = 34
        Me.cbxhz11.Text = "11"
        Me.cbxhz11.UseVisualStyleBackColor = True
        '
        'cbxhz8
        '
        Me.cbxhz8.AutoSize = True
        Me.cbxhz8.Location = New System.Drawing.Point(422, 31)
        Me.cbxhz8.Name = "cbxhz8"
        Me.cbxhz8.Size = New System.Drawing.Size(30, 16)
        Me.cbxhz8.TabIndex = 31
        Me.cbxhz8.Text = "8"
        Me.cbxhz8.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button17.Location = New System.Drawing.Point(546, 3)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(20, 23)
        Me.Button17.TabIndex = 23
        Me.Button17.Text = "全"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'cbxhz9
        '
        Me.cbxhz9.AutoSize = True
        Me.cbxhz9.Location = New System.Drawing.Point(473, 31)
        Me.cbxhz9.Name = "cbxhz9"
        Me.cbxhz9.Size = New System.Drawing.Size(30, 16)
        Me.cbxhz9.TabIndex = 32
        Me.cbxhz9.Text = "9"
        Me.cbxhz9.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button18.Location = New System.Drawing.Point(575, 3)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(23, 23)
        Me.Button18.TabIndex = 24
        Me.Button18.Text = "清"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'cbxhz6
        '
        Me.cbxhz6.AutoSize = True
        Me.cbxhz6.Location = New System.Drawing.Point(320, 31)
        Me.cbxhz6.Name = "cbxhz6"
        Me.cbxhz6.Size = New System.Drawing.Size(30, 16)
        Me.cbxhz6.TabIndex = 29
        Me.cbxhz6.Text = "6"
        Me.cbxhz6.UseVisualStyleBackColor = True
        '
        'cbxhz7
        '
        Me.cbxhz7.AutoSize = True
        Me.cbxhz7.Location = New System.Drawing.Point(371, 31)
        Me.cbxhz7.Name = "cbxhz7"
        Me.cbxhz7.Size = New System.Drawing.Size(30, 16)
        Me.cbxhz7.TabIndex = 30
        Me.cbxhz7.Text = "7"
        Me.cbxhz7.UseVisualStyleBackColor = True
        '
        'cbxhz4
        '
        Me.cbxhz4.AutoSize = True
        Me.cbxhz4.Location = New System.Drawing.Point(218, 31)
        Me.cbxhz4.Name = "cbxhz4"
        Me.cbxhz4.Size = New System.Drawing.Size(30, 16)
        Me.cbxhz4.TabIndex = 27
        Me.cbxhz4.Text = "4"
        Me.cbxhz4.UseVisualStyleBackColor = True
        '
        'cbxhz5
        '
        Me.cbxhz5.AutoSize = True
        Me.cbxhz5.Location = New System.Drawing.Point(269, 31)
        Me.cbxhz5.Name = "cbxhz5"
        Me.cbxhz5.Size = New System.Drawing.Size(30, 16)
        Me.cbxhz5.TabIndex = 28
        Me.cbxhz5.Text = "5"
        Me.cbxhz5.UseVisualStyleBackColor = True
        '
        'cbxhz2
        '
        Me.cbxhz2.AutoSize = True
        Me.cbxhz2.Location = New System.Drawing.Point(116, 31)
        Me.cbxhz2.Name = "cbxhz2"
        Me.cbxhz2.Size = New System.Drawing.Size(30, 16)
        Me.cbxhz2.TabIndex = 25
        Me.cbxhz2.Text = "2"
        Me.cbxhz2.UseVisualStyleBackColor = True
        '
        'cbxhz3
        '
        Me.cbxhz3.AutoSize = True
        Me.cbxhz3.Location = New System.Drawing.Point(167, 31)
        Me.cbxhz3.Name = "cbxhz3"
        Me.cbxhz3.Size = New System.Drawing.Size(30, 16)
        Me.cbxhz3.TabIndex = 26
        Me.cbxhz3.Text = "3"
        Me.cbxhz3.UseVisualStyleBackColor = True
        '
        'cbxhz0
        '
        Me.cbxhz0.AutoSize = True
        Me.cbxhz0.Location = New System.Drawing.Point(14, 31)
        Me.cbxhz0.Name = "cbxhz0"
        Me.cbxhz0.Size = New System.Drawing.Size(30, 16)
        Me.cbxhz0.TabIndex = 23
        Me.cbxhz0.Text = "0"
        Me.cbxhz0.UseVisualStyleBackColor = True
        '
        'cbxhz1
        '
        Me.cbxhz1.AutoSize = True
        Me.cbxhz1.Location = New System.Drawing.Point(65, 31)
        Me.cbxhz1.Name = "cbxhz1"
        Me.cbxhz1.Size = New System.Drawing.Size(30, 16)
        Me.cbxhz1.TabIndex = 24
        Me.cbxhz1.Text = "1"
        Me.cbxhz1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "和值"
        '
        'cbxhz4liu
        '
        Me.cbxhz4liu.AutoSize = True
        Me.cbxhz4liu.Checked = True
        Me.cbxhz4liu.Location = New System.Drawing.Point(64, 7)
        Me.cbxhz4liu.Name = "cbxhz4liu"
        Me.cbxhz4liu.Size = New System.Drawing.Size(35, 16)
        Me.cbxhz4liu.TabIndex = 21
        Me.cbxhz4liu.TabStop = True
        Me.cbxhz4liu.Text = "留"
        Me.cbxhz4liu.UseVisualStyleBackColor = True
        '
        'cbxhz4san
        '
        Me.cbxhz4san.AutoSize = True
        Me.cbxhz4san.Location = New System.Drawing.Point(105, 6)
        Me.cbxhz4san.Name = "cbxhz4san"
        Me.cbxhz4san.Size = New System.Drawing.Size(35, 16)
        Me.cbxhz4san.TabIndex = 22
        Me.cbxhz4san.Text = "删"
        Me.cbxhz4san.UseVisualStyleBackColor = True
        '
        'plhezhi5
        '
        Me.plhezhi5.BackColor = System.Drawing.Color.White
        Me.plhezhi5.BorderColor = System.Drawing.Color.Gray
        Me.plhezhi5.Controls.Add(Me.CheckBox273)
        Me.plhezhi5.Controls.Add(Me.CheckBox274)
        Me.plhezhi5.Controls.Add(Me.CheckBox275)
        Me.plhezhi5.Controls.Add(Me.CheckBox276)
        Me.plhezhi5.Controls.Add(Me.CheckBox277)
        Me.plhezhi5.Controls.Add(Me.CheckBox278)
        Me.plhezhi5.Controls.Add(Me.CheckBox279)
        Me.plhezhi5.Controls.Add(Me.CheckBox280)
        Me.plhezhi5.Controls.Add(Me.CheckBox281)
        Me.plhezhi5.Controls.Add(Me.CheckBox282)
        Me.plhezhi5.Controls.Add(Me.CheckBox283)
        Me.plhezhi5.Controls.Add(Me.CheckBox284)
        Me.plhezhi5.Controls.Add(Me.CheckBox285)
        Me.plhezhi5.Controls.Add(Me.CheckBox286)
        Me.plhezhi5.Controls.Add(Me.CheckBox287)
        Me.plhezhi5.Controls.Add(Me.CheckBox288)
        Me.plhezhi5.Controls.Add(Me.CheckBox289)
        Me.plhezhi5.Controls.Add(Me.CheckBox290)
        Me.plhezhi5.Controls.Add(Me.CheckBox291)
        Me.plhezhi5.Controls.Add(Me.CheckBox292)
        Me.plhezhi5.Controls.Add(Me.CheckBox293)
        Me.plhezhi5.Controls.Add(Me.CheckBox294)
        Me.plhezhi5.Controls.Add(Me.CheckBox295)
        Me.plhezhi5.Controls.Add(Me.CheckBox296)
        Me.plhezhi5.Controls.Add(Me.CheckBox297)
        Me.plhezhi5.Controls.Add(Me.CheckBox298)
        Me.plhezhi5.Controls.Add(Me.CheckBox299)
        Me.plhezhi5.Controls.Add(Me.CheckBox300)
        Me.plhezhi5.Controls.Add(Me.CheckBox301)
        Me.plhezhi5.Controls.Add(Me.CheckBox302)
        Me.plhezhi5.Controls.Add(Me.CheckBox303)
        Me.plhezhi5.Controls.Add(Me.CheckBox304)
        Me.plhezhi5.Controls.Add(Me.CheckBox305)
        Me.plhezhi5.Controls.Add(Me.CheckBox306)
        Me.plhezhi5.Controls.Add(Me.CheckBox307)
        Me.plhezhi5.Controls.Add(Me.CheckBox308)
        Me.plhezhi5.Controls.Add(Me.CheckBox309)
        Me.plhezhi5.Controls.Add(Me.Button27)
        Me.plhezhi5.Controls.Add(Me.CheckBox310)
        Me.plhezhi5.Controls.Add(Me.Button28)
        Me.plhezhi5.Controls.Add(Me.CheckBox311)
        Me.plhezhi5.Controls.Add(Me.CheckBox312)
        Me.plhezhi5.Controls.Add(Me.CheckBox313)
        Me.plhezhi5.Controls.Add(Me.CheckBox314)
        Me.plhezhi5.Controls.Add(Me.CheckBox315)
        Me.plhezhi5.Controls.Add(Me.CheckBox316)
        Me.plhezhi5.Controls.Add(Me.CheckBox317)
        Me.plhezhi5.Controls.Add(Me.CheckBox318)
        Me.plhezhi5.Controls.Add(Me.Label14)
        Me.plhezhi5.Controls.Add(Me.cbxhz5liu)
        Me.plhezhi5.Controls.Add(Me.cbxhz5san)
        Me.plhezhi5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.plhezhi5.Location = New System.Drawing.Point(3, 138)
        Me.plhezhi5.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.plhezhi5.Name = "plhezhi5"
        Me.plhezhi5.Size = New System.Drawing.Size(610, 139)
        Me.plhezhi5.TabIndex = 22
        '
        'CheckBox273
        '
        Me.CheckBox273.AutoSize = True
        Me.CheckBox273.Location = New System.Drawing.Point(218, 116)
        Me.CheckBox273.Name = "CheckBox273"
        Me.CheckBox273.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox273.TabIndex = 67
        Me.CheckBox273.Text = "44"
        Me.CheckBox273.UseVisualStyleBackColor = True
        '
        'CheckBox274
        '
        Me.CheckBox274.AutoSize = True
        Me.CheckBox274.Location = New System.Drawing.Point(269, 116)
        Me.CheckBox274.Name = "CheckBox274"
        Me.CheckBox274.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox274.TabIndex = 68
        Me.CheckBox274.Text = "45"
        Me.CheckBox274.UseVisualStyleBackColor = True
        '
        'CheckBox275
        '
        Me.CheckBox275.AutoSize = True
        Me.CheckBox275.Location = New System.Drawing.Point(116, 116)
        Me.CheckBox275.Name = "CheckBox275"
        Me.CheckBox275.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox275.TabIndex = 65
        Me.CheckBox275.Text = "42"
        Me.CheckBox275.UseVisualStyleBackColor = True
        '
        'CheckBox276
        '
        Me.CheckBox276.AutoSize = True
        Me.CheckBox276.Location = New System.Drawing.Point(167, 116)
        Me.CheckBox276.Name = "CheckBox276"
        Me.CheckBox276.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox276.TabIndex = 66
        Me.CheckBox276.Text = "43"
        Me.CheckBox276.UseVisualStyleBackColor = True
        '
        'CheckBox277
        '
        Me.CheckBox277.AutoSize = True
        Me.CheckBox277.Location = New System.Drawing.Point(14, 116)
        Me.CheckBox277.Name = "CheckBox277"
        Me.CheckBox277.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox277.TabIndex = 63
        Me.CheckBox277.Text = "40"
        Me.CheckBox277.UseVisualStyleBackColor = True
        '
        'CheckBox278
        '
        Me.CheckBox278.AutoSize = True
        Me.CheckBox278.Location = New System.Drawing.Point(65, 116)
        Me.CheckBox278.Name = "CheckBox278"
        Me.CheckBox278.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox278.TabIndex = 64
        Me.CheckBox278.Text = "41"
        Me.CheckBox278.UseVisualStyleBackColor = True
        '
        'CheckBox279
        '
        Me.CheckBox279.AutoSize = True
        Me.CheckBox279.Location = New System.Drawing.Point(422, 94)
        Me.CheckBox279.Name = "CheckBox279"
        Me.CheckBox279.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox279.TabIndex = 61
        Me.CheckBox279.Text = "38"
        Me.CheckBox279.UseVisualStyleBackColor = True
        '
        'CheckBox280
        '
        Me.CheckBox280.AutoSize = True
        Me.CheckBox280.Location = New System.Drawing.Point(473, 94)
        Me.CheckBox280.Name = "CheckBox280"
        Me.CheckBox280.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox280.TabIndex = 62
        Me.CheckBox280.Text = "39"
        Me.CheckBox280.UseVisualStyleBackColor = True
        '
        'CheckBox281
        '
        Me.CheckBox281.AutoSize = True
        Me.CheckBox281.Location = New System.Drawing.Point(320, 94)
        Me.CheckBox281.Name = "CheckBox281"
        Me.CheckBox281.Size = New System.Drawing.Size(36, 16)
    End Sub

End Class
