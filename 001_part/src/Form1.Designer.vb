<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtB = New System.Windows.Forms.RichTextBox()
        Me.cms2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmIcopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmIpaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmIselectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtA = New System.Windows.Forms.RichTextBox()
        Me.btnJiaoJi = New System.Windows.Forms.Button()
        Me.btnHeBin = New System.Windows.Forms.Button()
        Me.btnHuChi = New System.Windows.Forms.Button()
        Me.btnAPaichuB = New System.Windows.Forms.Button()
        Me.btnBPaiChuA = New System.Windows.Forms.Button()
        Me.lblState = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtC = New System.Windows.Forms.RichTextBox()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ibtClose = New QF_Controls.MyButton()
        Me.ibgMin = New QF_Controls.MyButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.cms2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(1, 29)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(553, 42)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(-2, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(389, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "上面左边框为A,右边框为B,下面边框为交集结果.请用空格\逗号分隔选号"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 89)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(555, 196)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtB)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(280, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(272, 190)
        Me.Panel2.TabIndex = 11
        '
        'txtB
        '
        Me.txtB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB.ContextMenuStrip = Me.cms2
        Me.txtB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtB.Location = New System.Drawing.Point(0, 0)
        Me.txtB.Name = "txtB"
        Me.txtB.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.txtB.Size = New System.Drawing.Size(270, 188)
        Me.txtB.TabIndex = 1
        Me.txtB.Text = ""
        '
        'cms2
        '
        Me.cms2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmIcopy, Me.tsmiCut, Me.tsmIpaste, Me.tsmIselectAll})
        Me.cms2.Name = "cms2"
        Me.cms2.Size = New System.Drawing.Size(95, 92)
        '
        'tsmIcopy
        '
        Me.tsmIcopy.Name = "tsmIcopy"
        Me.tsmIcopy.Size = New System.Drawing.Size(94, 22)
        Me.tsmIcopy.Text = "复制"
        '
        'tsmiCut
        '
        Me.tsmiCut.Name = "tsmiCut"
        Me.tsmiCut.Size = New System.Drawing.Size(94, 22)
        Me.tsmiCut.Text = "剪切"
        '
        'tsmIpaste
        '
        Me.tsmIpaste.Name = "tsmIpaste"
        Me.tsmIpaste.Size = New System.Drawing.Size(94, 22)
        Me.tsmIpaste.Text = "粘贴"
        '
        'tsmIselectAll
        '
        Me.tsmIselectAll.Name = "tsmIselectAll"
        Me.tsmIselectAll.Size = New System.Drawing.Size(94, 22)
        Me.tsmIselectAll.Text = "全选"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtA)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(271, 190)
        Me.Panel1.TabIndex = 10
        '
        'txtA
        '
        Me.txtA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA.ContextMenuStrip = Me.cms2
        Me.txtA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtA.Location = New System.Drawing.Point(0, 0)
        Me.txtA.Name = "txtA"
        Me.txtA.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.txtA.Size = New System.Drawing.Size(269, 188)
        Me.txtA.TabIndex = 1
        Me.txtA.Text = ""
        '
        'btnJiaoJi
        '
        Me.btnJiaoJi.BackColor = System.Drawing.Color.Transparent
        Me.btnJiaoJi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnJiaoJi.Location = New System.Drawing.Point(16, 291)
        Me.btnJiaoJi.Name = "btnJiaoJi"
        Me.btnJiaoJi.Size = New System.Drawing.Size(90, 30)
        Me.btnJiaoJi.TabIndex = 3
        Me.btnJiaoJi.Text = "AB交集"
        Me.btnJiaoJi.UseVisualStyleBackColor = False
        '
        'btnHeBin
        '
        Me.btnHeBin.BackColor = System.Drawing.Color.Transparent
        Me.btnHeBin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHeBin.Location = New System.Drawing.Point(124, 291)
        Me.btnHeBin.Name = "btnHeBin"
        Me.btnHeBin.Size = New System.Drawing.Size(90, 30)
        Me.btnHeBin.TabIndex = 4
        Me.btnHeBin.Text = "AB合并"
        Me.btnHeBin.UseVisualStyleBackColor = False
        '
        'btnHuChi
        '
        Me.btnHuChi.BackColor = System.Drawing.Color.Transparent
        Me.btnHuChi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHuChi.Location = New System.Drawing.Point(232, 291)
        Me.btnHuChi.Name = "btnHuChi"
        Me.btnHuChi.Size = New System.Drawing.Size(90, 30)
        Me.btnHuChi.TabIndex = 5
        Me.btnHuChi.Text = "AB互斥"
        Me.btnHuChi.UseVisualStyleBackColor = False
        '
        'btnAPaichuB
        '
        Me.btnAPaichuB.BackColor = System.Drawing.Color.Transparent
        Me.btnAPaichuB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPaichuB.Location = New System.Drawing.Point(340, 291)
        Me.btnAPaichuB.Name = "btnAPaichuB"
        Me.btnAPaichuB.Size = New System.Drawing.Size(90, 30)
        Me.btnAPaichuB.TabIndex = 6
        Me.btnAPaichuB.Text = "A排除B"
        Me.btnAPaichuB.UseVisualStyleBackColor = False
        '
        'btnBPaiChuA
        '
        Me.btnBPaiChuA.BackColor = System.Drawing.Color.Transparent
        Me.btnBPaiChuA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBPaiChuA.Location = New System.Drawing.Point(448, 291)
        Me.btnBPaiChuA.Name = "btnBPaiChuA"
        Me.btnBPaiChuA.Size = New System.Drawing.Size(90, 30)
        Me.btnBPaiChuA.TabIndex = 7
        Me.btnBPaiChuA.Text = "B排除A"
        Me.btnBPaiChuA.UseVisualStyleBackColor = False
        '
        'lblState
        '
        Me.lblState.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblState.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblState.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblState.ForeColor = System.Drawing.Color.Red
        Me.lblState.Location = New System.Drawing.Point(1, 568)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(414, 26)
        Me.lblState.TabIndex = 9
        Me.lblState.Text = "得到结果0注!!!"
        Me.lblState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.txtC)
        Me.Panel3.Location = New System.Drawing.Point(3, 327)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(552, 234)
        Me.Panel3.TabIndex = 11
        '
        'txtC
        '
        Me.txtC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC.ContextMenuStrip = Me.cms2
        Me.txtC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtC.Location = New System.Drawing.Point(0, 0)
        Me.txtC.Name = "txtC"
        Me.txtC.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.txtC.Size = New System.Drawing.Size(550, 232)
        Me.txtC.TabIndex = 1
        Me.txtC.Text = ""
        '
        'btnCopy
        '
        Me.btnCopy.BackColor = System.Drawing.Color.Transparent
        Me.btnCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopy.Location = New System.Drawing.Point(421, 567)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(60, 30)
        Me.btnCopy.TabIndex = 12
        Me.btnCopy.Text = "复制"
        Me.btnCopy.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(489, 567)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(60, 30)
        Me.btnSave.TabIndex = 13
        Me.btnSave.Text = "保存"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.时时彩横标
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 26)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'ibtClose
        '
        Me.ibtClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ibtClose.BackColor = System.Drawing.Color.Transparent
        Me.ibtClose.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ibtClose.img_Default = My.Resources.Resources.btnclose
        Me.ibtClose.img_MouseDown = My.Resources.Resources.btnclosedown
        Me.ibtClose.img_MouseMove = My.Resources.Resources.btnclosedown
        Me.ibtClose.img_NoEnable = My.Resources.Resources.btnclosenoable
        Me.ibtClose.Location = New System.Drawing.Point(534, 6)
        Me.ibtClose.Name = "ibtClose"
        Me.ibtClose.Size = New System.Drawing.Size(12, 12)
        Me.ibtClose.TabIndex = 16
        Me.ibtClose.Text = "ImgButton2"
        '
        'ibgMin
        '
        Me.ibgMin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ibgMin.BackColor = System.Drawing.Color.Transparent
        Me.ibgMin.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ibgMin.img_Default = My.Resources.Resources.btnmin
        Me.ibgMin.img_MouseDown = My.Resources.Resources.btnmindown
        Me.ibgMin.img_MouseMove = My.Resources.Resources.btnmindown
        Me.ibgMin.img_NoEnable = My.Resources.Resources.btnminnoabel
        Me.ibgMin.Location = New System.Drawing.Point(514, 6)
        Me.ibgMin.Name = "ibgMin"
        Me.ibgMin.Size = New System.Drawing.Size(12, 12)
        Me.ibgMin.TabIndex = 15
        Me.ibgMin.Text = "ImgButton1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(555, 600)
        Me.Controls.Add(Me.ibtClose)
        Me.Controls.Add(Me.ibgMin)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.lblState)
        Me.Controls.Add(Me.btnBPaiChuA)
        Me.Controls.Add(Me.btnAPaichuB)
        Me.Controls.Add(Me.btnHuChi)
        Me.Controls.Add(Me.btnHeBin)
        Me.Controls.Add(Me.btnJiaoJi)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "神圣大底交集工具"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.cms2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnJiaoJi As System.Windows.Forms.Button
    Friend WithEvents btnHeBin As System.Windows.Forms.Button
    Friend WithEvents btnHuChi As System.Windows.Forms.Button
    Friend WithEvents btnAPaichuB As System.Windows.Forms.Button
    Friend WithEvents btnBPaiChuA As System.Windows.Forms.Button
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtB As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtA As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtC As System.Windows.Forms.RichTextBox
    Friend WithEvents cms2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmIcopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmIpaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmIselectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ibgMin As QF_Controls.MyButton
    Friend WithEvents ibtClose As QF_Controls.MyButton

End Class
