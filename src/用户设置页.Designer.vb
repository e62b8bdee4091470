<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 用户设置页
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(用户设置页))
        Me.目录设置容器 = New System.Windows.Forms.TableLayoutPanel()
        Me.分类图标2 = New System.Windows.Forms.PictureBox()
        Me.分类图标3 = New System.Windows.Forms.PictureBox()
        Me.分类图标4 = New System.Windows.Forms.PictureBox()
        Me.分类图标5 = New System.Windows.Forms.PictureBox()
        Me.分类图标6 = New System.Windows.Forms.PictureBox()
        Me.分类图标7 = New System.Windows.Forms.PictureBox()
        Me.分类图标8 = New System.Windows.Forms.PictureBox()
        Me.分类地址8 = New System.Windows.Forms.TextBox()
        Me.分类地址7 = New System.Windows.Forms.TextBox()
        Me.分类地址6 = New System.Windows.Forms.TextBox()
        Me.分类地址5 = New System.Windows.Forms.TextBox()
        Me.分类地址4 = New System.Windows.Forms.TextBox()
        Me.分类地址3 = New System.Windows.Forms.TextBox()
        Me.分类地址2 = New System.Windows.Forms.TextBox()
        Me.分类地址1 = New System.Windows.Forms.TextBox()
        Me.分类图标1 = New System.Windows.Forms.PictureBox()
        Me.分类名称8 = New System.Windows.Forms.TextBox()
        Me.分类名称7 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.分类名称6 = New System.Windows.Forms.TextBox()
        Me.分类名称5 = New System.Windows.Forms.TextBox()
        Me.分类名称4 = New System.Windows.Forms.TextBox()
        Me.分类名称3 = New System.Windows.Forms.TextBox()
        Me.分类名称2 = New System.Windows.Forms.TextBox()
        Me.分类名称1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.启用8 = New System.Windows.Forms.CheckBox()
        Me.启用6 = New System.Windows.Forms.CheckBox()
        Me.启用5 = New System.Windows.Forms.CheckBox()
        Me.启用4 = New System.Windows.Forms.CheckBox()
        Me.启用3 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.启用2 = New System.Windows.Forms.CheckBox()
        Me.启用1 = New System.Windows.Forms.CheckBox()
        Me.启用7 = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.用户头像 = New System.Windows.Forms.PictureBox()
        Me.切换用户 = New System.Windows.Forms.Button()
        Me.用户名 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.选择文件夹 = New System.Windows.Forms.FolderBrowserDialog()
        Me.分类图标列表 = New System.Windows.Forms.ImageList(Me.components)
        Me.BGM = New System.Windows.Forms.TableLayoutPanel()
        Me.PBGM = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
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
        Me.选择文件 = New System.Windows.Forms.OpenFileDialog()
        Me.默认头像 = New System.Windows.Forms.PictureBox()
        Me.修改提示框 = New System.Windows.Forms.Panel()
        Me.修改内容确认按钮 = New System.Windows.Forms.Button()
        Me.修改的内容TextBox = New System.Windows.Forms.TextBox()
        Me.修改提示内容Label = New System.Windows.Forms.Label()
        Me.B_确定 = New System.Windows.Forms.Button()
        Me.目录设置容器.SuspendLayout()
        CType(Me.分类图标2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.分类图标3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.分类图标4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.分类图标5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.分类图标6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.分类图标7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.分类图标8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.分类图标1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.用户头像, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BGM.SuspendLayout()
        Me.PBGM.SuspendLayout()
        Me.标题栏.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.默认头像, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.修改提示框.SuspendLayout()
        Me.SuspendLayout()
        '
        '目录设置容器
        '
        Me.目录设置容器.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.目录设置容器.ColumnCount = 4
        Me.目录设置容器.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.目录设置容器.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 112.0!))
        Me.目录设置容器.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 370.0!))
        Me.目录设置容器.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 158.0!))
        Me.目录设置容器.Controls.Add(Me.分类图标2, 3, 2)
        Me.目录设置容器.Controls.Add(Me.分类图标3, 3, 3)
        Me.目录设置容器.Controls.Add(Me.分类图标4, 3, 4)
        Me.目录设置容器.Controls.Add(Me.分类图标5, 3, 5)
        Me.目录设置容器.Controls.Add(Me.分类图标6, 3, 6)
        Me.目录设置容器.Controls.Add(Me.分类图标7, 3, 7)
        Me.目录设置容器.Controls.Add(Me.分类图标8, 3, 8)
        Me.目录设置容器.Controls.Add(Me.分类地址8, 2, 8)
        Me.目录设置容器.Controls.Add(Me.分类地址7, 2, 7)
        Me.目录设置容器.Controls.Add(Me.分类地址6, 2, 6)
        Me.目录设置容器.Controls.Add(Me.分类地址5, 2, 5)
        Me.目录设置容器.Controls.Add(Me.分类地址4, 2, 4)
        Me.目录设置容器.Controls.Add(Me.分类地址3, 2, 3)
        Me.目录设置容器.Controls.Add(Me.分类地址2, 2, 2)
        Me.目录设置容器.Controls.Add(Me.分类地址1, 2, 1)
        Me.目录设置容器.Controls.Add(Me.分类图标1, 3, 1)
        Me.目录设置容器.Controls.Add(Me.分类名称8, 1, 8)
        Me.目录设置容器.Controls.Add(Me.分类名称7, 1, 7)
        Me.目录设置容器.Controls.Add(Me.Label5, 3, 0)
        Me.目录设置容器.Controls.Add(Me.分类名称6, 1, 6)
        Me.目录设置容器.Controls.Add(Me.分类名称5, 1, 5)
        Me.目录设置容器.Controls.Add(Me.分类名称4, 1, 4)
        Me.目录设置容器.Controls.Add(Me.分类名称3, 1, 3)
        Me.目录设置容器.Controls.Add(Me.分类名称2, 1, 2)
        Me.目录设置容器.Controls.Add(Me.分类名称1, 1, 1)
        Me.目录设置容器.Controls.Add(Me.Label4, 2, 0)
        Me.目录设置容器.Controls.Add(Me.Label3, 1, 0)
        Me.目录设置容器.Controls.Add(Me.启用8, 0, 8)
        Me.目录设置容器.Controls.Add(Me.启用6, 0, 6)
        Me.目录设置容器.Controls.Add(Me.启用5, 0, 5)
        Me.目录设置容器.Controls.Add(Me.启用4, 0, 4)
        Me.目录设置容器.Controls.Add(Me.启用3, 0, 3)
        Me.目录设置容器.Controls.Add(Me.Label1, 0, 0)
        Me.目录设置容器.Controls.Add(Me.启用2, 0, 2)
        Me.目录设置容器.Controls.Add(Me.启用1, 0, 1)
        Me.目录设置容器.Controls.Add(Me.启用7, 0, 7)
        Me.目录设置容器.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.目录设置容器.Location = New System.Drawing.Point(3, 106)
        Me.目录设置容器.Name = "目录设置容器"
        Me.目录设置容器.RowCount = 9
        Me.目录设置容器.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.目录设置容器.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.目录设置容器.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.目录设置容器.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.目录设置容器.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.目录设置容器.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.目录设置容器.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.目录设置容器.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.目录设置容器.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.目录设置容器.Size = New System.Drawing.Size(570, 319)
        Me.目录设置容器.TabIndex = 0
        '
        '分类图标2
        '
        Me.分类图标2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.分类图标2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.分类图标2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.分类图标2.Location = New System.Drawing.Point(534, 71)
        Me.分类图标2.Name = "分类图标2"
        Me.分类图标2.Size = New System.Drawing.Size(32, 29)
        Me.分类图标2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.分类图标2.TabIndex = 3
        Me.分类图标2.TabStop = False
        Me.分类图标2.Tag = "2"
        '
        '分类图标3
        '
        Me.分类图标3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.分类图标3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.分类图标3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.分类图标3.Location = New System.Drawing.Point(534, 107)
        Me.分类图标3.Name = "分类图标3"
        Me.分类图标3.Size = New System.Drawing.Size(32, 29)
        Me.分类图标3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.分类图标3.TabIndex = 4
        Me.分类图标3.TabStop = False
        Me.分类图标3.Tag = "3"
        '
        '分类图标4
        '
        Me.分类图标4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.分类图标4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.分类图标4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.分类图标4.Location = New System.Drawing.Point(534, 143)
        Me.分类图标4.Name = "分类图标4"
        Me.分类图标4.Size = New System.Drawing.Size(32, 29)
        Me.分类图标4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.分类图标4.TabIndex = 5
        Me.分类图标4.TabStop = False
        Me.分类图标4.Tag = "4"
        '
        '分类图标5
        '
        Me.分类图标5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.分类图标5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.分类图标5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.分类图标5.Location = New System.Drawing.Point(534, 179)
        Me.分类图标5.Name = "分类图标5"
        Me.分类图标5.Size = New System.Drawing.Size(32, 29)
        Me.分类图标5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.分类图标5.TabIndex = 6
        Me.分类图标5.TabStop = False
        Me.分类图标5.Tag = "5"
        '
        '分类图标6
        '
        Me.分类图标6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.分类图标6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.分类图标6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.分类图标6.Location = New System.Drawing.Point(534, 215)
        Me.分类图标6.Name = "分类图标6"
        Me.分类图标6.Size = New System.Drawing.Size(32, 29)
        Me.分类图标6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.分类图标6.TabIndex = 7
        Me.分类图标6.TabStop = False
        Me.分类图标6.Tag = "6"
        '
        '分类图标7
        '
        Me.分类图标7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.分类图标7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.分类图标7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.分类图标7.Location = New System.Drawing.Point(534, 251)
        Me.分类图标7.Name = "分类图标7"
        Me.分类图标7.Size = New System.Drawing.Size(32, 29)
        Me.分类图标7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.分类图标7.TabIndex = 8
        Me.分类图标7.TabStop = False
        Me.分类图标7.Tag = "7"
        '
        '分类图标8
        '
        Me.分类图标8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.分类图标8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.分类图标8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.分类图标8.Location = New System.Drawing.Point(534, 287)
        Me.分类图标8.Name = "分类图标8"
        Me.分类图标8.Size = New System.Drawing.Size(32, 29)
        Me.分类图标8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.分类图标8.TabIndex = 9
        Me.分类图标8.TabStop = False
        Me.分类图标8.Tag = "8"
        '
        '分类地址8
        '
        Me.分类地址8.BackColor = System.Drawing.Color.White
        Me.分类地址8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类地址8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类地址8.Location = New System.Drawing.Point(163, 293)
        Me.分类地址8.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类地址8.Name = "分类地址8"
        Me.分类地址8.ReadOnly = True
        Me.分类地址8.Size = New System.Drawing.Size(364, 16)
        Me.分类地址8.TabIndex = 12
        Me.分类地址8.Tag = "8"
        Me.ToolTip1.SetToolTip(Me.分类地址8, "请双击修改")
        '
        '分类地址7
        '
        Me.分类地址7.BackColor = System.Drawing.Color.White
        Me.分类地址7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类地址7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类地址7.Location = New System.Drawing.Point(163, 257)
        Me.分类地址7.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类地址7.Name = "分类地址7"
        Me.分类地址7.ReadOnly = True
        Me.分类地址7.Size = New System.Drawing.Size(364, 16)
        Me.分类地址7.TabIndex = 12
        Me.分类地址7.Tag = "7"
        Me.ToolTip1.SetToolTip(Me.分类地址7, "请双击修改")
        '
        '分类地址6
        '
        Me.分类地址6.BackColor = System.Drawing.Color.White
        Me.分类地址6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类地址6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类地址6.Location = New System.Drawing.Point(163, 221)
        Me.分类地址6.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类地址6.Name = "分类地址6"
        Me.分类地址6.ReadOnly = True
        Me.分类地址6.Size = New System.Drawing.Size(364, 16)
        Me.分类地址6.TabIndex = 12
        Me.分类地址6.Tag = "6"
        Me.ToolTip1.SetToolTip(Me.分类地址6, "请双击修改")
        '
        '分类地址5
        '
        Me.分类地址5.BackColor = System.Drawing.Color.White
        Me.分类地址5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类地址5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类地址5.Location = New System.Drawing.Point(163, 185)
        Me.分类地址5.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类地址5.Name = "分类地址5"
        Me.分类地址5.ReadOnly = True
        Me.分类地址5.Size = New System.Drawing.Size(364, 16)
        Me.分类地址5.TabIndex = 12
        Me.分类地址5.Tag = "5"
        Me.ToolTip1.SetToolTip(Me.分类地址5, "请双击修改")
        '
        '分类地址4
        '
        Me.分类地址4.BackColor = System.Drawing.Color.White
        Me.分类地址4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类地址4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类地址4.Location = New System.Drawing.Point(163, 149)
        Me.分类地址4.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类地址4.Name = "分类地址4"
        Me.分类地址4.ReadOnly = True
        Me.分类地址4.Size = New System.Drawing.Size(364, 16)
        Me.分类地址4.TabIndex = 12
        Me.分类地址4.Tag = "4"
        Me.ToolTip1.SetToolTip(Me.分类地址4, "请双击修改")
        '
        '分类地址3
        '
        Me.分类地址3.BackColor = System.Drawing.Color.White
        Me.分类地址3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类地址3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类地址3.Location = New System.Drawing.Point(163, 113)
        Me.分类地址3.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类地址3.Name = "分类地址3"
        Me.分类地址3.ReadOnly = True
        Me.分类地址3.Size = New System.Drawing.Size(364, 16)
        Me.分类地址3.TabIndex = 12
        Me.分类地址3.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.分类地址3, "请双击修改")
        '
        '分类地址2
        '
        Me.分类地址2.BackColor = System.Drawing.Color.White
        Me.分类地址2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类地址2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类地址2.Location = New System.Drawing.Point(163, 77)
        Me.分类地址2.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类地址2.Name = "分类地址2"
        Me.分类地址2.ReadOnly = True
        Me.分类地址2.Size = New System.Drawing.Size(364, 16)
        Me.分类地址2.TabIndex = 12
        Me.分类地址2.Tag = "2"
        Me.ToolTip1.SetToolTip(Me.分类地址2, "请双击修改")
        '
        '分类地址1
        '
        Me.分类地址1.BackColor = System.Drawing.Color.White
        Me.分类地址1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类地址1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类地址1.Location = New System.Drawing.Point(163, 41)
        Me.分类地址1.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类地址1.Name = "分类地址1"
        Me.分类地址1.ReadOnly = True
        Me.分类地址1.Size = New System.Drawing.Size(364, 16)
        Me.分类地址1.TabIndex = 12
        Me.分类地址1.Tag = "1"
        Me.ToolTip1.SetToolTip(Me.分类地址1, "请双击修改")
        '
        '分类图标1
        '
        Me.分类图标1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.分类图标1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.分类图标1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.分类图标1.Location = New System.Drawing.Point(534, 35)
        Me.分类图标1.Name = "分类图标1"
        Me.分类图标1.Size = New System.Drawing.Size(32, 29)
        Me.分类图标1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.分类图标1.TabIndex = 2
        Me.分类图标1.TabStop = False
        Me.分类图标1.Tag = "1"
        '
        '分类名称8
        '
        Me.分类名称8.BackColor = System.Drawing.Color.White
        Me.分类名称8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类名称8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类名称8.Location = New System.Drawing.Point(50, 293)
        Me.分类名称8.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类名称8.Name = "分类名称8"
        Me.分类名称8.ReadOnly = True
        Me.分类名称8.Size = New System.Drawing.Size(106, 16)
        Me.分类名称8.TabIndex = 8
        Me.分类名称8.Tag = "8"
        Me.ToolTip1.SetToolTip(Me.分类名称8, "请双击修改")
        '
        '分类名称7
        '
        Me.分类名称7.BackColor = System.Drawing.Color.White
        Me.分类名称7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类名称7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类名称7.Location = New System.Drawing.Point(50, 257)
        Me.分类名称7.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类名称7.Name = "分类名称7"
        Me.分类名称7.ReadOnly = True
        Me.分类名称7.Size = New System.Drawing.Size(106, 16)
        Me.分类名称7.TabIndex = 8
        Me.分类名称7.Tag = "7"
        Me.ToolTip1.SetToolTip(Me.分类名称7, "请双击修改")
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label5.Location = New System.Drawing.Point(531, 6)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0, 5, 5, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 20)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "图标"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '分类名称6
        '
        Me.分类名称6.BackColor = System.Drawing.Color.White
        Me.分类名称6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类名称6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类名称6.Location = New System.Drawing.Point(50, 221)
        Me.分类名称6.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类名称6.Name = "分类名称6"
        Me.分类名称6.ReadOnly = True
        Me.分类名称6.Size = New System.Drawing.Size(106, 16)
        Me.分类名称6.TabIndex = 8
        Me.分类名称6.Tag = "6"
        Me.ToolTip1.SetToolTip(Me.分类名称6, "请双击修改")
        '
        '分类名称5
        '
        Me.分类名称5.BackColor = System.Drawing.Color.White
        Me.分类名称5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类名称5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类名称5.Location = New System.Drawing.Point(50, 185)
        Me.分类名称5.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类名称5.Name = "分类名称5"
        Me.分类名称5.ReadOnly = True
        Me.分类名称5.Size = New System.Drawing.Size(106, 16)
        Me.分类名称5.TabIndex = 8
        Me.分类名称5.Tag = "5"
        Me.ToolTip1.SetToolTip(Me.分类名称5, "请双击修改")
        '
        '分类名称4
        '
        Me.分类名称4.BackColor = System.Drawing.Color.White
        Me.分类名称4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类名称4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类名称4.Location = New System.Drawing.Point(50, 149)
        Me.分类名称4.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类名称4.Name = "分类名称4"
        Me.分类名称4.ReadOnly = True
        Me.分类名称4.Size = New System.Drawing.Size(106, 16)
        Me.分类名称4.TabIndex = 8
        Me.分类名称4.Tag = "4"
        Me.ToolTip1.SetToolTip(Me.分类名称4, "请双击修改")
        '
        '分类名称3
        '
        Me.分类名称3.BackColor = System.Drawing.Color.White
        Me.分类名称3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类名称3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类名称3.Location = New System.Drawing.Point(50, 113)
        Me.分类名称3.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类名称3.Name = "分类名称3"
        Me.分类名称3.ReadOnly = True
        Me.分类名称3.Size = New System.Drawing.Size(106, 16)
        Me.分类名称3.TabIndex = 8
        Me.分类名称3.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.分类名称3, "请双击修改")
        '
        '分类名称2
        '
        Me.分类名称2.BackColor = System.Drawing.Color.White
        Me.分类名称2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类名称2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类名称2.Location = New System.Drawing.Point(50, 77)
        Me.分类名称2.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类名称2.Name = "分类名称2"
        Me.分类名称2.ReadOnly = True
        Me.分类名称2.Size = New System.Drawing.Size(106, 16)
        Me.分类名称2.TabIndex = 8
        Me.分类名称2.Tag = "2"
        Me.ToolTip1.SetToolTip(Me.分类名称2, "请双击修改")
        '
        '分类名称1
        '
        Me.分类名称1.BackColor = System.Drawing.Color.White
        Me.分类名称1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.分类名称1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.分类名称1.Location = New System.Drawing.Point(50, 41)
        Me.分类名称1.Margin = New System.Windows.Forms.Padding(3, 9, 3, 3)
        Me.分类名称1.Name = "分类名称1"
        Me.分类名称1.ReadOnly = True
        Me.分类名称1.Size = New System.Drawing.Size(106, 16)
        Me.分类名称1.TabIndex = 7
        Me.分类名称1.Tag = "1"
        Me.ToolTip1.SetToolTip(Me.分类名称1, "请双击修改")
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(165, 6)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(360, 20)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "目录地址"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(52, 6)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "分类名称"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '启用8
        '
        Me.启用8.AutoSize = True
        Me.启用8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.启用8.Location = New System.Drawing.Point(7, 290)
        Me.启用8.Margin = New System.Windows.Forms.Padding(6)
        Me.启用8.Name = "启用8"
        Me.启用8.Size = New System.Drawing.Size(33, 21)
        Me.启用8.TabIndex = 3
        Me.启用8.Tag = "8"
        Me.启用8.Text = "8"
        Me.启用8.UseVisualStyleBackColor = True
        '
        '启用6
        '
        Me.启用6.AutoSize = True
        Me.启用6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.启用6.Location = New System.Drawing.Point(7, 218)
        Me.启用6.Margin = New System.Windows.Forms.Padding(6)
        Me.启用6.Name = "启用6"
        Me.启用6.Size = New System.Drawing.Size(33, 21)
        Me.启用6.TabIndex = 3
        Me.启用6.Tag = "6"
        Me.启用6.Text = "6"
        Me.启用6.UseVisualStyleBackColor = True
        '
        '启用5
        '
        Me.启用5.AutoSize = True
        Me.启用5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.启用5.Location = New System.Drawing.Point(7, 182)
        Me.启用5.Margin = New System.Windows.Forms.Padding(6)
        Me.启用5.Name = "启用5"
        Me.启用5.Size = New System.Drawing.Size(33, 21)
        Me.启用5.TabIndex = 3
        Me.启用5.Tag = "5"
        Me.启用5.Text = "5"
        Me.启用5.UseVisualStyleBackColor = True
        '
        '启用4
        '
        Me.启用4.AutoSize = True
        Me.启用4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.启用4.Location = New System.Drawing.Point(7, 146)
        Me.启用4.Margin = New System.Windows.Forms.Padding(6)
        Me.启用4.Name = "启用4"
        Me.启用4.Size = New System.Drawing.Size(33, 21)
        Me.启用4.TabIndex = 3
        Me.启用4.Tag = "4"
        Me.启用4.Text = "4"
        Me.启用4.UseVisualStyleBackColor = True
        '
        '启用3
        '
        Me.启用3.AutoSize = True
        Me.启用3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.启用3.Location = New System.Drawing.Point(7, 110)
        Me.启用3.Margin = New System.Windows.Forms.Padding(6)
        Me.启用3.Name = "启用3"
        Me.启用3.Size = New System.Drawing.Size(33, 21)
        Me.启用3.TabIndex = 3
        Me.启用3.Tag = "3"
        Me.启用3.Text = "3"
        Me.启用3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "启用"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '启用2
        '
        Me.启用2.AutoSize = True
        Me.启用2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.启用2.Location = New System.Drawing.Point(7, 74)
        Me.启用2.Margin = New System.Windows.Forms.Padding(6)
        Me.启用2.Name = "启用2"
        Me.启用2.Size = New System.Drawing.Size(33, 21)
        Me.启用2.TabIndex = 0
        Me.启用2.Tag = "2"
        Me.启用2.Text = "2"
        Me.启用2.UseVisualStyleBackColor = True
        '
        '启用1
        '
        Me.启用1.AutoSize = True
        Me.启用1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.启用1.Location = New System.Drawing.Point(7, 38)
        Me.启用1.Margin = New System.Windows.Forms.Padding(6)
        Me.启用1.Name = "启用1"
        Me.启用1.Size = New System.Drawing.Size(33, 21)
        Me.启用1.TabIndex = 1
        Me.启用1.Tag = "1"
        Me.启用1.Text = "1"
        Me.启用1.UseVisualStyleBackColor = True
        '
        '启用7
        '
        Me.启用7.AutoSize = True
        Me.启用7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.启用7.Location = New System.Drawing.Point(7, 254)
        Me.启用7.Margin = New System.Windows.Forms.Padding(6)
        Me.启用7.Name = "启用7"
        Me.启用7.Size = New System.Drawing.Size(33, 21)
        Me.启用7.TabIndex = 3
        Me.启用7.Tag = "7"
        Me.启用7.Text = "7"
        Me.启用7.UseVisualStyleBackColor = True
        '
        '用户头像
        '
        Me.用户头像.Cursor = System.Windows.Forms.Cursors.Hand
        Me.用户头像.Location = New System.Drawing.Point(4, 14)
        Me.用户头像.Name = "用户头像"
        Me.用户头像.Size = New System.Drawing.Size(80, 80)
        Me.用户头像.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.用户头像.TabIndex = 6
        Me.用户头像.TabStop = False
        Me.ToolTip1.SetToolTip(Me.用户头像, "更改头像")
        '
        '切换用户
        '
        Me.切换用户.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.切换用户.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.切换用户.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.切换用户.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.切换用户.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.切换用户.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.切换用户.Location = New System.Drawing.Point(489, 57)
        Me.切换用户.Name = "切换用户"
        Me.切换用户.Size = New System.Drawing.Size(80, 29)
        Me.切换用户.TabIndex = 100
        Me.切换用户.TabStop = False
        Me.切换用户.Text = "切换用户"
        Me.ToolTip1.SetToolTip(Me.切换用户, "切换用户")
        Me.切换用户.UseVisualStyleBackColor = False
        '
        '用户名
        '
        Me.用户名.BackColor = System.Drawing.Color.White
        Me.用户名.Location = New System.Drawing.Point(90, 63)
        Me.用户名.Name = "用户名"
        Me.用户名.ReadOnly = True
        Me.用户名.Size = New System.Drawing.Size(145, 23)
        Me.用户名.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.用户名, "请双击修改")
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.Location = New System.Drawing.Point(489, 14)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 29)
        Me.Button2.TabIndex = 102
        Me.Button2.TabStop = False
        Me.Button2.Text = "程序设置"
        Me.ToolTip1.SetToolTip(Me.Button2, "通用设置")
        Me.Button2.UseVisualStyleBackColor = False
        '
        '分类图标列表
        '
        Me.分类图标列表.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.分类图标列表.ImageSize = New System.Drawing.Size(32, 32)
        Me.分类图标列表.TransparentColor = System.Drawing.Color.Transparent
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
        Me.BGM.Size = New System.Drawing.Size(579, 507)
        Me.BGM.TabIndex = 1
        '
        'PBGM
        '
        Me.PBGM.AutoScroll = True
        Me.PBGM.BackColor = System.Drawing.Color.White
        Me.PBGM.Controls.Add(Me.B_确定)
        Me.PBGM.Controls.Add(Me.Button2)
        Me.PBGM.Controls.Add(Me.Label6)
        Me.PBGM.Controls.Add(Me.切换用户)
        Me.PBGM.Controls.Add(Me.Label2)
        Me.PBGM.Controls.Add(Me.目录设置容器)
        Me.PBGM.Controls.Add(Me.用户名)
        Me.PBGM.Controls.Add(Me.用户头像)
        Me.PBGM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBGM.Location = New System.Drawing.Point(1, 36)
        Me.PBGM.Margin = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.PBGM.Name = "PBGM"
        Me.PBGM.Size = New System.Drawing.Size(577, 470)
        Me.PBGM.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 440)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(440, 17)
        Me.Label6.TabIndex = 101
        Me.Label6.Text = "需要更改【用户名】、【分类名称】、【目录地址】请双击需要更改的方框即可。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(90, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 17)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "用户名"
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
        Me.标题栏.Size = New System.Drawing.Size(577, 35)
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
        Me.标题最小化.Location = New System.Drawing.Point(481, 0)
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
        Me.标题最大化.Location = New System.Drawing.Point(513, 0)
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
        Me.标题Tile.Text = "标题内容"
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
        Me.关闭.Location = New System.Drawing.Point(545, 0)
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
        Me.GroupBox1.Location = New System.Drawing.Point(979, 336)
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
        Me.GroupBox2.Location = New System.Drawing.Point(976, 143)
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
        '默认头像
        '
        Me.默认头像.Image = CType(resources.GetObject("默认头像.Image"), System.Drawing.Image)
        Me.默认头像.Location = New System.Drawing.Point(986, 516)
        Me.默认头像.Name = "默认头像"
        Me.默认头像.Size = New System.Drawing.Size(80, 80)
        Me.默认头像.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.默认头像.TabIndex = 6
        Me.默认头像.TabStop = False
        '
        '修改提示框
        '
        Me.修改提示框.BackColor = System.Drawing.Color.White
        Me.修改提示框.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.修改提示框.Controls.Add(Me.修改内容确认按钮)
        Me.修改提示框.Controls.Add(Me.修改的内容TextBox)
        Me.修改提示框.Controls.Add(Me.修改提示内容Label)
        Me.修改提示框.Location = New System.Drawing.Point(622, 658)
        Me.修改提示框.Name = "修改提示框"
        Me.修改提示框.Size = New System.Drawing.Size(226, 58)
        Me.修改提示框.TabIndex = 7
        '
        '修改内容确认按钮
        '
        Me.修改内容确认按钮.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.修改内容确认按钮.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.修改内容确认按钮.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.修改内容确认按钮.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.修改内容确认按钮.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.修改内容确认按钮.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.修改内容确认按钮.Location = New System.Drawing.Point(140, 24)
        Me.修改内容确认按钮.Name = "修改内容确认按钮"
        Me.修改内容确认按钮.Size = New System.Drawing.Size(80, 29)
        Me.修改内容确认按钮.TabIndex = 100
        Me.修改内容确认按钮.TabStop = False
        Me.修改内容确认按钮.Text = "确定"
        Me.修改内容确认按钮.UseVisualStyleBackColor = False
        '
        '修改的内容TextBox
        '
        Me.修改的内容TextBox.Location = New System.Drawing.Point(9, 27)
        Me.修改的内容TextBox.Name = "修改的内容TextBox"
        Me.修改的内容TextBox.Size = New System.Drawing.Size(125, 23)
        Me.修改的内容TextBox.TabIndex = 1
        '
        '修改提示内容Label
        '
        Me.修改提示内容Label.AutoSize = True
        Me.修改提示内容Label.ForeColor = System.Drawing.Color.Black
        Me.修改提示内容Label.Location = New System.Drawing.Point(6, 7)
        Me.修改提示内容Label.Name = "修改提示内容Label"
        Me.修改提示内容Label.Size = New System.Drawing.Size(128, 17)
        Me.修改提示内容Label.TabIndex = 0
        Me.修改提示内容Label.Text = "请输入需要修改的内容"
        '
        'B_确定
        '
        Me.B_确定.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.B_确定.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.B_确定.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.B_确定.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.B_确定.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_确定.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.B_确定.Location = New System.Drawing.Point(489, 434)
        Me.B_确定.Name = "B_确定"
        Me.B_确定.Size = New System.Drawing.Size(80, 29)
        Me.B_确定.TabIndex = 103
        Me.B_确定.TabStop = False
        Me.B_确定.Text = "确定"
        Me.B_确定.UseVisualStyleBackColor = False
        '
        '用户设置页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1410, 829)
        Me.Controls.Add(Me.修改提示框)
        Me.Controls.Add(Me.默认头像)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BGM)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "用户设置页"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "用户设置"
        Me.TopMost = True
        Me.目录设置容器.ResumeLayout(False)
        Me.目录设置容器.PerformLayout()
        CType(Me.分类图标2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.分类图标3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.分类图标4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.分类图标5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.分类图标6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.分类图标7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.分类图标8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.分类图标1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.用户头像, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BGM.ResumeLayout(False)
        Me.PBGM.ResumeLayout(False)
        Me.PBGM.PerformLayout()
        Me.标题栏.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        CType(Me.默认头像, System.ComponentModel.ISupportInitialize).EndInit()
        Me.修改提示框.ResumeLayout(False)
        Me.修改提示框.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 启用2 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents 目录设置容器 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 分类名称1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents 启用8 As System.Windows.Forms.CheckBox
    Friend WithEvents 启用7 As System.Windows.Forms.CheckBox
    Friend WithEvents 启用6 As System.Windows.Forms.CheckBox
    Friend WithEvents 启用5 As System.Windows.Forms.CheckBox
    Friend WithEvents 启用4 As System.Windows.Forms.CheckBox
    Friend WithEvents 启用3 As System.Windows.Forms.CheckBox
    Friend WithEvents 启用1 As System.Windows.Forms.CheckBox
    Friend WithEvents 分类名称8 As System.Windows.Forms.TextBox
    Friend WithEvents 分类名称7 As System.Windows.Forms.TextBox
    Friend WithEvents 分类名称6 As System.Windows.Forms.TextBox
    Friend WithEvents 分类名称5 As System.Windows.Forms.TextBox
    Friend WithEvents 分类名称4 As System.Windows.Forms.TextBox
    Friend WithEvents 分类名称3 As System.Windows.Forms.TextBox
    Friend WithEvents 分类名称2 As System.Windows.Forms.TextBox
    Friend WithEvents 分类图标2 As System.Windows.Forms.PictureBox
    Friend WithEvents 分类图标3 As System.Windows.Forms.PictureBox
    Friend WithEvents 分类图标4 As System.Windows.Forms.PictureBox
    Friend WithEvents 分类图标5 As System.Windows.Forms.PictureBox
    Friend WithEvents 分类图标6 As System.Windows.Forms.PictureBox
    Friend WithEvents 分类图标7 As System.Windows.Forms.PictureBox
    Friend WithEvents 分类图标8 As System.Windows.Forms.PictureBox
    Friend WithEvents 分类地址8 As System.Windows.Forms.TextBox
    Friend WithEvents 分类地址7 As System.Windows.Forms.TextBox
    Friend WithEvents 分类地址6 As System.Windows.Forms.TextBox
    Friend WithEvents 分类地址5 As System.Windows.Forms.TextBox
    Friend WithEvents 分类地址4 As System.Windows.Forms.TextBox
    Friend WithEvents 分类地址3 As System.Windows.Forms.TextBox
    Friend WithEvents 分类地址2 As System.Windows.Forms.TextBox
    Friend WithEvents 分类地址1 As System.Windows.Forms.TextBox
    Friend WithEvents 分类图标1 As System.Windows.Forms.PictureBox
    Friend WithEvents 选择文件夹 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents 分类图标列表 As System.Windows.Forms.ImageList
    Friend WithEvents BGM As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PBGM As System.Windows.Forms.Panel
    Friend WithEvents 标题栏 As System.Windows.Forms.Panel
    Friend WithEvents 标题最小化 As System.Windows.Forms.Button
    Friend WithEvents 标题最大化 As System.Windows.Forms.Button
    Friend WithEvents 标题Tile As System.Windows.Forms.Label
    Friend WithEvents 关闭 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 用户名 As System.Windows.Forms.TextBox
    Friend WithEvents 用户头像 As System.Windows.Forms.PictureBox
    Friend WithEvents 选择文件 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents 默认头像 As System.Windows.Forms.PictureBox
    Friend WithEvents 切换用户 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents 修改提示框 As System.Windows.Forms.Panel
    Friend WithEvents 修改内容确认按钮 As System.Windows.Forms.Button
    Friend WithEvents 修改的内容TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 修改提示内容Label As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents B_确定 As System.Windows.Forms.Button
End Class
