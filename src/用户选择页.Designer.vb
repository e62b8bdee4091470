<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 用户选择页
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
        Me.用户Panel6 = New System.Windows.Forms.Panel()
        Me.User6 = New System.Windows.Forms.Label()
        Me.UserOpen6 = New System.Windows.Forms.LinkLabel()
        Me.UserPic6 = New System.Windows.Forms.PictureBox()
        Me.用户Panel5 = New System.Windows.Forms.Panel()
        Me.User5 = New System.Windows.Forms.Label()
        Me.UserOpen5 = New System.Windows.Forms.LinkLabel()
        Me.UserPic5 = New System.Windows.Forms.PictureBox()
        Me.用户Panel4 = New System.Windows.Forms.Panel()
        Me.User4 = New System.Windows.Forms.Label()
        Me.UserOpen4 = New System.Windows.Forms.LinkLabel()
        Me.UserPic4 = New System.Windows.Forms.PictureBox()
        Me.当前用户Label = New System.Windows.Forms.Label()
        Me.用户Panel3 = New System.Windows.Forms.Panel()
        Me.User3 = New System.Windows.Forms.Label()
        Me.UserOpen3 = New System.Windows.Forms.LinkLabel()
        Me.UserPic3 = New System.Windows.Forms.PictureBox()
        Me.用户Panel2 = New System.Windows.Forms.Panel()
        Me.User2 = New System.Windows.Forms.Label()
        Me.UserOpen2 = New System.Windows.Forms.LinkLabel()
        Me.UserPic2 = New System.Windows.Forms.PictureBox()
        Me.用户Panel1 = New System.Windows.Forms.Panel()
        Me.User1 = New System.Windows.Forms.Label()
        Me.UserOpen1 = New System.Windows.Forms.LinkLabel()
        Me.UserPic1 = New System.Windows.Forms.PictureBox()
        Me.标题栏 = New System.Windows.Forms.Panel()
        Me.标题最小化 = New System.Windows.Forms.Button()
        Me.标题最大化 = New System.Windows.Forms.Button()
        Me.标题Tile = New System.Windows.Forms.Label()
        Me.关闭 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.当前用户显示处理 = New System.Windows.Forms.Button()
        Me.BGM.SuspendLayout()
        Me.PBGM.SuspendLayout()
        Me.用户Panel6.SuspendLayout()
        CType(Me.UserPic6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.用户Panel5.SuspendLayout()
        CType(Me.UserPic5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.用户Panel4.SuspendLayout()
        CType(Me.UserPic4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.用户Panel3.SuspendLayout()
        CType(Me.UserPic3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.用户Panel2.SuspendLayout()
        CType(Me.UserPic2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.用户Panel1.SuspendLayout()
        CType(Me.UserPic1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BGM.Size = New System.Drawing.Size(471, 356)
        Me.BGM.TabIndex = 1
        '
        'PBGM
        '
        Me.PBGM.AutoScroll = True
        Me.PBGM.BackColor = System.Drawing.Color.White
        Me.PBGM.Controls.Add(Me.用户Panel6)
        Me.PBGM.Controls.Add(Me.用户Panel5)
        Me.PBGM.Controls.Add(Me.用户Panel4)
        Me.PBGM.Controls.Add(Me.当前用户Label)
        Me.PBGM.Controls.Add(Me.用户Panel3)
        Me.PBGM.Controls.Add(Me.用户Panel2)
        Me.PBGM.Controls.Add(Me.用户Panel1)
        Me.PBGM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBGM.Location = New System.Drawing.Point(1, 36)
        Me.PBGM.Margin = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.PBGM.Name = "PBGM"
        Me.PBGM.Size = New System.Drawing.Size(469, 319)
        Me.PBGM.TabIndex = 0
        '
        '用户Panel6
        '
        Me.用户Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.用户Panel6.Controls.Add(Me.User6)
        Me.用户Panel6.Controls.Add(Me.UserOpen6)
        Me.用户Panel6.Controls.Add(Me.UserPic6)
        Me.用户Panel6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.用户Panel6.Location = New System.Drawing.Point(237, 224)
        Me.用户Panel6.Name = "用户Panel6"
        Me.用户Panel6.Size = New System.Drawing.Size(228, 90)
        Me.用户Panel6.TabIndex = 9
        '
        'User6
        '
        Me.User6.Location = New System.Drawing.Point(90, 57)
        Me.User6.Name = "User6"
        Me.User6.Size = New System.Drawing.Size(133, 17)
        Me.User6.TabIndex = 10
        Me.User6.Text = "User6"
        '
        'UserOpen6
        '
        Me.UserOpen6.AutoSize = True
        Me.UserOpen6.Location = New System.Drawing.Point(191, 4)
        Me.UserOpen6.Name = "UserOpen6"
        Me.UserOpen6.Size = New System.Drawing.Size(32, 17)
        Me.UserOpen6.TabIndex = 7
        Me.UserOpen6.TabStop = True
        Me.UserOpen6.Tag = "6"
        Me.UserOpen6.Text = "切换"
        '
        'UserPic6
        '
        Me.UserPic6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.UserPic6.Location = New System.Drawing.Point(4, 4)
        Me.UserPic6.Name = "UserPic6"
        Me.UserPic6.Size = New System.Drawing.Size(80, 80)
        Me.UserPic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UserPic6.TabIndex = 0
        Me.UserPic6.TabStop = False
        '
        '用户Panel5
        '
        Me.用户Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.用户Panel5.Controls.Add(Me.User5)
        Me.用户Panel5.Controls.Add(Me.UserOpen5)
        Me.用户Panel5.Controls.Add(Me.UserPic5)
        Me.用户Panel5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.用户Panel5.Location = New System.Drawing.Point(3, 224)
        Me.用户Panel5.Name = "用户Panel5"
        Me.用户Panel5.Size = New System.Drawing.Size(228, 90)
        Me.用户Panel5.TabIndex = 8
        '
        'User5
        '
        Me.User5.Location = New System.Drawing.Point(90, 57)
        Me.User5.Name = "User5"
        Me.User5.Size = New System.Drawing.Size(133, 17)
        Me.User5.TabIndex = 12
        Me.User5.Text = "User5"
        '
        'UserOpen5
        '
        Me.UserOpen5.AutoSize = True
        Me.UserOpen5.Location = New System.Drawing.Point(191, 4)
        Me.UserOpen5.Name = "UserOpen5"
        Me.UserOpen5.Size = New System.Drawing.Size(32, 17)
        Me.UserOpen5.TabIndex = 7
        Me.UserOpen5.TabStop = True
        Me.UserOpen5.Tag = "5"
        Me.UserOpen5.Text = "切换"
        '
        'UserPic5
        '
        Me.UserPic5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.UserPic5.Location = New System.Drawing.Point(4, 4)
        Me.UserPic5.Name = "UserPic5"
        Me.UserPic5.Size = New System.Drawing.Size(80, 80)
        Me.UserPic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UserPic5.TabIndex = 0
        Me.UserPic5.TabStop = False
        '
        '用户Panel4
        '
        Me.用户Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.用户Panel4.Controls.Add(Me.User4)
        Me.用户Panel4.Controls.Add(Me.UserOpen4)
        Me.用户Panel4.Controls.Add(Me.UserPic4)
        Me.用户Panel4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.用户Panel4.Location = New System.Drawing.Point(237, 128)
        Me.用户Panel4.Name = "用户Panel4"
        Me.用户Panel4.Size = New System.Drawing.Size(228, 90)
        Me.用户Panel4.TabIndex = 7
        '
        'User4
        '
        Me.User4.Location = New System.Drawing.Point(90, 54)
        Me.User4.Name = "User4"
        Me.User4.Size = New System.Drawing.Size(133, 17)
        Me.User4.TabIndex = 9
        Me.User4.Text = "User4"
        '
        'UserOpen4
        '
        Me.UserOpen4.AutoSize = True
        Me.UserOpen4.Location = New System.Drawing.Point(191, 4)
        Me.UserOpen4.Name = "UserOpen4"
        Me.UserOpen4.Size = New System.Drawing.Size(32, 17)
        Me.UserOpen4.TabIndex = 7
        Me.UserOpen4.TabStop = True
        Me.UserOpen4.Tag = "4"
        Me.UserOpen4.Text = "切换"
        '
        'UserPic4
        '
        Me.UserPic4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.UserPic4.Location = New System.Drawing.Point(4, 4)
        Me.UserPic4.Name = "UserPic4"
        Me.UserPic4.Size = New System.Drawing.Size(80, 80)
        Me.UserPic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UserPic4.TabIndex = 0
        Me.UserPic4.TabStop = False
        '
        '当前用户Label
        '
        Me.当前用户Label.AutoSize = True
        Me.当前用户Label.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.当前用户Label.Location = New System.Drawing.Point(9, 8)
        Me.当前用户Label.Name = "当前用户Label"
        Me.当前用户Label.Size = New System.Drawing.Size(68, 17)
        Me.当前用户Label.TabIndex = 4
        Me.当前用户Label.Text = "当前用户："
        '
        '用户Panel3
        '
        Me.用户Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.用户Panel3.Controls.Add(Me.User3)
        Me.用户Panel3.Controls.Add(Me.UserOpen3)
        Me.用户Panel3.Controls.Add(Me.UserPic3)
        Me.用户Panel3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.用户Panel3.Location = New System.Drawing.Point(3, 128)
        Me.用户Panel3.Name = "用户Panel3"
        Me.用户Panel3.Size = New System.Drawing.Size(228, 90)
        Me.用户Panel3.TabIndex = 6
        '
        'User3
        '
        Me.User3.Location = New System.Drawing.Point(90, 54)
        Me.User3.Name = "User3"
        Me.User3.Size = New System.Drawing.Size(133, 17)
        Me.User3.TabIndex = 11
        Me.User3.Text = "User3"
        '
        'UserOpen3
        '
        Me.UserOpen3.AutoSize = True
        Me.UserOpen3.Location = New System.Drawing.Point(191, 4)
        Me.UserOpen3.Name = "UserOpen3"
        Me.UserOpen3.Size = New System.Drawing.Size(32, 17)
        Me.UserOpen3.TabIndex = 7
        Me.UserOpen3.TabStop = True
        Me.UserOpen3.Tag = "3"
        Me.UserOpen3.Text = "切换"
        '
        'UserPic3
        '
        Me.UserPic3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.UserPic3.Location = New System.Drawing.Point(4, 4)
        Me.UserPic3.Name = "UserPic3"
        Me.UserPic3.Size = New System.Drawing.Size(80, 80)
        Me.UserPic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UserPic3.TabIndex = 0
        Me.UserPic3.TabStop = False
        '
        '用户Panel2
        '
        Me.用户Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.用户Panel2.Controls.Add(Me.User2)
        Me.用户Panel2.Controls.Add(Me.UserOpen2)
        Me.用户Panel2.Controls.Add(Me.UserPic2)
        Me.用户Panel2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.用户Panel2.Location = New System.Drawing.Point(237, 32)
        Me.用户Panel2.Name = "用户Panel2"
        Me.用户Panel2.Size = New System.Drawing.Size(228, 90)
        Me.用户Panel2.TabIndex = 5
        '
        'User2
        '
        Me.User2.Location = New System.Drawing.Point(90, 56)
        Me.User2.Name = "User2"
        Me.User2.Size = New System.Drawing.Size(133, 17)
        Me.User2.TabIndex = 8
        Me.User2.Text = "User2"
        '
        'UserOpen2
        '
        Me.UserOpen2.AutoSize = True
        Me.UserOpen2.Location = New System.Drawing.Point(191, 4)
        Me.UserOpen2.Name = "UserOpen2"
        Me.UserOpen2.Size = New System.Drawing.Size(32, 17)
        Me.UserOpen2.TabIndex = 7
        Me.UserOpen2.TabStop = True
        Me.UserOpen2.Tag = "2"
        Me.UserOpen2.Text = "切换"
        '
        'UserPic2
        '
        Me.UserPic2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.UserPic2.Location = New System.Drawing.Point(4, 4)
        Me.UserPic2.Name = "UserPic2"
        Me.UserPic2.Size = New System.Drawing.Size(80, 80)
        Me.UserPic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UserPic2.TabIndex = 0
        Me.UserPic2.TabStop = False
        '
        '用户Panel1
        '
        Me.用户Panel1.BackColor = System.Drawing.Color.Beige
        Me.用户Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.用户Panel1.Controls.Add(Me.User1)
        Me.用户Panel1.Controls.Add(Me.UserOpen1)
        Me.用户Panel1.Controls.Add(Me.UserPic1)
        Me.用户Panel1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.用户Panel1.Location = New System.Drawing.Point(3, 32)
        Me.用户Panel1.Name = "用户Panel1"
        Me.用户Panel1.Size = New System.Drawing.Size(228, 90)
        Me.用户Panel1.TabIndex = 0
        '
        'User1
        '
        Me.User1.Location = New System.Drawing.Point(90, 56)
        Me.User1.Name = "User1"
        Me.User1.Size = New System.Drawing.Size(133, 17)
        Me.User1.TabIndex = 7
        Me.User1.Text = "User1"
        '
        'UserOpen1
        '
        Me.UserOpen1.AutoSize = True
        Me.UserOpen1.Location = New System.Drawing.Point(191, 4)
        Me.UserOpen1.Name = "UserOpen1"
        Me.UserOpen1.Size = New System.Drawing.Size(32, 17)
        Me.UserOpen1.TabIndex = 6
        Me.UserOpen1.TabStop = True
        Me.UserOpen1.Tag = "1"
        Me.UserOpen1.Text = "切换"
        '
        'UserPic1
        '
        Me.UserPic1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.UserPic1.Location = New System.Drawing.Point(4, 4)
        Me.UserPic1.Name = "UserPic1"
        Me.UserPic1.Size = New System.Drawing.Size(80, 80)
        Me.UserPic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UserPic1.TabIndex = 0
        Me.UserPic1.TabStop = False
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
        Me.标题栏.Size = New System.Drawing.Size(469, 35)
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
        Me.标题最小化.Location = New System.Drawing.Point(373, 0)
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
        Me.标题最大化.Location = New System.Drawing.Point(405, 0)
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
        Me.标题Tile.Text = "选择用户"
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
        Me.关闭.Location = New System.Drawing.Point(437, 0)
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
        Me.GroupBox1.Location = New System.Drawing.Point(812, 229)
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
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 17)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(246, 154)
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
        Me.GroupBox2.Location = New System.Drawing.Point(809, 36)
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
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(3, 17)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(246, 154)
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
        '当前用户显示处理
        '
        Me.当前用户显示处理.Location = New System.Drawing.Point(505, 36)
        Me.当前用户显示处理.Name = "当前用户显示处理"
        Me.当前用户显示处理.Size = New System.Drawing.Size(104, 43)
        Me.当前用户显示处理.TabIndex = 6
        Me.当前用户显示处理.Text = "当前用户处理"
        Me.当前用户显示处理.UseVisualStyleBackColor = True
        '
        '用户选择页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1182, 865)
        Me.Controls.Add(Me.当前用户显示处理)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BGM)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "用户选择页"
        Me.Text = "选择用户"
        Me.TopMost = True
        Me.BGM.ResumeLayout(False)
        Me.PBGM.ResumeLayout(False)
        Me.PBGM.PerformLayout()
        Me.用户Panel6.ResumeLayout(False)
        Me.用户Panel6.PerformLayout()
        CType(Me.UserPic6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.用户Panel5.ResumeLayout(False)
        Me.用户Panel5.PerformLayout()
        CType(Me.UserPic5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.用户Panel4.ResumeLayout(False)
        Me.用户Panel4.PerformLayout()
        CType(Me.UserPic4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.用户Panel3.ResumeLayout(False)
        Me.用户Panel3.PerformLayout()
        CType(Me.UserPic3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.用户Panel2.ResumeLayout(False)
        Me.用户Panel2.PerformLayout()
        CType(Me.UserPic2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.用户Panel1.ResumeLayout(False)
        Me.用户Panel1.PerformLayout()
        CType(Me.UserPic1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents 用户Panel1 As System.Windows.Forms.Panel
    Friend WithEvents 用户Panel2 As System.Windows.Forms.Panel
    Friend WithEvents UserPic2 As System.Windows.Forms.PictureBox
    Friend WithEvents 当前用户Label As System.Windows.Forms.Label
    Friend WithEvents UserPic1 As System.Windows.Forms.PictureBox
    Friend WithEvents 用户Panel6 As System.Windows.Forms.Panel
    Friend WithEvents UserPic6 As System.Windows.Forms.PictureBox
    Friend WithEvents 用户Panel5 As System.Windows.Forms.Panel
    Friend WithEvents UserPic5 As System.Windows.Forms.PictureBox
    Friend WithEvents 用户Panel4 As System.Windows.Forms.Panel
    Friend WithEvents UserPic4 As System.Windows.Forms.PictureBox
    Friend WithEvents 用户Panel3 As System.Windows.Forms.Panel
    Friend WithEvents UserPic3 As System.Windows.Forms.PictureBox
    Friend WithEvents UserOpen6 As System.Windows.Forms.LinkLabel
    Friend WithEvents UserOpen5 As System.Windows.Forms.LinkLabel
    Friend WithEvents UserOpen4 As System.Windows.Forms.LinkLabel
    Friend WithEvents UserOpen3 As System.Windows.Forms.LinkLabel
    Friend WithEvents UserOpen2 As System.Windows.Forms.LinkLabel
    Friend WithEvents UserOpen1 As System.Windows.Forms.LinkLabel
    Friend WithEvents User6 As System.Windows.Forms.Label
    Friend WithEvents User5 As System.Windows.Forms.Label
    Friend WithEvents User4 As System.Windows.Forms.Label
    Friend WithEvents User3 As System.Windows.Forms.Label
    Friend WithEvents User2 As System.Windows.Forms.Label
    Friend WithEvents User1 As System.Windows.Forms.Label
    Friend WithEvents 当前用户显示处理 As System.Windows.Forms.Button
End Class
