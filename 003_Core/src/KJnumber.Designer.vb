<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KJnumber
    Inherits System.Windows.Forms.UserControl

    'KJnumber 重写 Dispose 以清理组件列表。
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

    '注意: 以下程序过程是 Windows 窗体设计器必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'KJnumber
        '
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DoubleBuffered = True
        Me.Name = "KJnumber"
        Me.Size = New System.Drawing.Size(378, 70)
        Me.ResumeLayout(False)

    End Sub

End Class
