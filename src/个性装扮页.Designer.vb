<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 个性装扮页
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
        Me.BGM = New System.Windows.Forms.TableLayoutPanel
        Me.PBGM = New System.Windows.Forms.Panel
        Me.自定义图片 = New System.Windows.Forms.LinkLabel
        Me.自定义色彩 = New System.Windows.Forms.LinkLabel
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel
        Me.B1 = New System.Windows.Forms.Button
        Me.B2 = New System.Windows.Forms.Button
        Me.B3 = New System.Windows.Forms.Button
        Me.B4 = New System.Windows.Forms.Button
        Me.B5 = New System.Windows.Forms.Button
        Me.B6 = New System.Windows.Forms.Button
        Me.B7 = New System.Windows.Forms.Button
        Me.B8 = New System.Windows.Forms.Button
        Me.B9 = New System.Windows.Forms.Button
        Me.B10 = New System.Windows.Forms.Button
        Me.标题栏 = New System.Windows.Forms.Panel
        Me.标题最小化 = New System.Windows.Forms.Button
        Me.标题最大化 = New System.Windows.Forms.Button
        Me.标题Tile = New System.Windows.Forms.Label
        Me.关闭 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel
        Me.Button1 = New System.Windows.Forms.Button
        Me.选择颜色 = New System.Windows.Forms.ColorDialog
        Me.选择图片 = New System.Windows.Forms.OpenFileDialog
        Me.BGM.SuspendLayout()
        Me.PBGM.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.标题栏.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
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
        Me.BGM.Size = New System.Drawing.Size(299, 181)
        Me.BGM.TabIndex = 1
        '
        'PBGM
        '
        Me.PBGM.AutoScroll = True
        Me.PBGM.BackColor = System.Drawing.Color.White
        Me.PBGM.Controls.Add(Me.自定义图片)
        Me.PBGM.Controls.Add(Me.自定义色彩)
        Me.PBGM.Controls.Add(Me.FlowLayoutPanel3)
        Me.PBGM.Location = New System.Drawing.Point(1, 36)
        Me.PBGM.Margin = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.PBGM.Name = "PBGM"
        Me.PBGM.Size = New System.Drawing.Size(297, 144)
        Me.PBGM.TabIndex = 0
        '
        '自定义图片
        '
        Me.自定义图片.AutoSize = True
        Me.自定义图片.Location = New System.Drawing.Point(215, 121)
        Me.自定义图片.Name = "自定义图片"
        Me.自定义图片.Size = New System.Drawing.Size(68, 17)
        Me.自定义图片.TabIndex = 18
        Me.自定义图片.TabStop = True
        Me.自定义图片.Text = "自定义图片"
        '
        '自定义色彩
        '
        Me.自定义色彩.AutoSize = True
        Me.自定义色彩.Location = New System.Drawing.Point(11, 121)
        Me.自定义色彩.Name = "自定义色彩"
        Me.自定义色彩.Size = New System.Drawing.Size(68, 17)
        Me.自定义色彩.TabIndex = 17
        Me.自定义色彩.TabStop = True
        Me.自定义色彩.Text = "自定义色彩"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.B1)
        Me.FlowLayoutPanel3.Controls.Add(Me.B2)
        Me.FlowLayoutPanel3.Controls.Add(Me.B3)
        Me.FlowLayoutPanel3.Controls.Add(Me.B4)
        Me.FlowLayoutPanel3.Controls.Add(Me.B5)
        Me.FlowLayoutPanel3.Controls.Add(Me.B6)
        Me.FlowLayoutPanel3.Controls.Add(Me.B7)
        Me.FlowLayoutPanel3.Controls.Add(Me.B8)
        Me.FlowLayoutPanel3.Controls.Add(Me.B9)
        Me.FlowLayoutPanel3.Controls.Add(Me.B10)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(11, 6)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(272, 112)
        Me.FlowLayoutPanel3.TabIndex = 16
        '
        'B1
        '
        Me.B1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.B1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B1.FlatAppearance.BorderSize = 0
        Me.B1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B1.Location = New System.Drawing.Point(2, 2)
        Me.B1.Margin = New System.Windows.Forms.Padding(2)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(50, 50)
        Me.B1.TabIndex = 12
        Me.B1.Tag = "13"
        Me.B1.UseVisualStyleBackColor = False
        '
        'B2
        '
        Me.B2.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.B2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B2.FlatAppearance.BorderSize = 0
        Me.B2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B2.Location = New System.Drawing.Point(56, 2)
        Me.B2.Margin = New System.Windows.Forms.Padding(2)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(50, 50)
        Me.B2.TabIndex = 14
        Me.B2.Tag = "23"
        Me.B2.UseVisualStyleBackColor = False
        '
        'B3
        '
        Me.B3.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.B3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B3.FlatAppearance.BorderSize = 0
        Me.B3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B3.Location = New System.Drawing.Point(110, 2)
        Me.B3.Margin = New System.Windows.Forms.Padding(2)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(50, 50)
        Me.B3.TabIndex = 13
        Me.B3.Tag = "15"
        Me.B3.UseVisualStyleBackColor = False
        '
        'B4
        '
        Me.B4.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.B4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B4.FlatAppearance.BorderSize = 0
        Me.B4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B4.Location = New System.Drawing.Point(164, 2)
        Me.B4.Margin = New System.Windows.Forms.Padding(2)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(50, 50)
        Me.B4.TabIndex = 15
        Me.B4.Tag = "24"
        Me.B4.UseVisualStyleBackColor = False
        '
        'B5
        '
        Me.B5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.B5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B5.FlatAppearance.BorderSize = 0
        Me.B5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B5.Location = New System.Drawing.Point(218, 2)
        Me.B5.Margin = New System.Windows.Forms.Padding(2)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(50, 50)
        Me.B5.TabIndex = 17
        Me.B5.Tag = "17"
        Me.B5.UseVisualStyleBackColor = False
        '
        'B6
        '
        Me.B6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.B6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B6.FlatAppearance.BorderSize = 0
        Me.B6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B6.Location = New System.Drawing.Point(2, 56)
        Me.B6.Margin = New System.Windows.Forms.Padding(2)
        Me.B6.Name = "B6"
        Me.B6.Size = New System.Drawing.Size(50, 50)
        Me.B6.TabIndex = 18
        Me.B6.Tag = "18"
        Me.B6.UseVisualStyleBackColor = False
        '
        'B7
        '
        Me.B7.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B7.FlatAppearance.BorderSize = 0
        Me.B7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B7.Location = New System.Drawing.Point(56, 56)
        Me.B7.Margin = New System.Windows.Forms.Padding(2)
        Me.B7.Name = "B7"
        Me.B7.Size = New System.Drawing.Size(50, 50)
        Me.B7.TabIndex = 19
        Me.B7.Tag = "19"
        Me.B7.UseVisualStyleBackColor = False
        '
        'B8
        '
        Me.B8.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.B8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B8.FlatAppearance.BorderSize = 0
        Me.B8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B8.Location = New System.Drawing.Point(110, 56)
        Me.B8.Margin = New System.Windows.Forms.Padding(2)
        Me.B8.Name = "B8"
        Me.B8.Size = New System.Drawing.Size(50, 50)
        Me.B8.TabIndex = 16
        Me.B8.Tag = "16"
        Me.B8.UseVisualStyleBackColor = False
        '
        'B9
        '
        Me.B9.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.B9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B9.FlatAppearance.BorderSize = 0
        Me.B9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B9.Location = New System.Drawing.Point(164, 56)
        Me.B9.Margin = New System.Windows.Forms.Padding(2)
        Me.B9.Name = "B9"
        Me.B9.Size = New System.Drawing.Size(50, 50)
        Me.B9.TabIndex = 20
        Me.B9.Tag = "21"
        Me.B9.UseVisualStyleBackColor = False
        '
        'B10
        '
        Me.B10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.B10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B10.FlatAppearance.BorderSize = 0
        Me.B10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B10.Location = New System.Drawing.Point(218, 56)
        Me.B10.Margin = New System.Windows.Forms.Padding(2)
        Me.B10.Name = "B10"
        Me.B10.Size = New System.Drawing.Size(50, 50)
        Me.B10.TabIndex = 21
        Me.B10.Tag = "22"
        Me.B10.UseVisualStyleBackColor = False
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
        Me.标题栏.Size = New System.Drawing.Size(297, 35)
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
        Me.标题最小化.Location = New System.Drawing.Point(201, 0)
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
        Me.标题最大化.Location = New System.Drawing.Point(233, 0)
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
        Me.标题Tile.Size = New System.Drawing.Size(150, 35)
        Me.标题Tile.TabIndex = 2
        Me.标题Tile.Text = "个性装扮"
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
        Me.关闭.Location = New System.Drawing.Point(265, 0)
        Me.关闭.Name = "关闭"
        Me.关闭.Size = New System.Drawing.Size(32, 35)
        Me.关闭.TabIndex = 0
        Me.关闭.TabStop = False
        Me.关闭.Text = "X"
        Me.关闭.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(951, 670)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(252, 174)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "颜色表"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox2)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox1)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 19)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(246, 152)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(65, 38)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(74, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(65, 38)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FlowLayoutPanel2)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.Location = New System.Drawing.Point(948, 477)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(252, 174)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "按钮样式"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel2.Controls.Add(Me.Button1)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(3, 19)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(246, 152)
        Me.FlowLayoutPanel2.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 29)
        Me.Button1.TabIndex = 99
        Me.Button1.TabStop = False
        Me.Button1.Text = "确定"
        Me.Button1.UseVisualStyleBackColor = False
        '
        '选择颜色
        '
        Me.选择颜色.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        '
        '选择图片
        '
        Me.选择图片.FileName = "图片文件"
        Me.选择图片.Filter = "图片文件|*.jpg;*.png;*bmp"
        '
        '个性装扮页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1229, 853)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BGM)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "个性装扮页"
        Me.Text = "个性装扮页"
        Me.TopMost = True
        Me.BGM.ResumeLayout(False)
        Me.PBGM.ResumeLayout(False)
        Me.PBGM.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.标题栏.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BGM As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PBGM As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents 标题栏 As System.Windows.Forms.Panel
    Friend WithEvents 标题最小化 As System.Windows.Forms.Button
    Friend WithEvents 标题最大化 As System.Windows.Forms.Button
    Friend WithEvents 标题Tile As System.Windows.Forms.Label
    Friend WithEvents 关闭 As System.Windows.Forms.Button
    Friend WithEvents 自定义图片 As System.Windows.Forms.LinkLabel
    Friend WithEvents 自定义色彩 As System.Windows.Forms.LinkLabel
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents B1 As System.Windows.Forms.Button
    Friend WithEvents B2 As System.Windows.Forms.Button
    Friend WithEvents B3 As System.Windows.Forms.Button
    Friend WithEvents B4 As System.Windows.Forms.Button
    Friend WithEvents B5 As System.Windows.Forms.Button
    Friend WithEvents B6 As System.Windows.Forms.Button
    Friend WithEvents B7 As System.Windows.Forms.Button
    Friend WithEvents B8 As System.Windows.Forms.Button
    Friend WithEvents B9 As System.Windows.Forms.Button
    Friend WithEvents B10 As System.Windows.Forms.Button
    Friend WithEvents 选择颜色 As System.Windows.Forms.ColorDialog
    Friend WithEvents 选择图片 As System.Windows.Forms.OpenFileDialog
End Class
