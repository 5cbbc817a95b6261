Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.cms2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmIcopy = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiCut = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmIpaste = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmIselectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.plDan = New 神圣四星五星缩水工具.panelex
        Me.cbxDan8 = New System.Windows.Forms.CheckBox
        Me.btnDanAll = New System.Windows.Forms.Button
        Me.cbxDan9 = New System.Windows.Forms.CheckBox
        Me.btnDanQin = New System.Windows.Forms.Button
        Me.cbxDan6 = New System.Windows.Forms.CheckBox
        Me.cbxDan7 = New System.Windows.Forms.CheckBox
        Me.cbxDan4 = New System.Windows.Forms.CheckBox
        Me.cbxDan5 = New System.Windows.Forms.CheckBox
        Me.cbxDan2 = New System.Windows.Forms.CheckBox
        Me.cbxDan3 = New System.Windows.Forms.CheckBox
        Me.cbxDan0 = New System.Windows.Forms.CheckBox
        Me.cbxDan1 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbxLiuD = New System.Windows.Forms.RadioButton
        Me.cbxDanSan = New System.Windows.Forms.RadioButton
        Me.pl1 = New 神圣四星五星缩水工具.panelex
        Me.cbx18 = New System.Windows.Forms.CheckBox
        Me.btn1all = New System.Windows.Forms.Button
        Me.cbx19 = New System.Windows.Forms.CheckBox
        Me.btn1qing = New System.Windows.Forms.Button
        Me.cbx16 = New System.Windows.Forms.CheckBox
        Me.cbx17 = New System.Windows.Forms.CheckBox
        Me.cbx14 = New System.Windows.Forms.CheckBox
        Me.cbx15 = New System.Windows.Forms.CheckBox
        Me.cbx12 = New System.Windows.Forms.CheckBox
        Me.cbx13 = New System.Windows.Forms.CheckBox
        Me.cbx10 = New System.Windows.Forms.CheckBox
        Me.cbx11 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbx1Liu = New System.Windows.Forms.RadioButton
        Me.cbx1san = New System.Windows.Forms.RadioButton
        Me.pl2 = New 神圣四星五星缩水工具.panelex
        Me.cbx28 = New System.Windows.Forms.CheckBox
        Me.btn2all = New System.Windows.Forms.Button
        Me.cbx29 = New System.Windows.Forms.CheckBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.cbx26 = New System.Windows.Forms.CheckBox
        Me.cbx27 = New System.Windows.Forms.CheckBox
        Me.cbx24 = New System.Windows.Forms.CheckBox
        Me.cbx25 = New System.Windows.Forms.CheckBox
        Me.cbx22 = New System.Windows.Forms.CheckBox
        Me.cbx23 = New System.Windows.Forms.CheckBox
        Me.cbx20 = New System.Windows.Forms.CheckBox
        Me.cbx21 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cbx2liu = New System.Windows.Forms.RadioButton
        Me.cbx2san = New System.Windows.Forms.RadioButton
        Me.pl3 = New 神圣四星五星缩水工具.panelex
        Me.cbx38 = New System.Windows.Forms.CheckBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.cbx39 = New System.Windows.Forms.CheckBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.cbx36 = New System.Windows.Forms.CheckBox
        Me.cbx37 = New System.Windows.Forms.CheckBox
        Me.cbx34 = New System.Windows.Forms.CheckBox
        Me.cbx35 = New System.Windows.Forms.CheckBox
        Me.cbx32 = New System.Windows.Forms.CheckBox
        Me.cbx33 = New System.Windows.Forms.CheckBox
        Me.cbx30 = New System.Windows.Forms.CheckBox
        Me.cbx31 = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cbx3liu = New System.Windows.Forms.RadioButton
        Me.cbx3san = New System.Windows.Forms.RadioButton
        Me.pl4 = New 神圣四星五星缩水工具.panelex
        Me.cbx48 = New System.Windows.Forms.CheckBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.cbx49 = New System.Windows.Forms.CheckBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.cbx46 = New System.Windows.Forms.CheckBox
        Me.cbx47 = New System.Windows.Forms.CheckBox
        Me.cbx44 = New System.Windows.Forms.CheckBox
        Me.cbx45 = New System.Windows.Forms.CheckBox
        Me.cbx42 = New System.Windows.Forms.CheckBox
        Me.cbx43 = New System.Windows.Forms.CheckBox
        Me.cbx40 = New System.Windows.Forms.CheckBox
        Me.cbx41 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbx4liu = New System.Windows.Forms.RadioButton
        Me.cbx4san = New System.Windows.Forms.RadioButton
        Me.pl5 = New 神圣四星五星缩水工具.panelex
        Me.cbx58 = New System.Windows.Forms.CheckBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.cbx59 = New System.Windows.Forms.CheckBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.cbx56 = New System.Windows.Forms.CheckBox
        Me.cbx57 = New System.Windows.Forms.CheckBox
        Me.cbx54 = New System.Windows.Forms.CheckBox
        Me.cbx55 = New System.Windows.Forms.CheckBox
        Me.cbx52 = New System.Windows.Forms.CheckBox
        Me.cbx53 = New System.Windows.Forms.CheckBox
        Me.cbx50 = New System.Windows.Forms.CheckBox
        Me.cbx51 = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cbx5liu = New System.Windows.Forms.RadioButton
        Me.cbx5san = New System.Windows.Forms.RadioButton
        Me.plkd = New 神圣四星五星缩水工具.panelex
        Me.cbxkd8 = New System.Windows.Forms.CheckBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.cbxkd9 = New System.Windows.Forms.CheckBox
        Me.Button14 = New System.Windows.Forms.Button
        Me.cbxkd6 = New System.Windows.Forms.CheckBox
        Me.cbxkd7 = New System.Windows.Forms.CheckBox
        Me.cbxkd4 = New System.Windows.Forms.CheckBox
        Me.cbxkd5 = New System.Windows.Forms.CheckBox
        Me.cbxkd2 = New System.Windows.Forms.CheckBox
        Me.cbxkd3 = New System.Windows.Forms.CheckBox
        Me.cbxkd0 = New System.Windows.Forms.CheckBox
        Me.cbxkd1 = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cbxkdliu = New System.Windows.Forms.RadioButton
        Me.cbxkdsan = New System.Windows.Forms.RadioButton
        Me.plhe = New 神圣四星五星缩水工具.panelex
        Me.cbxhe8 = New System.Windows.Forms.CheckBox
        Me.Button15 = New System.Windows.Forms.Button
        Me.cbxhe9 = New System.Windows.Forms.CheckBox
        Me.Button16 = New System.Windows.Forms.Button
        Me.cbxhe6 = New System.Windows.Forms.CheckBox
        Me.cbxhe7 = New System.Windows.Forms.CheckBox
        Me.cbxhe4 = New System.Windows.Forms.CheckBox
        Me.cbxhe5 = New System.Windows.Forms.CheckBox
        Me.cbxhe2 = New System.Windows.Forms.CheckBox
        Me.cbxhe3 = New System.Windows.Forms.CheckBox
        Me.cbxhe0 = New System.Windows.Forms.CheckBox
        Me.cbxhe1 = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cbxheliu = New System.Windows.Forms.RadioButton
        Me.cbxhesan = New System.Windows.Forms.RadioButton
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel
        Me.plhezhi4 = New 神圣四星五星缩水工具.panelex
        Me.cbxhz36 = New System.Windows.Forms.CheckBox
        Me.cbxhz34 = New System.Windows.Forms.CheckBox
        Me.cbxhz35 = New System.Windows.Forms.CheckBox
        Me.cbxhz32 = New System.Windows.Forms.CheckBox
        Me.cbxhz33 = New System.Windows.Forms.CheckBox
        Me.cbxhz30 = New System.Windows.Forms.CheckBox
        Me.cbxhz31 = New System.Windows.Forms.CheckBox
        Me.cbxhz28 = New System.Windows.Forms.CheckBox
        Me.cbxhz29 = New System.Windows.Forms.CheckBox
        Me.cbxhz26 = New System.Windows.Forms.CheckBox
        Me.cbxhz27 = New System.Windows.Forms.CheckBox
        Me.cbxhz24 = New System.Windows.Forms.CheckBox
        Me.cbxhz25 = New System.Windows.Forms.CheckBox
        Me.cbxhz22 = New System.Windows.Forms.CheckBox
        Me.cbxhz23 = New System.Windows.Forms.CheckBox
        Me.cbxhz20 = New System.Windows.Forms.CheckBox
        Me.cbxhz21 = New System.Windows.Forms.CheckBox
        Me.cbxhz18 = New System.Windows.Forms.CheckBox
        Me.cbxhz19 = New System.Windows.Forms.CheckBox
        Me.cbxhz16 = New System.Windows.Forms.CheckBox
        Me.cbxhz17 = New System.Windows.Forms.CheckBox
        Me.cbxhz14 = New System.Windows.Forms.CheckBox
        Me.cbxhz15 = New System.Windows.Forms.CheckBox
        Me.cbxhz12 = New System.Windows.Forms.CheckBox
        Me.cbxhz13 = New System.Windows.Forms.CheckBox
        Me.cbxhz10 = New System.Windows.Forms.CheckBox
        Me.cbxhz11 = New System.Windows.Forms.CheckBox
        Me.cbxhz8 = New System.Windows.Forms.CheckBox
        Me.Button17 = New System.Windows.Forms.Button
        Me.cbxhz9 = New System.Windows.Forms.CheckBox
        Me.Button18 = New System.Windows.Forms.Button
        Me.cbxhz6 = New System.Windows.Forms.CheckBox
        Me.cbxhz7 = New System.Windows.Forms.CheckBox
        Me.cbxhz4 = New System.Windows.Forms.CheckBox
        Me.cbxhz5 = New System.Windows.Forms.CheckBox
        Me.cbxhz2 = New System.Windows.Forms.CheckBox
        Me.cbxhz3 = New System.Windows.Forms.CheckBox
        Me.cbxhz0 = New System.Windows.Forms.CheckBox
        Me.cbxhz1 = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cbxhz4liu = New System.Windows.Forms.RadioButton
        Me.cbxhz4san = New System.Windows.Forms.RadioButton
        Me.plhezhi5 = New 神圣四星五星缩水工具.panelex
        Me.CheckBox273 = New System.Windows.Forms.CheckBox
        Me.CheckBox274 = New System.Windows.Forms.CheckBox
        Me.CheckBox275 = New System.Windows.Forms.CheckBox
        Me.CheckBox276 = New System.Windows.Forms.CheckBox
        Me.CheckBox277 = New System.Windows.Forms.CheckBox
        Me.CheckBox278 = New System.Windows.Forms.CheckBox
        Me.CheckBox279 = New System.Windows.Forms.CheckBox
        Me.CheckBox280 = New System.Windows.Forms.CheckBox
        Me.CheckBox281 = New System.Windows.Forms.CheckBox
        Me.CheckBox282 = New System.Windows.Forms.CheckBox
        Me.CheckBox283 = New System.Windows.Forms.CheckBox
        Me.CheckBox284 = New System.Windows.Forms.CheckBox
        Me.CheckBox285 = New System.Windows.Forms.CheckBox
        Me.CheckBox286 = New System.Windows.Forms.CheckBox
        Me.CheckBox287 = New System.Windows.Forms.CheckBox
        Me.CheckBox288 = New System.Windows.Forms.CheckBox
        Me.CheckBox289 = New System.Windows.Forms.CheckBox
        Me.CheckBox290 = New System.Windows.Forms.CheckBox
        Me.CheckBox291 = New System.Windows.Forms.CheckBox
        Me.CheckBox292 = New System.Windows.Forms.CheckBox
        Me.CheckBox293 = New System.Windows.Forms.CheckBox
        Me.CheckBox294 = New System.Windows.Forms.CheckBox
        Me.CheckBox295 = New System.Windows.Forms.CheckBox
        Me.CheckBox296 = New System.Windows.Forms.CheckBox
        Me.CheckBox297 = New System.Windows.Forms.CheckBox
        Me.CheckBox298 = New System.Windows.Forms.CheckBox
        Me.CheckBox299 = New System.Windows.Forms.CheckBox
        Me.CheckBox300 = New System.Windows.Forms.CheckBox
        Me.CheckBox301 = New System.Windows.Forms.CheckBox
        Me.CheckBox302 = New System.Windows.Forms.CheckBox
        Me.CheckBox303 = New System.Windows.Forms.CheckBox
        Me.CheckBox304 = New System.Windows.Forms.CheckBox
        Me.CheckBox305 = New System.Windows.Forms.CheckBox
        Me.CheckBox306 = New System.Windows.Forms.CheckBox
        Me.CheckBox307 = New System.Windows.Forms.CheckBox
        Me.CheckBox308 = New System.Windows.Forms.CheckBox
        Me.CheckBox309 = New System.Windows.Forms.CheckBox
        Me.Button27 = New System.Windows.Forms.Button
        Me.CheckBox310 = New System.Windows.Forms.CheckBox
        Me.Button28 = New System.Windows.Forms.Button
        Me.CheckBox311 = New System.Windows.Forms.CheckBox
        Me.CheckBox312 = New System.Windows.Forms.CheckBox
        Me.CheckBox313 = New System.Windows.Forms.CheckBox
        Me.CheckBox314 = New System.Windows.Forms.CheckBox
        Me.CheckBox315 = New System.Windows.Forms.CheckBox
        Me.CheckBox316 = New System.Windows.Forms.CheckBox
        Me.CheckBox317 = New System.Windows.Forms.CheckBox
        Me.CheckBox318 = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.cbxhz5liu = New System.Windows.Forms.RadioButton
        Me.cbxhz5san = New System.Windows.Forms.RadioButton
        Me.pldx4 = New 神圣四星五星缩水工具.panelex
        Me.CheckBox170 = New System.Windows.Forms.CheckBox
        Me.CheckBox171 = New System.Windows.Forms.CheckBox
        Me.CheckBox149 = New System.Windows.Forms.CheckBox
        Me.CheckBox150 = New System.Windows.Forms.CheckBox
        Me.CheckBox152 = New System.Windows.Forms.CheckBox
        Me.CheckBox161 = New System.Windows.Forms.CheckBox
        Me.CheckBox162 = New System.Windows.Forms.CheckBox
        Me.CheckBox163 = New System.Windows.Forms.CheckBox
        Me.CheckBox164 = New System.Windows.Forms.CheckBox
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.CheckBox151 = New System.Windows.Forms.CheckBox
        Me.CheckBox153 = New System.Windows.Forms.CheckBox
        Me.CheckBox154 = New System.Windows.Forms.CheckBox
        Me.CheckBox155 = New System.Windows.Forms.CheckBox
        Me.CheckBox156 = New System.Windows.Forms.CheckBox
        Me.CheckBox157 = New System.Windows.Forms.CheckBox
        Me.CheckBox158 = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cbxdx4liu = New System.Windows.Forms.RadioButton
        Me.cbxdx4san = New System.Windows.Forms.RadioButton
        Me.pldx5 = New 神圣四星五星缩水工具.panelex
        Me.CheckBox221 = New System.Windows.Forms.CheckBox
        Me.CheckBox222 = New System.Windows.Forms.CheckBox
        Me.CheckBox223 = New System.Windows.Forms.CheckBox
        Me.CheckBox224 = New System.Windows.Forms.CheckBox
        Me.CheckBox225 = New System.Windows.Forms.CheckBox
        Me.CheckBox226 = New System.Windows.Forms.CheckBox
        Me.CheckBox227 = New System.Windows.Forms.CheckBox
        Me.CheckBox228 = New System.Windows.Forms.CheckBox
        Me.CheckBox229 = New System.Windows.Forms.CheckBox
        Me.CheckBox230 = New System.Windows.Forms.CheckBox
        Me.CheckBox231 = New System.Windows.Forms.CheckBox
        Me.CheckBox195 = New System.Windows.Forms.CheckBox
        Me.CheckBox196 = New System.Windows.Forms.CheckBox
        Me.CheckBox197 = New System.Windows.Forms.CheckBox
        Me.CheckBox198 = New System.Windows.Forms.CheckBox
        Me.CheckBox199 = New System.Windows.Forms.CheckBox
        Me.CheckBox200 = New System.Windows.Forms.CheckBox
        Me.CheckBox201 = New System.Windows.Forms.CheckBox
        Me.CheckBox202 = New System.Windows.Forms.CheckBox
        Me.CheckBox203 = New System.Windows.Forms.CheckBox
        Me.CheckBox204 = New System.Windows.Forms.CheckBox
        Me.CheckBox207 = New System.Windows.Forms.CheckBox
        Me.CheckBox208 = New System.Windows.Forms.CheckBox
        Me.CheckBox209 = New System.Windows.Forms.CheckBox
        Me.CheckBox210 = New System.Windows.Forms.CheckBox
        Me.CheckBox211 = New System.Windows.Forms.CheckBox
        Me.CheckBox212 = New System.Windows.Forms.CheckBox
        Me.CheckBox213 = New System.Windows.Forms.CheckBox
        Me.CheckBox214 = New System.Windows.Forms.CheckBox
        Me.CheckBox215 = New System.Windows.Forms.CheckBox
        Me.CheckBox216 = New System.Windows.Forms.CheckBox
        Me.CheckBox217 = New System.Windows.Forms.CheckBox
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.cbxdx5liu = New System.Windows.Forms.RadioButton
        Me.cbxdx5san = New System.Windows.Forms.RadioButton
        Me.plds4 = New 神圣四星五星缩水工具.panelex
        Me.CheckBox177 = New System.Windows.Forms.CheckBox
        Me.CheckBox178 = New System.Windows.Forms.CheckBox
        Me.CheckBox179 = New System.Windows.Forms.CheckBox
        Me.CheckBox180 = New System.Windows.Forms.CheckBox
        Me.CheckBox181 = New System.Windows.Forms.CheckBox
        Me.CheckBox184 = New System.Windows.Forms.CheckBox
        Me.CheckBox185 = New System.Windows.Forms.CheckBox
        Me.CheckBox186 = New System.Windows.Forms.CheckBox
        Me.CheckBox187 = New System.Windows.Forms.CheckBox
        Me.CheckBox188 = New System.Windows.Forms.CheckBox
        Me.CheckBox189 = New System.Windows.Forms.CheckBox
        Me.CheckBox190 = New System.Windows.Forms.CheckBox
        Me.CheckBox191 = New System.Windows.Forms.CheckBox
        Me.CheckBox192 = New System.Windows.Forms.CheckBox
        Me.CheckBox193 = New System.Windows.Forms.CheckBox
        Me.CheckBox194 = New System.Windows.Forms.CheckBox
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.cbxds4liu = New System.Windows.Forms.RadioButton
        Me.cbxds4san = New System.Windows.Forms.RadioButton
        Me.plds5 = New 神圣四星五星缩水工具.panelex
        Me.CheckBox235 = New System.Windows.Forms.CheckBox
        Me.CheckBox236 = New System.Windows.Forms.CheckBox
        Me.CheckBox237 = New System.Windows.Forms.CheckBox
        Me.CheckBox238 = New System.Windows.Forms.CheckBox
        Me.CheckBox239 = New System.Windows.Forms.CheckBox
        Me.CheckBox240 = New System.Windows.Forms.CheckBox
        Me.CheckBox241 = New System.Windows.Forms.CheckBox
        Me.CheckBox242 = New System.Windows.Forms.CheckBox
        Me.CheckBox243 = New System.Windows.Forms.CheckBox
        Me.CheckBox244 = New System.Windows.Forms.CheckBox
        Me.CheckBox245 = New System.Windows.Forms.CheckBox
        Me.CheckBox246 = New System.Windows.Forms.CheckBox
        Me.CheckBox247 = New System.Windows.Forms.CheckBox
        Me.CheckBox248 = New System.Windows.Forms.CheckBox
        Me.CheckBox249 = New System.Windows.Forms.CheckBox
        Me.CheckBox250 = New System.Windows.Forms.CheckBox
        Me.CheckBox251 = New System.Windows.Forms.CheckBox
        Me.CheckBox252 = New System.Windows.Forms.CheckBox
        Me.CheckBox253 = New System.Windows.Forms.CheckBox
        Me.CheckBox254 = New System.Windows.Forms.CheckBox
        Me.CheckBox255 = New System.Windows.Forms.CheckBox
        Me.CheckBox256 = New System.Windows.Forms.CheckBox
        Me.CheckBox257 = New System.Windows.Forms.CheckBox
        Me.CheckBox258 = New System.Windows.Forms.CheckBox
        Me.CheckBox259 = New System.Windows.Forms.CheckBox
        Me.CheckBox260 = New System.Windows.Forms.CheckBox
        Me.CheckBox261 = New System.Windows.Forms.CheckBox
        Me.CheckBox262 = New System.Windows.Forms.CheckBox
        Me.CheckBox263 = New System.Windows.Forms.CheckBox
        Me.CheckBox264 = New System.Windows.Forms.CheckBox
        Me.CheckBox265 = New System.Windows.Forms.CheckBox
        Me.CheckBox266 = New System.Windows.Forms.CheckBox
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.cbxds5liu = New System.Windows.Forms.RadioButton
        Me.cbxds5san = New System.Windows.Forms.RadioButton
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.lblnum = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnCopy = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.cbxstar4 = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cbxstar5 = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.ibtClose = New QF_Controls.MyButton
        Me.ibgMin = New QF_Controls.MyButton
        Me.cms2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.plDan.SuspendLayout()
        Me.pl1.SuspendLayout()
        Me.pl2.SuspendLayout()
        Me.pl3.SuspendLayout()
        Me.pl4.SuspendLayout()
        Me.pl5.SuspendLayout()
        Me.plkd.SuspendLayout()
        Me.plhe.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.plhezhi4.SuspendLayout()
        Me.plhezhi5.SuspendLayout()
        Me.pldx4.SuspendLayout()
        Me.pldx5.SuspendLayout()
        Me.plds4.SuspendLayout()
        Me.plds5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(1, 29)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(1023, 42)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Visible = False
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
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.plDan)
        Me.FlowLayoutPanel1.Controls.Add(Me.pl1)
        Me.FlowLayoutPanel1.Controls.Add(Me.pl2)
        Me.FlowLayoutPanel1.Controls.Add(Me.pl3)
        Me.FlowLayoutPanel1.Controls.Add(Me.pl4)
        Me.FlowLayoutPanel1.Controls.Add(Me.pl5)
        Me.FlowLayoutPanel1.Controls.Add(Me.plkd)
        Me.FlowLayoutPanel1.Controls.Add(Me.plhe)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(6, 71)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(398, 453)
        Me.FlowLayoutPanel1.TabIndex = 21
        '
        'plDan
        '
        Me.plDan.BackColor = System.Drawing.Color.White
        Me.plDan.BorderColor = System.Drawing.Color.Gray
        Me.plDan.Controls.Add(Me.cbxDan8)
        Me.plDan.Controls.Add(Me.btnDanAll)
        Me.plDan.Controls.Add(Me.cbxDan9)
        Me.plDan.Controls.Add(Me.btnDanQin)
        Me.plDan.Controls.Add(Me.cbxDan6)
        Me.plDan.Controls.Add(Me.cbxDan7)
        Me.plDan.Controls.Add(Me.cbxDan4)
        Me.plDan.Controls.Add(Me.cbxDan5)
        Me.plDan.Controls.Add(Me.cbxDan2)
        Me.plDan.Controls.Add(Me.cbxDan3)
        Me.plDan.Controls.Add(Me.cbxDan0)
        Me.plDan.Controls.Add(Me.cbxDan1)
        Me.plDan.Controls.Add(Me.Label1)
        Me.plDan.Controls.Add(Me.cbxLiuD)
        Me.plDan.Controls.Add(Me.cbxDanSan)
        Me.plDan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.plDan.Location = New System.Drawing.Point(3, 2)
        Me.plDan.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.plDan.Name = "plDan"
        Me.plDan.Size = New System.Drawing.Size(390, 51)
        Me.plDan.TabIndex = 20
        '
        'cbxDan8
        '
        Me.cbxDan8.AutoSize = True
        Me.cbxDan8.Location = New System.Drawing.Point(310, 31)
        Me.cbxDan8.Name = "cbxDan8"
        Me.cbxDan8.Size = New System.Drawing.Size(30, 16)
        Me.cbxDan8.TabIndex = 31
        Me.cbxDan8.Text = "8"
        Me.cbxDan8.UseVisualStyleBackColor = True
        '
        'btnDanAll
        '
        Me.btnDanAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDanAll.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDanAll.Location = New System.Drawing.Point(332, 3)
        Me.btnDanAll.Name = "btnDanAll"
        Me.btnDanAll.Size = New System.Drawing.Size(20, 23)
        Me.btnDanAll.TabIndex = 23
        Me.btnDanAll.Text = "全"
        Me.btnDanAll.UseVisualStyleBackColor = True
        '
        'cbxDan9
        '
        Me.cbxDan9.AutoSize = True
        Me.cbxDan9.Location = New System.Drawing.Point(347, 31)
        Me.cbxDan9.Name = "cbxDan9"
        Me.cbxDan9.Size = New System.Drawing.Size(30, 16)
        Me.cbxDan9.TabIndex = 32
        Me.cbxDan9.Text = "9"
        Me.cbxDan9.UseVisualStyleBackColor = True
        '
        'btnDanQin
        '
        Me.btnDanQin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDanQin.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDanQin.Location = New System.Drawing.Point(361, 3)
        Me.btnDanQin.Name = "btnDanQin"
        Me.btnDanQin.Size = New System.Drawing.Size(23, 23)
        Me.btnDanQin.TabIndex = 24
        Me.btnDanQin.Text = "清"
        Me.btnDanQin.UseVisualStyleBackColor = True
        '
        'cbxDan6
        '
        Me.cbxDan6.AutoSize = True
        Me.cbxDan6.Location = New System.Drawing.Point(236, 31)
        Me.cbxDan6.Name = "cbxDan6"
        Me.cbxDan6.Size = New System.Drawing.Size(30, 16)
        Me.cbxDan6.TabIndex = 29
        Me.cbxDan6.Text = "6"
        Me.cbxDan6.UseVisualStyleBackColor = True
        '
        'cbxDan7
        '
        Me.cbxDan7.AutoSize = True
        Me.cbxDan7.Location = New System.Drawing.Point(273, 31)
        Me.cbxDan7.Name = "cbxDan7"
        Me.cbxDan7.Size = New System.Drawing.Size(30, 16)
        Me.cbxDan7.TabIndex = 30
        Me.cbxDan7.Text = "7"
        Me.cbxDan7.UseVisualStyleBackColor = True
        '
        'cbxDan4
        '
        Me.cbxDan4.AutoSize = True
        Me.cbxDan4.Location = New System.Drawing.Point(162, 31)
        Me.cbxDan4.Name = "cbxDan4"
        Me.cbxDan4.Size = New System.Drawing.Size(30, 16)
        Me.cbxDan4.TabIndex = 27
        Me.cbxDan4.Text = "4"
        Me.cbxDan4.UseVisualStyleBackColor = True
        '
        'cbxDan5
        '
        Me.cbxDan5.AutoSize = True
        Me.cbxDan5.Location = New System.Drawing.Point(199, 31)
        Me.cbxDan5.Name = "cbxDan5"
        Me.cbxDan5.Size = New System.Drawing.Size(30, 16)
        Me.cbxDan5.TabIndex = 28
        Me.cbxDan5.Text = "5"
        Me.cbxDan5.UseVisualStyleBackColor = True
        '
        'cbxDan2
        '
        Me.cbxDan2.AutoSize = True
        Me.cbxDan2.Location = New System.Drawing.Point(88, 31)
        Me.cbxDan2.Name = "cbxDan2"
        Me.cbxDan2.Size = New System.Drawing.Size(30, 16)
        Me.cbxDan2.TabIndex = 25
        Me.cbxDan2.Text = "2"
        Me.cbxDan2.UseVisualStyleBackColor = True
        '
        'cbxDan3
        '
        Me.cbxDan3.AutoSize = True
        Me.cbxDan3.Location = New System.Drawing.Point(125, 31)
        Me.cbxDan3.Name = "cbxDan3"
        Me.cbxDan3.Size = New System.Drawing.Size(30, 16)
        Me.cbxDan3.TabIndex = 26
        Me.cbxDan3.Text = "3"
        Me.cbxDan3.UseVisualStyleBackColor = True
        '
        'cbxDan0
        '
        Me.cbxDan0.AutoSize = True
        Me.cbxDan0.Location = New System.Drawing.Point(14, 31)
        Me.cbxDan0.Name = "cbxDan0"
        Me.cbxDan0.Size = New System.Drawing.Size(30, 16)
        Me.cbxDan0.TabIndex = 23
        Me.cbxDan0.Text = "0"
        Me.cbxDan0.UseVisualStyleBackColor = True
        '
        'cbxDan1
        '
        Me.cbxDan1.AutoSize = True
        Me.cbxDan1.Location = New System.Drawing.Point(51, 31)
        Me.cbxDan1.Name = "cbxDan1"
        Me.cbxDan1.Size = New System.Drawing.Size(30, 16)
        Me.cbxDan1.TabIndex = 24
        Me.cbxDan1.Text = "1"
        Me.cbxDan1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "胆码"
        '
        'cbxLiuD
        '
        Me.cbxLiuD.AutoSize = True
        Me.cbxLiuD.Checked = True
        Me.cbxLiuD.Location = New System.Drawing.Point(51, 7)
        Me.cbxLiuD.Name = "cbxLiuD"
        Me.cbxLiuD.Size = New System.Drawing.Size(35, 16)
        Me.cbxLiuD.TabIndex = 21
        Me.cbxLiuD.TabStop = True
        Me.cbxLiuD.Text = "留"
        Me.cbxLiuD.UseVisualStyleBackColor = True
        '
        'cbxDanSan
        '
        Me.cbxDanSan.AutoSize = True
        Me.cbxDanSan.Location = New System.Drawing.Point(88, 6)
        Me.cbxDanSan.Name = "cbxDanSan"
        Me.cbxDanSan.Size = New System.Drawing.Size(35, 16)
        Me.cbxDanSan.TabIndex = 22
        Me.cbxDanSan.Text = "删"
        Me.cbxDanSan.UseVisualStyleBackColor = True
        '
        'pl1
        '
        Me.pl1.BackColor = System.Drawing.Color.White
        Me.pl1.BorderColor = System.Drawing.Color.Gray
        Me.pl1.Controls.Add(Me.cbx18)
        Me.pl1.Controls.Add(Me.btn1all)
        Me.pl1.Controls.Add(Me.cbx19)
        Me.pl1.Controls.Add(Me.btn1qing)
        Me.pl1.Controls.Add(Me.cbx16)
        Me.pl1.Controls.Add(Me.cbx17)
        Me.pl1.Controls.Add(Me.cbx14)
        Me.pl1.Controls.Add(Me.cbx15)
        Me.pl1.Controls.Add(Me.cbx12)
        Me.pl1.Controls.Add(Me.cbx13)
        Me.pl1.Controls.Add(Me.cbx10)
        Me.pl1.Controls.Add(Me.cbx11)
        Me.pl1.Controls.Add(Me.Label2)
        Me.pl1.Controls.Add(Me.cbx1Liu)
        Me.pl1.Controls.Add(Me.cbx1san)
        Me.pl1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.pl1.Location = New System.Drawing.Point(3, 58)
        Me.pl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.pl1.Name = "pl1"
        Me.pl1.Size = New System.Drawing.Size(390, 51)
        Me.pl1.TabIndex = 21
        '
        'cbx18
        '
        Me.cbx18.AutoSize = True
        Me.cbx18.Location = New System.Drawing.Point(310, 31)
        Me.cbx18.Name = "cbx18"
        Me.cbx18.Size = New System.Drawing.Size(30, 16)
        Me.cbx18.TabIndex = 31
        Me.cbx18.Text = "8"
        Me.cbx18.UseVisualStyleBackColor = True
        '
        'btn1all
        '
        Me.btn1all.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn1all.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn1all.Location = New System.Drawing.Point(332, 3)
        Me.btn1all.Name = "btn1all"
        Me.btn1all.Size = New System.Drawing.Size(20, 23)
        Me.btn1all.TabIndex = 23
        Me.btn1all.Text = "全"
        Me.btn1all.UseVisualStyleBackColor = True
        '
        'cbx19
        '
        Me.cbx19.AutoSize = True
        Me.cbx19.Location = New System.Drawing.Point(347, 31)
        Me.cbx19.Name = "cbx19"
        Me.cbx19.Size = New System.Drawing.Size(30, 16)
        Me.cbx19.TabIndex = 32
        Me.cbx19.Text = "9"
        Me.cbx19.UseVisualStyleBackColor = True
        '
        'btn1qing
        '
        Me.btn1qing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn1qing.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn1qing.Location = New System.Drawing.Point(361, 3)
        Me.btn1qing.Name = "btn1qing"
        Me.btn1qing.Size = New System.Drawing.Size(23, 23)
        Me.btn1qing.TabIndex = 24
        Me.btn1qing.Text = "清"
        Me.btn1qing.UseVisualStyleBackColor = True
        '
        'cbx16
        '
        Me.cbx16.AutoSize = True
        Me.cbx16.Location = New System.Drawing.Point(236, 31)
        Me.cbx16.Name = "cbx16"
        Me.cbx16.Size = New System.Drawing.Size(30, 16)
        Me.cbx16.TabIndex = 29
        Me.cbx16.Text = "6"
        Me.cbx16.UseVisualStyleBackColor = True
        '
        'cbx17
        '
        Me.cbx17.AutoSize = True
        Me.cbx17.Location = New System.Drawing.Point(273, 31)
        Me.cbx17.Name = "cbx17"
        Me.cbx17.Size = New System.Drawing.Size(30, 16)
        Me.cbx17.TabIndex = 30
        Me.cbx17.Text = "7"
        Me.cbx17.UseVisualStyleBackColor = True
        '
        'cbx14
        '
        Me.cbx14.AutoSize = True
        Me.cbx14.Location = New System.Drawing.Point(162, 31)
        Me.cbx14.Name = "cbx14"
        Me.cbx14.Size = New System.Drawing.Size(30, 16)
        Me.cbx14.TabIndex = 27
        Me.cbx14.Text = "4"
        Me.cbx14.UseVisualStyleBackColor = True
        '
        'cbx15
        '
        Me.cbx15.AutoSize = True
        Me.cbx15.Location = New System.Drawing.Point(199, 31)
        Me.cbx15.Name = "cbx15"
        Me.cbx15.Size = New System.Drawing.Size(30, 16)
        Me.cbx15.TabIndex = 28
        Me.cbx15.Text = "5"
        Me.cbx15.UseVisualStyleBackColor = True
        '
        'cbx12
        '
        Me.cbx12.AutoSize = True
        Me.cbx12.Location = New System.Drawing.Point(88, 31)
        Me.cbx12.Name = "cbx12"
        Me.cbx12.Size = New System.Drawing.Size(30, 16)
        Me.cbx12.TabIndex = 25
        Me.cbx12.Text = "2"
        Me.cbx12.UseVisualStyleBackColor = True
        '
        'cbx13
        '
        Me.cbx13.AutoSize = True
        Me.cbx13.Location = New System.Drawing.Point(125, 31)
        Me.cbx13.Name = "cbx13"
        Me.cbx13.Size = New System.Drawing.Size(30, 16)
        Me.cbx13.TabIndex = 26
        Me.cbx13.Text = "3"
        Me.cbx13.UseVisualStyleBackColor = True
        '
        'cbx10
        '
        Me.cbx10.AutoSize = True
        Me.cbx10.Location = New System.Drawing.Point(14, 31)
        Me.cbx10.Name = "cbx10"
        Me.cbx10.Size = New System.Drawing.Size(30, 16)
        Me.cbx10.TabIndex = 23
        Me.cbx10.Text = "0"
        Me.cbx10.UseVisualStyleBackColor = True
        '
        'cbx11
        '
        Me.cbx11.AutoSize = True
        Me.cbx11.Location = New System.Drawing.Point(51, 31)
        Me.cbx11.Name = "cbx11"
        Me.cbx11.Size = New System.Drawing.Size(30, 16)
        Me.cbx11.TabIndex = 24
        Me.cbx11.Text = "1"
        Me.cbx11.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "第一位"
        '
        'cbx1Liu
        '
        Me.cbx1Liu.AutoSize = True
        Me.cbx1Liu.Checked = True
        Me.cbx1Liu.Location = New System.Drawing.Point(51, 7)
        Me.cbx1Liu.Name = "cbx1Liu"
        Me.cbx1Liu.Size = New System.Drawing.Size(35, 16)
        Me.cbx1Liu.TabIndex = 21
        Me.cbx1Liu.TabStop = True
        Me.cbx1Liu.Text = "留"
        Me.cbx1Liu.UseVisualStyleBackColor = True
        '
        'cbx1san
        '
        Me.cbx1san.AutoSize = True
        Me.cbx1san.Location = New System.Drawing.Point(88, 6)
        Me.cbx1san.Name = "cbx1san"
        Me.cbx1san.Size = New System.Drawing.Size(35, 16)
        Me.cbx1san.TabIndex = 22
        Me.cbx1san.Text = "删"
        Me.cbx1san.UseVisualStyleBackColor = True
        '
        'pl2
        '
        Me.pl2.BackColor = System.Drawing.Color.White
        Me.pl2.BorderColor = System.Drawing.Color.Gray
        Me.pl2.Controls.Add(Me.cbx28)
        Me.pl2.Controls.Add(Me.btn2all)
        Me.pl2.Controls.Add(Me.cbx29)
        Me.pl2.Controls.Add(Me.Button6)
        Me.pl2.Controls.Add(Me.cbx26)
        Me.pl2.Controls.Add(Me.cbx27)
        Me.pl2.Controls.Add(Me.cbx24)
        Me.pl2.Controls.Add(Me.cbx25)
        Me.pl2.Controls.Add(Me.cbx22)
        Me.pl2.Controls.Add(Me.cbx23)
        Me.pl2.Controls.Add(Me.cbx20)
        Me.pl2.Controls.Add(Me.cbx21)
        Me.pl2.Controls.Add(Me.Label3)
        Me.pl2.Controls.Add(Me.cbx2liu)
        Me.pl2.Controls.Add(Me.cbx2san)
        Me.pl2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.pl2.Location = New System.Drawing.Point(3, 114)
        Me.pl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.pl2.Name = "pl2"
        Me.pl2.Size = New System.Drawing.Size(390, 51)
        Me.pl2.TabIndex = 22
        '
        'cbx28
        '
        Me.cbx28.AutoSize = True
        Me.cbx28.Location = New System.Drawing.Point(310, 31)
        Me.cbx28.Name = "cbx28"
        Me.cbx28.Size = New System.Drawing.Size(30, 16)
        Me.cbx28.TabIndex = 31
        Me.cbx28.Text = "8"
        Me.cbx28.UseVisualStyleBackColor = True
        '
        'btn2all
        '
        Me.btn2all.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn2all.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn2all.Location = New System.Drawing.Point(332, 3)
        Me.btn2all.Name = "btn2all"
        Me.btn2all.Size = New System.Drawing.Size(20, 23)
        Me.btn2all.TabIndex = 23
        Me.btn2all.Text = "全"
        Me.btn2all.UseVisualStyleBackColor = True
        '
        'cbx29
        '
        Me.cbx29.AutoSize = True
        Me.cbx29.Location = New System.Drawing.Point(347, 31)
        Me.cbx29.Name = "cbx29"
        Me.cbx29.Size = New System.Drawing.Size(30, 16)
        Me.cbx29.TabIndex = 32
        Me.cbx29.Text = "9"
        Me.cbx29.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Location = New System.Drawing.Point(361, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(23, 23)
        Me.Button6.TabIndex = 24
        Me.Button6.Text = "清"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'cbx26
        '
        Me.cbx26.AutoSize = True
        Me.cbx26.Location = New System.Drawing.Point(236, 31)
        Me.cbx26.Name = "cbx26"
        Me.cbx26.Size = New System.Drawing.Size(30, 16)
        Me.cbx26.TabIndex = 29
        Me.cbx26.Text = "6"
        Me.cbx26.UseVisualStyleBackColor = True
        '
        'cbx27
        '
        Me.cbx27.AutoSize = True
        Me.cbx27.Location = New System.Drawing.Point(273, 31)
        Me.cbx27.Name = "cbx27"
        Me.cbx27.Size = New System.Drawing.Size(30, 16)
        Me.cbx27.TabIndex = 30
        Me.cbx27.Text = "7"
        Me.cbx27.UseVisualStyleBackColor = True
        '
        'cbx24
        '
        Me.cbx24.AutoSize = True
        Me.cbx24.Location = New System.Drawing.Point(162, 31)
        Me.cbx24.Name = "cbx24"
        Me.cbx24.Size = New System.Drawing.Size(30, 16)
        Me.cbx24.TabIndex = 27
        Me.cbx24.Text = "4"
        Me.cbx24.UseVisualStyleBackColor = True
        '
        'cbx25
        '
        Me.cbx25.AutoSize = True
        Me.cbx25.Location = New System.Drawing.Point(199, 31)
        Me.cbx25.Name = "cbx25"
        Me.cbx25.Size = New System.Drawing.Size(30, 16)
        Me.cbx25.TabIndex = 28
        Me.cbx25.Text = "5"
        Me.cbx25.UseVisualStyleBackColor = True
        '
        'cbx22
        '
        Me.cbx22.AutoSize = True
        Me.cbx22.Location = New System.Drawing.Point(88, 31)
        Me.cbx22.Name = "cbx22"
        Me.cbx22.Size = New System.Drawing.Size(30, 16)
        Me.cbx22.TabIndex = 25
        Me.cbx22.Text = "2"
        Me.cbx22.UseVisualStyleBackColor = True
        '
        'cbx23
        '
        Me.cbx23.AutoSize = True
        Me.cbx23.Location = New System.Drawing.Point(125, 31)
        Me.cbx23.Name = "cbx23"
        Me.cbx23.Size = New System.Drawing.Size(30, 16)
        Me.cbx23.TabIndex = 26
        Me.cbx23.Text = "3"
        Me.cbx23.UseVisualStyleBackColor = True
        '
        'cbx20
        '
        Me.cbx20.AutoSize = True
        Me.cbx20.Location = New System.Drawing.Point(14, 31)
        Me.cbx20.Name = "cbx20"
        Me.cbx20.Size = New System.Drawing.Size(30, 16)
        Me.cbx20.TabIndex = 23
        Me.cbx20.Text = "0"
        Me.cbx20.UseVisualStyleBackColor = True
        '
        'cbx21
        '
        Me.cbx21.AutoSize = True
        Me.cbx21.Location = New System.Drawing.Point(51, 31)
        Me.cbx21.Name = "cbx21"
        Me.cbx21.Size = New System.Drawing.Size(30, 16)
        Me.cbx21.TabIndex = 24
        Me.cbx21.Text = "1"
        Me.cbx21.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "第二位"
        '
        'cbx2liu
        '
        Me.cbx2liu.AutoSize = True
        Me.cbx2liu.Checked = True
        Me.cbx2liu.Location = New System.Drawing.Point(51, 7)
        Me.cbx2liu.Name = "cbx2liu"
        Me.cbx2liu.Size = New System.Drawing.Size(35, 16)
        Me.cbx2liu.TabIndex = 21
        Me.cbx2liu.TabStop = True
        Me.cbx2liu.Text = "留"
        Me.cbx2liu.UseVisualStyleBackColor = True
        '
        'cbx2san
        '
        Me.cbx2san.AutoSize = True
        Me.cbx2san.Location = New System.Drawing.Point(88, 6)
        Me.cbx2san.Name = "cbx2san"
        Me.cbx2san.Size = New System.Drawing.Size(35, 16)
        Me.cbx2san.TabIndex = 22
        Me.cbx2san.Text = "删"
        Me.cbx2san.UseVisualStyleBackColor = True
        '
        'pl3
        '
        Me.pl3.BackColor = System.Drawing.Color.White
        Me.pl3.BorderColor = System.Drawing.Color.Gray
        Me.pl3.Controls.Add(Me.cbx38)
        Me.pl3.Controls.Add(Me.Button7)
        Me.pl3.Controls.Add(Me.cbx39)
        Me.pl3.Controls.Add(Me.Button8)
        Me.pl3.Controls.Add(Me.cbx36)
        Me.pl3.Controls.Add(Me.cbx37)
        Me.pl3.Controls.Add(Me.cbx34)
        Me.pl3.Controls.Add(Me.cbx35)
        Me.pl3.Controls.Add(Me.cbx32)
        Me.pl3.Controls.Add(Me.cbx33)
        Me.pl3.Controls.Add(Me.cbx30)
        Me.pl3.Controls.Add(Me.cbx31)
        Me.pl3.Controls.Add(Me.Label4)
        Me.pl3.Controls.Add(Me.cbx3liu)
        Me.pl3.Controls.Add(Me.cbx3san)
        Me.pl3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.pl3.Location = New System.Drawing.Point(3, 170)
        Me.pl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.pl3.Name = "pl3"
        Me.pl3.Size = New System.Drawing.Size(390, 51)
        Me.pl3.TabIndex = 23
        '
        'cbx38
        '
        Me.cbx38.AutoSize = True
        Me.cbx38.Location = New System.Drawing.Point(310, 31)
        Me.cbx38.Name = "cbx38"
        Me.cbx38.Size = New System.Drawing.Size(30, 16)
        Me.cbx38.TabIndex = 31
        Me.cbx38.Text = "8"
        Me.cbx38.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Location = New System.Drawing.Point(332, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(20, 23)
        Me.Button7.TabIndex = 23
        Me.Button7.Text = "全"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'cbx39
        '
        Me.cbx39.AutoSize = True
        Me.cbx39.Location = New System.Drawing.Point(347, 31)
        Me.cbx39.Name = "cbx39"
        Me.cbx39.Size = New System.Drawing.Size(30, 16)
        Me.cbx39.TabIndex = 32
        Me.cbx39.Text = "9"
        Me.cbx39.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Location = New System.Drawing.Point(361, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(23, 23)
        Me.Button8.TabIndex = 24
        Me.Button8.Text = "清"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'cbx36
        '
        Me.cbx36.AutoSize = True
        Me.cbx36.Location = New System.Drawing.Point(236, 31)
        Me.cbx36.Name = "cbx36"
        Me.cbx36.Size = New System.Drawing.Size(30, 16)
        Me.cbx36.TabIndex = 29
        Me.cbx36.Text = "6"
        Me.cbx36.UseVisualStyleBackColor = True
        '
        'cbx37
        '
        Me.cbx37.AutoSize = True
        Me.cbx37.Location = New System.Drawing.Point(273, 31)
        Me.cbx37.Name = "cbx37"
        Me.cbx37.Size = New System.Drawing.Size(30, 16)
        Me.cbx37.TabIndex = 30
        Me.cbx37.Text = "7"
        Me.cbx37.UseVisualStyleBackColor = True
        '
        'cbx34
        '
        Me.cbx34.AutoSize = True
        Me.cbx34.Location = New System.Drawing.Point(162, 31)
        Me.cbx34.Name = "cbx34"
        Me.cbx34.Size = New System.Drawing.Size(30, 16)
        Me.cbx34.TabIndex = 27
        Me.cbx34.Text = "4"
        Me.cbx34.UseVisualStyleBackColor = True
        '
        'cbx35
        '
        Me.cbx35.AutoSize = True
        Me.cbx35.Location = New System.Drawing.Point(199, 31)
        Me.cbx35.Name = "cbx35"
        Me.cbx35.Size = New System.Drawing.Size(30, 16)
        Me.cbx35.TabIndex = 28
        Me.cbx35.Text = "5"
        Me.cbx35.UseVisualStyleBackColor = True
        '
        'cbx32
        '
        Me.cbx32.AutoSize = True
        Me.cbx32.Location = New System.Drawing.Point(88, 31)
        Me.cbx32.Name = "cbx32"
        Me.cbx32.Size = New System.Drawing.Size(30, 16)
        Me.cbx32.TabIndex = 25
        Me.cbx32.Text = "2"
        Me.cbx32.UseVisualStyleBackColor = True
        '
        'cbx33
        '
        Me.cbx33.AutoSize = True
        Me.cbx33.Location = New System.Drawing.Point(125, 31)
        Me.cbx33.Name = "cbx33"
        Me.cbx33.Size = New System.Drawing.Size(30, 16)
        Me.cbx33.TabIndex = 26
        Me.cbx33.Text = "3"
        Me.cbx33.UseVisualStyleBackColor = True
        '
        'cbx30
        '
        Me.cbx30.AutoSize = True
        Me.cbx30.Location = New System.Drawing.Point(14, 31)
        Me.cbx30.Name = "cbx30"
        Me.cbx30.Size = New System.Drawing.Size(30, 16)
        Me.cbx30.TabIndex = 23
        Me.cbx30.Text = "0"
        Me.cbx30.UseVisualStyleBackColor = True
        '
        'cbx31
        '
        Me.cbx31.AutoSize = True
        Me.cbx31.Location = New System.Drawing.Point(51, 31)
        Me.cbx31.Name = "cbx31"
        Me.cbx31.Size = New System.Drawing.Size(30, 16)
        Me.cbx31.TabIndex = 24
        Me.cbx31.Text = "1"
        Me.cbx31.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "第三位"
        '
        'cbx3liu
        '
        Me.cbx3liu.AutoSize = True
        Me.cbx3liu.Checked = True
        Me.cbx3liu.Location = New System.Drawing.Point(51, 7)
        Me.cbx3liu.Name = "cbx3liu"
        Me.cbx3liu.Size = New System.Drawing.Size(35, 16)
        Me.cbx3liu.TabIndex = 21
        Me.cbx3liu.TabStop = True
        Me.cbx3liu.Text = "留"
        Me.cbx3liu.UseVisualStyleBackColor = True
        '
        'cbx3san
        '
        Me.cbx3san.AutoSize = True
        Me.cbx3san.Location = New System.Drawing.Point(88, 6)
        Me.cbx3san.Name = "cbx3san"
        Me.cbx3san.Size = New System.Drawing.Size(35, 16)
        Me.cbx3san.TabIndex = 22
        Me.cbx3san.Text = "删"
        Me.cbx3san.UseVisualStyleBackColor = True
        '
        'pl4
        '
        Me.pl4.BackColor = System.Drawing.Color.White
        Me.pl4.BorderColor = System.Drawing.Color.Gray
        Me.pl4.Controls.Add(Me.cbx48)
        Me.pl4.Controls.Add(Me.Button9)
        Me.pl4.Controls.Add(Me.cbx49)
        Me.pl4.Controls.Add(Me.Button10)
        Me.pl4.Controls.Add(Me.cbx46)
        Me.pl4.Controls.Add(Me.cbx47)
        Me.pl4.Controls.Add(Me.cbx44)
        Me.pl4.Controls.Add(Me.cbx45)
        Me.pl4.Controls.Add(Me.cbx42)
        Me.pl4.Controls.Add(Me.cbx43)
        Me.pl4.Controls.Add(Me.cbx40)
        Me.pl4.Controls.Add(Me.cbx41)
        Me.pl4.Controls.Add(Me.Label5)
        Me.pl4.Controls.Add(Me.cbx4liu)
        Me.pl4.Controls.Add(Me.cbx4san)
        Me.pl4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.pl4.Location = New System.Drawing.Point(3, 226)
        Me.pl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.pl4.Name = "pl4"
        Me.pl4.Size = New System.Drawing.Size(390, 51)
        Me.pl4.TabIndex = 24
        '
        'cbx48
        '
        Me.cbx48.AutoSize = True
        Me.cbx48.Location = New System.Drawing.Point(310, 31)
        Me.cbx48.Name = "cbx48"
        Me.cbx48.Size = New System.Drawing.Size(30, 16)
        Me.cbx48.TabIndex = 31
        Me.cbx48.Text = "8"
        Me.cbx48.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Location = New System.Drawing.Point(332, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(20, 23)
        Me.Button9.TabIndex = 23
        Me.Button9.Text = "全"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'cbx49
        '
        Me.cbx49.AutoSize = True
        Me.cbx49.Location = New System.Drawing.Point(347, 31)
        Me.cbx49.Name = "cbx49"
        Me.cbx49.Size = New System.Drawing.Size(30, 16)
        Me.cbx49.TabIndex = 32
        Me.cbx49.Text = "9"
        Me.cbx49.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Location = New System.Drawing.Point(361, 3)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(23, 23)
        Me.Button10.TabIndex = 24
        Me.Button10.Text = "清"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'cbx46
        '
        Me.cbx46.AutoSize = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
