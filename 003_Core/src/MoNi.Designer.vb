<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MoNi
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MoNi))
        Dim TabHeader1 As Core.MyTabcontrol.TabHeader = New Core.MyTabcontrol.TabHeader
        Dim TabHeader2 As Core.MyTabcontrol.TabHeader = New Core.MyTabcontrol.TabHeader
        Dim TabHeader3 As Core.MyTabcontrol.TabHeader = New Core.MyTabcontrol.TabHeader
        Dim TabHeader4 As Core.MyTabcontrol.TabHeader = New Core.MyTabcontrol.TabHeader
        Dim TabHeader5 As Core.MyTabcontrol.TabHeader = New Core.MyTabcontrol.TabHeader
        Dim TabHeader6 As Core.MyTabcontrol.TabHeader = New Core.MyTabcontrol.TabHeader
        Dim TabHeader7 As Core.MyTabcontrol.TabHeader = New Core.MyTabcontrol.TabHeader
        Me.lblTip1 = New System.Windows.Forms.Label
        Me.flp = New System.Windows.Forms.FlowLayoutPanel
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.lbltip2 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lv = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.nudBei = New System.Windows.Forms.NumericUpDown
        Me.lbltotalPoints = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lbltotalNum = New System.Windows.Forms.Label
        Me.btnClear = New QF_Controls.MyButton
        Me.btnDel = New QF_Controls.MyButton
        Me.btnAdd = New QF_Controls.MyButton
        Me.btnSelectNum = New QF_Controls.MyButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbContent = New Core.MyTabcontrol
        Me.MyTabcontrol2 = New Core.MyTabcontrol
        Me.tbType = New Core.MyTabcontrol
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.nudBei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTip1
        '
        Me.lblTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTip1.Location = New System.Drawing.Point(3, 5)
        Me.lblTip1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblTip1.Name = "lblTip1"
        Me.lblTip1.Size = New System.Drawing.Size(670, 12)
        Me.lblTip1.TabIndex = 3
        Me.lblTip1.Text = "玩法说明: 百、十、个位与开奖号分别对应相同且顺序一致即为中奖。"
        Me.lblTip1.Visible = False
        '
        'flp
        '
        Me.flp.AutoSize = True
        Me.flp.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.flp.Location = New System.Drawing.Point(10, 47)
        Me.flp.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.flp.MinimumSize = New System.Drawing.Size(670, 30)
        Me.flp.Name = "flp"
        Me.flp.Size = New System.Drawing.Size(670, 30)
        Me.flp.TabIndex = 4
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.lblTip1)
        Me.FlowLayoutPanel1.Controls.Add(Me.lbltip2)
        Me.FlowLayoutPanel1.Controls.Add(Me.flp)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel2)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 76)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(693, 342)
        Me.FlowLayoutPanel1.TabIndex = 5
        '
        'lbltip2
        '
        Me.lbltip2.ForeColor = System.Drawing.Color.White
        Me.lbltip2.Location = New System.Drawing.Point(3, 27)
        Me.lbltip2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lbltip2.Name = "lbltip2"
        Me.lbltip2.Size = New System.Drawing.Size(677, 12)
        Me.lbltip2.TabIndex = 4
        Me.lbltip2.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lv)
        Me.Panel2.Controls.Add(Me.nudBei)
        Me.Panel2.Controls.Add(Me.lbltotalPoints)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.lbltotalNum)
        Me.Panel2.Controls.Add(Me.btnClear)
        Me.Panel2.Controls.Add(Me.btnDel)
        Me.Panel2.Controls.Add(Me.btnAdd)
        Me.Panel2.Controls.Add(Me.btnSelectNum)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(3, 83)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(688, 130)
        Me.Panel2.TabIndex = 8
        '
        'lv
        '
        Me.lv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.lv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lv.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lv.ForeColor = System.Drawing.Color.Red
        Me.lv.FullRowSelect = True
        Me.lv.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lv.Location = New System.Drawing.Point(31, 8)
        Me.lv.MultiSelect = False
        Me.lv.Name = "lv"
        Me.lv.Size = New System.Drawing.Size(564, 90)
        Me.lv.TabIndex = 14
        Me.lv.UseCompatibleStateImageBehavior = False
        Me.lv.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "玩法"
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "号码"
        Me.ColumnHeader2.Width = 244
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "注数"
        Me.ColumnHeader3.Width = 72
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "金额"
        Me.ColumnHeader5.Width = 88
        '
        'nudBei
        '
        Me.nudBei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.nudBei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudBei.ForeColor = System.Drawing.Color.Black
        Me.nudBei.Location = New System.Drawing.Point(183, 104)
        Me.nudBei.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nudBei.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBei.Name = "nudBei"
        Me.nudBei.Size = New System.Drawing.Size(62, 21)
        Me.nudBei.TabIndex = 13
        Me.nudBei.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lbltotalPoints
        '
        Me.lbltotalPoints.AutoSize = True
        Me.lbltotalPoints.Location = New System.Drawing.Point(284, 106)
        Me.lbltotalPoints.Name = "lbltotalPoints"
        Me.lbltotalPoints.Size = New System.Drawing.Size(65, 12)
        Me.lbltotalPoints.TabIndex = 12
        Me.lbltotalPoints.Text = "合计:0金币"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(142, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 12)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "倍数:"
        '
        'lbltotalNum
        '
        Me.lbltotalNum.AutoSize = True
        Me.lbltotalNum.Location = New System.Drawing.Point(27, 106)
        Me.lbltotalNum.Name = "lbltotalNum"
        Me.lbltotalNum.Size = New System.Drawing.Size(65, 12)
        Me.lbltotalNum.TabIndex = 10
        Me.lbltotalNum.Text = "投注数:0注"
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.Transparent
        Me.btnClear.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnClear.ForeColor = System.Drawing.Color.Red
        Me.btnClear.img_Default = CType(resources.GetObject("btnClear.img_Default"), System.Drawing.Bitmap)
        Me.btnClear.img_MouseDown = CType(resources.GetObject("btnClear.img_MouseDown"), System.Drawing.Bitmap)
        Me.btnClear.img_MouseMove = CType(resources.GetObject("btnClear.img_MouseMove"), System.Drawing.Bitmap)
        Me.btnClear.img_NoEnable = CType(resources.GetObject("btnClear.img_NoEnable"), System.Drawing.Bitmap)
        Me.btnClear.Location = New System.Drawing.Point(601, 68)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(80, 25)
        Me.btnClear.TabIndex = 9
        Me.btnClear.Text = "清空"
        '
        'btnDel
        '
        Me.btnDel.BackColor = System.Drawing.Color.Transparent
        Me.btnDel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDel.ForeColor = System.Drawing.Color.Red
        Me.btnDel.img_Default = CType(resources.GetObject("btnDel.img_Default"), System.Drawing.Bitmap)
        Me.btnDel.img_MouseDown = CType(resources.GetObject("btnDel.img_MouseDown"), System.Drawing.Bitmap)
        Me.btnDel.img_MouseMove = CType(resources.GetObject("btnDel.img_MouseMove"), System.Drawing.Bitmap)
        Me.btnDel.img_NoEnable = CType(resources.GetObject("btnDel.img_NoEnable"), System.Drawing.Bitmap)
        Me.btnDel.Location = New System.Drawing.Point(601, 39)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(80, 25)
        Me.btnDel.TabIndex = 8
        Me.btnDel.Text = "删除"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdd.Enabled = False
        Me.btnAdd.ForeColor = System.Drawing.Color.Red
        Me.btnAdd.img_Default = My.Resources.Resources.btn_n
        Me.btnAdd.img_MouseDown = CType(resources.GetObject("btnAdd.img_MouseDown"), System.Drawing.Bitmap)
        Me.btnAdd.img_MouseMove = CType(resources.GetObject("btnAdd.img_MouseMove"), System.Drawing.Bitmap)
        Me.btnAdd.img_NoEnable = CType(resources.GetObject("btnAdd.img_NoEnable"), System.Drawing.Bitmap)
        Me.btnAdd.Location = New System.Drawing.Point(601, 10)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 25)
        Me.btnAdd.TabIndex = 7
        Me.btnAdd.Text = "添加"
        '
        'btnSelectNum
        '
        Me.btnSelectNum.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectNum.ForeColor = System.Drawing.Color.Red
        Me.btnSelectNum.img_Default = My.Resources.Resources.btn_n
        Me.btnSelectNum.img_MouseDown = My.Resources.Resources.btn_n
        Me.btnSelectNum.img_MouseMove = My.Resources.Resources.btn_n
        Me.btnSelectNum.img_NoEnable = My.Resources.Resources.btn_n
        Me.btnSelectNum.Location = New System.Drawing.Point(601, 97)
        Me.btnSelectNum.Name = "btnSelectNum"
        Me.btnSelectNum.Size = New System.Drawing.Size(80, 25)
        Me.btnSelectNum.TabIndex = 15
        Me.btnSelectNum.Text = "投注"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(7, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 74)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "已选号码"
        '
        'tbContent
        '
        Me.tbContent.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.tbContent.CheckedColor = System.Drawing.Color.Black
        Me.tbContent.Dock = System.Windows.Forms.DockStyle.Top
        Me.tbContent.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.tbContent.ForeColor = System.Drawing.Color.Black
        Me.tbContent.HeaderWidth = 100
        Me.tbContent.Img_Backgound = Nothing
        Me.tbContent.Img_Checked = My.Resources.Resources.checked_big
        Me.tbContent.Img_MouseDown = My.Resources.Resources.checked_big
        Me.tbContent.Img_MouseMove = My.Resources.Resources.checked_big
        Me.tbContent.Img_Noable = Nothing
        Me.tbContent.Img_Normal = My.Resources.Resources.unchecked_big
        Me.tbContent.Location = New System.Drawing.Point(0, 38)
        Me.tbContent.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbContent.Name = "tbContent"
        Me.tbContent.SelectTabIndex = 0
        Me.tbContent.Size = New System.Drawing.Size(694, 30)
        Me.tbContent.TabIndex = 2
        TabHeader1.Text = "三星直选"
        TabHeader1.Visable = True
        TabHeader2.Text = "二星直选"
        TabHeader2.Visable = True
        TabHeader3.Text = "五星定位"
        TabHeader3.Visable = True
        Me.tbContent.Tabs.Add(TabHeader1)
        Me.tbContent.Tabs.Add(TabHeader2)
        Me.tbContent.Tabs.Add(TabHeader3)
        '
        'MyTabcontrol2
        '
        Me.MyTabcontrol2.CheckedColor = System.Drawing.Color.Black
        Me.MyTabcontrol2.ForeColor = System.Drawing.Color.Black
        Me.MyTabcontrol2.HeaderWidth = 200
        Me.MyTabcontrol2.Img_Backgound = Nothing
        Me.MyTabcontrol2.Img_Checked = Nothing
        Me.MyTabcontrol2.Img_MouseDown = Nothing
        Me.MyTabcontrol2.Img_MouseMove = Nothing
        Me.MyTabcontrol2.Img_Noable = Nothing
        Me.MyTabcontrol2.Img_Normal = Nothing
        Me.MyTabcontrol2.Location = New System.Drawing.Point(3, 44)
        Me.MyTabcontrol2.Name = "MyTabcontrol2"
        Me.MyTabcontrol2.SelectTabIndex = 0
        Me.MyTabcontrol2.Size = New System.Drawing.Size(678, 31)
        Me.MyTabcontrol2.TabIndex = 1
        '
        'tbType
        '
        Me.tbType.BackColor = System.Drawing.Color.Transparent
        Me.tbType.CheckedColor = System.Drawing.Color.Black
        Me.tbType.Dock = System.Windows.Forms.DockStyle.Top
        Me.tbType.ForeColor = System.Drawing.Color.Black
        Me.tbType.HeaderWidth = 88
        Me.tbType.Img_Backgound = My.Resources.Resources.headback2
        Me.tbType.Img_Checked = My.Resources.Resources.headchecked
        Me.tbType.Img_MouseDown = Nothing
        Me.tbType.Img_MouseMove = My.Resources.Resources.headchecked
        Me.tbType.Img_Noable = Nothing
        Me.tbType.Img_Normal = Nothing
        Me.tbType.Location = New System.Drawing.Point(0, 0)
        Me.tbType.Name = "tbType"
        Me.tbType.SelectTabIndex = 0
        Me.tbType.Size = New System.Drawing.Size(694, 38)
        Me.tbType.TabIndex = 0
        TabHeader4.Text = "一星"
        TabHeader4.Visable = True
        TabHeader5.Text = "二星"
        TabHeader5.Visable = True
        TabHeader6.Text = "三星"
        TabHeader6.Visable = True
        TabHeader7.Text = "五星"
        TabHeader7.Visable = True
        Me.tbType.Tabs.Add(TabHeader4)
        Me.tbType.Tabs.Add(TabHeader5)
        Me.tbType.Tabs.Add(TabHeader6)
        Me.tbType.Tabs.Add(TabHeader7)
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "倍数"
        '
        'MoNi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.tbContent)
        Me.Controls.Add(Me.MyTabcontrol2)
        Me.Controls.Add(Me.tbType)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "MoNi"
        Me.Size = New System.Drawing.Size(694, 420)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.nudBei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents tbType As Core.MyTabcontrol
    Friend WithEvents MyTabcontrol2 As Core.MyTabcontrol
    Public WithEvents tbContent As Core.MyTabcontrol
    Friend WithEvents lblTip1 As System.Windows.Forms.Label
    Friend WithEvents flp As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lbltip2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClear As QF_Controls.MyButton
    Friend WithEvents btnDel As QF_Controls.MyButton
    Friend WithEvents btnAdd As QF_Controls.MyButton
    Friend WithEvents btnSelectNum As QF_Controls.MyButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents nudBei As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbltotalPoints As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbltotalNum As System.Windows.Forms.Label
    Friend WithEvents lv As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader

End Class
