<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 程序设置页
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BGM = New System.Windows.Forms.TableLayoutPanel()
        Me.PBGM = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.加载隐藏文件夹 = New System.Windows.Forms.CheckBox()
        Me.开机启动 = New System.Windows.Forms.CheckBox()
        Me.窗口置顶 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.文件夹视图2 = New System.Windows.Forms.RadioButton()
        Me.文件夹视图1 = New System.Windows.Forms.RadioButton()
        Me.文件夹视图0 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.关闭时1 = New System.Windows.Forms.RadioButton()
        Me.关闭时0 = New System.Windows.Forms.RadioButton()
        Me.标题栏 = New System.Windows.Forms.Panel()
        Me.标题最小化 = New System.Windows.Forms.Button()
        Me.标题最大化 = New System.Windows.Forms.Button()
        Me.标题Tile = New System.Windows.Forms.Label()
        Me.关闭 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.BGM.SuspendLayout()
        Me.PBGM.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.标题栏.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BGM
        '
        Me.BGM.BackColor = System.Drawing.Color.Black
        Me.BGM.ColumnCount = 1
        Me.BGM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.BGM.Controls.Add(Me.PBGM, 0, 1)
        Me.BGM.Controls.Add(Me.标题栏, 0, 0)
        Me.BGM.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BGM.Location = New System.Drawing.Point(0, 0)
        Me.BGM.Name = "BGM"
        Me.BGM.RowCount = 2
        Me.BGM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.BGM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 270.0!))
        Me.BGM.Size = New System.Drawing.Size(472, 343)
        Me.BGM.TabIndex = 2
        '
        'PBGM
        '
        Me.PBGM.AutoScroll = True
        Me.PBGM.BackColor = System.Drawing.Color.White
        Me.PBGM.Controls.Add(Me.FlowLayoutPanel1)
        Me.PBGM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBGM.Location = New System.Drawing.Point(1, 36)
        Me.PBGM.Margin = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.PBGM.Name = "PBGM"
        Me.PBGM.Size = New System.Drawing.Size(470, 306)
        Me.PBGM.TabIndex = 0
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox1)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox2)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox3)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(470, 306)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.加载隐藏文件夹)
        Me.GroupBox1.Controls.Add(Me.开机启动)
        Me.GroupBox1.Controls.Add(Me.窗口置顶)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 3)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(439, 102)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "常规"
        '
        '加载隐藏文件夹
        '
        Me.加载隐藏文件夹.AutoSize = True
        Me.加载隐藏文件夹.Location = New System.Drawing.Point(6, 76)
        Me.加载隐藏文件夹.Name = "加载隐藏文件夹"
        Me.加载隐藏文件夹.Size = New System.Drawing.Size(171, 21)
        Me.加载隐藏文件夹.TabIndex = 2
        Me.加载隐藏文件夹.Text = "左侧允许加载隐藏的文件夹"
        Me.加载隐藏文件夹.UseVisualStyleBackColor = True
        '
        '开机启动
        '
        Me.开机启动.AutoSize = True
        Me.开机启动.Location = New System.Drawing.Point(6, 49)
        Me.开机启动.Name = "开机启动"
        Me.开机启动.Size = New System.Drawing.Size(99, 21)
        Me.开机启动.TabIndex = 1
        Me.开机启动.Text = "开机自动运行"
        Me.开机启动.UseVisualStyleBackColor = True
        '
        '窗口置顶
        '
        Me.窗口置顶.AutoSize = True
        Me.窗口置顶.Location = New System.Drawing.Point(6, 22)
        Me.窗口置顶.Name = "窗口置顶"
        Me.窗口置顶.Size = New System.Drawing.Size(75, 21)
        Me.窗口置顶.TabIndex = 0
        Me.窗口置顶.Text = "窗口置顶"
        Me.窗口置顶.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.文件夹视图2)
        Me.GroupBox2.Controls.Add(Me.文件夹视图1)
        Me.GroupBox2.Controls.Add(Me.文件夹视图0)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 111)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(439, 100)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "目录浏览方式："
        '
        '文件夹视图2
        '
        Me.文件夹视图2.AutoSize = True
        Me.文件夹视图2.Location = New System.Drawing.Point(6, 76)
        Me.文件夹视图2.Name = "文件夹视图2"
        Me.文件夹视图2.Size = New System.Drawing.Size(74, 21)
        Me.文件夹视图2.TabIndex = 2
        Me.文件夹视图2.Tag = "4"
        Me.文件夹视图2.Text = "详细信息"
        Me.文件夹视图2.UseVisualStyleBackColor = True
        '
        '文件夹视图1
        '
        Me.文件夹视图1.AutoSize = True
        Me.文件夹视图1.Checked = True
        Me.文件夹视图1.Location = New System.Drawing.Point(6, 49)
        Me.文件夹视图1.Name = "文件夹视图1"
        Me.文件夹视图1.Size = New System.Drawing.Size(50, 21)
        Me.文件夹视图1.TabIndex = 1
        Me.文件夹视图1.TabStop = True
        Me.文件夹视图1.Tag = "2"
        Me.文件夹视图1.Text = "图标"
        Me.文件夹视图1.UseVisualStyleBackColor = True
        '
        '文件夹视图0
        '
        Me.文件夹视图0.AutoSize = True
        Me.文件夹视图0.Location = New System.Drawing.Point(6, 22)
        Me.文件夹视图0.Name = "文件夹视图0"
        Me.文件夹视图0.Size = New System.Drawing.Size(194, 21)
        Me.文件夹视图0.TabIndex = 0
        Me.文件夹视图0.Tag = "0"
        Me.文件夹视图0.Text = "自适应视图(仅支持WIN10系统)"
        Me.文件夹视图0.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.关闭时1)
        Me.GroupBox3.Controls.Add(Me.关闭时0)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 217)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(439, 77)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "关闭主面板："
        '
        '关闭时1
        '
        Me.关闭时1.AutoSize = True
        Me.关闭时1.Location = New System.Drawing.Point(6, 49)
        Me.关闭时1.Name = "关闭时1"
        Me.关闭时1.Size = New System.Drawing.Size(74, 21)
        Me.关闭时1.TabIndex = 1
        Me.关闭时1.Tag = "1"
        Me.关闭时1.Text = "退出程序"
        Me.关闭时1.UseVisualStyleBackColor = True
        '
        '关闭时0
        '
        Me.关闭时0.AutoSize = True
        Me.关闭时0.Checked = True
        Me.关闭时0.Location = New System.Drawing.Point(6, 22)
        Me.关闭时0.Name = "关闭时0"
        Me.关闭时0.Size = New System.Drawing.Size(122, 21)
        Me.关闭时0.TabIndex = 0
        Me.关闭时0.TabStop = True
        Me.关闭时0.Tag = "0"
        Me.关闭时0.Text = "最小化到系统托盘"
        Me.关闭时0.UseVisualStyleBackColor = True
        '
        '标题栏
        '
        Me.标题栏.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.标题栏.Controls.Add(Me.标题最小化)
        Me.标题栏.Controls.Add(Me.标题最大化)
        Me.标题栏.Controls.Add(Me.标题Tile)
        Me.标题栏.Controls.Add(Me.关闭)
        Me.标题栏.Dock = System.Windows.Forms.DockStyle.Fill
        Me.标题栏.Location = New System.Drawing.Point(1, 1)
        Me.标题栏.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.标题栏.Name = "标题栏"
        Me.标题栏.Size = New System.Drawing.Size(470, 35)
        Me.标题栏.TabIndex = 1
        '
        '标题最小化
        '
        Me.标题最小化.BackColor = System.Drawing.Color.Transparent
        Me.标题最小化.Dock = System.Windows.Forms.DockStyle.Right
        Me.标题最小化.FlatAppearance.BorderSize = 0
        Me.标题最小化.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.标题最小化.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.标题最小化.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.标题最小化.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.标题最小化.ForeColor = System.Drawing.Color.White
        Me.标题最小化.Location = New System.Drawing.Point(374, 0)
        Me.标题最小化.Name = "标题最小化"
        Me.标题最小化.Size = New System.Drawing.Size(32, 35)
        Me.标题最小化.TabIndex = 1
        Me.标题最小化.Text = "_"
        Me.标题最小化.UseVisualStyleBackColor = False
        '
        '标题最大化
        '
        Me.标题最大化.BackColor = System.Drawing.Color.Transparent
        Me.标题最大化.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.标题最大化.Dock = System.Windows.Forms.DockStyle.Right
        Me.标题最大化.FlatAppearance.BorderSize = 0
        Me.标题最大化.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.标题最大化.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.标题最大化.ForeColor = System.Drawing.Color.White
        Me.标题最大化.Location = New System.Drawing.Point(406, 0)
        Me.标题最大化.Name = "标题最大化"
        Me.标题最大化.Size = New System.Drawing.Size(32, 35)
        Me.标题最大化.TabIndex = 2
        Me.标题最大化.Text = "□"
        Me.标题最大化.UseVisualStyleBackColor = False
        Me.标题最大化.Visible = False
        '
        '标题Tile
        '
        Me.标题Tile.BackColor = System.Drawing.Color.Transparent
        Me.标题Tile.Dock = System.Windows.Forms.DockStyle.Left
        Me.标题Tile.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.标题Tile.ForeColor = System.Drawing.Color.White
        Me.标题Tile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.标题Tile.Location = New System.Drawing.Point(0, 0)
        Me.标题Tile.Name = "标题Tile"
        Me.标题Tile.Size = New System.Drawing.Size(171, 35)
        Me.标题Tile.TabIndex = 2
        Me.标题Tile.Text = "通用设置"
        Me.标题Tile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '关闭
        '
        Me.关闭.BackColor = System.Drawing.Color.Transparent
        Me.关闭.Dock = System.Windows.Forms.DockStyle.Right
        Me.关闭.FlatAppearance.BorderSize = 0
        Me.关闭.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.关闭.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.关闭.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.关闭.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.关闭.ForeColor = System.Drawing.Color.White
        Me.关闭.Location = New System.Drawing.Point(438, 0)
        Me.关闭.Name = "关闭"
        Me.关闭.Size = New System.Drawing.Size(32, 35)
        Me.关闭.TabIndex = 0
        Me.关闭.TabStop = False
        Me.关闭.Text = "X"
        Me.关闭.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(776, 474)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        '程序设置页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(976, 748)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.BGM)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "程序设置页"
        Me.Text = "通用设置"
        Me.TopMost = True
        Me.BGM.ResumeLayout(False)
        Me.PBGM.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.标题栏.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BGM As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PBGM As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents 标题栏 As System.Windows.Forms.Panel
    Friend WithEvents 标题最小化 As System.Windows.Forms.Button
    Friend WithEvents 标题最大化 As System.Windows.Forms.Button
    Friend WithEvents 标题Tile As System.Windows.Forms.Label
    Friend WithEvents 关闭 As System.Windows.Forms.Button
    Friend WithEvents 窗口置顶 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents 文件夹视图2 As System.Windows.Forms.RadioButton
    Friend WithEvents 文件夹视图1 As System.Windows.Forms.RadioButton
    Friend WithEvents 文件夹视图0 As System.Windows.Forms.RadioButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents 开机启动 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents 关闭时1 As System.Windows.Forms.RadioButton
    Friend WithEvents 关闭时0 As System.Windows.Forms.RadioButton
    Friend WithEvents 加载隐藏文件夹 As System.Windows.Forms.CheckBox
End Class
