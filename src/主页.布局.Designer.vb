Partial Class 主页
    Inherits System.Windows.Forms.Form

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  请勿使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(主页))
        Me.BGM框架 = New System.Windows.Forms.TableLayoutPanel()
        Me.工具栏容器 = New System.Windows.Forms.FlowLayoutPanel()
        Me.B主页 = New System.Windows.Forms.Button()
        Me.B后退 = New System.Windows.Forms.Button()
        Me.B前进 = New System.Windows.Forms.Button()
        Me.B上一级 = New System.Windows.Forms.Button()
        Me.B地址栏容器 = New System.Windows.Forms.FlowLayoutPanel()
        Me.B地址显示切换 = New System.Windows.Forms.Button()
        Me.B地址分割0 = New System.Windows.Forms.Button()
        Me.B地址分割1 = New System.Windows.Forms.Button()
        Me.B地址分割2 = New System.Windows.Forms.Button()
        Me.B地址分割3 = New System.Windows.Forms.Button()
        Me.B地址分割4 = New System.Windows.Forms.Button()
        Me.B地址分割5 = New System.Windows.Forms.Button()
        Me.B地址分割6 = New System.Windows.Forms.Button()
        Me.B地址分割7 = New System.Windows.Forms.Button()
        Me.B地址分割8 = New System.Windows.Forms.Button()
        Me.B地址分割9 = New System.Windows.Forms.Button()
        Me.B地址分割10 = New System.Windows.Forms.Button()
        Me.B地址 = New System.Windows.Forms.TextBox()
        Me.B刷新 = New System.Windows.Forms.Button()
        Me.DB与浏览器容器 = New System.Windows.Forms.Panel()
        Me.Web浏览器 = New System.Windows.Forms.WebBrowser()
        Me.DB总容器Panel = New System.Windows.Forms.Panel()
        Me.DB容器20个 = New System.Windows.Forms.FlowLayoutPanel()
        Me.DB0 = New System.Windows.Forms.Button()
        Me.DB1 = New System.Windows.Forms.Button()
        Me.DB2 = New System.Windows.Forms.Button()
        Me.DB3 = New System.Windows.Forms.Button()
        Me.DB4 = New System.Windows.Forms.Button()
        Me.DB5 = New System.Windows.Forms.Button()
        Me.DB6 = New System.Windows.Forms.Button()
        Me.DB7 = New System.Windows.Forms.Button()
        Me.DB8 = New System.Windows.Forms.Button()
        Me.DB9 = New System.Windows.Forms.Button()
        Me.DB10 = New System.Windows.Forms.Button()
        Me.DB11 = New System.Windows.Forms.Button()
        Me.DB12 = New System.Windows.Forms.Button()
        Me.DB13 = New System.Windows.Forms.Button()
        Me.DB14 = New System.Windows.Forms.Button()
        Me.DB15 = New System.Windows.Forms.Button()
        Me.DB16 = New System.Windows.Forms.Button()
        Me.DB17 = New System.Windows.Forms.Button()
        Me.DB18 = New System.Windows.Forms.Button()
        Me.DB19 = New System.Windows.Forms.Button()
        Me.DB容器15个 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.DB容器10个 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Panel标题2 = New System.Windows.Forms.Panel()
        Me.BGM用户名 = New System.Windows.Forms.Label()
        Me.TB容器 = New System.Windows.Forms.FlowLayoutPanel()
        Me.目录1 = New System.Windows.Forms.Button()
        Me.目录2 = New System.Windows.Forms.Button()
        Me.目录3 = New System.Windows.Forms.Button()
        Me.目录4 = New System.Windows.Forms.Button()
        Me.目录5 = New System.Windows.Forms.Button()
        Me.目录6 = New System.Windows.Forms.Button()
        Me.目录7 = New System.Windows.Forms.Button()
        Me.目录8 = New System.Windows.Forms.Button()
        Me.BGM头像 = New System.Windows.Forms.PictureBox()
        Me.Panel标题 = New System.Windows.Forms.Panel()
        Me.B打赏 = New System.Windows.Forms.Button()
        Me.B个性装扮 = New System.Windows.Forms.Button()
        Me.B设置 = New System.Windows.Forms.Button()
        Me.B最小化 = New System.Windows.Forms.Button()
        Me.B关闭 = New System.Windows.Forms.Button()
        Me.BGM标题 = New System.Windows.Forms.Label()
        Me.Panel底部 = New System.Windows.Forms.Panel()
        Me.状态信息 = New System.Windows.Forms.Label()
        Me.B搜索框容器 = New System.Windows.Forms.FlowLayoutPanel()
        Me.B搜索内容 = New System.Windows.Forms.TextBox()
        Me.B开始搜索 = New System.Windows.Forms.Button()
        Me.功能选择 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.通用设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.目录设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.切换用户ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.B当前目录 = New System.Windows.Forms.Label()
        Me.托盘图标 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.焦点 = New System.Windows.Forms.Button()
        Me.加载配置 = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.加载用户配置 = New System.Windows.Forms.Button()
        Me.选择文件 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.当前版本Label = New System.Windows.Forms.Label()
        Me.投影底图 = New System.Windows.Forms.PictureBox()
        Me.搜索结果容器 = New System.Windows.Forms.Panel()
        Me.开始搜索 = New System.Windows.Forms.Button()
        Me.搜索结果容列表 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button11 = New System.Windows.Forms.Button()
        Me.BGM框架.SuspendLayout()
        Me.工具栏容器.SuspendLayout()
        Me.B地址栏容器.SuspendLayout()
        Me.DB与浏览器容器.SuspendLayout()
        Me.DB总容器Panel.SuspendLayout()
        Me.DB容器20个.SuspendLayout()
        Me.DB容器15个.SuspendLayout()
        Me.DB容器10个.SuspendLayout()
        Me.Panel标题2.SuspendLayout()
        Me.TB容器.SuspendLayout()
        CType(Me.BGM头像, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel标题.SuspendLayout()
        Me.Panel底部.SuspendLayout()
        Me.B搜索框容器.SuspendLayout()
        Me.功能选择.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.投影底图, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.搜索结果容器.SuspendLayout()
        Me.SuspendLayout()
        '
        'BGM框架
        '
        Me.BGM框架.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BGM框架.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BGM框架.ColumnCount = 1
        Me.BGM框架.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 910.0!))
        Me.BGM框架.Controls.Add(Me.工具栏容器, 0, 2)
        Me.BGM框架.Controls.Add(Me.DB与浏览器容器, 0, 3)
        Me.BGM框架.Controls.Add(Me.Panel标题2, 0, 1)
        Me.BGM框架.Controls.Add(Me.Panel标题, 0, 0)
        Me.BGM框架.Controls.Add(Me.Panel底部, 0, 4)
        Me.BGM框架.Location = New System.Drawing.Point(0, 0)
        Me.BGM框架.Margin = New System.Windows.Forms.Padding(0)
        Me.BGM框架.Name = "BGM框架"
        Me.BGM框架.RowCount = 5
        Me.BGM框架.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.BGM框架.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.BGM框架.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.BGM框架.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 480.0!))
        Me.BGM框架.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.BGM框架.Size = New System.Drawing.Size(910, 675)
        Me.BGM框架.TabIndex = 0
        '
        '工具栏容器
        '
        Me.工具栏容器.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.工具栏容器.Controls.Add(Me.B主页)
        Me.工具栏容器.Controls.Add(Me.B后退)
        Me.工具栏容器.Controls.Add(Me.B前进)
        Me.工具栏容器.Controls.Add(Me.B上一级)
        Me.工具栏容器.Controls.Add(Me.B地址栏容器)
        Me.工具栏容器.Controls.Add(Me.B刷新)
        Me.工具栏容器.Dock = System.Windows.Forms.DockStyle.Fill
        Me.工具栏容器.Location = New System.Drawing.Point(3, 125)
        Me.工具栏容器.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.工具栏容器.Name = "工具栏容器"
        Me.工具栏容器.Size = New System.Drawing.Size(904, 38)
        Me.工具栏容器.TabIndex = 0
        '
        'B主页
        '
        Me.B主页.BackColor = System.Drawing.Color.Transparent
        Me.B主页.FlatAppearance.BorderSize = 0
        Me.B主页.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B主页.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B主页.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B主页.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B主页.Image = CType(resources.GetObject("B主页.Image"), System.Drawing.Image)
        Me.B主页.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B主页.Location = New System.Drawing.Point(1, 0)
        Me.B主页.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.B主页.Name = "B主页"
        Me.B主页.Size = New System.Drawing.Size(199, 38)
        Me.B主页.TabIndex = 5
        Me.B主页.Text = "123"
        Me.B主页.UseVisualStyleBackColor = False
        '
        'B后退
        '
        Me.B后退.BackColor = System.Drawing.Color.Transparent
        Me.B后退.Enabled = False
        Me.B后退.FlatAppearance.BorderSize = 0
        Me.B后退.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B后退.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B后退.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B后退.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B后退.Image = CType(resources.GetObject("B后退.Image"), System.Drawing.Image)
        Me.B后退.Location = New System.Drawing.Point(201, 3)
        Me.B后退.Margin = New System.Windows.Forms.Padding(1, 3, 0, 2)
        Me.B后退.Name = "B后退"
        Me.B后退.Size = New System.Drawing.Size(32, 32)
        Me.B后退.TabIndex = 1
        Me.B后退.UseVisualStyleBackColor = False
        '
        'B前进
        '
        Me.B前进.BackColor = System.Drawing.Color.Transparent
        Me.B前进.Enabled = False
        Me.B前进.FlatAppearance.BorderSize = 0
        Me.B前进.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B前进.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B前进.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B前进.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B前进.Image = CType(resources.GetObject("B前进.Image"), System.Drawing.Image)
        Me.B前进.Location = New System.Drawing.Point(243, 3)
        Me.B前进.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
        Me.B前进.Name = "B前进"
        Me.B前进.Size = New System.Drawing.Size(32, 32)
        Me.B前进.TabIndex = 2
        Me.B前进.UseVisualStyleBackColor = False
        '
        'B上一级
        '
        Me.B上一级.BackColor = System.Drawing.Color.Transparent
        Me.B上一级.FlatAppearance.BorderSize = 0
        Me.B上一级.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B上一级.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B上一级.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B上一级.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B上一级.Image = CType(resources.GetObject("B上一级.Image"), System.Drawing.Image)
        Me.B上一级.Location = New System.Drawing.Point(281, 2)
        Me.B上一级.Margin = New System.Windows.Forms.Padding(6, 2, 0, 2)
        Me.B上一级.Name = "B上一级"
        Me.B上一级.Size = New System.Drawing.Size(32, 32)
        Me.B上一级.TabIndex = 6
        Me.B上一级.UseVisualStyleBackColor = False
        '
        'B地址栏容器
        '
        Me.B地址栏容器.BackColor = System.Drawing.Color.White
        Me.B地址栏容器.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B地址栏容器.Controls.Add(Me.B地址显示切换)
        Me.B地址栏容器.Controls.Add(Me.B地址分割0)
        Me.B地址栏容器.Controls.Add(Me.B地址分割1)
        Me.B地址栏容器.Controls.Add(Me.B地址分割2)
        Me.B地址栏容器.Controls.Add(Me.B地址分割3)
        Me.B地址栏容器.Controls.Add(Me.B地址分割4)
        Me.B地址栏容器.Controls.Add(Me.B地址分割5)
        Me.B地址栏容器.Controls.Add(Me.B地址分割6)
        Me.B地址栏容器.Controls.Add(Me.B地址分割7)
        Me.B地址栏容器.Controls.Add(Me.B地址分割8)
        Me.B地址栏容器.Controls.Add(Me.B地址分割9)
        Me.B地址栏容器.Controls.Add(Me.B地址分割10)
        Me.B地址栏容器.Controls.Add(Me.B地址)
        Me.B地址栏容器.Location = New System.Drawing.Point(316, 3)
        Me.B地址栏容器.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.B地址栏容器.Name = "B地址栏容器"
        Me.B地址栏容器.Size = New System.Drawing.Size(551, 32)
        Me.B地址栏容器.TabIndex = 14
        Me.B地址栏容器.WrapContents = False
        '
        'B地址显示切换
        '
        Me.B地址显示切换.AutoSize = True
        Me.B地址显示切换.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.B地址显示切换.BackColor = System.Drawing.Color.Transparent
        Me.B地址显示切换.FlatAppearance.BorderSize = 0
        Me.B地址显示切换.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址显示切换.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址显示切换.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B地址显示切换.Image = CType(resources.GetObject("B地址显示切换.Image"), System.Drawing.Image)
        Me.B地址显示切换.Location = New System.Drawing.Point(1, 1)
        Me.B地址显示切换.Margin = New System.Windows.Forms.Padding(1)
        Me.B地址显示切换.MinimumSize = New System.Drawing.Size(11, 28)
        Me.B地址显示切换.Name = "B地址显示切换"
        Me.B地址显示切换.Size = New System.Drawing.Size(22, 28)
        Me.B地址显示切换.TabIndex = 13
        Me.B地址显示切换.Tag = "0"
        Me.ToolTip1.SetToolTip(Me.B地址显示切换, "显示详细地址")
        Me.B地址显示切换.UseVisualStyleBackColor = False
        '
        'B地址分割0
        '
        Me.B地址分割0.AutoSize = True
        Me.B地址分割0.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.B地址分割0.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B地址分割0.FlatAppearance.BorderSize = 0
        Me.B地址分割0.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B地址分割0.Location = New System.Drawing.Point(24, 2)
        Me.B地址分割0.Margin = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.B地址分割0.MinimumSize = New System.Drawing.Size(11, 27)
        Me.B地址分割0.Name = "B地址分割0"
        Me.B地址分割0.Size = New System.Drawing.Size(25, 27)
        Me.B地址分割0.TabIndex = 22
        Me.B地址分割0.Text = "0"
        Me.B地址分割0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B地址分割0.UseVisualStyleBackColor = True
        Me.B地址分割0.Visible = False
        '
        'B地址分割1
        '
        Me.B地址分割1.AutoSize = True
        Me.B地址分割1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.B地址分割1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B地址分割1.FlatAppearance.BorderSize = 0
        Me.B地址分割1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B地址分割1.Location = New System.Drawing.Point(49, 2)
        Me.B地址分割1.Margin = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.B地址分割1.MinimumSize = New System.Drawing.Size(11, 27)
        Me.B地址分割1.Name = "B地址分割1"
        Me.B地址分割1.Size = New System.Drawing.Size(25, 27)
        Me.B地址分割1.TabIndex = 14
        Me.B地址分割1.Text = "1"
        Me.B地址分割1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B地址分割1.UseVisualStyleBackColor = True
        Me.B地址分割1.Visible = False
        '
        'B地址分割2
        '
        Me.B地址分割2.AutoSize = True
        Me.B地址分割2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.B地址分割2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B地址分割2.FlatAppearance.BorderSize = 0
        Me.B地址分割2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B地址分割2.Location = New System.Drawing.Point(74, 2)
        Me.B地址分割2.Margin = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.B地址分割2.MinimumSize = New System.Drawing.Size(11, 27)
        Me.B地址分割2.Name = "B地址分割2"
        Me.B地址分割2.Size = New System.Drawing.Size(25, 27)
        Me.B地址分割2.TabIndex = 15
        Me.B地址分割2.Text = "2"
        Me.B地址分割2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B地址分割2.UseVisualStyleBackColor = True
        Me.B地址分割2.Visible = False
        '
        'B地址分割3
        '
        Me.B地址分割3.AutoSize = True
        Me.B地址分割3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.B地址分割3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B地址分割3.FlatAppearance.BorderSize = 0
        Me.B地址分割3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B地址分割3.Location = New System.Drawing.Point(99, 2)
        Me.B地址分割3.Margin = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.B地址分割3.MinimumSize = New System.Drawing.Size(11, 27)
        Me.B地址分割3.Name = "B地址分割3"
        Me.B地址分割3.Size = New System.Drawing.Size(25, 27)
        Me.B地址分割3.TabIndex = 16
        Me.B地址分割3.Text = "3"
        Me.B地址分割3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B地址分割3.UseVisualStyleBackColor = True
        Me.B地址分割3.Visible = False
        '
        'B地址分割4
        '
        Me.B地址分割4.AutoSize = True
        Me.B地址分割4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.B地址分割4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B地址分割4.FlatAppearance.BorderSize = 0
        Me.B地址分割4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B地址分割4.Location = New System.Drawing.Point(124, 2)
        Me.B地址分割4.Margin = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.B地址分割4.MinimumSize = New System.Drawing.Size(11, 27)
        Me.B地址分割4.Name = "B地址分割4"
        Me.B地址分割4.Size = New System.Drawing.Size(25, 27)
        Me.B地址分割4.TabIndex = 17
        Me.B地址分割4.Text = "4"
        Me.B地址分割4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B地址分割4.UseVisualStyleBackColor = True
        Me.B地址分割4.Visible = False
        '
        'B地址分割5
        '
        Me.B地址分割5.AutoSize = True
        Me.B地址分割5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.B地址分割5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B地址分割5.FlatAppearance.BorderSize = 0
        Me.B地址分割5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B地址分割5.Location = New System.Drawing.Point(149, 2)
        Me.B地址分割5.Margin = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.B地址分割5.MinimumSize = New System.Drawing.Size(11, 27)
        Me.B地址分割5.Name = "B地址分割5"
        Me.B地址分割5.Size = New System.Drawing.Size(25, 27)
        Me.B地址分割5.TabIndex = 18
        Me.B地址分割5.Text = "5"
        Me.B地址分割5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B地址分割5.UseVisualStyleBackColor = True
        Me.B地址分割5.Visible = False
        '
        'B地址分割6
        '
        Me.B地址分割6.AutoSize = True
        Me.B地址分割6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.B地址分割6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B地址分割6.FlatAppearance.BorderSize = 0
        Me.B地址分割6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B地址分割6.Location = New System.Drawing.Point(174, 2)
        Me.B地址分割6.Margin = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.B地址分割6.MinimumSize = New System.Drawing.Size(11, 27)
        Me.B地址分割6.Name = "B地址分割6"
        Me.B地址分割6.Size = New System.Drawing.Size(25, 27)
        Me.B地址分割6.TabIndex = 19
        Me.B地址分割6.Text = "6"
        Me.B地址分割6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B地址分割6.UseVisualStyleBackColor = True
        Me.B地址分割6.Visible = False
        '
        'B地址分割7
        '
        Me.B地址分割7.AutoSize = True
        Me.B地址分割7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.B地址分割7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B地址分割7.FlatAppearance.BorderSize = 0
        Me.B地址分割7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B地址分割7.Location = New System.Drawing.Point(199, 2)
        Me.B地址分割7.Margin = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.B地址分割7.MinimumSize = New System.Drawing.Size(11, 27)
        Me.B地址分割7.Name = "B地址分割7"
        Me.B地址分割7.Size = New System.Drawing.Size(25, 27)
        Me.B地址分割7.TabIndex = 20
        Me.B地址分割7.Text = "7"
        Me.B地址分割7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B地址分割7.UseVisualStyleBackColor = True
        Me.B地址分割7.Visible = False
        '
        'B地址分割8
        '
        Me.B地址分割8.AutoSize = True
        Me.B地址分割8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.B地址分割8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B地址分割8.FlatAppearance.BorderSize = 0
        Me.B地址分割8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B地址分割8.Location = New System.Drawing.Point(224, 2)
        Me.B地址分割8.Margin = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.B地址分割8.MinimumSize = New System.Drawing.Size(11, 27)
        Me.B地址分割8.Name = "B地址分割8"
        Me.B地址分割8.Size = New System.Drawing.Size(25, 27)
        Me.B地址分割8.TabIndex = 21
        Me.B地址分割8.Text = "8"
        Me.B地址分割8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B地址分割8.UseVisualStyleBackColor = True
        Me.B地址分割8.Visible = False
        '
        'B地址分割9
        '
        Me.B地址分割9.AutoSize = True
        Me.B地址分割9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.B地址分割9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B地址分割9.FlatAppearance.BorderSize = 0
        Me.B地址分割9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B地址分割9.Location = New System.Drawing.Point(249, 2)
        Me.B地址分割9.Margin = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.B地址分割9.MinimumSize = New System.Drawing.Size(11, 27)
        Me.B地址分割9.Name = "B地址分割9"
        Me.B地址分割9.Size = New System.Drawing.Size(25, 27)
        Me.B地址分割9.TabIndex = 22
        Me.B地址分割9.Text = "9"
        Me.B地址分割9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B地址分割9.UseVisualStyleBackColor = True
        Me.B地址分割9.Visible = False
        '
        'B地址分割10
        '
        Me.B地址分割10.AutoSize = True
        Me.B地址分割10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.B地址分割10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B地址分割10.FlatAppearance.BorderSize = 0
        Me.B地址分割10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B地址分割10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B地址分割10.Location = New System.Drawing.Point(274, 2)
        Me.B地址分割10.Margin = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.B地址分割10.MinimumSize = New System.Drawing.Size(11, 27)
        Me.B地址分割10.Name = "B地址分割10"
        Me.B地址分割10.Size = New System.Drawing.Size(32, 27)
        Me.B地址分割10.TabIndex = 23
        Me.B地址分割10.Text = "10"
        Me.B地址分割10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B地址分割10.UseVisualStyleBackColor = True
        Me.B地址分割10.Visible = False
        '
        'B地址
        '
        Me.B地址.BackColor = System.Drawing.Color.White
        Me.B地址.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B地址.Location = New System.Drawing.Point(307, 6)
        Me.B地址.Margin = New System.Windows.Forms.Padding(1, 6, 1, 1)
        Me.B地址.Name = "B地址"
        Me.B地址.ReadOnly = True
        Me.B地址.Size = New System.Drawing.Size(320, 16)
        Me.B地址.TabIndex = 4
        Me.B地址.Text = "B地址_详细地址"
        Me.B地址.Visible = False
        '
        'B刷新
        '
        Me.B刷新.BackColor = System.Drawing.Color.White
        Me.B刷新.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B刷新.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B刷新.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B刷新.Image = CType(resources.GetObject("B刷新.Image"), System.Drawing.Image)
        Me.B刷新.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B刷新.Location = New System.Drawing.Point(867, 3)
        Me.B刷新.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.B刷新.Name = "B刷新"
        Me.B刷新.Size = New System.Drawing.Size(32, 32)
        Me.B刷新.TabIndex = 3
        Me.B刷新.UseVisualStyleBackColor = False
        '
        'DB与浏览器容器
        '
        Me.DB与浏览器容器.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB与浏览器容器.Controls.Add(Me.Web浏览器)
        Me.DB与浏览器容器.Controls.Add(Me.DB总容器Panel)
        Me.DB与浏览器容器.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DB与浏览器容器.Location = New System.Drawing.Point(3, 163)
        Me.DB与浏览器容器.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.DB与浏览器容器.Name = "DB与浏览器容器"
        Me.DB与浏览器容器.Size = New System.Drawing.Size(904, 480)
        Me.DB与浏览器容器.TabIndex = 2
        '
        'Web浏览器
        '
        Me.Web浏览器.AllowWebBrowserDrop = False
        Me.Web浏览器.Location = New System.Drawing.Point(200, 0)
        Me.Web浏览器.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web浏览器.Name = "Web浏览器"
        Me.Web浏览器.ScriptErrorsSuppressed = True
        Me.Web浏览器.Size = New System.Drawing.Size(704, 480)
        Me.Web浏览器.TabIndex = 1
        '
        'DB总容器Panel
        '
        Me.DB总容器Panel.BackColor = System.Drawing.Color.Transparent
        Me.DB总容器Panel.Controls.Add(Me.DB容器20个)
        Me.DB总容器Panel.Controls.Add(Me.DB容器15个)
        Me.DB总容器Panel.Controls.Add(Me.DB容器10个)
        Me.DB总容器Panel.Location = New System.Drawing.Point(0, 0)
        Me.DB总容器Panel.Name = "DB总容器Panel"
        Me.DB总容器Panel.Size = New System.Drawing.Size(200, 480)
        Me.DB总容器Panel.TabIndex = 13
        '
        'DB容器20个
        '
        Me.DB容器20个.BackColor = System.Drawing.Color.Transparent
        Me.DB容器20个.Controls.Add(Me.DB0)
        Me.DB容器20个.Controls.Add(Me.DB1)
        Me.DB容器20个.Controls.Add(Me.DB2)
        Me.DB容器20个.Controls.Add(Me.DB3)
        Me.DB容器20个.Controls.Add(Me.DB4)
        Me.DB容器20个.Controls.Add(Me.DB5)
        Me.DB容器20个.Controls.Add(Me.DB6)
        Me.DB容器20个.Controls.Add(Me.DB7)
        Me.DB容器20个.Controls.Add(Me.DB8)
        Me.DB容器20个.Controls.Add(Me.DB9)
        Me.DB容器20个.Controls.Add(Me.DB10)
        Me.DB容器20个.Controls.Add(Me.DB11)
        Me.DB容器20个.Controls.Add(Me.DB12)
        Me.DB容器20个.Controls.Add(Me.DB13)
        Me.DB容器20个.Controls.Add(Me.DB14)
        Me.DB容器20个.Controls.Add(Me.DB15)
        Me.DB容器20个.Controls.Add(Me.DB16)
        Me.DB容器20个.Controls.Add(Me.DB17)
        Me.DB容器20个.Controls.Add(Me.DB18)
        Me.DB容器20个.Controls.Add(Me.DB19)
        Me.DB容器20个.Location = New System.Drawing.Point(234, 72)
        Me.DB容器20个.Name = "DB容器20个"
        Me.DB容器20个.Size = New System.Drawing.Size(200, 480)
        Me.DB容器20个.TabIndex = 0
        '
        'DB0
        '
        Me.DB0.FlatAppearance.BorderSize = 0
        Me.DB0.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB0.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB0.Location = New System.Drawing.Point(0, 0)
        Me.DB0.Margin = New System.Windows.Forms.Padding(0)
        Me.DB0.Name = "DB0"
        Me.DB0.Size = New System.Drawing.Size(200, 24)
        Me.DB0.TabIndex = 0
        Me.DB0.Text = "0"
        Me.DB0.UseVisualStyleBackColor = True
        Me.DB0.Visible = False
        '
        'DB1
        '
        Me.DB1.FlatAppearance.BorderSize = 0
        Me.DB1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB1.Location = New System.Drawing.Point(0, 24)
        Me.DB1.Margin = New System.Windows.Forms.Padding(0)
        Me.DB1.Name = "DB1"
        Me.DB1.Size = New System.Drawing.Size(200, 24)
        Me.DB1.TabIndex = 1
        Me.DB1.Text = "1"
        Me.DB1.UseVisualStyleBackColor = True
        Me.DB1.Visible = False
        '
        'DB2
        '
        Me.DB2.FlatAppearance.BorderSize = 0
        Me.DB2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB2.Location = New System.Drawing.Point(0, 48)
        Me.DB2.Margin = New System.Windows.Forms.Padding(0)
        Me.DB2.Name = "DB2"
        Me.DB2.Size = New System.Drawing.Size(200, 24)
        Me.DB2.TabIndex = 2
        Me.DB2.Text = "2"
        Me.DB2.UseVisualStyleBackColor = True
        Me.DB2.Visible = False
        '
        'DB3
        '
        Me.DB3.FlatAppearance.BorderSize = 0
        Me.DB3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB3.Location = New System.Drawing.Point(0, 72)
        Me.DB3.Margin = New System.Windows.Forms.Padding(0)
        Me.DB3.Name = "DB3"
        Me.DB3.Size = New System.Drawing.Size(200, 24)
        Me.DB3.TabIndex = 3
        Me.DB3.Text = "3"
        Me.DB3.UseVisualStyleBackColor = True
        Me.DB3.Visible = False
        '
        'DB4
        '
        Me.DB4.FlatAppearance.BorderSize = 0
        Me.DB4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB4.Location = New System.Drawing.Point(0, 96)
        Me.DB4.Margin = New System.Windows.Forms.Padding(0)
        Me.DB4.Name = "DB4"
        Me.DB4.Size = New System.Drawing.Size(200, 24)
        Me.DB4.TabIndex = 4
        Me.DB4.Text = "4"
        Me.DB4.UseVisualStyleBackColor = True
        Me.DB4.Visible = False
        '
        'DB5
        '
        Me.DB5.FlatAppearance.BorderSize = 0
        Me.DB5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB5.Location = New System.Drawing.Point(0, 120)
        Me.DB5.Margin = New System.Windows.Forms.Padding(0)
        Me.DB5.Name = "DB5"
        Me.DB5.Size = New System.Drawing.Size(200, 24)
        Me.DB5.TabIndex = 5
        Me.DB5.Text = "5"
        Me.DB5.UseVisualStyleBackColor = True
        Me.DB5.Visible = False
        '
        'DB6
        '
        Me.DB6.FlatAppearance.BorderSize = 0
        Me.DB6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB6.Location = New System.Drawing.Point(0, 144)
        Me.DB6.Margin = New System.Windows.Forms.Padding(0)
        Me.DB6.Name = "DB6"
        Me.DB6.Size = New System.Drawing.Size(200, 24)
        Me.DB6.TabIndex = 6
        Me.DB6.Text = "6"
        Me.DB6.UseVisualStyleBackColor = True
        Me.DB6.Visible = False
        '
        'DB7
        '
        Me.DB7.FlatAppearance.BorderSize = 0
        Me.DB7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB7.Location = New System.Drawing.Point(0, 168)
        Me.DB7.Margin = New System.Windows.Forms.Padding(0)
        Me.DB7.Name = "DB7"
        Me.DB7.Size = New System.Drawing.Size(200, 24)
        Me.DB7.TabIndex = 7
        Me.DB7.Text = "7"
        Me.DB7.UseVisualStyleBackColor = True
        Me.DB7.Visible = False
        '
        'DB8
        '
        Me.DB8.FlatAppearance.BorderSize = 0
        Me.DB8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB8.Location = New System.Drawing.Point(0, 192)
        Me.DB8.Margin = New System.Windows.Forms.Padding(0)
        Me.DB8.Name = "DB8"
        Me.DB8.Size = New System.Drawing.Size(200, 24)
        Me.DB8.TabIndex = 8
        Me.DB8.Text = "8"
        Me.DB8.UseVisualStyleBackColor = True
        Me.DB8.Visible = False
        '
        'DB9
        '
        Me.DB9.FlatAppearance.BorderSize = 0
        Me.DB9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB9.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB9.Location = New System.Drawing.Point(0, 216)
        Me.DB9.Margin = New System.Windows.Forms.Padding(0)
        Me.DB9.Name = "DB9"
        Me.DB9.Size = New System.Drawing.Size(200, 24)
        Me.DB9.TabIndex = 9
        Me.DB9.Text = "9"
        Me.DB9.UseVisualStyleBackColor = True
        Me.DB9.Visible = False
        '
        'DB10
        '
        Me.DB10.FlatAppearance.BorderSize = 0
        Me.DB10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB10.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB10.Location = New System.Drawing.Point(0, 240)
        Me.DB10.Margin = New System.Windows.Forms.Padding(0)
        Me.DB10.Name = "DB10"
        Me.DB10.Size = New System.Drawing.Size(200, 24)
        Me.DB10.TabIndex = 10
        Me.DB10.Text = "10"
        Me.DB10.UseVisualStyleBackColor = True
        Me.DB10.Visible = False
        '
        'DB11
        '
        Me.DB11.FlatAppearance.BorderSize = 0
        Me.DB11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB11.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB11.Location = New System.Drawing.Point(0, 264)
        Me.DB11.Margin = New System.Windows.Forms.Padding(0)
        Me.DB11.Name = "DB11"
        Me.DB11.Size = New System.Drawing.Size(200, 24)
        Me.DB11.TabIndex = 11
        Me.DB11.Text = "11"
        Me.DB11.UseVisualStyleBackColor = True
        Me.DB11.Visible = False
        '
        'DB12
        '
        Me.DB12.FlatAppearance.BorderSize = 0
        Me.DB12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB12.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB12.Location = New System.Drawing.Point(0, 288)
        Me.DB12.Margin = New System.Windows.Forms.Padding(0)
        Me.DB12.Name = "DB12"
        Me.DB12.Size = New System.Drawing.Size(200, 24)
        Me.DB12.TabIndex = 12
        Me.DB12.Text = "12"
        Me.DB12.UseVisualStyleBackColor = True
        Me.DB12.Visible = False
        '
        'DB13
        '
        Me.DB13.FlatAppearance.BorderSize = 0
        Me.DB13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB13.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB13.Location = New System.Drawing.Point(0, 312)
        Me.DB13.Margin = New System.Windows.Forms.Padding(0)
        Me.DB13.Name = "DB13"
        Me.DB13.Size = New System.Drawing.Size(200, 24)
        Me.DB13.TabIndex = 13
        Me.DB13.Text = "13"
        Me.DB13.UseVisualStyleBackColor = True
        Me.DB13.Visible = False
        '
        'DB14
        '
        Me.DB14.FlatAppearance.BorderSize = 0
        Me.DB14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB14.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB14.Location = New System.Drawing.Point(0, 336)
        Me.DB14.Margin = New System.Windows.Forms.Padding(0)
        Me.DB14.Name = "DB14"
        Me.DB14.Size = New System.Drawing.Size(200, 24)
        Me.DB14.TabIndex = 14
        Me.DB14.Text = "14"
        Me.DB14.UseVisualStyleBackColor = True
        Me.DB14.Visible = False
        '
        'DB15
        '
        Me.DB15.FlatAppearance.BorderSize = 0
        Me.DB15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB15.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB15.Location = New System.Drawing.Point(0, 360)
        Me.DB15.Margin = New System.Windows.Forms.Padding(0)
        Me.DB15.Name = "DB15"
        Me.DB15.Size = New System.Drawing.Size(200, 24)
        Me.DB15.TabIndex = 15
        Me.DB15.Text = "15"
        Me.DB15.UseVisualStyleBackColor = True
        Me.DB15.Visible = False
        '
        'DB16
        '
        Me.DB16.FlatAppearance.BorderSize = 0
        Me.DB16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB16.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB16.Location = New System.Drawing.Point(0, 384)
        Me.DB16.Margin = New System.Windows.Forms.Padding(0)
        Me.DB16.Name = "DB16"
        Me.DB16.Size = New System.Drawing.Size(200, 24)
        Me.DB16.TabIndex = 16
        Me.DB16.Text = "16"
        Me.DB16.UseVisualStyleBackColor = True
        Me.DB16.Visible = False
        '
        'DB17
        '
        Me.DB17.FlatAppearance.BorderSize = 0
        Me.DB17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB17.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB17.Location = New System.Drawing.Point(0, 408)
        Me.DB17.Margin = New System.Windows.Forms.Padding(0)
        Me.DB17.Name = "DB17"
        Me.DB17.Size = New System.Drawing.Size(200, 24)
        Me.DB17.TabIndex = 17
        Me.DB17.Text = "17"
        Me.DB17.UseVisualStyleBackColor = True
        Me.DB17.Visible = False
        '
        'DB18
        '
        Me.DB18.FlatAppearance.BorderSize = 0
        Me.DB18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB18.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB18.Location = New System.Drawing.Point(0, 432)
        Me.DB18.Margin = New System.Windows.Forms.Padding(0)
        Me.DB18.Name = "DB18"
        Me.DB18.Size = New System.Drawing.Size(200, 24)
        Me.DB18.TabIndex = 18
        Me.DB18.Text = "18"
        Me.DB18.UseVisualStyleBackColor = True
        Me.DB18.Visible = False
        '
        'DB19
        '
        Me.DB19.FlatAppearance.BorderSize = 0
        Me.DB19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DB19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DB19.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.DB19.Location = New System.Drawing.Point(0, 456)
        Me.DB19.Margin = New System.Windows.Forms.Padding(0)
        Me.DB19.Name = "DB19"
        Me.DB19.Size = New System.Drawing.Size(200, 24)
        Me.DB19.TabIndex = 19
        Me.DB19.Text = "19"
        Me.DB19.UseVisualStyleBackColor = True
        Me.DB19.Visible = False
        '
        'DB容器15个
        '
        Me.DB容器15个.BackColor = System.Drawing.Color.Transparent
        Me.DB容器15个.Controls.Add(Me.Button22)
        Me.DB容器15个.Controls.Add(Me.Button23)
        Me.DB容器15个.Controls.Add(Me.Button24)
        Me.DB容器15个.Controls.Add(Me.Button25)
        Me.DB容器15个.Controls.Add(Me.Button26)
        Me.DB容器15个.Controls.Add(Me.Button27)
        Me.DB容器15个.Controls.Add(Me.Button28)
        Me.DB容器15个.Controls.Add(Me.Button29)
        Me.DB容器15个.Controls.Add(Me.Button30)
        Me.DB容器15个.Controls.Add(Me.Button31)
        Me.DB容器15个.Controls.Add(Me.Button32)
        Me.DB容器15个.Controls.Add(Me.Button33)
        Me.DB容器15个.Controls.Add(Me.Button34)
        Me.DB容器15个.Controls.Add(Me.Button35)
        Me.DB容器15个.Controls.Add(Me.Button36)
        Me.DB容器15个.Location = New System.Drawing.Point(289, 5)
        Me.DB容器15个.Name = "DB容器15个"
        Me.DB容器15个.Size = New System.Drawing.Size(200, 480)
        Me.DB容器15个.TabIndex = 10
        Me.DB容器15个.Tag = "3,164"
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Transparent
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button22.Location = New System.Drawing.Point(0, 0)
        Me.Button22.Margin = New System.Windows.Forms.Padding(0)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(200, 32)
        Me.Button22.TabIndex = 0
        Me.Button22.Text = "0"
        Me.Button22.UseVisualStyleBackColor = False
        Me.Button22.Visible = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Transparent
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button23.Location = New System.Drawing.Point(0, 32)
        Me.Button23.Margin = New System.Windows.Forms.Padding(0)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(200, 32)
        Me.Button23.TabIndex = 1
        Me.Button23.Text = "1"
        Me.Button23.UseVisualStyleBackColor = False
        Me.Button23.Visible = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Transparent
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button24.Location = New System.Drawing.Point(0, 64)
        Me.Button24.Margin = New System.Windows.Forms.Padding(0)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(200, 32)
        Me.Button24.TabIndex = 2
        Me.Button24.Text = "2"
        Me.Button24.UseVisualStyleBackColor = False
        Me.Button24.Visible = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Transparent
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button25.Location = New System.Drawing.Point(0, 96)
        Me.Button25.Margin = New System.Windows.Forms.Padding(0)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(200, 32)
        Me.Button25.TabIndex = 3
        Me.Button25.Text = "3"
        Me.Button25.UseVisualStyleBackColor = False
        Me.Button25.Visible = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Transparent
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button26.Location = New System.Drawing.Point(0, 128)
        Me.Button26.Margin = New System.Windows.Forms.Padding(0)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(200, 32)
        Me.Button26.TabIndex = 4
        Me.Button26.Text = "4"
        Me.Button26.UseVisualStyleBackColor = False
        Me.Button26.Visible = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Transparent
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button27.Location = New System.Drawing.Point(0, 160)
        Me.Button27.Margin = New System.Windows.Forms.Padding(0)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(200, 32)
        Me.Button27.TabIndex = 5
        Me.Button27.Text = "5"
        Me.Button27.UseVisualStyleBackColor = False
        Me.Button27.Visible = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Transparent
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button28.Location = New System.Drawing.Point(0, 192)
        Me.Button28.Margin = New System.Windows.Forms.Padding(0)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(200, 32)
        Me.Button28.TabIndex = 6
        Me.Button28.Text = "6"
        Me.Button28.UseVisualStyleBackColor = False
        Me.Button28.Visible = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Transparent
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button29.Location = New System.Drawing.Point(0, 224)
        Me.Button29.Margin = New System.Windows.Forms.Padding(0)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(200, 32)
        Me.Button29.TabIndex = 7
        Me.Button29.Text = "7"
        Me.Button29.UseVisualStyleBackColor = False
        Me.Button29.Visible = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Transparent
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button30.Location = New System.Drawing.Point(0, 256)
        Me.Button30.Margin = New System.Windows.Forms.Padding(0)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(200, 32)
        Me.Button30.TabIndex = 8
        Me.Button30.Text = "8"
        Me.Button30.UseVisualStyleBackColor = False
        Me.Button30.Visible = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Transparent
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button31.Location = New System.Drawing.Point(0, 288)
        Me.Button31.Margin = New System.Windows.Forms.Padding(0)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(200, 32)
        Me.Button31.TabIndex = 9
        Me.Button31.Text = "9"
        Me.Button31.UseVisualStyleBackColor = False
        Me.Button31.Visible = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Transparent
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button32.Location = New System.Drawing.Point(0, 320)
        Me.Button32.Margin = New System.Windows.Forms.Padding(0)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(200, 32)
        Me.Button32.TabIndex = 10
        Me.Button32.Text = "10"
        Me.Button32.UseVisualStyleBackColor = False
        Me.Button32.Visible = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Transparent
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button33.Location = New System.Drawing.Point(0, 352)
        Me.Button33.Margin = New System.Windows.Forms.Padding(0)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(200, 32)
        Me.Button33.TabIndex = 11
        Me.Button33.Text = "11"
        Me.Button33.UseVisualStyleBackColor = False
        Me.Button33.Visible = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Transparent
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button34.Location = New System.Drawing.Point(0, 384)
        Me.Button34.Margin = New System.Windows.Forms.Padding(0)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(200, 32)
        Me.Button34.TabIndex = 12
        Me.Button34.Text = "12"
        Me.Button34.UseVisualStyleBackColor = False
        Me.Button34.Visible = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Transparent
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button35.Location = New System.Drawing.Point(0, 416)
        Me.Button35.Margin = New System.Windows.Forms.Padding(0)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(200, 32)
        Me.Button35.TabIndex = 13
        Me.Button35.Text = "13"
        Me.Button35.UseVisualStyleBackColor = False
        Me.Button35.Visible = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Transparent
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button36.Location = New System.Drawing.Point(0, 448)
        Me.Button36.Margin = New System.Windows.Forms.Padding(0)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(200, 32)
        Me.Button36.TabIndex = 14
        Me.Button36.Text = "14"
        Me.Button36.UseVisualStyleBackColor = False
        Me.Button36.Visible = False
        '
        'DB容器10个
        '
        Me.DB容器10个.BackColor = System.Drawing.Color.Transparent
        Me.DB容器10个.Controls.Add(Me.Button1)
        Me.DB容器10个.Controls.Add(Me.Button2)
        Me.DB容器10个.Controls.Add(Me.Button3)
        Me.DB容器10个.Controls.Add(Me.Button4)
        Me.DB容器10个.Controls.Add(Me.Button5)
        Me.DB容器10个.Controls.Add(Me.Button6)
        Me.DB容器10个.Controls.Add(Me.Button7)
        Me.DB容器10个.Controls.Add(Me.Button8)
        Me.DB容器10个.Controls.Add(Me.Button9)
        Me.DB容器10个.Controls.Add(Me.Button10)
        Me.DB容器10个.Controls.Add(Me.Button12)
        Me.DB容器10个.Location = New System.Drawing.Point(0, 0)
        Me.DB容器10个.Name = "DB容器10个"
        Me.DB容器10个.Size = New System.Drawing.Size(200, 480)
        Me.DB容器10个.TabIndex = 9
        Me.DB容器10个.Tag = "3,164"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 48)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "0"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.Location = New System.Drawing.Point(0, 48)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 48)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "1"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.Location = New System.Drawing.Point(0, 96)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(200, 48)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "2"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(0, 144)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(200, 48)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "3"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.Location = New System.Drawing.Point(0, 192)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(200, 48)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "4"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button6.Location = New System.Drawing.Point(0, 240)
        Me.Button6.Margin = New System.Windows.Forms.Padding(0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(200, 48)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "5"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button7.Location = New System.Drawing.Point(0, 288)
        Me.Button7.Margin = New System.Windows.Forms.Padding(0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(200, 48)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "6"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Transparent
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button8.Location = New System.Drawing.Point(0, 336)
        Me.Button8.Margin = New System.Windows.Forms.Padding(0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(200, 48)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "7"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button9.Location = New System.Drawing.Point(0, 384)
        Me.Button9.Margin = New System.Windows.Forms.Padding(0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(200, 48)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "8"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button10.Location = New System.Drawing.Point(0, 432)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(200, 48)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "9"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button12.Location = New System.Drawing.Point(0, 480)
        Me.Button12.Margin = New System.Windows.Forms.Padding(0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(200, 48)
        Me.Button12.TabIndex = 10
        Me.Button12.Text = "10"
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Visible = False
        '
        'Panel标题2
        '
        Me.Panel标题2.BackColor = System.Drawing.Color.Transparent
        Me.Panel标题2.Controls.Add(Me.BGM用户名)
        Me.Panel标题2.Controls.Add(Me.TB容器)
        Me.Panel标题2.Controls.Add(Me.BGM头像)
        Me.Panel标题2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel标题2.Location = New System.Drawing.Point(3, 33)
        Me.Panel标题2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Panel标题2.Name = "Panel标题2"
        Me.Panel标题2.Size = New System.Drawing.Size(904, 92)
        Me.Panel标题2.TabIndex = 0
        '
        'BGM用户名
        '
        Me.BGM用户名.ForeColor = System.Drawing.Color.White
        Me.BGM用户名.Location = New System.Drawing.Point(93, 58)
        Me.BGM用户名.Name = "BGM用户名"
        Me.BGM用户名.Size = New System.Drawing.Size(97, 23)
        Me.BGM用户名.TabIndex = 2
        Me.BGM用户名.Text = "管理员"
        '
        'TB容器
        '
        Me.TB容器.Controls.Add(Me.目录1)
        Me.TB容器.Controls.Add(Me.目录2)
        Me.TB容器.Controls.Add(Me.目录3)
        Me.TB容器.Controls.Add(Me.目录4)
        Me.TB容器.Controls.Add(Me.目录5)
        Me.TB容器.Controls.Add(Me.目录6)
        Me.TB容器.Controls.Add(Me.目录7)
        Me.TB容器.Controls.Add(Me.目录8)
        Me.TB容器.Location = New System.Drawing.Point(200, 2)
        Me.TB容器.Name = "TB容器"
        Me.TB容器.Size = New System.Drawing.Size(705, 90)
        Me.TB容器.TabIndex = 1
        '
        '目录1
        '
        Me.目录1.BackColor = System.Drawing.Color.Transparent
        Me.目录1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.目录1.FlatAppearance.BorderSize = 0
        Me.目录1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.目录1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.目录1.ForeColor = System.Drawing.Color.White
        Me.目录1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.目录1.Location = New System.Drawing.Point(3, 0)
        Me.目录1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.目录1.Name = "目录1"
        Me.目录1.Size = New System.Drawing.Size(80, 90)
        Me.目录1.TabIndex = 1
        Me.目录1.Tag = ""
        Me.目录1.Text = "1"
        Me.目录1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.目录1.UseVisualStyleBackColor = False
        Me.目录1.Visible = False
        '
        '目录2
        '
        Me.目录2.BackColor = System.Drawing.Color.Transparent
        Me.目录2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.目录2.FlatAppearance.BorderSize = 0
        Me.目录2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.目录2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.目录2.ForeColor = System.Drawing.Color.White
        Me.目录2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.目录2.Location = New System.Drawing.Point(89, 0)
        Me.目录2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.目录2.Name = "目录2"
        Me.目录2.Size = New System.Drawing.Size(80, 90)
        Me.目录2.TabIndex = 2
        Me.目录2.Tag = ""
        Me.目录2.Text = "2"
        Me.目录2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.目录2.UseVisualStyleBackColor = False
        Me.目录2.Visible = False
        '
        '目录3
        '
        Me.目录3.BackColor = System.Drawing.Color.Transparent
        Me.目录3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.目录3.FlatAppearance.BorderSize = 0
        Me.目录3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.目录3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.目录3.ForeColor = System.Drawing.Color.White
        Me.目录3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.目录3.Location = New System.Drawing.Point(175, 0)
        Me.目录3.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.目录3.Name = "目录3"
        Me.目录3.Size = New System.Drawing.Size(80, 90)
        Me.目录3.TabIndex = 3
        Me.目录3.Tag = ""
        Me.目录3.Text = "3"
        Me.目录3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.目录3.UseVisualStyleBackColor = False
        Me.目录3.Visible = False
        '
        '目录4
        '
        Me.目录4.BackColor = System.Drawing.Color.Transparent
        Me.目录4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.目录4.FlatAppearance.BorderSize = 0
        Me.目录4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.目录4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.目录4.ForeColor = System.Drawing.Color.White
        Me.目录4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.目录4.Location = New System.Drawing.Point(261, 0)
        Me.目录4.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.目录4.Name = "目录4"
        Me.目录4.Size = New System.Drawing.Size(80, 90)
        Me.目录4.TabIndex = 4
        Me.目录4.Tag = ""
        Me.目录4.Text = "4"
        Me.目录4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.目录4.UseVisualStyleBackColor = False
        Me.目录4.Visible = False
        '
        '目录5
        '
        Me.目录5.BackColor = System.Drawing.Color.Transparent
        Me.目录5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.目录5.FlatAppearance.BorderSize = 0
        Me.目录5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.目录5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.目录5.ForeColor = System.Drawing.Color.White
        Me.目录5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.目录5.Location = New System.Drawing.Point(347, 0)
        Me.目录5.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.目录5.Name = "目录5"
        Me.目录5.Size = New System.Drawing.Size(80, 90)
        Me.目录5.TabIndex = 5
        Me.目录5.Text = "5"
        Me.目录5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.目录5.UseVisualStyleBackColor = False
        Me.目录5.Visible = False
        '
        '目录6
        '
        Me.目录6.BackColor = System.Drawing.Color.Transparent
        Me.目录6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.目录6.FlatAppearance.BorderSize = 0
        Me.目录6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.目录6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.目录6.ForeColor = System.Drawing.Color.White
        Me.目录6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.目录6.Location = New System.Drawing.Point(433, 0)
        Me.目录6.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.目录6.Name = "目录6"
        Me.目录6.Size = New System.Drawing.Size(80, 90)
        Me.目录6.TabIndex = 6
        Me.目录6.Text = "6"
        Me.目录6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.目录6.UseVisualStyleBackColor = False
        Me.目录6.Visible = False
        '
        '目录7
        '
        Me.目录7.BackColor = System.Drawing.Color.Transparent
        Me.目录7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.目录7.FlatAppearance.BorderSize = 0
        Me.目录7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.目录7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.目录7.ForeColor = System.Drawing.Color.White
        Me.目录7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.目录7.Location = New System.Drawing.Point(519, 0)
        Me.目录7.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.目录7.Name = "目录7"
        Me.目录7.Size = New System.Drawing.Size(80, 90)
        Me.目录7.TabIndex = 7
        Me.目录7.Text = "7"
        Me.目录7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.目录7.UseVisualStyleBackColor = False
        Me.目录7.Visible = False
        '
        '目录8
        '
        Me.目录8.BackColor = System.Drawing.Color.Transparent
        Me.目录8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.目录8.FlatAppearance.BorderSize = 0
        Me.目录8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.目录8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.目录8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.目录8.ForeColor = System.Drawing.Color.White
        Me.目录8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.目录8.Location = New System.Drawing.Point(605, 0)
        Me.目录8.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.目录8.Name = "目录8"
        Me.目录8.Size = New System.Drawing.Size(80, 90)
        Me.目录8.TabIndex = 8
        Me.目录8.Text = "8"
        Me.目录8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.目录8.UseVisualStyleBackColor = False
        Me.目录8.Visible = False
        '
        'BGM头像
        '
        Me.BGM头像.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BGM头像.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BGM头像.Location = New System.Drawing.Point(9, 4)
        Me.BGM头像.Name = "BGM头像"
        Me.BGM头像.Size = New System.Drawing.Size(80, 80)
        Me.BGM头像.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BGM头像.TabIndex = 0
        Me.BGM头像.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BGM头像, "用户设置")
        '
        'Panel标题
        '
        Me.Panel标题.BackColor = System.Drawing.Color.Transparent
        Me.Panel标题.Controls.Add(Me.B打赏)
        Me.Panel标题.Controls.Add(Me.B个性装扮)
        Me.Panel标题.Controls.Add(Me.B设置)
        Me.Panel标题.Controls.Add(Me.B最小化)
        Me.Panel标题.Controls.Add(Me.B关闭)
        Me.Panel标题.Controls.Add(Me.BGM标题)
        Me.Panel标题.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel标题.Location = New System.Drawing.Point(3, 3)
        Me.Panel标题.Name = "Panel标题"
        Me.Panel标题.Size = New System.Drawing.Size(904, 24)
        Me.Panel标题.TabIndex = 1
        '
        'B打赏
        '
        Me.B打赏.BackColor = System.Drawing.Color.Transparent
        Me.B打赏.Dock = System.Windows.Forms.DockStyle.Right
        Me.B打赏.FlatAppearance.BorderSize = 0
        Me.B打赏.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B打赏.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B打赏.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B打赏.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B打赏.ForeColor = System.Drawing.Color.White
        Me.B打赏.Location = New System.Drawing.Point(760, 0)
        Me.B打赏.Name = "B打赏"
        Me.B打赏.Size = New System.Drawing.Size(48, 24)
        Me.B打赏.TabIndex = 6
        Me.B打赏.Text = "打赏"
        Me.B打赏.UseVisualStyleBackColor = False
        '
        'B个性装扮
        '
        Me.B个性装扮.BackColor = System.Drawing.Color.Transparent
        Me.B个性装扮.Dock = System.Windows.Forms.DockStyle.Right
        Me.B个性装扮.FlatAppearance.BorderSize = 0
        Me.B个性装扮.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B个性装扮.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B个性装扮.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B个性装扮.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B个性装扮.ForeColor = System.Drawing.Color.White
        Me.B个性装扮.Image = CType(resources.GetObject("B个性装扮.Image"), System.Drawing.Image)
        Me.B个性装扮.Location = New System.Drawing.Point(808, 0)
        Me.B个性装扮.Name = "B个性装扮"
        Me.B个性装扮.Size = New System.Drawing.Size(24, 24)
        Me.B个性装扮.TabIndex = 5
        Me.B个性装扮.UseVisualStyleBackColor = False
        '
        'B设置
        '
        Me.B设置.BackColor = System.Drawing.Color.Transparent
        Me.B设置.Dock = System.Windows.Forms.DockStyle.Right
        Me.B设置.FlatAppearance.BorderSize = 0
        Me.B设置.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B设置.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B设置.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B设置.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B设置.ForeColor = System.Drawing.Color.White
        Me.B设置.Image = CType(resources.GetObject("B设置.Image"), System.Drawing.Image)
        Me.B设置.Location = New System.Drawing.Point(832, 0)
        Me.B设置.Name = "B设置"
        Me.B设置.Size = New System.Drawing.Size(24, 24)
        Me.B设置.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.B设置, "设置")
        Me.B设置.UseVisualStyleBackColor = False
        '
        'B最小化
        '
        Me.B最小化.BackColor = System.Drawing.Color.Transparent
        Me.B最小化.Dock = System.Windows.Forms.DockStyle.Right
        Me.B最小化.FlatAppearance.BorderSize = 0
        Me.B最小化.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B最小化.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B最小化.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B最小化.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B最小化.ForeColor = System.Drawing.Color.White
        Me.B最小化.Image = CType(resources.GetObject("B最小化.Image"), System.Drawing.Image)
        Me.B最小化.Location = New System.Drawing.Point(856, 0)
        Me.B最小化.Name = "B最小化"
        Me.B最小化.Size = New System.Drawing.Size(24, 24)
        Me.B最小化.TabIndex = 3
        Me.B最小化.UseVisualStyleBackColor = False
        '
        'B关闭
        '
        Me.B关闭.BackColor = System.Drawing.Color.Transparent
        Me.B关闭.Dock = System.Windows.Forms.DockStyle.Right
        Me.B关闭.FlatAppearance.BorderSize = 0
        Me.B关闭.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.B关闭.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.B关闭.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B关闭.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B关闭.ForeColor = System.Drawing.Color.White
        Me.B关闭.Image = CType(resources.GetObject("B关闭.Image"), System.Drawing.Image)
        Me.B关闭.Location = New System.Drawing.Point(880, 0)
        Me.B关闭.Name = "B关闭"
        Me.B关闭.Size = New System.Drawing.Size(24, 24)
        Me.B关闭.TabIndex = 2
        Me.B关闭.UseVisualStyleBackColor = False
        '
        'BGM标题
        '
        Me.BGM标题.BackColor = System.Drawing.Color.Transparent
        Me.BGM标题.Dock = System.Windows.Forms.DockStyle.Left
        Me.BGM标题.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BGM标题.ForeColor = System.Drawing.Color.White
        Me.BGM标题.Location = New System.Drawing.Point(0, 0)
        Me.BGM标题.Margin = New System.Windows.Forms.Padding(3)
        Me.BGM标题.Name = "BGM标题"
        Me.BGM标题.Size = New System.Drawing.Size(800, 24)
        Me.BGM标题.TabIndex = 1
        Me.BGM标题.Text = "文件管理器2018"
        Me.BGM标题.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel底部
        '
        Me.Panel底部.BackColor = System.Drawing.Color.Transparent
        Me.Panel底部.Controls.Add(Me.状态信息)
        Me.Panel底部.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel底部.Location = New System.Drawing.Point(3, 646)
        Me.Panel底部.Name = "Panel底部"
        Me.Panel底部.Size = New System.Drawing.Size(904, 26)
        Me.Panel底部.TabIndex = 3
        '
        '状态信息
        '
        Me.状态信息.BackColor = System.Drawing.Color.Transparent
        Me.状态信息.ForeColor = System.Drawing.Color.White
        Me.状态信息.Location = New System.Drawing.Point(4, 5)
        Me.状态信息.Name = "状态信息"
        Me.状态信息.Size = New System.Drawing.Size(876, 16)
        Me.状态信息.TabIndex = 0
        Me.状态信息.Text = "状态信息"
        '
        'B搜索框容器
        '
        Me.B搜索框容器.BackColor = System.Drawing.Color.White
        Me.B搜索框容器.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B搜索框容器.Controls.Add(Me.B搜索内容)
        Me.B搜索框容器.Controls.Add(Me.B开始搜索)
        Me.B搜索框容器.Location = New System.Drawing.Point(1212, 110)
        Me.B搜索框容器.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.B搜索框容器.Name = "B搜索框容器"
        Me.B搜索框容器.Size = New System.Drawing.Size(195, 32)
        Me.B搜索框容器.TabIndex = 13
        '
        'B搜索内容
        '
        Me.B搜索内容.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B搜索内容.Location = New System.Drawing.Point(3, 6)
        Me.B搜索内容.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.B搜索内容.Name = "B搜索内容"
        Me.B搜索内容.Size = New System.Drawing.Size(154, 16)
        Me.B搜索内容.TabIndex = 0
        '
        'B开始搜索
        '
        Me.B开始搜索.BackColor = System.Drawing.Color.White
        Me.B开始搜索.FlatAppearance.BorderSize = 0
        Me.B开始搜索.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B开始搜索.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B开始搜索.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B开始搜索.Image = CType(resources.GetObject("B开始搜索.Image"), System.Drawing.Image)
        Me.B开始搜索.Location = New System.Drawing.Point(160, 0)
        Me.B开始搜索.Margin = New System.Windows.Forms.Padding(0)
        Me.B开始搜索.Name = "B开始搜索"
        Me.B开始搜索.Size = New System.Drawing.Size(32, 32)
        Me.B开始搜索.TabIndex = 4
        Me.B开始搜索.UseVisualStyleBackColor = False
        '
        '功能选择
        '
        Me.功能选择.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.功能选择.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.通用设置ToolStripMenuItem, Me.目录设置ToolStripMenuItem, Me.ToolStripSeparator2, Me.切换用户ToolStripMenuItem, Me.ToolStripSeparator1, Me.退出ToolStripMenuItem})
        Me.功能选择.Name = "功能选择"
        Me.功能选择.Size = New System.Drawing.Size(135, 112)
        '
        '通用设置ToolStripMenuItem
        '
        Me.通用设置ToolStripMenuItem.Name = "通用设置ToolStripMenuItem"
        Me.通用设置ToolStripMenuItem.Size = New System.Drawing.Size(134, 24)
        Me.通用设置ToolStripMenuItem.Text = "通用设置"
        '
        '目录设置ToolStripMenuItem
        '
        Me.目录设置ToolStripMenuItem.Name = "目录设置ToolStripMenuItem"
        Me.目录设置ToolStripMenuItem.Size = New System.Drawing.Size(134, 24)
        Me.目录设置ToolStripMenuItem.Text = "用户设置"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(131, 6)
        '
        '切换用户ToolStripMenuItem
        '
        Me.切换用户ToolStripMenuItem.Name = "切换用户ToolStripMenuItem"
        Me.切换用户ToolStripMenuItem.Size = New System.Drawing.Size(134, 24)
        Me.切换用户ToolStripMenuItem.Text = "切换用户"
        Me.切换用户ToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(131, 6)
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.Size = New System.Drawing.Size(134, 24)
        Me.退出ToolStripMenuItem.Text = "退出"
        '
        'B当前目录
        '
        Me.B当前目录.BackColor = System.Drawing.Color.Transparent
        Me.B当前目录.Location = New System.Drawing.Point(398, 8)
        Me.B当前目录.Margin = New System.Windows.Forms.Padding(3, 8, 3, 0)
        Me.B当前目录.Name = "B当前目录"
        Me.B当前目录.Size = New System.Drawing.Size(164, 26)
        Me.B当前目录.TabIndex = 1
        Me.B当前目录.Text = "当前目录:"
        Me.B当前目录.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        '托盘图标
        '
        Me.托盘图标.Text = "文件管理器"
        Me.托盘图标.Visible = True
        '
        '焦点
        '
        Me.焦点.Location = New System.Drawing.Point(317, 3)
        Me.焦点.Name = "焦点"
        Me.焦点.Size = New System.Drawing.Size(75, 41)
        Me.焦点.TabIndex = 1
        Me.焦点.Text = "焦点"
        Me.焦点.UseVisualStyleBackColor = True
        '
        '加载配置
        '
        Me.加载配置.Location = New System.Drawing.Point(3, 3)
        Me.加载配置.Name = "加载配置"
        Me.加载配置.Size = New System.Drawing.Size(151, 41)
        Me.加载配置.TabIndex = 7
        Me.加载配置.Text = "加载配置"
        Me.加载配置.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.加载配置)
        Me.FlowLayoutPanel1.Controls.Add(Me.加载用户配置)
        Me.FlowLayoutPanel1.Controls.Add(Me.焦点)
        Me.FlowLayoutPanel1.Controls.Add(Me.B当前目录)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(6, 775)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(589, 124)
        Me.FlowLayoutPanel1.TabIndex = 8
        '
        '加载用户配置
        '
        Me.加载用户配置.Location = New System.Drawing.Point(160, 3)
        Me.加载用户配置.Name = "加载用户配置"
        Me.加载用户配置.Size = New System.Drawing.Size(151, 42)
        Me.加载用户配置.TabIndex = 8
        Me.加载用户配置.Text = "加载用户配置(有调用)"
        Me.加载用户配置.UseVisualStyleBackColor = True
        '
        '当前版本Label
        '
        Me.当前版本Label.AutoSize = True
        Me.当前版本Label.Location = New System.Drawing.Point(738, 822)
        Me.当前版本Label.Name = "当前版本Label"
        Me.当前版本Label.Size = New System.Drawing.Size(64, 17)
        Me.当前版本Label.TabIndex = 11
        Me.当前版本Label.Text = "20180621"
        '
        '投影底图
        '
        Me.投影底图.BackColor = System.Drawing.Color.Maroon
        Me.投影底图.BackgroundImage = CType(resources.GetObject("投影底图.BackgroundImage"), System.Drawing.Image)
        Me.投影底图.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.投影底图.Location = New System.Drawing.Point(1006, 37)
        Me.投影底图.Name = "投影底图"
        Me.投影底图.Size = New System.Drawing.Size(80, 90)
        Me.投影底图.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.投影底图.TabIndex = 12
        Me.投影底图.TabStop = False
        '
        '搜索结果容器
        '
        Me.搜索结果容器.BackColor = System.Drawing.Color.White
        Me.搜索结果容器.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.搜索结果容器.Controls.Add(Me.开始搜索)
        Me.搜索结果容器.Controls.Add(Me.搜索结果容列表)
        Me.搜索结果容器.Location = New System.Drawing.Point(923, 163)
        Me.搜索结果容器.Name = "搜索结果容器"
        Me.搜索结果容器.Size = New System.Drawing.Size(904, 480)
        Me.搜索结果容器.TabIndex = 13
        '
        '开始搜索
        '
        Me.开始搜索.Location = New System.Drawing.Point(573, 372)
        Me.开始搜索.Name = "开始搜索"
        Me.开始搜索.Size = New System.Drawing.Size(155, 46)
        Me.开始搜索.TabIndex = 14
        Me.开始搜索.Text = "开始搜索"
        Me.开始搜索.UseVisualStyleBackColor = True
        '
        '搜索结果容列表
        '
        Me.搜索结果容列表.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.搜索结果容列表.Location = New System.Drawing.Point(3, 3)
        Me.搜索结果容列表.Name = "搜索结果容列表"
        Me.搜索结果容列表.Size = New System.Drawing.Size(604, 472)
        Me.搜索结果容列表.TabIndex = 0
        Me.搜索结果容列表.UseCompatibleStateImageBehavior = False
        Me.搜索结果容列表.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "文件名"
        Me.ColumnHeader1.Width = 220
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button11.Location = New System.Drawing.Point(1021, 775)
        Me.Button11.Margin = New System.Windows.Forms.Padding(1, 5, 0, 3)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(54, 29)
        Me.Button11.TabIndex = 100
        Me.Button11.TabStop = False
        Me.Button11.Text = "搜索"
        Me.Button11.UseVisualStyleBackColor = False
        '
        '主页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1571, 940)
        Me.Controls.Add(Me.搜索结果容器)
        Me.Controls.Add(Me.投影底图)
        Me.Controls.Add(Me.当前版本Label)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.BGM框架)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.B搜索框容器)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "主页"
        Me.Text = "文件管理器"
        Me.BGM框架.ResumeLayout(False)
        Me.工具栏容器.ResumeLayout(False)
        Me.B地址栏容器.ResumeLayout(False)
        Me.B地址栏容器.PerformLayout()
        Me.DB与浏览器容器.ResumeLayout(False)
        Me.DB总容器Panel.ResumeLayout(False)
        Me.DB容器20个.ResumeLayout(False)
        Me.DB容器15个.ResumeLayout(False)
        Me.DB容器10个.ResumeLayout(False)
        Me.Panel标题2.ResumeLayout(False)
        Me.TB容器.ResumeLayout(False)
        CType(Me.BGM头像, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel标题.ResumeLayout(False)
        Me.Panel底部.ResumeLayout(False)
        Me.B搜索框容器.ResumeLayout(False)
        Me.B搜索框容器.PerformLayout()
        Me.功能选择.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.投影底图, System.ComponentModel.ISupportInitialize).EndInit()
        Me.搜索结果容器.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
