<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 备用页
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(备用页))
        Me.BGM = New System.Windows.Forms.TableLayoutPanel()
        Me.PBGM = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.打赏开关 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.版本Label = New System.Windows.Forms.Label()
        Me.IEVERLabel = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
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
        Me.BGM.SuspendLayout()
        Me.PBGM.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BGM.Size = New System.Drawing.Size(327, 480)
        Me.BGM.TabIndex = 1
        '
        'PBGM
        '
        Me.PBGM.AutoScroll = True
        Me.PBGM.BackColor = System.Drawing.Color.White
        Me.PBGM.Controls.Add(Me.TabControl1)
        Me.PBGM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBGM.Location = New System.Drawing.Point(1, 36)
        Me.PBGM.Margin = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.PBGM.Name = "PBGM"
        Me.PBGM.Size = New System.Drawing.Size(325, 443)
        Me.PBGM.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(319, 436)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.打赏开关)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.PictureBox4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(311, 406)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "打赏"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        '打赏开关
        '
        Me.打赏开关.AutoSize = True
        Me.打赏开关.Location = New System.Drawing.Point(12, 370)
        Me.打赏开关.Name = "打赏开关"
        Me.打赏开关.Size = New System.Drawing.Size(135, 21)
        Me.打赏开关.TabIndex = 2
        Me.打赏开关.Text = "隐藏主界面打赏按钮"
        Me.打赏开关.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 263)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(296, 85)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "微信扫一扫，求打赏支持，任意金额都可以 。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本程序永久免费，无任何功能" &
    "限制。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "希望得到您的支持，我们将为您呈现更多精彩的内容。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(54, 43)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.FlowLayoutPanel3)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.LinkLabel1)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(311, 406)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "关于"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(76, 155)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 68)
        Me.Label5.TabIndex = 104
        Me.Label5.Text = "环境需求：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "系统：Windows7 及以上" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IE：9.0及以上" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NET运行库：4.0"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel3.Controls.Add(Me.版本Label)
        Me.FlowLayoutPanel3.Controls.Add(Me.IEVERLabel)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(73, 21)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(167, 90)
        Me.FlowLayoutPanel3.TabIndex = 103
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 1, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "文件管理器X"
        '
        '版本Label
        '
        Me.版本Label.Location = New System.Drawing.Point(3, 28)
        Me.版本Label.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.版本Label.Name = "版本Label"
        Me.版本Label.Size = New System.Drawing.Size(151, 17)
        Me.版本Label.TabIndex = 2
        Me.版本Label.Text = "当前版本：20180730"
        '
        'IEVERLabel
        '
        Me.IEVERLabel.Location = New System.Drawing.Point(3, 55)
        Me.IEVERLabel.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.IEVERLabel.Name = "IEVERLabel"
        Me.IEVERLabel.Size = New System.Drawing.Size(151, 17)
        Me.IEVERLabel.TabIndex = 103
        Me.IEVERLabel.Text = "IE版本：xxxx"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.Location = New System.Drawing.Point(134, 237)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 29)
        Me.Button3.TabIndex = 102
        Me.Button3.TabStop = False
        Me.Button3.Text = "检查更新"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(246, 21)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(56, 17)
        Me.LinkLabel1.TabIndex = 101
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "官方网站"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.Location = New System.Drawing.Point(222, 237)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 29)
        Me.Button2.TabIndex = 100
        Me.Button2.TabStop = False
        Me.Button2.Text = "打赏作者"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 272)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(294, 126)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "联系作者："
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 17)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "示例团队出品"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Email：contact@mail.example"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "QQ：10000000"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(17, 21)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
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
        Me.标题栏.Size = New System.Drawing.Size(325, 35)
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
        Me.标题最小化.Location = New System.Drawing.Point(229, 0)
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
        Me.标题最大化.Location = New System.Drawing.Point(261, 0)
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
        Me.标题Tile.Text = "关于"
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
        Me.关闭.Location = New System.Drawing.Point(293, 0)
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
        Me.GroupBox1.Location = New System.Drawing.Point(955, 229)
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
        Me.GroupBox2.Location = New System.Drawing.Point(948, 49)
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
        '备用页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1628, 972)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BGM)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "备用页"
        Me.ShowInTaskbar = False
        Me.Text = "关于"
        Me.TopMost = True
        Me.BGM.ResumeLayout(False)
        Me.PBGM.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.标题栏.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BGM As TableLayoutPanel
    Friend WithEvents PBGM As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents Button1 As Button
    Friend WithEvents 标题栏 As Panel
    Friend WithEvents 标题最小化 As Button
    Friend WithEvents 标题最大化 As Button
    Friend WithEvents 标题Tile As Label
    Friend WithEvents 关闭 As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents 版本Label As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents 打赏开关 As CheckBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents FlowLayoutPanel3 As FlowLayoutPanel
    Friend WithEvents IEVERLabel As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
End Class
