<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class about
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Pbx_icon = New System.Windows.Forms.PictureBox
        Me.Lb_title = New System.Windows.Forms.Label
        Me.Btn_about_ok = New System.Windows.Forms.Button
        CType(Me.Pbx_icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pbx_icon
        '
        Me.Pbx_icon.Location = New System.Drawing.Point(20, 20)
        Me.Pbx_icon.Name = "Pbx_icon"
        Me.Pbx_icon.Size = New System.Drawing.Size(32, 32)
        Me.Pbx_icon.TabIndex = 0
        Me.Pbx_icon.TabStop = False
        '
        'Lb_title
        '
        Me.Lb_title.AutoSize = True
        Me.Lb_title.Location = New System.Drawing.Point(68, 30)
        Me.Lb_title.Name = "Lb_title"
        Me.Lb_title.Size = New System.Drawing.Size(0, 12)
        Me.Lb_title.TabIndex = 1
        '
        'Btn_about_ok
        '
        Me.Btn_about_ok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Btn_about_ok.Location = New System.Drawing.Point(190, 70)
        Me.Btn_about_ok.Name = "Btn_about_ok"
        Me.Btn_about_ok.Size = New System.Drawing.Size(75, 25)
        Me.Btn_about_ok.TabIndex = 2
        Me.Btn_about_ok.Text = "确定"
        Me.Btn_about_ok.UseVisualStyleBackColor = True
        '
        'about
        '
        Me.AcceptButton = Me.Btn_about_ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 110)
        Me.Controls.Add(Me.Pbx_icon)
        Me.Controls.Add(Me.Lb_title)
        Me.Controls.Add(Me.Btn_about_ok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "about"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "关于..."
        CType(Me.Pbx_icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pbx_icon As System.Windows.Forms.PictureBox
    Friend WithEvents Lb_title As System.Windows.Forms.Label
    Friend WithEvents Btn_about_ok As System.Windows.Forms.Button
End Class
