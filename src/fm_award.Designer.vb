<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_award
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
    '可以使用 Windows 窗体设计器修改它。请不要使用
    '代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_award))
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Lb_w8 = New System.Windows.Forms.Label()
        Me.lb_w4 = New System.Windows.Forms.Label()
        Me.lb_w5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lb_w3 = New System.Windows.Forms.Label()
        Me.tbx_rnd_blue = New System.Windows.Forms.Label()
        Me.lb_w6 = New System.Windows.Forms.Label()
        Me.lb_w1 = New System.Windows.Forms.Label()
        Me.lb_w2 = New System.Windows.Forms.Label()
        Me.lb_w7 = New System.Windows.Forms.Label()
        Me.btn_simulation_blue = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Pbx_w_blue = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.G5 = New System.Windows.Forms.GroupBox()
        Me.Rad_y0 = New System.Windows.Forms.RadioButton()
        Me.Rad_y2 = New System.Windows.Forms.RadioButton()
        Me.Rad_y1 = New System.Windows.Forms.RadioButton()
        Me.Btn_select_all = New System.Windows.Forms.Button()
        Me.G1 = New System.Windows.Forms.GroupBox()
        Me.Rad_j = New System.Windows.Forms.RadioButton()
        Me.Rad_r = New System.Windows.Forms.RadioButton()
        Me.G3 = New System.Windows.Forms.GroupBox()
        Me.Rad_d = New System.Windows.Forms.RadioButton()
        Me.Rad_x = New System.Windows.Forms.RadioButton()
        Me.btn_clean_all = New System.Windows.Forms.Button()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Pbx_w_blue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.G5.SuspendLayout()
        Me.G1.SuspendLayout()
        Me.G3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox7
        '
        Me.GroupBox7.BackgroundImage = CType(resources.GetObject("GroupBox7.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Location = New System.Drawing.Point(79, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(136, 30)
        Me.GroupBox7.TabIndex = 33
        Me.GroupBox7.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(12, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(113, 12)
        Me.Label15.TabIndex = 126
        Me.Label15.Text = "游戏功能  谨慎使用"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.Lb_w8)
        Me.GroupBox3.Controls.Add(Me.lb_w4)
        Me.GroupBox3.Controls.Add(Me.lb_w5)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.lb_w3)
        Me.GroupBox3.Controls.Add(Me.tbx_rnd_blue)
        Me.GroupBox3.Controls.Add(Me.lb_w6)
        Me.GroupBox3.Controls.Add(Me.lb_w1)
        Me.GroupBox3.Controls.Add(Me.lb_w2)
        Me.GroupBox3.Controls.Add(Me.lb_w7)
        Me.GroupBox3.Location = New System.Drawing.Point(22, 45)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(251, 77)
        Me.GroupBox3.TabIndex = 38
        Me.GroupBox3.TabStop = False
        '
        'Lb_w8
        '
        Me.Lb_w8.AutoSize = True
        Me.Lb_w8.Location = New System.Drawing.Point(197, 14)
        Me.Lb_w8.Name = "Lb_w8"
        Me.Lb_w8.Size = New System.Drawing.Size(35, 12)
        Me.Lb_w8.TabIndex = 24
        Me.Lb_w8.Text = "lb_w4"
        Me.Lb_w8.Visible = False
        '
        'lb_w4
        '
        Me.lb_w4.AutoSize = True
        Me.lb_w4.Location = New System.Drawing.Point(197, 14)
        Me.lb_w4.Name = "lb_w4"
        Me.lb_w4.Size = New System.Drawing.Size(35, 12)
        Me.lb_w4.TabIndex = 24
        Me.lb_w4.Text = "lb_w4"
        Me.lb_w4.Visible = False
        '
        'lb_w5
        '
        Me.lb_w5.AutoSize = True
        Me.lb_w5.Location = New System.Drawing.Point(197, 14)
        Me.lb_w5.Name = "lb_w5"
        Me.lb_w5.Size = New System.Drawing.Size(35, 12)
        Me.lb_w5.TabIndex = 24
        Me.lb_w5.Text = "lb_w5"
        Me.lb_w5.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(239, 48)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "模拟规则:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    1.根据算号结果,排除已杀蓝号B" & _
            "组;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    2.可同时自选出号条件;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    3.依据以上" & _
            "条件随机模拟蓝球开奖结果."
        '
        'lb_w3
        '
        Me.lb_w3.AutoSize = True
        Me.lb_w3.Location = New System.Drawing.Point(197, 14)
        Me.lb_w3.Name = "lb_w3"
        Me.lb_w3.Size = New System.Drawing.Size(35, 12)
        Me.lb_w3.TabIndex = 24
        Me.lb_w3.Text = "lb_w3"
        Me.lb_w3.Visible = False
        '
        'tbx_rnd_blue
        '
        Me.tbx_rnd_blue.AutoSize = True
        Me.tbx_rnd_blue.Location = New System.Drawing.Point(197, 14)
        Me.tbx_rnd_blue.Name = "tbx_rnd_blue"
        Me.tbx_rnd_blue.Size = New System.Drawing.Size(47, 12)
        Me.tbx_rnd_blue.TabIndex = 25
        Me.tbx_rnd_blue.Text = "t_rnd_b"
        Me.tbx_rnd_blue.Visible = False
        '
        'lb_w6
        '
        Me.lb_w6.AutoSize = True
        Me.lb_w6.Location = New System.Drawing.Point(197, 14)
        Me.lb_w6.Name = "lb_w6"
        Me.lb_w6.Size = New System.Drawing.Size(35, 12)
        Me.lb_w6.TabIndex = 24
        Me.lb_w6.Text = "lb_w6"
        Me.lb_w6.Visible = False
        '
        'lb_w1
        '
        Me.lb_w1.AutoSize = True
        Me.lb_w1.Location = New System.Drawing.Point(197, 14)
        Me.lb_w1.Name = "lb_w1"
        Me.lb_w1.Size = New System.Drawing.Size(35, 12)
        Me.lb_w1.TabIndex = 24
        Me.lb_w1.Text = "lb_w1"
        Me.lb_w1.Visible = False
        '
        'lb_w2
        '
        Me.lb_w2.AutoSize = True
        Me.lb_w2.Location = New System.Drawing.Point(197, 14)
        Me.lb_w2.Name = "lb_w2"
        Me.lb_w2.Size = New System.Drawing.Size(35, 12)
        Me.lb_w2.TabIndex = 24
        Me.lb_w2.Text = "lb_w2"
        Me.lb_w2.Visible = False
        '
        'lb_w7
        '
        Me.lb_w7.AutoSize = True
        Me.lb_w7.Location = New System.Drawing.Point(197, 14)
        Me.lb_w7.Name = "lb_w7"
        Me.lb_w7.Size = New System.Drawing.Size(35, 12)
        Me.lb_w7.TabIndex = 24
        Me.lb_w7.Text = "lb_w7"
        Me.lb_w7.Visible = False
        '
        'btn_simulation_blue
        '
        Me.btn_simulation_blue.Location = New System.Drawing.Point(139, 297)
        Me.btn_simulation_blue.Name = "btn_simulation_blue"
        Me.btn_simulation_blue.Size = New System.Drawing.Size(80, 35)
        Me.btn_simulation_blue.TabIndex = 34
        Me.btn_simulation_blue.Text = "模拟出蓝(&W)"
        Me.btn_simulation_blue.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.windowsbk
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Pbx_w_blue)
        Me.Panel1.Location = New System.Drawing.Point(76, 297)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(35, 35)
        Me.Panel1.TabIndex = 35
        '
        'Pbx_w_blue
        '
        Me.Pbx_w_blue.BackgroundImage = My.Resources.windowsbk
        Me.Pbx_w_blue.Location = New System.Drawing.Point(3, 3)
        Me.Pbx_w_blue.Name = "Pbx_w_blue"
        Me.Pbx_w_blue.Size = New System.Drawing.Size(25, 25)
        Me.Pbx_w_blue.TabIndex = 3
        Me.Pbx_w_blue.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.G5)
        Me.GroupBox2.Controls.Add(Me.Btn_select_all)
        Me.GroupBox2.Controls.Add(Me.G1)
        Me.GroupBox2.Controls.Add(Me.G3)
        Me.GroupBox2.Controls.Add(Me.btn_clean_all)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox2.Location = New System.Drawing.Point(22, 139)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(251, 140)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "禁止出现以下类型蓝号"
        '
        'G5
        '
        Me.G5.BackgroundImage = CType(resources.GetObject("G5.BackgroundImage"), System.Drawing.Image)
        Me.G5.Controls.Add(Me.Rad_y0)
        Me.G5.Controls.Add(Me.Rad_y2)
        Me.G5.Controls.Add(Me.Rad_y1)
        Me.G5.ForeColor = System.Drawing.Color.MediumBlue
        Me.G5.Location = New System.Drawing.Point(10, 20)
        Me.G5.Name = "G5"
        Me.G5.Size = New System.Drawing.Size(70, 109)
        Me.G5.TabIndex = 23
        Me.G5.TabStop = False
        Me.G5.Text = "除3余数"
        '
        'Rad_y0
        '
        Me.Rad_y0.AutoSize = True
        Me.Rad_y0.BackgroundImage = CType(resources.GetObject("Rad_y0.BackgroundImage"), System.Drawing.Image)
        Me.Rad_y0.ForeColor = System.Drawing.Color.Black
        Me.Rad_y0.Location = New System.Drawing.Point(15, 22)
        Me.Rad_y0.Name = "Rad_y0"
        Me.Rad_y0.Size = New System.Drawing.Size(47, 16)
        Me.Rad_y0.TabIndex = 9
        Me.Rad_y0.TabStop = True
        Me.Rad_y0.Text = "余 0"
        Me.Rad_y0.UseVisualStyleBackColor = True
        '
        'Rad_y2
        '
        Me.Rad_y2.AutoSize = True
        Me.Rad_y2.BackgroundImage = CType(resources.GetObject("Rad_y2.BackgroundImage"), System.Drawing.Image)
        Me.Rad_y2.ForeColor = System.Drawing.Color.Black
        Me.Rad_y2.Location = New System.Drawing.Point(15, 78)
        Me.Rad_y2.Name = "Rad_y2"
        Me.Rad_y2.Size = New System.Drawing.Size(47, 16)
        Me.Rad_y2.TabIndex = 11
        Me.Rad_y2.TabStop = True
        Me.Rad_y2.Text = "余 2"
        Me.Rad_y2.UseVisualStyleBackColor = True
        '
        'Rad_y1
        '
        Me.Rad_y1.AutoSize = True
        Me.Rad_y1.BackgroundImage = CType(resources.GetObject("Rad_y1.BackgroundImage"), System.Drawing.Image)
        Me.Rad_y1.ForeColor = System.Drawing.Color.Black
        Me.Rad_y1.Location = New System.Drawing.Point(15, 50)
        Me.Rad_y1.Name = "Rad_y1"
        Me.Rad_y1.Size = New System.Drawing.Size(47, 16)
        Me.Rad_y1.TabIndex = 10
        Me.Rad_y1.TabStop = True
        Me.Rad_y1.Text = "余 1"
        Me.Rad_y1.UseVisualStyleBackColor = True
        '
        'Btn_select_all
        '
        Me.Btn_select_all.ForeColor = System.Drawing.Color.Black
        Me.Btn_select_all.Location = New System.Drawing.Point(106, 101)
        Me.Btn_select_all.Name = "Btn_select_all"
        Me.Btn_select_all.Size = New System.Drawing.Size(50, 25)
        Me.Btn_select_all.TabIndex = 12
        Me.Btn_select_all.Text = "全选"
        Me.Btn_select_all.UseVisualStyleBackColor = True
        '
        'G1
        '
        Me.G1.BackgroundImage = CType(resources.GetObject("G1.BackgroundImage"), System.Drawing.Image)
        Me.G1.Controls.Add(Me.Rad_j)
        Me.G1.Controls.Add(Me.Rad_r)
        Me.G1.ForeColor = System.Drawing.Color.MediumBlue
        Me.G1.Location = New System.Drawing.Point(90, 20)
        Me.G1.Name = "G1"
        Me.G1.Size = New System.Drawing.Size(70, 70)
        Me.G1.TabIndex = 26
        Me.G1.TabStop = False
        Me.G1.Text = "奇偶"
        '
        'Rad_j
        '
        Me.Rad_j.AutoSize = True
        Me.Rad_j.BackgroundImage = CType(resources.GetObject("Rad_j.BackgroundImage"), System.Drawing.Image)
        Me.Rad_j.ForeColor = System.Drawing.Color.Black
        Me.Rad_j.Location = New System.Drawing.Point(15, 20)
        Me.Rad_j.Name = "Rad_j"
        Me.Rad_j.Size = New System.Drawing.Size(47, 16)
        Me.Rad_j.TabIndex = 1
        Me.Rad_j.TabStop = True
        Me.Rad_j.Text = "奇号"
        Me.Rad_j.UseVisualStyleBackColor = True
        '
        'Rad_r
        '
        Me.Rad_r.AutoSize = True
        Me.Rad_r.BackgroundImage = CType(resources.GetObject("Rad_r.BackgroundImage"), System.Drawing.Image)
        Me.Rad_r.ForeColor = System.Drawing.Color.Black
        Me.Rad_r.Location = New System.Drawing.Point(15, 45)
        Me.Rad_r.Name = "Rad_r"
        Me.Rad_r.Size = New System.Drawing.Size(47, 16)
        Me.Rad_r.TabIndex = 2
        Me.Rad_r.TabStop = True
        Me.Rad_r.Text = "偶号"
        Me.Rad_r.UseVisualStyleBackColor = True
        '
        'G3
        '
        Me.G3.BackgroundImage = CType(resources.GetObject("G3.BackgroundImage"), System.Drawing.Image)
        Me.G3.Controls.Add(Me.Rad_d)
        Me.G3.Controls.Add(Me.Rad_x)
        Me.G3.ForeColor = System.Drawing.Color.MediumBlue
        Me.G3.Location = New System.Drawing.Point(170, 20)
        Me.G3.Name = "G3"
        Me.G3.Size = New System.Drawing.Size(70, 70)
        Me.G3.TabIndex = 22
        Me.G3.TabStop = False
        Me.G3.Text = "大小"
        '
        'Rad_d
        '
        Me.Rad_d.AutoSize = True
        Me.Rad_d.BackgroundImage = CType(resources.GetObject("Rad_d.BackgroundImage"), System.Drawing.Image)
        Me.Rad_d.ForeColor = System.Drawing.Color.Black
        Me.Rad_d.Location = New System.Drawing.Point(15, 20)
        Me.Rad_d.Name = "Rad_d"
        Me.Rad_d.Size = New System.Drawing.Size(47, 16)
        Me.Rad_d.TabIndex = 5
        Me.Rad_d.TabStop = True
        Me.Rad_d.Text = "大号"
        Me.Rad_d.UseVisualStyleBackColor = True
        '
        'Rad_x
        '
        Me.Rad_x.AutoSize = True
        Me.Rad_x.BackgroundImage = CType(resources.GetObject("Rad_x.BackgroundImage"), System.Drawing.Image)
        Me.Rad_x.ForeColor = System.Drawing.Color.Black
        Me.Rad_x.Location = New System.Drawing.Point(15, 45)
        Me.Rad_x.Name = "Rad_x"
        Me.Rad_x.Size = New System.Drawing.Size(47, 16)
        Me.Rad_x.TabIndex = 6
        Me.Rad_x.TabStop = True
        Me.Rad_x.Text = "小号"
        Me.Rad_x.UseVisualStyleBackColor = True
        '
        'btn_clean_all
        '
        Me.btn_clean_all.ForeColor = System.Drawing.Color.Black
        Me.btn_clean_all.Location = New System.Drawing.Point(175, 101)
        Me.btn_clean_all.Name = "btn_clean_all"
        Me.btn_clean_all.Size = New System.Drawing.Size(50, 25)
        Me.btn_clean_all.TabIndex = 13
        Me.btn_clean_all.Text = "全清"
        Me.btn_clean_all.UseVisualStyleBackColor = True
        '
        'fm_award
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.windowsbk
        Me.ClientSize = New System.Drawing.Size(294, 348)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btn_simulation_blue)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox7)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_award"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "模拟出蓝..."
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Pbx_w_blue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.G5.ResumeLayout(False)
        Me.G5.PerformLayout()
        Me.G1.ResumeLayout(False)
        Me.G1.PerformLayout()
        Me.G3.ResumeLayout(False)
        Me.G3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Lb_w8 As System.Windows.Forms.Label
    Friend WithEvents lb_w4 As System.Windows.Forms.Label
    Friend WithEvents lb_w5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lb_w3 As System.Windows.Forms.Label
    Friend WithEvents tbx_rnd_blue As System.Windows.Forms.Label
    Friend WithEvents lb_w6 As System.Windows.Forms.Label
    Friend WithEvents lb_w1 As System.Windows.Forms.Label
    Friend WithEvents lb_w2 As System.Windows.Forms.Label
    Friend WithEvents lb_w7 As System.Windows.Forms.Label
    Friend WithEvents btn_simulation_blue As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Pbx_w_blue As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents G5 As System.Windows.Forms.GroupBox
    Friend WithEvents Rad_y0 As System.Windows.Forms.RadioButton
    Friend WithEvents Rad_y2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rad_y1 As System.Windows.Forms.RadioButton
    Friend WithEvents Btn_select_all As System.Windows.Forms.Button
    Friend WithEvents G1 As System.Windows.Forms.GroupBox
    Friend WithEvents Rad_j As System.Windows.Forms.RadioButton
    Friend WithEvents Rad_r As System.Windows.Forms.RadioButton
    Friend WithEvents G3 As System.Windows.Forms.GroupBox
    Friend WithEvents Rad_d As System.Windows.Forms.RadioButton
    Friend WithEvents Rad_x As System.Windows.Forms.RadioButton
    Friend WithEvents btn_clean_all As System.Windows.Forms.Button
End Class
