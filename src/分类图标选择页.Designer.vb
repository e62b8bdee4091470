<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 分类图标选择页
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(分类图标选择页))
        Me.图标0 = New System.Windows.Forms.PictureBox()
        Me.图标1 = New System.Windows.Forms.PictureBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.图标2 = New System.Windows.Forms.PictureBox()
        Me.图标3 = New System.Windows.Forms.PictureBox()
        Me.图标4 = New System.Windows.Forms.PictureBox()
        Me.图标5 = New System.Windows.Forms.PictureBox()
        Me.图标6 = New System.Windows.Forms.PictureBox()
        Me.图标7 = New System.Windows.Forms.PictureBox()
        Me.图标8 = New System.Windows.Forms.PictureBox()
        Me.图标9 = New System.Windows.Forms.PictureBox()
        Me.图标10 = New System.Windows.Forms.PictureBox()
        Me.图标11 = New System.Windows.Forms.PictureBox()
        Me.图标12 = New System.Windows.Forms.PictureBox()
        Me.图标13 = New System.Windows.Forms.PictureBox()
        Me.图标14 = New System.Windows.Forms.PictureBox()
        Me.图标15 = New System.Windows.Forms.PictureBox()
        Me.图标16 = New System.Windows.Forms.PictureBox()
        Me.图标17 = New System.Windows.Forms.PictureBox()
        Me.图标18 = New System.Windows.Forms.PictureBox()
        Me.图标19 = New System.Windows.Forms.PictureBox()
        Me.图标20 = New System.Windows.Forms.PictureBox()
        Me.图标21 = New System.Windows.Forms.PictureBox()
        Me.图标22 = New System.Windows.Forms.PictureBox()
        Me.图标23 = New System.Windows.Forms.PictureBox()
        Me.图标24 = New System.Windows.Forms.PictureBox()
        Me.BGM = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.图标0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.图标2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.图标24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BGM.SuspendLayout()
        Me.SuspendLayout()
        '
        '图标0
        '
        Me.图标0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标0.Image = CType(resources.GetObject("图标0.Image"), System.Drawing.Image)
        Me.图标0.Location = New System.Drawing.Point(3, 3)
        Me.图标0.Name = "图标0"
        Me.图标0.Size = New System.Drawing.Size(48, 48)
        Me.图标0.TabIndex = 0
        Me.图标0.TabStop = False
        Me.图标0.Tag = "0"
        '
        '图标1
        '
        Me.图标1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标1.Image = CType(resources.GetObject("图标1.Image"), System.Drawing.Image)
        Me.图标1.Location = New System.Drawing.Point(57, 3)
        Me.图标1.Name = "图标1"
        Me.图标1.Size = New System.Drawing.Size(48, 48)
        Me.图标1.TabIndex = 1
        Me.图标1.TabStop = False
        Me.图标1.Tag = "1"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel1.Controls.Add(Me.图标0)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标1)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标2)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标3)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标4)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标5)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标6)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标7)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标8)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标9)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标10)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标11)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标12)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标13)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标14)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标15)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标16)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标17)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标18)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标19)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标20)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标21)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标22)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标23)
        Me.FlowLayoutPanel1.Controls.Add(Me.图标24)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(273, 274)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        '图标2
        '
        Me.图标2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标2.Image = CType(resources.GetObject("图标2.Image"), System.Drawing.Image)
        Me.图标2.Location = New System.Drawing.Point(111, 3)
        Me.图标2.Name = "图标2"
        Me.图标2.Size = New System.Drawing.Size(48, 48)
        Me.图标2.TabIndex = 2
        Me.图标2.TabStop = False
        Me.图标2.Tag = "2"
        '
        '图标3
        '
        Me.图标3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标3.Image = CType(resources.GetObject("图标3.Image"), System.Drawing.Image)
        Me.图标3.Location = New System.Drawing.Point(165, 3)
        Me.图标3.Name = "图标3"
        Me.图标3.Size = New System.Drawing.Size(48, 48)
        Me.图标3.TabIndex = 3
        Me.图标3.TabStop = False
        Me.图标3.Tag = "3"
        '
        '图标4
        '
        Me.图标4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标4.Image = CType(resources.GetObject("图标4.Image"), System.Drawing.Image)
        Me.图标4.Location = New System.Drawing.Point(219, 3)
        Me.图标4.Name = "图标4"
        Me.图标4.Size = New System.Drawing.Size(48, 48)
        Me.图标4.TabIndex = 4
        Me.图标4.TabStop = False
        Me.图标4.Tag = "4"
        '
        '图标5
        '
        Me.图标5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标5.Image = CType(resources.GetObject("图标5.Image"), System.Drawing.Image)
        Me.图标5.Location = New System.Drawing.Point(3, 57)
        Me.图标5.Name = "图标5"
        Me.图标5.Size = New System.Drawing.Size(48, 48)
        Me.图标5.TabIndex = 5
        Me.图标5.TabStop = False
        Me.图标5.Tag = "5"
        '
        '图标6
        '
        Me.图标6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标6.Image = CType(resources.GetObject("图标6.Image"), System.Drawing.Image)
        Me.图标6.Location = New System.Drawing.Point(57, 57)
        Me.图标6.Name = "图标6"
        Me.图标6.Size = New System.Drawing.Size(48, 48)
        Me.图标6.TabIndex = 6
        Me.图标6.TabStop = False
        Me.图标6.Tag = "6"
        '
        '图标7
        '
        Me.图标7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标7.Image = CType(resources.GetObject("图标7.Image"), System.Drawing.Image)
        Me.图标7.Location = New System.Drawing.Point(111, 57)
        Me.图标7.Name = "图标7"
        Me.图标7.Size = New System.Drawing.Size(48, 48)
        Me.图标7.TabIndex = 7
        Me.图标7.TabStop = False
        Me.图标7.Tag = "7"
        '
        '图标8
        '
        Me.图标8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标8.Image = CType(resources.GetObject("图标8.Image"), System.Drawing.Image)
        Me.图标8.Location = New System.Drawing.Point(165, 57)
        Me.图标8.Name = "图标8"
        Me.图标8.Size = New System.Drawing.Size(48, 48)
        Me.图标8.TabIndex = 8
        Me.图标8.TabStop = False
        Me.图标8.Tag = "8"
        '
        '图标9
        '
        Me.图标9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标9.Image = CType(resources.GetObject("图标9.Image"), System.Drawing.Image)
        Me.图标9.Location = New System.Drawing.Point(219, 57)
        Me.图标9.Name = "图标9"
        Me.图标9.Size = New System.Drawing.Size(48, 48)
        Me.图标9.TabIndex = 9
        Me.图标9.TabStop = False
        Me.图标9.Tag = "9"
        '
        '图标10
        '
        Me.图标10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标10.Image = CType(resources.GetObject("图标10.Image"), System.Drawing.Image)
        Me.图标10.Location = New System.Drawing.Point(3, 111)
        Me.图标10.Name = "图标10"
        Me.图标10.Size = New System.Drawing.Size(48, 48)
        Me.图标10.TabIndex = 10
        Me.图标10.TabStop = False
        Me.图标10.Tag = "10"
        '
        '图标11
        '
        Me.图标11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标11.Image = CType(resources.GetObject("图标11.Image"), System.Drawing.Image)
        Me.图标11.Location = New System.Drawing.Point(57, 111)
        Me.图标11.Name = "图标11"
        Me.图标11.Size = New System.Drawing.Size(48, 48)
        Me.图标11.TabIndex = 11
        Me.图标11.TabStop = False
        Me.图标11.Tag = "11"
        '
        '图标12
        '
        Me.图标12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标12.Image = CType(resources.GetObject("图标12.Image"), System.Drawing.Image)
        Me.图标12.Location = New System.Drawing.Point(111, 111)
        Me.图标12.Name = "图标12"
        Me.图标12.Size = New System.Drawing.Size(48, 48)
        Me.图标12.TabIndex = 12
        Me.图标12.TabStop = False
        Me.图标12.Tag = "12"
        '
        '图标13
        '
        Me.图标13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标13.Image = CType(resources.GetObject("图标13.Image"), System.Drawing.Image)
        Me.图标13.Location = New System.Drawing.Point(165, 111)
        Me.图标13.Name = "图标13"
        Me.图标13.Size = New System.Drawing.Size(48, 48)
        Me.图标13.TabIndex = 13
        Me.图标13.TabStop = False
        Me.图标13.Tag = "13"
        '
        '图标14
        '
        Me.图标14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标14.Image = CType(resources.GetObject("图标14.Image"), System.Drawing.Image)
        Me.图标14.Location = New System.Drawing.Point(219, 111)
        Me.图标14.Name = "图标14"
        Me.图标14.Size = New System.Drawing.Size(48, 48)
        Me.图标14.TabIndex = 14
        Me.图标14.TabStop = False
        Me.图标14.Tag = "14"
        '
        '图标15
        '
        Me.图标15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标15.Image = CType(resources.GetObject("图标15.Image"), System.Drawing.Image)
        Me.图标15.Location = New System.Drawing.Point(3, 165)
        Me.图标15.Name = "图标15"
        Me.图标15.Size = New System.Drawing.Size(48, 48)
        Me.图标15.TabIndex = 15
        Me.图标15.TabStop = False
        Me.图标15.Tag = "15"
        '
        '图标16
        '
        Me.图标16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标16.Image = CType(resources.GetObject("图标16.Image"), System.Drawing.Image)
        Me.图标16.Location = New System.Drawing.Point(57, 165)
        Me.图标16.Name = "图标16"
        Me.图标16.Size = New System.Drawing.Size(48, 48)
        Me.图标16.TabIndex = 16
        Me.图标16.TabStop = False
        Me.图标16.Tag = "16"
        '
        '图标17
        '
        Me.图标17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标17.Image = CType(resources.GetObject("图标17.Image"), System.Drawing.Image)
        Me.图标17.Location = New System.Drawing.Point(111, 165)
        Me.图标17.Name = "图标17"
        Me.图标17.Size = New System.Drawing.Size(48, 48)
        Me.图标17.TabIndex = 17
        Me.图标17.TabStop = False
        Me.图标17.Tag = "17"
        '
        '图标18
        '
        Me.图标18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标18.Image = CType(resources.GetObject("图标18.Image"), System.Drawing.Image)
        Me.图标18.Location = New System.Drawing.Point(165, 165)
        Me.图标18.Name = "图标18"
        Me.图标18.Size = New System.Drawing.Size(48, 48)
        Me.图标18.TabIndex = 18
        Me.图标18.TabStop = False
        Me.图标18.Tag = "18"
        '
        '图标19
        '
        Me.图标19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标19.Image = CType(resources.GetObject("图标19.Image"), System.Drawing.Image)
        Me.图标19.Location = New System.Drawing.Point(219, 165)
        Me.图标19.Name = "图标19"
        Me.图标19.Size = New System.Drawing.Size(48, 48)
        Me.图标19.TabIndex = 19
        Me.图标19.TabStop = False
        Me.图标19.Tag = "19"
        '
        '图标20
        '
        Me.图标20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标20.Image = CType(resources.GetObject("图标20.Image"), System.Drawing.Image)
        Me.图标20.Location = New System.Drawing.Point(3, 219)
        Me.图标20.Name = "图标20"
        Me.图标20.Size = New System.Drawing.Size(48, 48)
        Me.图标20.TabIndex = 20
        Me.图标20.TabStop = False
        Me.图标20.Tag = "20"
        '
        '图标21
        '
        Me.图标21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标21.Image = CType(resources.GetObject("图标21.Image"), System.Drawing.Image)
        Me.图标21.Location = New System.Drawing.Point(57, 219)
        Me.图标21.Name = "图标21"
        Me.图标21.Size = New System.Drawing.Size(48, 48)
        Me.图标21.TabIndex = 21
        Me.图标21.TabStop = False
        Me.图标21.Tag = "21"
        '
        '图标22
        '
        Me.图标22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标22.Image = CType(resources.GetObject("图标22.Image"), System.Drawing.Image)
        Me.图标22.Location = New System.Drawing.Point(111, 219)
        Me.图标22.Name = "图标22"
        Me.图标22.Size = New System.Drawing.Size(48, 48)
        Me.图标22.TabIndex = 22
        Me.图标22.TabStop = False
        Me.图标22.Tag = "22"
        '
        '图标23
        '
        Me.图标23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标23.Image = CType(resources.GetObject("图标23.Image"), System.Drawing.Image)
        Me.图标23.Location = New System.Drawing.Point(165, 219)
        Me.图标23.Name = "图标23"
        Me.图标23.Size = New System.Drawing.Size(48, 48)
        Me.图标23.TabIndex = 23
        Me.图标23.TabStop = False
        Me.图标23.Tag = "23"
        '
        '图标24
        '
        Me.图标24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.图标24.Image = CType(resources.GetObject("图标24.Image"), System.Drawing.Image)
        Me.图标24.Location = New System.Drawing.Point(219, 219)
        Me.图标24.Name = "图标24"
        Me.图标24.Size = New System.Drawing.Size(48, 48)
        Me.图标24.TabIndex = 24
        Me.图标24.TabStop = False
        Me.图标24.Tag = "24"
        '
        'BGM
        '
        Me.BGM.BackColor = System.Drawing.Color.White
        Me.BGM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BGM.Controls.Add(Me.Label1)
        Me.BGM.Controls.Add(Me.FlowLayoutPanel1)
        Me.BGM.Location = New System.Drawing.Point(0, 0)
        Me.BGM.Name = "BGM"
        Me.BGM.Size = New System.Drawing.Size(281, 302)
        Me.BGM.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 280)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "请选择图标"
        '
        '分类图标选择页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 460)
        Me.Controls.Add(Me.BGM)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "分类图标选择页"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "分类图标选择页"
        Me.TopMost = True
        CType(Me.图标0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.图标2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.图标24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BGM.ResumeLayout(False)
        Me.BGM.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 图标0 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标1 As System.Windows.Forms.PictureBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents BGM As System.Windows.Forms.Panel
    Friend WithEvents 图标2 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标3 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标4 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标5 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标6 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标7 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标8 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标9 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标10 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标11 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标12 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标13 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标14 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标15 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标16 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标17 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标18 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标19 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标20 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标21 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标22 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标23 As System.Windows.Forms.PictureBox
    Friend WithEvents 图标24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
