<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 菜单页
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PBGM = New System.Windows.Forms.Panel()
        Me.标题栏 = New System.Windows.Forms.Panel()
        Me.标题最小化 = New System.Windows.Forms.Button()
        Me.标题最大化 = New System.Windows.Forms.Button()
        Me.标题Tile = New System.Windows.Forms.Label()
        Me.关闭 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BGM用户名 = New System.Windows.Forms.Label()
        Me.BGM头像 = New System.Windows.Forms.PictureBox()
        Me.B程序设置 = New System.Windows.Forms.Button()
        Me.BGM = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.B切换用户 = New System.Windows.Forms.Button()
        Me.B关于 = New System.Windows.Forms.Button()
        Me.B退出 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.B用户设置 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.标题栏.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.BGM头像, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BGM.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(1037, 373)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(252, 174)
        Me.GroupBox1.TabIndex = 7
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
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.PBGM, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.标题栏, 0, 0)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(347, 310)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 270.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(661, 608)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'PBGM
        '
        Me.PBGM.AutoScroll = True
        Me.PBGM.BackColor = System.Drawing.Color.White
        Me.PBGM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBGM.Location = New System.Drawing.Point(1, 36)
        Me.PBGM.Margin = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.PBGM.Name = "PBGM"
        Me.PBGM.Size = New System.Drawing.Size(659, 571)
        Me.PBGM.TabIndex = 0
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
        Me.标题栏.Size = New System.Drawing.Size(659, 35)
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
        Me.标题最小化.Location = New System.Drawing.Point(563, 0)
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
        Me.标题最大化.Location = New System.Drawing.Point(595, 0)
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
        Me.标题Tile.Text = "用户设置"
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
        Me.关闭.Location = New System.Drawing.Point(627, 0)
        Me.关闭.Name = "关闭"
        Me.关闭.Size = New System.Drawing.Size(32, 35)
        Me.关闭.TabIndex = 0
        Me.关闭.TabStop = False
        Me.关闭.Text = "X"
        Me.关闭.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FlowLayoutPanel2)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.Location = New System.Drawing.Point(1030, 193)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(252, 174)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "按钮样式"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel2.Controls.Add(Me.Button1)
        Me.FlowLayoutPanel2.Controls.Add(Me.BGM用户名)
        Me.FlowLayoutPanel2.Controls.Add(Me.BGM头像)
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
        'BGM用户名
        '
        Me.BGM用户名.ForeColor = System.Drawing.Color.White
        Me.BGM用户名.Location = New System.Drawing.Point(89, 0)
        Me.BGM用户名.Name = "BGM用户名"
        Me.BGM用户名.Size = New System.Drawing.Size(142, 17)
        Me.BGM用户名.TabIndex = 1
        Me.BGM用户名.Text = "Label2"
        '
        'BGM头像
        '
        Me.BGM头像.Location = New System.Drawing.Point(3, 38)
        Me.BGM头像.Name = "BGM头像"
        Me.BGM头像.Size = New System.Drawing.Size(45, 45)
        Me.BGM头像.TabIndex = 0
        Me.BGM头像.TabStop = False
        '
        'B程序设置
        '
        Me.B程序设置.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.B程序设置.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.B程序设置.FlatAppearance.BorderSize = 0
        Me.B程序设置.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.B程序设置.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PaleTurquoise
        Me.B程序设置.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B程序设置.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B程序设置.Location = New System.Drawing.Point(1, 33)
        Me.B程序设置.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.B程序设置.Name = "B程序设置"
        Me.B程序设置.Size = New System.Drawing.Size(138, 39)
        Me.B程序设置.TabIndex = 100
        Me.B程序设置.TabStop = False
        Me.B程序设置.Text = "程序设置"
        Me.B程序设置.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B程序设置.UseVisualStyleBackColor = False
        '
        'BGM
        '
        Me.BGM.BackColor = System.Drawing.Color.Black
        Me.BGM.Controls.Add(Me.Panel1)
        Me.BGM.Controls.Add(Me.B程序设置)
        Me.BGM.Controls.Add(Me.B用户设置)
        Me.BGM.Controls.Add(Me.B切换用户)
        Me.BGM.Controls.Add(Me.B关于)
        Me.BGM.Controls.Add(Me.B退出)
        Me.BGM.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BGM.Location = New System.Drawing.Point(0, 0)
        Me.BGM.Name = "BGM"
        Me.BGM.Size = New System.Drawing.Size(140, 229)
        Me.BGM.TabIndex = 101
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(138, 32)
        Me.Panel1.TabIndex = 102
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(3, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "文件管理器X"
        '
        'B切换用户
        '
        Me.B切换用户.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.B切换用户.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.B切换用户.FlatAppearance.BorderSize = 0
        Me.B切换用户.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.B切换用户.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PaleTurquoise
        Me.B切换用户.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B切换用户.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B切换用户.Location = New System.Drawing.Point(1, 111)
        Me.B切换用户.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.B切换用户.Name = "B切换用户"
        Me.B切换用户.Size = New System.Drawing.Size(138, 39)
        Me.B切换用户.TabIndex = 103
        Me.B切换用户.TabStop = False
        Me.B切换用户.Text = "切换用户"
        Me.B切换用户.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B切换用户.UseVisualStyleBackColor = False
        '
        'B关于
        '
        Me.B关于.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.B关于.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.B关于.FlatAppearance.BorderSize = 0
        Me.B关于.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.B关于.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PaleTurquoise
        Me.B关于.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B关于.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B关于.Location = New System.Drawing.Point(1, 150)
        Me.B关于.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.B关于.Name = "B关于"
        Me.B关于.Size = New System.Drawing.Size(138, 39)
        Me.B关于.TabIndex = 104
        Me.B关于.TabStop = False
        Me.B关于.Text = "关于"
        Me.B关于.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B关于.UseVisualStyleBackColor = False
        '
        'B退出
        '
        Me.B退出.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.B退出.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.B退出.FlatAppearance.BorderSize = 0
        Me.B退出.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.B退出.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PaleTurquoise
        Me.B退出.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B退出.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B退出.Location = New System.Drawing.Point(1, 189)
        Me.B退出.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.B退出.Name = "B退出"
        Me.B退出.Size = New System.Drawing.Size(138, 39)
        Me.B退出.TabIndex = 105
        Me.B退出.TabStop = False
        Me.B退出.Text = "退出"
        Me.B退出.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B退出.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(130, 462)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'B用户设置
        '
        Me.B用户设置.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.B用户设置.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.B用户设置.FlatAppearance.BorderSize = 0
        Me.B用户设置.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.B用户设置.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PaleTurquoise
        Me.B用户设置.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B用户设置.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B用户设置.Location = New System.Drawing.Point(1, 72)
        Me.B用户设置.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.B用户设置.Name = "B用户设置"
        Me.B用户设置.Size = New System.Drawing.Size(138, 39)
        Me.B用户设置.TabIndex = 106
        Me.B用户设置.TabStop = False
        Me.B用户设置.Text = "用户设置"
        Me.B用户设置.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B用户设置.UseVisualStyleBackColor = False
        '
        '菜单页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1440, 945)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BGM)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "菜单页"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "菜单页"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.标题栏.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        CType(Me.BGM头像, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BGM.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents PBGM As Panel
    Friend WithEvents 标题栏 As Panel
    Friend WithEvents 标题最小化 As Button
    Friend WithEvents 标题最大化 As Button
    Friend WithEvents 标题Tile As Label
    Friend WithEvents 关闭 As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents Button1 As Button
    Friend WithEvents B程序设置 As Button
    Friend WithEvents BGM As FlowLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BGM头像 As PictureBox
    Friend WithEvents B切换用户 As Button
    Friend WithEvents B关于 As Button
    Friend WithEvents B退出 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents BGM用户名 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents B用户设置 As Button
End Class
