Partial Class Fm1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fm1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.G_comered = New System.Windows.Forms.GroupBox
        Me.Lb_c2 = New System.Windows.Forms.Label
        Me.Lb_c3 = New System.Windows.Forms.Label
        Me.Pbx_sred1 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Pbx_sred2 = New System.Windows.Forms.PictureBox
        Me.Pbx_comwei3 = New System.Windows.Forms.PictureBox
        Me.Pbx_fred12 = New System.Windows.Forms.PictureBox
        Me.Pbx_comwei2 = New System.Windows.Forms.PictureBox
        Me.Pbx_sred3 = New System.Windows.Forms.PictureBox
        Me.Pbx_comwei1 = New System.Windows.Forms.PictureBox
        Me.Pbx_sred4 = New System.Windows.Forms.PictureBox
        Me.Pbx_sred5 = New System.Windows.Forms.PictureBox
        Me.Pbx_fred7 = New System.Windows.Forms.PictureBox
        Me.Pbx_sred6 = New System.Windows.Forms.PictureBox
        Me.Pbx_sred7 = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Pbx_fred2 = New System.Windows.Forms.PictureBox
        Me.Lb_c1 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Lb_per5 = New System.Windows.Forms.Label
        Me.Lb_per6 = New System.Windows.Forms.Label
        Me.Pbx_fred4 = New System.Windows.Forms.PictureBox
        Me.Pbx_fred1 = New System.Windows.Forms.PictureBox
        Me.Pbx_fred5 = New System.Windows.Forms.PictureBox
        Me.Pbx_fred9 = New System.Windows.Forms.PictureBox
        Me.Pbx_fred3 = New System.Windows.Forms.PictureBox
        Me.Pbx_fred11 = New System.Windows.Forms.PictureBox
        Me.Pbx_fred10 = New System.Windows.Forms.PictureBox
        Me.Pbx_fred8 = New System.Windows.Forms.PictureBox
        Me.Pbx_fred6 = New System.Windows.Forms.PictureBox
        Me.Lb_reg1 = New System.Windows.Forms.Label
        Me.Lb_per3 = New System.Windows.Forms.Label
        Me.Lb9 = New System.Windows.Forms.Label
        Me.Pbx_kfirst = New System.Windows.Forms.PictureBox
        Me.Pbx_kend = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Lb10 = New System.Windows.Forms.Label
        Me.Pbx_khewei = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Pbx_kswhe = New System.Windows.Forms.PictureBox
        Me.G_kred = New System.Windows.Forms.GroupBox
        Me.Lb_per2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Pbx_kred1 = New System.Windows.Forms.PictureBox
        Me.Pbx_kred2 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Pbx_kred3 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Pbx_kred4 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Pbx_nosame1 = New System.Windows.Forms.PictureBox
        Me.Pbx_nosame2 = New System.Windows.Forms.PictureBox
        Me.Pbx_nosame3 = New System.Windows.Forms.PictureBox
        Me.Pbx_nosame4 = New System.Windows.Forms.PictureBox
        Me.Pbx_nosame5 = New System.Windows.Forms.PictureBox
        Me.Pbx_nosame8 = New System.Windows.Forms.PictureBox
        Me.Pbx_nosame6 = New System.Windows.Forms.PictureBox
        Me.Pbx_nosame7 = New System.Windows.Forms.PictureBox
        Me.Lb_c4 = New System.Windows.Forms.Label
        Me.Lb_per4 = New System.Windows.Forms.Label
        Me.Web1 = New System.Windows.Forms.WebBrowser
        Me.G_kblue = New System.Windows.Forms.GroupBox
        Me.Pbx_blu1 = New System.Windows.Forms.PictureBox
        Me.Pbx_blu2 = New System.Windows.Forms.PictureBox
        Me.Pbx_blu3 = New System.Windows.Forms.PictureBox
        Me.Pbx_blu4 = New System.Windows.Forms.PictureBox
        Me.Pbx_blu5 = New System.Windows.Forms.PictureBox
        Me.Pbx_blu6 = New System.Windows.Forms.PictureBox
        Me.Pbx_blue_a7 = New System.Windows.Forms.PictureBox
        Me.Pbx_blue_a6 = New System.Windows.Forms.PictureBox
        Me.Pbx_blue_a5 = New System.Windows.Forms.PictureBox
        Me.Pbx_blue_a4 = New System.Windows.Forms.PictureBox
        Me.Pbx_blue_a3 = New System.Windows.Forms.PictureBox
        Me.Pbx_blue_a2 = New System.Windows.Forms.PictureBox
        Me.Pbx_blue_a1 = New System.Windows.Forms.PictureBox
        Me.Pbx_blu7 = New System.Windows.Forms.PictureBox
        Me.Lb_per1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Lb_kb_nore = New System.Windows.Forms.Label
        Me.Lb_kb_yere = New System.Windows.Forms.Label
        Me.G_data = New System.Windows.Forms.GroupBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Lb_knms = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Lb_sv_kdingwsw = New System.Windows.Forms.Label
        Me.lb_svsn = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.lb_sv_come13 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.lb_sv_killred = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.lb_sv_killblue = New System.Windows.Forms.Label
        Me.T13 = New System.Windows.Forms.TextBox
        Me.Lb_save_sn = New System.Windows.Forms.Label
        Me.T15 = New System.Windows.Forms.TextBox
        Me.Lb_sv_redw = New System.Windows.Forms.Label
        Me.T14 = New System.Windows.Forms.TextBox
        Me.lb_sv_come12 = New System.Windows.Forms.Label
        Me.T1 = New System.Windows.Forms.TextBox
        Me.Lb_ynsg = New System.Windows.Forms.Label
        Me.T3 = New System.Windows.Forms.TextBox
        Me.Lb_sv_kfirst = New System.Windows.Forms.Label
        Me.Btn_ok = New System.Windows.Forms.Button
        Me.Lb_sv_kfanal = New System.Windows.Forms.Label
        Me.T5 = New System.Windows.Forms.TextBox
        Me.Lb_sv_khewei = New System.Windows.Forms.Label
        Me.T6 = New System.Windows.Forms.TextBox
        Me.Lb_sv_ksouweihe = New System.Windows.Forms.Label
        Me.Btn_rec = New System.Windows.Forms.Button
        Me.lb_sv_kdingw12 = New System.Windows.Forms.Label
        Me.Cbx_qnum = New System.Windows.Forms.ComboBox
        Me.lb_sv_kdingw34 = New System.Windows.Forms.Label
        Me.T4 = New System.Windows.Forms.TextBox
        Me.lb_sv_kdingw56 = New System.Windows.Forms.Label
        Me.T2 = New System.Windows.Forms.TextBox
        Me.T12 = New System.Windows.Forms.TextBox
        Me.T8 = New System.Windows.Forms.TextBox
        Me.Lb_qnum_blueward1 = New System.Windows.Forms.Label
        Me.T9 = New System.Windows.Forms.TextBox
        Me.Lb_qnum_redward1 = New System.Windows.Forms.Label
        Me.Lb_qnum_blueward2 = New System.Windows.Forms.Label
        Me.T7 = New System.Windows.Forms.TextBox
        Me.T11 = New System.Windows.Forms.TextBox
        Me.lb_qnum_redward2 = New System.Windows.Forms.Label
        Me.Lb_qnum_blueward3 = New System.Windows.Forms.Label
        Me.Lb3 = New System.Windows.Forms.Label
        Me.T10 = New System.Windows.Forms.TextBox
        Me.Pb15 = New System.Windows.Forms.PictureBox
        Me.Pb6 = New System.Windows.Forms.PictureBox
        Me.Pb13 = New System.Windows.Forms.PictureBox
        Me.Pb14 = New System.Windows.Forms.PictureBox
        Me.Pb1 = New System.Windows.Forms.PictureBox
        Me.Pb10 = New System.Windows.Forms.PictureBox
        Me.Pb9 = New System.Windows.Forms.PictureBox
        Me.Pb5 = New System.Windows.Forms.PictureBox
        Me.Pb11 = New System.Windows.Forms.PictureBox
        Me.Pb8 = New System.Windows.Forms.PictureBox
        Me.Pb2 = New System.Windows.Forms.PictureBox
        Me.Pb7 = New System.Windows.Forms.PictureBox
        Me.Pb12 = New System.Windows.Forms.PictureBox
        Me.Pb3 = New System.Windows.Forms.PictureBox
        Me.Pb4 = New System.Windows.Forms.PictureBox
        Me.lb_w4 = New System.Windows.Forms.Label
        Me.lb_w5 = New System.Windows.Forms.Label
        Me.lb_w3 = New System.Windows.Forms.Label
        Me.tbx_rnd_blue = New System.Windows.Forms.Label
        Me.lb_w6 = New System.Windows.Forms.Label
        Me.lb_w1 = New System.Windows.Forms.Label
        Me.lb_w2 = New System.Windows.Forms.Label
        Me.lb_w7 = New System.Windows.Forms.Label
        Me.Lb_wb7 = New System.Windows.Forms.Label
        Me.Lb_wb6 = New System.Windows.Forms.Label
        Me.Lb_wb5 = New System.Windows.Forms.Label
        Me.Lb_wb4 = New System.Windows.Forms.Label
        Me.Lb_wb3 = New System.Windows.Forms.Label
        Me.Lb_wb2 = New System.Windows.Forms.Label
        Me.Lb_wb1 = New System.Windows.Forms.Label
        Me.lb_dadi10blue = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.Tool_data = New System.Windows.Forms.ToolStripButton
        Me.Tool_award = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.Tool_web = New System.Windows.Forms.ToolStripButton
        Me.Tool_help = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Tool_about = New System.Windows.Forms.ToolStripButton
        Me.lb_ad = New System.Windows.Forms.Label
        Me.openFdlg1 = New System.Windows.Forms.OpenFileDialog
        Me.G_dingblue = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Dgw1 = New System.Windows.Forms.DataGridView
        Me.c0 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.x3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.x4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.x5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.x6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pbx_blue_5d2 = New System.Windows.Forms.PictureBox
        Me.pbx_blue_5d1 = New System.Windows.Forms.PictureBox
        Me.pbx_blue_3d2 = New System.Windows.Forms.PictureBox
        Me.pbx_blue_5d4 = New System.Windows.Forms.PictureBox
        Me.pbx_blue_3d3 = New System.Windows.Forms.PictureBox
        Me.pbx_blue_5d5 = New System.Windows.Forms.PictureBox
        Me.pbx_blue_3d1 = New System.Windows.Forms.PictureBox
        Me.pbx_blue_5d3 = New System.Windows.Forms.PictureBox
        Me.pbx_blue_7d7 = New System.Windows.Forms.PictureBox
        Me.pbx_blue_7d6 = New System.Windows.Forms.PictureBox
        Me.pbx_blue_7d5 = New System.Windows.Forms.PictureBox
        Me.pbx_blue_7d4 = New System.Windows.Forms.PictureBox
        Me.pbx_blue_7d3 = New System.Windows.Forms.PictureBox
        Me.pbx_blue_7d1 = New System.Windows.Forms.PictureBox
        Me.pbx_blue_7d2 = New System.Windows.Forms.PictureBox
        Me.G_award = New System.Windows.Forms.GroupBox
        Me.tbx_blue = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.btn_awardblue = New System.Windows.Forms.Button
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.btn_rad_cln = New System.Windows.Forms.Button
        Me.lb_blue_result = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Rad_killa = New System.Windows.Forms.RadioButton
        Me.Rad_killab = New System.Windows.Forms.RadioButton
        Me.Rad_killb = New System.Windows.Forms.RadioButton
        Me.G3 = New System.Windows.Forms.GroupBox
        Me.Rad_d = New System.Windows.Forms.RadioButton
        Me.Rad_x = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Rad_z = New System.Windows.Forms.RadioButton
        Me.Rad_h = New System.Windows.Forms.RadioButton
        Me.Btn_rad_selall = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Rad_j = New System.Windows.Forms.RadioButton
        Me.Rad_r = New System.Windows.Forms.RadioButton
        Me.G5 = New System.Windows.Forms.GroupBox
        Me.Rad_y2 = New System.Windows.Forms.RadioButton
        Me.Rad_y0 = New System.Windows.Forms.RadioButton
        Me.Rad_y1 = New System.Windows.Forms.RadioButton
        Me.KssqDataSet1 = New kssq.kssqDataSet
        Me.TbBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbTableAdapter1 = New kssq.kssqDataSetTableAdapters.tbTableAdapter
        Me.G_dadi = New System.Windows.Forms.GroupBox
        Me.Lb_msg = New System.Windows.Forms.Label
        Me.Btn_reddadi = New System.Windows.Forms.Button
        Me.Pbx_dadi13 = New System.Windows.Forms.PictureBox
        Me.Pbx_dadi12 = New System.Windows.Forms.PictureBox
        Me.Pbx_dadi6 = New System.Windows.Forms.PictureBox
        Me.Pbx_dadi11 = New System.Windows.Forms.PictureBox
        Me.Pbx_dadi5 = New System.Windows.Forms.PictureBox
        Me.Pbx_dadi10 = New System.Windows.Forms.PictureBox
        Me.Pbx_dadi4 = New System.Windows.Forms.PictureBox
        Me.Pbx_dadi9 = New System.Windows.Forms.PictureBox
        Me.Pbx_dadi3 = New System.Windows.Forms.PictureBox
        Me.Pbx_dadi8 = New System.Windows.Forms.PictureBox
        Me.Pbx_dadi2 = New System.Windows.Forms.PictureBox
        Me.Pbx_dadi7 = New System.Windows.Forms.PictureBox
        Me.Pbx_dadi1 = New System.Windows.Forms.PictureBox
        Me.G_comered.SuspendLayout()
        CType(Me.Pbx_sred1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_sred2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_comwei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_fred12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_comwei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_sred3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_comwei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_sred4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_sred5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_fred7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_sred6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_sred7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_fred2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_fred4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_fred1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_fred5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_fred9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_fred3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_fred11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_fred10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_fred8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_fred6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kfirst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_khewei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kswhe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.G_kred.SuspendLayout()
        CType(Me.Pbx_kred1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kred2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kred3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kred4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_nosame1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_nosame2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_nosame3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_nosame4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_nosame5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_nosame8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_nosame6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_nosame7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.G_kblue.SuspendLayout()
        CType(Me.Pbx_blu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_blu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_blu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_blu4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_blu5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_blu6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_blue_a7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_blue_a6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_blue_a5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_blue_a4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_blue_a3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_blue_a2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_blue_a1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_blu7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.G_data.SuspendLayout()
        CType(Me.Pb15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.G_dingblue.SuspendLayout()
        CType(Me.Dgw1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_5d2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_5d1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_3d2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_5d4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_3d3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_5d5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_3d1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_5d3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_7d7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_7d6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_7d5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_7d4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_7d3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_7d1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx_blue_7d2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.G_award.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.G3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.G5.SuspendLayout()
        CType(Me.KssqDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.G_dadi.SuspendLayout()
        CType(Me.Pbx_dadi13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_dadi12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_dadi6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_dadi11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_dadi5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_dadi10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_dadi4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_dadi9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_dadi3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_dadi8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_dadi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_dadi7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_dadi1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'G_comered
        '
        Me.G_comered.BackgroundImage = CType(resources.GetObject("G_comered.BackgroundImage"), System.Drawing.Image)
        Me.G_comered.Controls.Add(Me.Lb_c2)
        Me.G_comered.Controls.Add(Me.Lb_c3)
        Me.G_comered.Controls.Add(Me.Pbx_sred1)
        Me.G_comered.Controls.Add(Me.Label4)
        Me.G_comered.Controls.Add(Me.Pbx_sred2)
        Me.G_comered.Controls.Add(Me.Pbx_comwei3)
        Me.G_comered.Controls.Add(Me.Pbx_fred12)
        Me.G_comered.Controls.Add(Me.Pbx_comwei2)
        Me.G_comered.Controls.Add(Me.Pbx_sred3)
        Me.G_comered.Controls.Add(Me.Pbx_comwei1)
        Me.G_comered.Controls.Add(Me.Pbx_sred4)
        Me.G_comered.Controls.Add(Me.Pbx_sred5)
        Me.G_comered.Controls.Add(Me.Pbx_fred7)
        Me.G_comered.Controls.Add(Me.Pbx_sred6)
        Me.G_comered.Controls.Add(Me.Pbx_sred7)
        Me.G_comered.Controls.Add(Me.Label28)
        Me.G_comered.Controls.Add(Me.Pbx_fred2)
        Me.G_comered.Controls.Add(Me.Lb_c1)
        Me.G_comered.Controls.Add(Me.Label29)
        Me.G_comered.Controls.Add(Me.Lb_per5)
        Me.G_comered.Controls.Add(Me.Lb_per6)
        Me.G_comered.Controls.Add(Me.Pbx_fred4)
        Me.G_comered.Controls.Add(Me.Pbx_fred1)
        Me.G_comered.Controls.Add(Me.Pbx_fred5)
        Me.G_comered.Controls.Add(Me.Pbx_fred9)
        Me.G_comered.Controls.Add(Me.Pbx_fred3)
        Me.G_comered.Controls.Add(Me.Pbx_fred11)
        Me.G_comered.Controls.Add(Me.Pbx_fred10)
        Me.G_comered.Controls.Add(Me.Pbx_fred8)
        Me.G_comered.Controls.Add(Me.Pbx_fred6)
        Me.G_comered.ForeColor = System.Drawing.Color.Red
        Me.G_comered.Location = New System.Drawing.Point(493, 267)
        Me.G_comered.Name = "G_comered"
        Me.G_comered.Size = New System.Drawing.Size(306, 164)
        Me.G_comered.TabIndex = 52
        Me.G_comered.TabStop = False
        Me.G_comered.Text = "出红"
        '
        'Lb_c2
        '
        Me.Lb_c2.AutoSize = True
        Me.Lb_c2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_c2.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_c2.Location = New System.Drawing.Point(18, 70)
        Me.Lb_c2.Name = "Lb_c2"
        Me.Lb_c2.Size = New System.Drawing.Size(71, 12)
        Me.Lb_c2.TabIndex = 6
        Me.Lb_c2.Text = "【7/出1-3】"
        Me.Lb_c2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_c2.Visible = False
        '
        'Lb_c3
        '
        Me.Lb_c3.AutoSize = True
        Me.Lb_c3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_c3.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_c3.Location = New System.Drawing.Point(12, 123)
        Me.Lb_c3.Name = "Lb_c3"
        Me.Lb_c3.Size = New System.Drawing.Size(77, 12)
        Me.Lb_c3.TabIndex = 6
        Me.Lb_c3.Text = "【12/出1-4】"
        Me.Lb_c3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_c3.Visible = False
        '
        'Pbx_sred1
        '
        Me.Pbx_sred1.BackgroundImage = CType(resources.GetObject("Pbx_sred1.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_sred1.Location = New System.Drawing.Point(97, 54)
        Me.Pbx_sred1.Name = "Pbx_sred1"
        Me.Pbx_sred1.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_sred1.TabIndex = 42
        Me.Pbx_sred1.TabStop = False
        Me.Pbx_sred1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(14, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "1.本期红尾"
        '
        'Pbx_sred2
        '
        Me.Pbx_sred2.BackgroundImage = CType(resources.GetObject("Pbx_sred2.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_sred2.Location = New System.Drawing.Point(125, 54)
        Me.Pbx_sred2.Name = "Pbx_sred2"
        Me.Pbx_sred2.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_sred2.TabIndex = 42
        Me.Pbx_sred2.TabStop = False
        Me.Pbx_sred2.Visible = False
        '
        'Pbx_comwei3
        '
        Me.Pbx_comwei3.BackgroundImage = CType(resources.GetObject("Pbx_comwei3.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_comwei3.Location = New System.Drawing.Point(167, 17)
        Me.Pbx_comwei3.Name = "Pbx_comwei3"
        Me.Pbx_comwei3.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_comwei3.TabIndex = 42
        Me.Pbx_comwei3.TabStop = False
        Me.Pbx_comwei3.Visible = False
        '
        'Pbx_fred12
        '
        Me.Pbx_fred12.BackgroundImage = CType(resources.GetObject("Pbx_fred12.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_fred12.Location = New System.Drawing.Point(264, 125)
        Me.Pbx_fred12.Name = "Pbx_fred12"
        Me.Pbx_fred12.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_fred12.TabIndex = 42
        Me.Pbx_fred12.TabStop = False
        Me.Pbx_fred12.Visible = False
        '
        'Pbx_comwei2
        '
        Me.Pbx_comwei2.BackgroundImage = CType(resources.GetObject("Pbx_comwei2.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_comwei2.Location = New System.Drawing.Point(132, 17)
        Me.Pbx_comwei2.Name = "Pbx_comwei2"
        Me.Pbx_comwei2.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_comwei2.TabIndex = 42
        Me.Pbx_comwei2.TabStop = False
        Me.Pbx_comwei2.Visible = False
        '
        'Pbx_sred3
        '
        Me.Pbx_sred3.BackgroundImage = CType(resources.GetObject("Pbx_sred3.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_sred3.Location = New System.Drawing.Point(153, 54)
        Me.Pbx_sred3.Name = "Pbx_sred3"
        Me.Pbx_sred3.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_sred3.TabIndex = 42
        Me.Pbx_sred3.TabStop = False
        Me.Pbx_sred3.Visible = False
        '
        'Pbx_comwei1
        '
        Me.Pbx_comwei1.BackgroundImage = CType(resources.GetObject("Pbx_comwei1.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_comwei1.Location = New System.Drawing.Point(97, 17)
        Me.Pbx_comwei1.Name = "Pbx_comwei1"
        Me.Pbx_comwei1.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_comwei1.TabIndex = 42
        Me.Pbx_comwei1.TabStop = False
        Me.Pbx_comwei1.Visible = False
        '
        'Pbx_sred4
        '
        Me.Pbx_sred4.BackgroundImage = CType(resources.GetObject("Pbx_sred4.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_sred4.Location = New System.Drawing.Point(181, 54)
        Me.Pbx_sred4.Name = "Pbx_sred4"
        Me.Pbx_sred4.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_sred4.TabIndex = 42
        Me.Pbx_sred4.TabStop = False
        Me.Pbx_sred4.Visible = False
        '
        'Pbx_sred5
        '
        Me.Pbx_sred5.BackgroundImage = CType(resources.GetObject("Pbx_sred5.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_sred5.Location = New System.Drawing.Point(209, 54)
        Me.Pbx_sred5.Name = "Pbx_sred5"
        Me.Pbx_sred5.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_sred5.TabIndex = 42
        Me.Pbx_sred5.TabStop = False
        Me.Pbx_sred5.Visible = False
        '
        'Pbx_fred7
        '
        Me.Pbx_fred7.BackgroundImage = CType(resources.GetObject("Pbx_fred7.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_fred7.Location = New System.Drawing.Point(97, 125)
        Me.Pbx_fred7.Name = "Pbx_fred7"
        Me.Pbx_fred7.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_fred7.TabIndex = 42
        Me.Pbx_fred7.TabStop = False
        Me.Pbx_fred7.Visible = False
        '
        'Pbx_sred6
        '
        Me.Pbx_sred6.BackgroundImage = CType(resources.GetObject("Pbx_sred6.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_sred6.Location = New System.Drawing.Point(237, 54)
        Me.Pbx_sred6.Name = "Pbx_sred6"
        Me.Pbx_sred6.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_sred6.TabIndex = 42
        Me.Pbx_sred6.TabStop = False
        Me.Pbx_sred6.Visible = False
        '
        'Pbx_sred7
        '
        Me.Pbx_sred7.BackgroundImage = CType(resources.GetObject("Pbx_sred7.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_sred7.Location = New System.Drawing.Point(265, 54)
        Me.Pbx_sred7.Name = "Pbx_sred7"
        Me.Pbx_sred7.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_sred7.TabIndex = 42
        Me.Pbx_sred7.TabStop = False
        Me.Pbx_sred7.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(14, 54)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(71, 12)
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "2.选红 A 组"
        '
        'Pbx_fred2
        '
        Me.Pbx_fred2.BackgroundImage = CType(resources.GetObject("Pbx_fred2.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_fred2.Location = New System.Drawing.Point(130, 95)
        Me.Pbx_fred2.Name = "Pbx_fred2"
        Me.Pbx_fred2.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_fred2.TabIndex = 42
        Me.Pbx_fred2.TabStop = False
        Me.Pbx_fred2.Visible = False
        '
        'Lb_c1
        '
        Me.Lb_c1.AutoSize = True
        Me.Lb_c1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_c1.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_c1.Location = New System.Drawing.Point(197, 24)
        Me.Lb_c1.Name = "Lb_c1"
        Me.Lb_c1.Size = New System.Drawing.Size(95, 12)
        Me.Lb_c1.TabIndex = 6
        Me.Lb_c1.Text = "【3/出1-3,93%】"
        Me.Lb_c1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_c1.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(14, 108)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(71, 12)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "3.选红 B 组"
        '
        'Lb_per5
        '
        Me.Lb_per5.AutoSize = True
        Me.Lb_per5.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per5.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per5.Location = New System.Drawing.Point(30, 85)
        Me.Lb_per5.Name = "Lb_per5"
        Me.Lb_per5.Size = New System.Drawing.Size(47, 12)
        Me.Lb_per5.TabIndex = 6
        Me.Lb_per5.Text = "【85%】"
        Me.Lb_per5.Visible = False
        '
        'Lb_per6
        '
        Me.Lb_per6.AutoSize = True
        Me.Lb_per6.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per6.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per6.Location = New System.Drawing.Point(30, 138)
        Me.Lb_per6.Name = "Lb_per6"
        Me.Lb_per6.Size = New System.Drawing.Size(47, 12)
        Me.Lb_per6.TabIndex = 34
        Me.Lb_per6.Text = "【91%】"
        Me.Lb_per6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_per6.Visible = False
        '
        'Pbx_fred4
        '
        Me.Pbx_fred4.BackgroundImage = CType(resources.GetObject("Pbx_fred4.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_fred4.Location = New System.Drawing.Point(196, 95)
        Me.Pbx_fred4.Name = "Pbx_fred4"
        Me.Pbx_fred4.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_fred4.TabIndex = 42
        Me.Pbx_fred4.TabStop = False
        Me.Pbx_fred4.Visible = False
        '
        'Pbx_fred1
        '
        Me.Pbx_fred1.BackgroundImage = CType(resources.GetObject("Pbx_fred1.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_fred1.Location = New System.Drawing.Point(97, 95)
        Me.Pbx_fred1.Name = "Pbx_fred1"
        Me.Pbx_fred1.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_fred1.TabIndex = 42
        Me.Pbx_fred1.TabStop = False
        Me.Pbx_fred1.Visible = False
        '
        'Pbx_fred5
        '
        Me.Pbx_fred5.BackgroundImage = CType(resources.GetObject("Pbx_fred5.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_fred5.Location = New System.Drawing.Point(230, 95)
        Me.Pbx_fred5.Name = "Pbx_fred5"
        Me.Pbx_fred5.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_fred5.TabIndex = 42
        Me.Pbx_fred5.TabStop = False
        Me.Pbx_fred5.Visible = False
        '
        'Pbx_fred9
        '
        Me.Pbx_fred9.BackgroundImage = CType(resources.GetObject("Pbx_fred9.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_fred9.Location = New System.Drawing.Point(163, 125)
        Me.Pbx_fred9.Name = "Pbx_fred9"
        Me.Pbx_fred9.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_fred9.TabIndex = 42
        Me.Pbx_fred9.TabStop = False
        Me.Pbx_fred9.Visible = False
        '
        'Pbx_fred3
        '
        Me.Pbx_fred3.BackgroundImage = CType(resources.GetObject("Pbx_fred3.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_fred3.Location = New System.Drawing.Point(163, 95)
        Me.Pbx_fred3.Name = "Pbx_fred3"
        Me.Pbx_fred3.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_fred3.TabIndex = 42
        Me.Pbx_fred3.TabStop = False
        Me.Pbx_fred3.Visible = False
        '
        'Pbx_fred11
        '
        Me.Pbx_fred11.BackgroundImage = CType(resources.GetObject("Pbx_fred11.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_fred11.Location = New System.Drawing.Point(230, 125)
        Me.Pbx_fred11.Name = "Pbx_fred11"
        Me.Pbx_fred11.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_fred11.TabIndex = 42
        Me.Pbx_fred11.TabStop = False
        Me.Pbx_fred11.Visible = False
        '
        'Pbx_fred10
        '
        Me.Pbx_fred10.BackgroundImage = CType(resources.GetObject("Pbx_fred10.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_fred10.Location = New System.Drawing.Point(196, 125)
        Me.Pbx_fred10.Name = "Pbx_fred10"
        Me.Pbx_fred10.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_fred10.TabIndex = 42
        Me.Pbx_fred10.TabStop = False
        Me.Pbx_fred10.Visible = False
        '
        'Pbx_fred8
        '
        Me.Pbx_fred8.BackgroundImage = CType(resources.GetObject("Pbx_fred8.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_fred8.Location = New System.Drawing.Point(130, 125)
        Me.Pbx_fred8.Name = "Pbx_fred8"
        Me.Pbx_fred8.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_fred8.TabIndex = 42
        Me.Pbx_fred8.TabStop = False
        Me.Pbx_fred8.Visible = False
        '
        'Pbx_fred6
        '
        Me.Pbx_fred6.BackgroundImage = CType(resources.GetObject("Pbx_fred6.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_fred6.Location = New System.Drawing.Point(264, 95)
        Me.Pbx_fred6.Name = "Pbx_fred6"
        Me.Pbx_fred6.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_fred6.TabIndex = 42
        Me.Pbx_fred6.TabStop = False
        Me.Pbx_fred6.Visible = False
        '
        'Lb_reg1
        '
        Me.Lb_reg1.AutoSize = True
        Me.Lb_reg1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lb_reg1.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_reg1.Location = New System.Drawing.Point(456, 18)
        Me.Lb_reg1.Name = "Lb_reg1"
        Me.Lb_reg1.Size = New System.Drawing.Size(109, 14)
        Me.Lb_reg1.TabIndex = 34
        Me.Lb_reg1.Text = "隐藏项目 注册可见"
        Me.Lb_reg1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_reg1.Visible = False
        '
        'Lb_per3
        '
        Me.Lb_per3.AutoSize = True
        Me.Lb_per3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per3.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per3.Location = New System.Drawing.Point(93, 56)
        Me.Lb_per3.Name = "Lb_per3"
        Me.Lb_per3.Size = New System.Drawing.Size(47, 12)
        Me.Lb_per3.TabIndex = 30
        Me.Lb_per3.Text = "【87%】"
        Me.Lb_per3.Visible = False
        '
        'Lb9
        '
        Me.Lb9.AutoSize = True
        Me.Lb9.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb9.ForeColor = System.Drawing.Color.Black
        Me.Lb9.Location = New System.Drawing.Point(37, 82)
        Me.Lb9.Name = "Lb9"
        Me.Lb9.Size = New System.Drawing.Size(65, 12)
        Me.Lb9.TabIndex = 19
        Me.Lb9.Text = "A.首码不出"
        '
        'Pbx_kfirst
        '
        Me.Pbx_kfirst.BackgroundImage = CType(resources.GetObject("Pbx_kfirst.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kfirst.Location = New System.Drawing.Point(111, 75)
        Me.Pbx_kfirst.Name = "Pbx_kfirst"
        Me.Pbx_kfirst.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kfirst.TabIndex = 42
        Me.Pbx_kfirst.TabStop = False
        Me.Pbx_kfirst.Visible = False
        '
        'Pbx_kend
        '
        Me.Pbx_kend.BackgroundImage = CType(resources.GetObject("Pbx_kend.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kend.Location = New System.Drawing.Point(111, 105)
        Me.Pbx_kend.Name = "Pbx_kend"
        Me.Pbx_kend.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kend.TabIndex = 42
        Me.Pbx_kend.TabStop = False
        Me.Pbx_kend.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(37, 142)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "C.绝杀和尾"
        '
        'Lb10
        '
        Me.Lb10.AutoSize = True
        Me.Lb10.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb10.ForeColor = System.Drawing.Color.Black
        Me.Lb10.Location = New System.Drawing.Point(37, 112)
        Me.Lb10.Name = "Lb10"
        Me.Lb10.Size = New System.Drawing.Size(65, 12)
        Me.Lb10.TabIndex = 20
        Me.Lb10.Text = "B.尾码不出"
        '
        'Pbx_khewei
        '
        Me.Pbx_khewei.BackgroundImage = CType(resources.GetObject("Pbx_khewei.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_khewei.Location = New System.Drawing.Point(111, 135)
        Me.Pbx_khewei.Name = "Pbx_khewei"
        Me.Pbx_khewei.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_khewei.TabIndex = 42
        Me.Pbx_khewei.TabStop = False
        Me.Pbx_khewei.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(37, 172)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 12)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "D.杀首尾合"
        '
        'Pbx_kswhe
        '
        Me.Pbx_kswhe.BackgroundImage = CType(resources.GetObject("Pbx_kswhe.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kswhe.Location = New System.Drawing.Point(111, 165)
        Me.Pbx_kswhe.Name = "Pbx_kswhe"
        Me.Pbx_kswhe.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kswhe.TabIndex = 42
        Me.Pbx_kswhe.TabStop = False
        Me.Pbx_kswhe.Visible = False
        '
        'G_kred
        '
        Me.G_kred.BackgroundImage = CType(resources.GetObject("G_kred.BackgroundImage"), System.Drawing.Image)
        Me.G_kred.Controls.Add(Me.Lb_per2)
        Me.G_kred.Controls.Add(Me.Label8)
        Me.G_kred.Controls.Add(Me.Label7)
        Me.G_kred.Controls.Add(Me.Label5)
        Me.G_kred.Controls.Add(Me.Pbx_kswhe)
        Me.G_kred.Controls.Add(Me.Label3)
        Me.G_kred.Controls.Add(Me.Pbx_khewei)
        Me.G_kred.Controls.Add(Me.Pbx_kend)
        Me.G_kred.Controls.Add(Me.Label27)
        Me.G_kred.Controls.Add(Me.Label9)
        Me.G_kred.Controls.Add(Me.Pbx_kred1)
        Me.G_kred.Controls.Add(Me.Lb9)
        Me.G_kred.Controls.Add(Me.Pbx_kred2)
        Me.G_kred.Controls.Add(Me.Lb10)
        Me.G_kred.Controls.Add(Me.Label2)
        Me.G_kred.Controls.Add(Me.Pbx_kred3)
        Me.G_kred.Controls.Add(Me.Pbx_kfirst)
        Me.G_kred.Controls.Add(Me.Label6)
        Me.G_kred.Controls.Add(Me.Pbx_kred4)
        Me.G_kred.Controls.Add(Me.Label1)
        Me.G_kred.Controls.Add(Me.Pbx_nosame1)
        Me.G_kred.Controls.Add(Me.Pbx_nosame2)
        Me.G_kred.Controls.Add(Me.Pbx_nosame3)
        Me.G_kred.Controls.Add(Me.Pbx_nosame4)
        Me.G_kred.Controls.Add(Me.Pbx_nosame5)
        Me.G_kred.Controls.Add(Me.Pbx_nosame8)
        Me.G_kred.Controls.Add(Me.Pbx_nosame6)
        Me.G_kred.Controls.Add(Me.Pbx_nosame7)
        Me.G_kred.Controls.Add(Me.Lb_c4)
        Me.G_kred.Controls.Add(Me.Lb_per4)
        Me.G_kred.Controls.Add(Me.Lb_per3)
        Me.G_kred.ForeColor = System.Drawing.Color.Red
        Me.G_kred.Location = New System.Drawing.Point(493, 59)
        Me.G_kred.Name = "G_kred"
        Me.G_kred.Size = New System.Drawing.Size(306, 202)
        Me.G_kred.TabIndex = 49
        Me.G_kred.TabStop = False
        Me.G_kred.Text = "杀红"
        '
        'Lb_per2
        '
        Me.Lb_per2.AutoSize = True
        Me.Lb_per2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per2.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per2.Location = New System.Drawing.Point(93, 22)
        Me.Lb_per2.Name = "Lb_per2"
        Me.Lb_per2.Size = New System.Drawing.Size(47, 12)
        Me.Lb_per2.TabIndex = 30
        Me.Lb_per2.Text = "【88%】"
        Me.Lb_per2.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(151, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 12)
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "三、定位不同出"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 12)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "二、常规指标"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(167, 172)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(59, 12)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "D.首/尾位"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(16, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 12)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "一、本期杀红"
        '
        'Pbx_kred1
        '
        Me.Pbx_kred1.BackgroundImage = CType(resources.GetObject("Pbx_kred1.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kred1.Location = New System.Drawing.Point(149, 15)
        Me.Pbx_kred1.Name = "Pbx_kred1"
        Me.Pbx_kred1.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kred1.TabIndex = 42
        Me.Pbx_kred1.TabStop = False
        Me.Pbx_kred1.Visible = False
        '
        'Pbx_kred2
        '
        Me.Pbx_kred2.BackgroundImage = CType(resources.GetObject("Pbx_kred2.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kred2.Location = New System.Drawing.Point(187, 15)
        Me.Pbx_kred2.Name = "Pbx_kred2"
        Me.Pbx_kred2.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kred2.TabIndex = 42
        Me.Pbx_kred2.TabStop = False
        Me.Pbx_kred2.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(167, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "A.一/二位"
        '
        'Pbx_kred3
        '
        Me.Pbx_kred3.BackgroundImage = CType(resources.GetObject("Pbx_kred3.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kred3.Location = New System.Drawing.Point(225, 15)
        Me.Pbx_kred3.Name = "Pbx_kred3"
        Me.Pbx_kred3.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kred3.TabIndex = 42
        Me.Pbx_kred3.TabStop = False
        Me.Pbx_kred3.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(167, 142)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 12)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "C.五/六位"
        '
        'Pbx_kred4
        '
        Me.Pbx_kred4.BackgroundImage = CType(resources.GetObject("Pbx_kred4.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kred4.Location = New System.Drawing.Point(263, 15)
        Me.Pbx_kred4.Name = "Pbx_kred4"
        Me.Pbx_kred4.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kred4.TabIndex = 42
        Me.Pbx_kred4.TabStop = False
        Me.Pbx_kred4.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(167, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "B.三/四位"
        '
        'Pbx_nosame1
        '
        Me.Pbx_nosame1.BackgroundImage = CType(resources.GetObject("Pbx_nosame1.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_nosame1.Location = New System.Drawing.Point(234, 75)
        Me.Pbx_nosame1.Name = "Pbx_nosame1"
        Me.Pbx_nosame1.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_nosame1.TabIndex = 42
        Me.Pbx_nosame1.TabStop = False
        Me.Pbx_nosame1.Visible = False
        '
        'Pbx_nosame2
        '
        Me.Pbx_nosame2.BackgroundImage = CType(resources.GetObject("Pbx_nosame2.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_nosame2.Location = New System.Drawing.Point(265, 75)
        Me.Pbx_nosame2.Name = "Pbx_nosame2"
        Me.Pbx_nosame2.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_nosame2.TabIndex = 42
        Me.Pbx_nosame2.TabStop = False
        Me.Pbx_nosame2.Visible = False
        '
        'Pbx_nosame3
        '
        Me.Pbx_nosame3.BackgroundImage = CType(resources.GetObject("Pbx_nosame3.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_nosame3.Location = New System.Drawing.Point(234, 105)
        Me.Pbx_nosame3.Name = "Pbx_nosame3"
        Me.Pbx_nosame3.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_nosame3.TabIndex = 42
        Me.Pbx_nosame3.TabStop = False
        Me.Pbx_nosame3.Visible = False
        '
        'Pbx_nosame4
        '
        Me.Pbx_nosame4.BackgroundImage = CType(resources.GetObject("Pbx_nosame4.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_nosame4.Location = New System.Drawing.Point(265, 105)
        Me.Pbx_nosame4.Name = "Pbx_nosame4"
        Me.Pbx_nosame4.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_nosame4.TabIndex = 42
        Me.Pbx_nosame4.TabStop = False
        Me.Pbx_nosame4.Visible = False
        '
        'Pbx_nosame5
        '
        Me.Pbx_nosame5.BackgroundImage = CType(resources.GetObject("Pbx_nosame5.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_nosame5.Location = New System.Drawing.Point(234, 135)
        Me.Pbx_nosame5.Name = "Pbx_nosame5"
        Me.Pbx_nosame5.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_nosame5.TabIndex = 42
        Me.Pbx_nosame5.TabStop = False
        Me.Pbx_nosame5.Visible = False
        '
        'Pbx_nosame8
        '
        Me.Pbx_nosame8.BackgroundImage = CType(resources.GetObject("Pbx_nosame8.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_nosame8.Location = New System.Drawing.Point(265, 165)
        Me.Pbx_nosame8.Name = "Pbx_nosame8"
        Me.Pbx_nosame8.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_nosame8.TabIndex = 42
        Me.Pbx_nosame8.TabStop = False
        Me.Pbx_nosame8.Visible = False
        '
        'Pbx_nosame6
        '
        Me.Pbx_nosame6.BackgroundImage = CType(resources.GetObject("Pbx_nosame6.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_nosame6.Location = New System.Drawing.Point(265, 135)
        Me.Pbx_nosame6.Name = "Pbx_nosame6"
        Me.Pbx_nosame6.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_nosame6.TabIndex = 42
        Me.Pbx_nosame6.TabStop = False
        Me.Pbx_nosame6.Visible = False
        '
        'Pbx_nosame7
        '
        Me.Pbx_nosame7.BackgroundImage = CType(resources.GetObject("Pbx_nosame7.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_nosame7.Location = New System.Drawing.Point(234, 165)
        Me.Pbx_nosame7.Name = "Pbx_nosame7"
        Me.Pbx_nosame7.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_nosame7.TabIndex = 42
        Me.Pbx_nosame7.TabStop = False
        Me.Pbx_nosame7.Visible = False
        '
        'Lb_c4
        '
        Me.Lb_c4.AutoSize = True
        Me.Lb_c4.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_c4.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_c4.Location = New System.Drawing.Point(30, 37)
        Me.Lb_c4.Name = "Lb_c4"
        Me.Lb_c4.Size = New System.Drawing.Size(71, 12)
        Me.Lb_c4.TabIndex = 6
        Me.Lb_c4.Text = "【4/出0-1】"
        Me.Lb_c4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_c4.Visible = False
        '
        'Lb_per4
        '
        Me.Lb_per4.AutoSize = True
        Me.Lb_per4.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per4.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per4.Location = New System.Drawing.Point(238, 56)
        Me.Lb_per4.Name = "Lb_per4"
        Me.Lb_per4.Size = New System.Drawing.Size(47, 12)
        Me.Lb_per4.TabIndex = 6
        Me.Lb_per4.Text = "【97%】"
        Me.Lb_per4.Visible = False
        '
        'Web1
        '
        Me.Web1.AllowNavigation = False
        Me.Web1.AllowWebBrowserDrop = False
        Me.Web1.Location = New System.Drawing.Point(728, 16)
        Me.Web1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web1.Name = "Web1"
        Me.Web1.ScrollBarsEnabled = False
        Me.Web1.Size = New System.Drawing.Size(20, 20)
        Me.Web1.TabIndex = 56
        Me.Web1.Tag = ""
        Me.Web1.Url = New System.Uri("http://www.updates.example/softupdate/upremind/up_kssq.htm", System.UriKind.Absolute)
        Me.Web1.Visible = False
        Me.Web1.WebBrowserShortcutsEnabled = False
        '
        'G_kblue
        '
        Me.G_kblue.BackgroundImage = CType(resources.GetObject("G_kblue.BackgroundImage"), System.Drawing.Image)
        Me.G_kblue.Controls.Add(Me.Pbx_blu1)
        Me.G_kblue.Controls.Add(Me.Pbx_blu2)
        Me.G_kblue.Controls.Add(Me.Pbx_blu3)
        Me.G_kblue.Controls.Add(Me.Pbx_blu4)
        Me.G_kblue.Controls.Add(Me.Pbx_blu5)
        Me.G_kblue.Controls.Add(Me.Pbx_blu6)
        Me.G_kblue.Controls.Add(Me.Pbx_blue_a7)
        Me.G_kblue.Controls.Add(Me.Pbx_blue_a6)
        Me.G_kblue.Controls.Add(Me.Pbx_blue_a5)
        Me.G_kblue.Controls.Add(Me.Pbx_blue_a4)
        Me.G_kblue.Controls.Add(Me.Pbx_blue_a3)
        Me.G_kblue.Controls.Add(Me.Pbx_blue_a2)
        Me.G_kblue.Controls.Add(Me.Pbx_blue_a1)
        Me.G_kblue.Controls.Add(Me.Pbx_blu7)
        Me.G_kblue.Controls.Add(Me.Lb_per1)
        Me.G_kblue.Controls.Add(Me.Label11)
        Me.G_kblue.Controls.Add(Me.Label10)
        Me.G_kblue.Controls.Add(Me.Lb_kb_nore)
        Me.G_kblue.Controls.Add(Me.Lb_kb_yere)
        Me.G_kblue.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.G_kblue.Location = New System.Drawing.Point(211, 59)
        Me.G_kblue.Name = "G_kblue"
        Me.G_kblue.Size = New System.Drawing.Size(275, 130)
        Me.G_kblue.TabIndex = 48
        Me.G_kblue.TabStop = False
        Me.G_kblue.Text = "本期杀蓝"
        '
        'Pbx_blu1
        '
        Me.Pbx_blu1.BackgroundImage = CType(resources.GetObject("Pbx_blu1.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_blu1.Location = New System.Drawing.Point(19, 41)
        Me.Pbx_blu1.Name = "Pbx_blu1"
        Me.Pbx_blu1.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_blu1.TabIndex = 42
        Me.Pbx_blu1.TabStop = False
        Me.Pbx_blu1.Visible = False
        '
        'Pbx_blu2
        '
        Me.Pbx_blu2.BackgroundImage = CType(resources.GetObject("Pbx_blu2.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_blu2.Location = New System.Drawing.Point(54, 41)
        Me.Pbx_blu2.Name = "Pbx_blu2"
        Me.Pbx_blu2.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_blu2.TabIndex = 42
        Me.Pbx_blu2.TabStop = False
        Me.Pbx_blu2.Visible = False
        '
        'Pbx_blu3
        '
        Me.Pbx_blu3.BackgroundImage = CType(resources.GetObject("Pbx_blu3.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_blu3.Location = New System.Drawing.Point(89, 41)
        Me.Pbx_blu3.Name = "Pbx_blu3"
        Me.Pbx_blu3.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_blu3.TabIndex = 42
        Me.Pbx_blu3.TabStop = False
        Me.Pbx_blu3.Visible = False
        '
        'Pbx_blu4
        '
        Me.Pbx_blu4.BackgroundImage = CType(resources.GetObject("Pbx_blu4.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_blu4.Location = New System.Drawing.Point(124, 41)
        Me.Pbx_blu4.Name = "Pbx_blu4"
        Me.Pbx_blu4.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_blu4.TabIndex = 42
        Me.Pbx_blu4.TabStop = False
        Me.Pbx_blu4.Visible = False
        '
        'Pbx_blu5
        '
        Me.Pbx_blu5.BackgroundImage = CType(resources.GetObject("Pbx_blu5.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_blu5.Location = New System.Drawing.Point(159, 41)
        Me.Pbx_blu5.Name = "Pbx_blu5"
        Me.Pbx_blu5.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_blu5.TabIndex = 42
        Me.Pbx_blu5.TabStop = False
        Me.Pbx_blu5.Visible = False
        '
        'Pbx_blu6
        '
        Me.Pbx_blu6.BackgroundImage = CType(resources.GetObject("Pbx_blu6.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_blu6.Location = New System.Drawing.Point(194, 41)
        Me.Pbx_blu6.Name = "Pbx_blu6"
        Me.Pbx_blu6.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_blu6.TabIndex = 42
        Me.Pbx_blu6.TabStop = False
        Me.Pbx_blu6.Visible = False
        '
        'Pbx_blue_a7
        '
        Me.Pbx_blue_a7.BackgroundImage = CType(resources.GetObject("Pbx_blue_a7.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_blue_a7.Location = New System.Drawing.Point(229, 93)
        Me.Pbx_blue_a7.Name = "Pbx_blue_a7"
        Me.Pbx_blue_a7.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_blue_a7.TabIndex = 42
        Me.Pbx_blue_a7.TabStop = False
        Me.Pbx_blue_a7.Visible = False
        '
        'Pbx_blue_a6
        '
        Me.Pbx_blue_a6.BackgroundImage = CType(resources.GetObject("Pbx_blue_a6.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_blue_a6.Location = New System.Drawing.Point(194, 93)
        Me.Pbx_blue_a6.Name = "Pbx_blue_a6"
        Me.Pbx_blue_a6.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_blue_a6.TabIndex = 42
        Me.Pbx_blue_a6.TabStop = False
        Me.Pbx_blue_a6.Visible = False
        '
        'Pbx_blue_a5
        '
        Me.Pbx_blue_a5.BackgroundImage = CType(resources.GetObject("Pbx_blue_a5.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_blue_a5.Location = New System.Drawing.Point(159, 93)
        Me.Pbx_blue_a5.Name = "Pbx_blue_a5"
        Me.Pbx_blue_a5.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_blue_a5.TabIndex = 42
        Me.Pbx_blue_a5.TabStop = False
        Me.Pbx_blue_a5.Visible = False
        '
        'Pbx_blue_a4
        '
        Me.Pbx_blue_a4.BackgroundImage = CType(resources.GetObject("Pbx_blue_a4.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_blue_a4.Location = New System.Drawing.Point(124, 93)
        Me.Pbx_blue_a4.Name = "Pbx_blue_a4"
        Me.Pbx_blue_a4.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_blue_a4.TabIndex = 42
        Me.Pbx_blue_a4.TabStop = False
        Me.Pbx_blue_a4.Visible = False
        '
        'Pbx_blue_a3
        '
        Me.Pbx_blue_a3.BackgroundImage = CType(resources.GetObject("Pbx_blue_a3.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_blue_a3.Location = New System.Drawing.Point(89, 93)
        Me.Pbx_blue_a3.Name = "Pbx_blue_a3"
        Me.Pbx_blue_a3.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_blue_a3.TabIndex = 42
        Me.Pbx_blue_a3.TabStop = False
        Me.Pbx_blue_a3.Visible = False
        '
        'Pbx_blue_a2
        '
        Me.Pbx_blue_a2.BackgroundImage = CType(resources.GetObject("Pbx_blue_a2.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_blue_a2.Location = New System.Drawing.Point(54, 93)
        Me.Pbx_blue_a2.Name = "Pbx_blue_a2"
        Me.Pbx_blue_a2.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_blue_a2.TabIndex = 42
        Me.Pbx_blue_a2.TabStop = False
        Me.Pbx_blue_a2.Visible = False
        '
        'Pbx_blue_a1
        '
        Me.Pbx_blue_a1.BackgroundImage = CType(resources.GetObject("Pbx_blue_a1.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_blue_a1.Location = New System.Drawing.Point(19, 93)
        Me.Pbx_blue_a1.Name = "Pbx_blue_a1"
        Me.Pbx_blue_a1.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_blue_a1.TabIndex = 42
        Me.Pbx_blue_a1.TabStop = False
        Me.Pbx_blue_a1.Visible = False
        '
        'Pbx_blu7
        '
        Me.Pbx_blu7.BackgroundImage = CType(resources.GetObject("Pbx_blu7.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_blu7.Location = New System.Drawing.Point(229, 41)
        Me.Pbx_blu7.Name = "Pbx_blu7"
        Me.Pbx_blu7.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_blu7.TabIndex = 42
        Me.Pbx_blu7.TabStop = False
        Me.Pbx_blu7.Visible = False
        '
        'Lb_per1
        '
        Me.Lb_per1.AutoSize = True
        Me.Lb_per1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Lb_per1.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per1.Location = New System.Drawing.Point(61, 0)
        Me.Lb_per1.Name = "Lb_per1"
        Me.Lb_per1.Size = New System.Drawing.Size(59, 12)
        Me.Lb_per1.TabIndex = 30
        Me.Lb_per1.Text = "【7/81%】"
        Me.Lb_per1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lb_per1.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(13, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 12)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "B 组:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(13, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 12)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "A 组:"
        '
        'Lb_kb_nore
        '
        Me.Lb_kb_nore.AutoSize = True
        Me.Lb_kb_nore.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_kb_nore.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_kb_nore.Location = New System.Drawing.Point(46, 74)
        Me.Lb_kb_nore.Name = "Lb_kb_nore"
        Me.Lb_kb_nore.Size = New System.Drawing.Size(149, 12)
        Me.Lb_kb_nore.TabIndex = 22
        Me.Lb_kb_nore.Text = "【加权筛选__优化无重复】"
        '
        'Lb_kb_yere
        '
        Me.Lb_kb_yere.AutoSize = True
        Me.Lb_kb_yere.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_kb_yere.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_kb_yere.Location = New System.Drawing.Point(46, 22)
        Me.Lb_kb_yere.Name = "Lb_kb_yere"
        Me.Lb_kb_yere.Size = New System.Drawing.Size(149, 12)
        Me.Lb_kb_yere.TabIndex = 22
        Me.Lb_kb_yere.Text = "【预置计算__可能有重复】"
        '
        'G_data
        '
        Me.G_data.BackgroundImage = CType(resources.GetObject("G_data.BackgroundImage"), System.Drawing.Image)
        Me.G_data.Controls.Add(Me.TextBox5)
        Me.G_data.Controls.Add(Me.TextBox6)
        Me.G_data.Controls.Add(Me.TextBox7)
        Me.G_data.Controls.Add(Me.TextBox8)
        Me.G_data.Controls.Add(Me.Lb_knms)
        Me.G_data.Controls.Add(Me.TextBox1)
        Me.G_data.Controls.Add(Me.TextBox3)
        Me.G_data.Controls.Add(Me.Lb_sv_kdingwsw)
        Me.G_data.Controls.Add(Me.lb_svsn)
        Me.G_data.Controls.Add(Me.TextBox2)
        Me.G_data.Controls.Add(Me.lb_sv_come13)
        Me.G_data.Controls.Add(Me.TextBox4)
        Me.G_data.Controls.Add(Me.lb_sv_killred)
        Me.G_data.Controls.Add(Me.Label19)
        Me.G_data.Controls.Add(Me.lb_sv_killblue)
        Me.G_data.Controls.Add(Me.T13)
        Me.G_data.Controls.Add(Me.Lb_save_sn)
        Me.G_data.Controls.Add(Me.T15)
        Me.G_data.Controls.Add(Me.Lb_sv_redw)
        Me.G_data.Controls.Add(Me.T14)
        Me.G_data.Controls.Add(Me.lb_sv_come12)
        Me.G_data.Controls.Add(Me.T1)
        Me.G_data.Controls.Add(Me.Lb_ynsg)
        Me.G_data.Controls.Add(Me.T3)
        Me.G_data.Controls.Add(Me.Lb_sv_kfirst)
        Me.G_data.Controls.Add(Me.Btn_ok)
        Me.G_data.Controls.Add(Me.Lb_sv_kfanal)
        Me.G_data.Controls.Add(Me.T5)
        Me.G_data.Controls.Add(Me.Lb_sv_khewei)
        Me.G_data.Controls.Add(Me.T6)
        Me.G_data.Controls.Add(Me.Lb_sv_ksouweihe)
        Me.G_data.Controls.Add(Me.Btn_rec)
        Me.G_data.Controls.Add(Me.lb_sv_kdingw12)
        Me.G_data.Controls.Add(Me.Cbx_qnum)
        Me.G_data.Controls.Add(Me.lb_sv_kdingw34)
        Me.G_data.Controls.Add(Me.T4)
        Me.G_data.Controls.Add(Me.lb_sv_kdingw56)
        Me.G_data.Controls.Add(Me.T2)
        Me.G_data.Controls.Add(Me.T12)
        Me.G_data.Controls.Add(Me.T8)
        Me.G_data.Controls.Add(Me.Lb_qnum_blueward1)
        Me.G_data.Controls.Add(Me.T9)
        Me.G_data.Controls.Add(Me.Lb_qnum_redward1)
        Me.G_data.Controls.Add(Me.Lb_qnum_blueward2)
        Me.G_data.Controls.Add(Me.T7)
        Me.G_data.Controls.Add(Me.T11)
        Me.G_data.Controls.Add(Me.lb_qnum_redward2)
        Me.G_data.Controls.Add(Me.Lb_qnum_blueward3)
        Me.G_data.Controls.Add(Me.Lb3)
        Me.G_data.Controls.Add(Me.T10)
        Me.G_data.Controls.Add(Me.Pb15)
        Me.G_data.Controls.Add(Me.Pb6)
        Me.G_data.Controls.Add(Me.Pb13)
        Me.G_data.Controls.Add(Me.Pb14)
        Me.G_data.Controls.Add(Me.Pb1)
        Me.G_data.Controls.Add(Me.Pb10)
        Me.G_data.Controls.Add(Me.Pb9)
        Me.G_data.Controls.Add(Me.Pb5)
        Me.G_data.Controls.Add(Me.Pb11)
        Me.G_data.Controls.Add(Me.Pb8)
        Me.G_data.Controls.Add(Me.Pb2)
        Me.G_data.Controls.Add(Me.Pb7)
        Me.G_data.Controls.Add(Me.Pb12)
        Me.G_data.Controls.Add(Me.Pb3)
        Me.G_data.Controls.Add(Me.Pb4)
        Me.G_data.Controls.Add(Me.lb_w4)
        Me.G_data.Controls.Add(Me.lb_w5)
        Me.G_data.Controls.Add(Me.lb_w3)
        Me.G_data.Controls.Add(Me.tbx_rnd_blue)
        Me.G_data.Controls.Add(Me.lb_w6)
        Me.G_data.Controls.Add(Me.lb_w1)
        Me.G_data.Controls.Add(Me.lb_w2)
        Me.G_data.Controls.Add(Me.lb_w7)
        Me.G_data.Controls.Add(Me.Lb_wb7)
        Me.G_data.Controls.Add(Me.Lb_wb6)
        Me.G_data.Controls.Add(Me.Lb_wb5)
        Me.G_data.Controls.Add(Me.Lb_wb4)
        Me.G_data.Controls.Add(Me.Lb_wb3)
        Me.G_data.Controls.Add(Me.Lb_wb2)
        Me.G_data.Controls.Add(Me.Lb_wb1)
        Me.G_data.Controls.Add(Me.lb_dadi10blue)
        Me.G_data.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.G_data.Location = New System.Drawing.Point(14, 59)
        Me.G_data.Name = "G_data"
        Me.G_data.Size = New System.Drawing.Size(190, 463)
        Me.G_data.TabIndex = 53
        Me.G_data.TabStop = False
        Me.G_data.Text = "数据录入"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(15, 360)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(161, 2)
        Me.TextBox5.TabIndex = 172
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.DimGray
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(15, 448)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(160, 2)
        Me.TextBox6.TabIndex = 171
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.DimGray
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(175, 361)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(2, 89)
        Me.TextBox7.TabIndex = 170
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(14, 360)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(2, 90)
        Me.TextBox8.TabIndex = 169
        '
        'Lb_knms
        '
        Me.Lb_knms.AutoSize = True
        Me.Lb_knms.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_knms.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_knms.Location = New System.Drawing.Point(21, 104)
        Me.Lb_knms.Name = "Lb_knms"
        Me.Lb_knms.Size = New System.Drawing.Size(137, 12)
        Me.Lb_knms.TabIndex = 168
        Me.Lb_knms.Text = "-- 录入近期开奖数据 --"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(38, 24)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(116, 2)
        Me.TextBox1.TabIndex = 167
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.DimGray
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(38, 88)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(115, 2)
        Me.TextBox3.TabIndex = 166
        '
        'Lb_sv_kdingwsw
        '
        Me.Lb_sv_kdingwsw.AutoSize = True
        Me.Lb_sv_kdingwsw.Location = New System.Drawing.Point(47, 104)
        Me.Lb_sv_kdingwsw.Name = "Lb_sv_kdingwsw"
        Me.Lb_sv_kdingwsw.Size = New System.Drawing.Size(89, 12)
        Me.Lb_sv_kdingwsw.TabIndex = 7
        Me.Lb_sv_kdingwsw.Text = "Lb_sv_kdingwsw"
        Me.Lb_sv_kdingwsw.Visible = False
        '
        'lb_svsn
        '
        Me.lb_svsn.AutoSize = True
        Me.lb_svsn.Location = New System.Drawing.Point(47, 104)
        Me.lb_svsn.Name = "lb_svsn"
        Me.lb_svsn.Size = New System.Drawing.Size(47, 12)
        Me.lb_svsn.TabIndex = 56
        Me.lb_svsn.Text = "Lb_svsn"
        Me.lb_svsn.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.DimGray
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(153, 25)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(2, 65)
        Me.TextBox2.TabIndex = 165
        '
        'lb_sv_come13
        '
        Me.lb_sv_come13.AutoSize = True
        Me.lb_sv_come13.Location = New System.Drawing.Point(47, 104)
        Me.lb_sv_come13.Name = "lb_sv_come13"
        Me.lb_sv_come13.Size = New System.Drawing.Size(77, 12)
        Me.lb_sv_come13.TabIndex = 22
        Me.lb_sv_come13.Text = "lb_sv_come13"
        Me.lb_sv_come13.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(36, 24)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(2, 66)
        Me.TextBox4.TabIndex = 164
        '
        'lb_sv_killred
        '
        Me.lb_sv_killred.AutoSize = True
        Me.lb_sv_killred.Location = New System.Drawing.Point(47, 104)
        Me.lb_sv_killred.Name = "lb_sv_killred"
        Me.lb_sv_killred.Size = New System.Drawing.Size(83, 12)
        Me.lb_sv_killred.TabIndex = 7
        Me.lb_sv_killred.Text = "lb_sv_killred"
        Me.lb_sv_killred.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(78, 35)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 12)
        Me.Label19.TabIndex = 163
        Me.Label19.Text = "期 号"
        '
        'lb_sv_killblue
        '
        Me.lb_sv_killblue.AutoSize = True
        Me.lb_sv_killblue.Enabled = False
        Me.lb_sv_killblue.Location = New System.Drawing.Point(47, 104)
        Me.lb_sv_killblue.Name = "lb_sv_killblue"
        Me.lb_sv_killblue.Size = New System.Drawing.Size(89, 12)
        Me.lb_sv_killblue.TabIndex = 23
        Me.lb_sv_killblue.Text = "lb_sv_killblue"
        Me.lb_sv_killblue.Visible = False
        '
        'T13
        '
        Me.T13.BackColor = System.Drawing.Color.Gainsboro
        Me.T13.Enabled = False
        Me.T13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T13.ForeColor = System.Drawing.Color.Blue
        Me.T13.Location = New System.Drawing.Point(134, 264)
        Me.T13.MaxLength = 2
        Me.T13.Name = "T13"
        Me.T13.Size = New System.Drawing.Size(25, 23)
        Me.T13.TabIndex = 14
        Me.T13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb_save_sn
        '
        Me.Lb_save_sn.AutoSize = True
        Me.Lb_save_sn.Location = New System.Drawing.Point(47, 104)
        Me.Lb_save_sn.Name = "Lb_save_sn"
        Me.Lb_save_sn.Size = New System.Drawing.Size(65, 12)
        Me.Lb_save_sn.TabIndex = 33
        Me.Lb_save_sn.Text = "Lb_save_sn"
        Me.Lb_save_sn.Visible = False
        '
        'T15
        '
        Me.T15.BackColor = System.Drawing.Color.Gainsboro
        Me.T15.Enabled = False
        Me.T15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T15.ForeColor = System.Drawing.Color.Blue
        Me.T15.Location = New System.Drawing.Point(134, 324)
        Me.T15.MaxLength = 2
        Me.T15.Name = "T15"
        Me.T15.Size = New System.Drawing.Size(25, 23)
        Me.T15.TabIndex = 16
        Me.T15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb_sv_redw
        '
        Me.Lb_sv_redw.AutoSize = True
        Me.Lb_sv_redw.Location = New System.Drawing.Point(47, 104)
        Me.Lb_sv_redw.Name = "Lb_sv_redw"
        Me.Lb_sv_redw.Size = New System.Drawing.Size(65, 12)
        Me.Lb_sv_redw.TabIndex = 7
        Me.Lb_sv_redw.Text = "Lb_sv_redw"
        Me.Lb_sv_redw.Visible = False
        '
        'T14
        '
        Me.T14.BackColor = System.Drawing.Color.Gainsboro
        Me.T14.Enabled = False
        Me.T14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T14.ForeColor = System.Drawing.Color.Blue
        Me.T14.Location = New System.Drawing.Point(134, 294)
        Me.T14.MaxLength = 2
        Me.T14.Name = "T14"
        Me.T14.Size = New System.Drawing.Size(25, 23)
        Me.T14.TabIndex = 15
        Me.T14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_sv_come12
        '
        Me.lb_sv_come12.AutoSize = True
        Me.lb_sv_come12.Location = New System.Drawing.Point(47, 104)
        Me.lb_sv_come12.Name = "lb_sv_come12"
        Me.lb_sv_come12.Size = New System.Drawing.Size(77, 12)
        Me.lb_sv_come12.TabIndex = 8
        Me.lb_sv_come12.Text = "lb_sv_come12"
        Me.lb_sv_come12.Visible = False
        '
        'T1
        '
        Me.T1.AcceptsReturn = True
        Me.T1.BackColor = System.Drawing.Color.Gainsboro
        Me.T1.Enabled = False
        Me.T1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T1.ForeColor = System.Drawing.Color.Red
        Me.T1.Location = New System.Drawing.Point(16, 146)
        Me.T1.MaxLength = 2
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(25, 23)
        Me.T1.TabIndex = 2
        Me.T1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb_ynsg
        '
        Me.Lb_ynsg.AutoSize = True
        Me.Lb_ynsg.Location = New System.Drawing.Point(47, 104)
        Me.Lb_ynsg.Name = "Lb_ynsg"
        Me.Lb_ynsg.Size = New System.Drawing.Size(65, 12)
        Me.Lb_ynsg.TabIndex = 31
        Me.Lb_ynsg.Text = "lb_rgyesno"
        Me.Lb_ynsg.Visible = False
        '
        'T3
        '
        Me.T3.BackColor = System.Drawing.Color.Gainsboro
        Me.T3.Enabled = False
        Me.T3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T3.ForeColor = System.Drawing.Color.Red
        Me.T3.Location = New System.Drawing.Point(70, 146)
        Me.T3.MaxLength = 2
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(25, 23)
        Me.T3.TabIndex = 4
        Me.T3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb_sv_kfirst
        '
        Me.Lb_sv_kfirst.AutoSize = True
        Me.Lb_sv_kfirst.Location = New System.Drawing.Point(47, 104)
        Me.Lb_sv_kfirst.Name = "Lb_sv_kfirst"
        Me.Lb_sv_kfirst.Size = New System.Drawing.Size(77, 12)
        Me.Lb_sv_kfirst.TabIndex = 7
        Me.Lb_sv_kfirst.Text = "Lb_sv_kfirst"
        Me.Lb_sv_kfirst.Visible = False
        '
        'Btn_ok
        '
        Me.Btn_ok.Enabled = False
        Me.Btn_ok.ForeColor = System.Drawing.Color.Red
        Me.Btn_ok.Location = New System.Drawing.Point(43, 371)
        Me.Btn_ok.Name = "Btn_ok"
        Me.Btn_ok.Size = New System.Drawing.Size(105, 30)
        Me.Btn_ok.TabIndex = 18
        Me.Btn_ok.Text = "算号/保存(&K)"
        Me.Btn_ok.UseVisualStyleBackColor = True
        '
        'Lb_sv_kfanal
        '
        Me.Lb_sv_kfanal.AutoSize = True
        Me.Lb_sv_kfanal.Location = New System.Drawing.Point(47, 104)
        Me.Lb_sv_kfanal.Name = "Lb_sv_kfanal"
        Me.Lb_sv_kfanal.Size = New System.Drawing.Size(77, 12)
        Me.Lb_sv_kfanal.TabIndex = 7
        Me.Lb_sv_kfanal.Text = "Lb_sv_kfanal"
        Me.Lb_sv_kfanal.Visible = False
        '
        'T5
        '
        Me.T5.BackColor = System.Drawing.Color.Gainsboro
        Me.T5.Enabled = False
        Me.T5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T5.ForeColor = System.Drawing.Color.Red
        Me.T5.Location = New System.Drawing.Point(124, 146)
        Me.T5.MaxLength = 2
        Me.T5.Name = "T5"
        Me.T5.Size = New System.Drawing.Size(25, 23)
        Me.T5.TabIndex = 6
        Me.T5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb_sv_khewei
        '
        Me.Lb_sv_khewei.AutoSize = True
        Me.Lb_sv_khewei.Location = New System.Drawing.Point(47, 104)
        Me.Lb_sv_khewei.Name = "Lb_sv_khewei"
        Me.Lb_sv_khewei.Size = New System.Drawing.Size(77, 12)
        Me.Lb_sv_khewei.TabIndex = 7
        Me.Lb_sv_khewei.Text = "Lb_sv_khewei"
        Me.Lb_sv_khewei.Visible = False
        '
        'T6
        '
        Me.T6.BackColor = System.Drawing.Color.Gainsboro
        Me.T6.Enabled = False
        Me.T6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T6.ForeColor = System.Drawing.Color.Red
        Me.T6.Location = New System.Drawing.Point(151, 146)
        Me.T6.MaxLength = 2
        Me.T6.Name = "T6"
        Me.T6.Size = New System.Drawing.Size(25, 23)
        Me.T6.TabIndex = 7
        Me.T6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb_sv_ksouweihe
        '
        Me.Lb_sv_ksouweihe.AutoSize = True
        Me.Lb_sv_ksouweihe.Location = New System.Drawing.Point(47, 104)
        Me.Lb_sv_ksouweihe.Name = "Lb_sv_ksouweihe"
        Me.Lb_sv_ksouweihe.Size = New System.Drawing.Size(95, 12)
        Me.Lb_sv_ksouweihe.TabIndex = 7
        Me.Lb_sv_ksouweihe.Text = "Lb_sv_ksouweihe"
        Me.Lb_sv_ksouweihe.Visible = False
        '
        'Btn_rec
        '
        Me.Btn_rec.Enabled = False
        Me.Btn_rec.ForeColor = System.Drawing.Color.Black
        Me.Btn_rec.Location = New System.Drawing.Point(43, 409)
        Me.Btn_rec.Name = "Btn_rec"
        Me.Btn_rec.Size = New System.Drawing.Size(105, 30)
        Me.Btn_rec.TabIndex = 17
        Me.Btn_rec.Text = "重  录(&D)"
        Me.Btn_rec.UseVisualStyleBackColor = True
        '
        'lb_sv_kdingw12
        '
        Me.lb_sv_kdingw12.AutoSize = True
        Me.lb_sv_kdingw12.Location = New System.Drawing.Point(47, 104)
        Me.lb_sv_kdingw12.Name = "lb_sv_kdingw12"
        Me.lb_sv_kdingw12.Size = New System.Drawing.Size(89, 12)
        Me.lb_sv_kdingw12.TabIndex = 7
        Me.lb_sv_kdingw12.Text = "Lb_sv_kdingw12"
        Me.lb_sv_kdingw12.Visible = False
        '
        'Cbx_qnum
        '
        Me.Cbx_qnum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_qnum.FormattingEnabled = True
        Me.Cbx_qnum.Items.AddRange(New Object() {"2009042", "2009043", "2009044", "2009045", "2009046", "2009047", "2009048", "2009049", "2009050", "2009051", "2009052", "2009053", "2009054", "2009055", "2009056", "2009057", "2009058", "2009059", "2009060", "2009061", "2009062", "2009063", "2009064", "2009065", "2009066", "2009067", "2009068", "2009069", "2009070", "2009071", "2009072", "2009073", "2009074", "2009075", "期号呢?"})
        Me.Cbx_qnum.Location = New System.Drawing.Point(59, 57)
        Me.Cbx_qnum.MaxDropDownItems = 10
        Me.Cbx_qnum.Name = "Cbx_qnum"
        Me.Cbx_qnum.Size = New System.Drawing.Size(72, 20)
        Me.Cbx_qnum.TabIndex = 1
        '
        'lb_sv_kdingw34
        '
        Me.lb_sv_kdingw34.AutoSize = True
        Me.lb_sv_kdingw34.Location = New System.Drawing.Point(47, 104)
        Me.lb_sv_kdingw34.Name = "lb_sv_kdingw34"
        Me.lb_sv_kdingw34.Size = New System.Drawing.Size(89, 12)
        Me.lb_sv_kdingw34.TabIndex = 7
        Me.lb_sv_kdingw34.Text = "Lb_sv_kdingw34"
        Me.lb_sv_kdingw34.Visible = False
        '
        'T4
        '
        Me.T4.BackColor = System.Drawing.Color.Gainsboro
        Me.T4.Enabled = False
        Me.T4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T4.ForeColor = System.Drawing.Color.Red
        Me.T4.Location = New System.Drawing.Point(97, 146)
        Me.T4.MaxLength = 2
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(25, 23)
        Me.T4.TabIndex = 5
        Me.T4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_sv_kdingw56
        '
        Me.lb_sv_kdingw56.AutoSize = True
        Me.lb_sv_kdingw56.Location = New System.Drawing.Point(47, 104)
        Me.lb_sv_kdingw56.Name = "lb_sv_kdingw56"
        Me.lb_sv_kdingw56.Size = New System.Drawing.Size(89, 12)
        Me.lb_sv_kdingw56.TabIndex = 7
        Me.lb_sv_kdingw56.Text = "Lb_sv_kdingw56"
        Me.lb_sv_kdingw56.Visible = False
        '
        'T2
        '
        Me.T2.BackColor = System.Drawing.Color.Gainsboro
        Me.T2.Enabled = False
        Me.T2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T2.ForeColor = System.Drawing.Color.Red
        Me.T2.Location = New System.Drawing.Point(43, 146)
        Me.T2.MaxLength = 2
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(25, 23)
        Me.T2.TabIndex = 3
        Me.T2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T12
        '
        Me.T12.BackColor = System.Drawing.Color.Gainsboro
        Me.T12.Enabled = False
        Me.T12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T12.ForeColor = System.Drawing.Color.Red
        Me.T12.Location = New System.Drawing.Point(151, 209)
        Me.T12.MaxLength = 2
        Me.T12.Name = "T12"
        Me.T12.Size = New System.Drawing.Size(25, 23)
        Me.T12.TabIndex = 13
        Me.T12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T8
        '
        Me.T8.BackColor = System.Drawing.Color.Gainsboro
        Me.T8.Enabled = False
        Me.T8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T8.ForeColor = System.Drawing.Color.Red
        Me.T8.Location = New System.Drawing.Point(43, 209)
        Me.T8.MaxLength = 2
        Me.T8.Name = "T8"
        Me.T8.Size = New System.Drawing.Size(25, 23)
        Me.T8.TabIndex = 9
        Me.T8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb_qnum_blueward1
        '
        Me.Lb_qnum_blueward1.AutoSize = True
        Me.Lb_qnum_blueward1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_qnum_blueward1.ForeColor = System.Drawing.Color.Black
        Me.Lb_qnum_blueward1.Location = New System.Drawing.Point(31, 331)
        Me.Lb_qnum_blueward1.Name = "Lb_qnum_blueward1"
        Me.Lb_qnum_blueward1.Size = New System.Drawing.Size(89, 12)
        Me.Lb_qnum_blueward1.TabIndex = 26
        Me.Lb_qnum_blueward1.Text = "c.第   ?   期:"
        '
        'T9
        '
        Me.T9.BackColor = System.Drawing.Color.Gainsboro
        Me.T9.Enabled = False
        Me.T9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T9.ForeColor = System.Drawing.Color.Red
        Me.T9.Location = New System.Drawing.Point(70, 209)
        Me.T9.MaxLength = 2
        Me.T9.Name = "T9"
        Me.T9.Size = New System.Drawing.Size(25, 23)
        Me.T9.TabIndex = 10
        Me.T9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb_qnum_redward1
        '
        Me.Lb_qnum_redward1.AutoSize = True
        Me.Lb_qnum_redward1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_qnum_redward1.ForeColor = System.Drawing.Color.Black
        Me.Lb_qnum_redward1.Location = New System.Drawing.Point(10, 184)
        Me.Lb_qnum_redward1.Name = "Lb_qnum_redward1"
        Me.Lb_qnum_redward1.Size = New System.Drawing.Size(89, 12)
        Me.Lb_qnum_redward1.TabIndex = 23
        Me.Lb_qnum_redward1.Text = "B.第 ? 期红球:"
        '
        'Lb_qnum_blueward2
        '
        Me.Lb_qnum_blueward2.AutoSize = True
        Me.Lb_qnum_blueward2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_qnum_blueward2.ForeColor = System.Drawing.Color.Black
        Me.Lb_qnum_blueward2.Location = New System.Drawing.Point(31, 301)
        Me.Lb_qnum_blueward2.Name = "Lb_qnum_blueward2"
        Me.Lb_qnum_blueward2.Size = New System.Drawing.Size(89, 12)
        Me.Lb_qnum_blueward2.TabIndex = 25
        Me.Lb_qnum_blueward2.Text = "b.第   ?   期:"
        '
        'T7
        '
        Me.T7.AcceptsReturn = True
        Me.T7.BackColor = System.Drawing.Color.Gainsboro
        Me.T7.Enabled = False
        Me.T7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T7.ForeColor = System.Drawing.Color.Red
        Me.T7.Location = New System.Drawing.Point(16, 209)
        Me.T7.MaxLength = 2
        Me.T7.Name = "T7"
        Me.T7.Size = New System.Drawing.Size(25, 23)
        Me.T7.TabIndex = 8
        Me.T7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T11
        '
        Me.T11.BackColor = System.Drawing.Color.Gainsboro
        Me.T11.Enabled = False
        Me.T11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T11.ForeColor = System.Drawing.Color.Red
        Me.T11.Location = New System.Drawing.Point(124, 209)
        Me.T11.MaxLength = 2
        Me.T11.Name = "T11"
        Me.T11.Size = New System.Drawing.Size(25, 23)
        Me.T11.TabIndex = 12
        Me.T11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_qnum_redward2
        '
        Me.lb_qnum_redward2.AutoSize = True
        Me.lb_qnum_redward2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_qnum_redward2.ForeColor = System.Drawing.Color.Black
        Me.lb_qnum_redward2.Location = New System.Drawing.Point(10, 126)
        Me.lb_qnum_redward2.Name = "lb_qnum_redward2"
        Me.lb_qnum_redward2.Size = New System.Drawing.Size(89, 12)
        Me.lb_qnum_redward2.TabIndex = 22
        Me.lb_qnum_redward2.Text = "A.第 ? 期红球:"
        '
        'Lb_qnum_blueward3
        '
        Me.Lb_qnum_blueward3.AutoSize = True
        Me.Lb_qnum_blueward3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_qnum_blueward3.ForeColor = System.Drawing.Color.Black
        Me.Lb_qnum_blueward3.Location = New System.Drawing.Point(31, 271)
        Me.Lb_qnum_blueward3.Name = "Lb_qnum_blueward3"
        Me.Lb_qnum_blueward3.Size = New System.Drawing.Size(89, 12)
        Me.Lb_qnum_blueward3.TabIndex = 24
        Me.Lb_qnum_blueward3.Text = "a.第   ?   期:"
        '
        'Lb3
        '
        Me.Lb3.AutoSize = True
        Me.Lb3.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Lb3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lb3.Location = New System.Drawing.Point(10, 244)
        Me.Lb3.Name = "Lb3"
        Me.Lb3.Size = New System.Drawing.Size(107, 12)
        Me.Lb3.TabIndex = 30
        Me.Lb3.Text = "C.前三期开奖蓝球:"
        '
        'T10
        '
        Me.T10.BackColor = System.Drawing.Color.Gainsboro
        Me.T10.Enabled = False
        Me.T10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T10.ForeColor = System.Drawing.Color.Red
        Me.T10.Location = New System.Drawing.Point(97, 209)
        Me.T10.MaxLength = 2
        Me.T10.Name = "T10"
        Me.T10.Size = New System.Drawing.Size(25, 23)
        Me.T10.TabIndex = 11
        Me.T10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pb15
        '
        Me.Pb15.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb15.Location = New System.Drawing.Point(133, 322)
        Me.Pb15.Name = "Pb15"
        Me.Pb15.Size = New System.Drawing.Size(26, 26)
        Me.Pb15.TabIndex = 0
        Me.Pb15.TabStop = False
        Me.Pb15.Visible = False
        '
        'Pb6
        '
        Me.Pb6.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb6.Location = New System.Drawing.Point(150, 144)
        Me.Pb6.Name = "Pb6"
        Me.Pb6.Size = New System.Drawing.Size(26, 26)
        Me.Pb6.TabIndex = 0
        Me.Pb6.TabStop = False
        Me.Pb6.Visible = False
        '
        'Pb13
        '
        Me.Pb13.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb13.Location = New System.Drawing.Point(133, 262)
        Me.Pb13.Name = "Pb13"
        Me.Pb13.Size = New System.Drawing.Size(26, 26)
        Me.Pb13.TabIndex = 0
        Me.Pb13.TabStop = False
        Me.Pb13.Visible = False
        '
        'Pb14
        '
        Me.Pb14.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb14.Location = New System.Drawing.Point(133, 292)
        Me.Pb14.Name = "Pb14"
        Me.Pb14.Size = New System.Drawing.Size(26, 26)
        Me.Pb14.TabIndex = 0
        Me.Pb14.TabStop = False
        Me.Pb14.Visible = False
        '
        'Pb1
        '
        Me.Pb1.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb1.Location = New System.Drawing.Point(15, 144)
        Me.Pb1.Name = "Pb1"
        Me.Pb1.Size = New System.Drawing.Size(26, 26)
        Me.Pb1.TabIndex = 0
        Me.Pb1.TabStop = False
        Me.Pb1.Visible = False
        '
        'Pb10
        '
        Me.Pb10.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb10.Location = New System.Drawing.Point(96, 207)
        Me.Pb10.Name = "Pb10"
        Me.Pb10.Size = New System.Drawing.Size(26, 26)
        Me.Pb10.TabIndex = 0
        Me.Pb10.TabStop = False
        Me.Pb10.Visible = False
        '
        'Pb9
        '
        Me.Pb9.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb9.Location = New System.Drawing.Point(69, 207)
        Me.Pb9.Name = "Pb9"
        Me.Pb9.Size = New System.Drawing.Size(26, 26)
        Me.Pb9.TabIndex = 0
        Me.Pb9.TabStop = False
        Me.Pb9.Visible = False
        '
        'Pb5
        '
        Me.Pb5.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb5.Location = New System.Drawing.Point(123, 144)
        Me.Pb5.Name = "Pb5"
        Me.Pb5.Size = New System.Drawing.Size(26, 26)
        Me.Pb5.TabIndex = 0
        Me.Pb5.TabStop = False
        Me.Pb5.Visible = False
        '
        'Pb11
        '
        Me.Pb11.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb11.Location = New System.Drawing.Point(123, 207)
        Me.Pb11.Name = "Pb11"
        Me.Pb11.Size = New System.Drawing.Size(26, 26)
        Me.Pb11.TabIndex = 0
        Me.Pb11.TabStop = False
        Me.Pb11.Visible = False
        '
        'Pb8
        '
        Me.Pb8.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb8.Location = New System.Drawing.Point(42, 207)
        Me.Pb8.Name = "Pb8"
        Me.Pb8.Size = New System.Drawing.Size(26, 26)
        Me.Pb8.TabIndex = 0
        Me.Pb8.TabStop = False
        Me.Pb8.Visible = False
        '
        'Pb2
        '
        Me.Pb2.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb2.Location = New System.Drawing.Point(42, 144)
        Me.Pb2.Name = "Pb2"
        Me.Pb2.Size = New System.Drawing.Size(26, 26)
        Me.Pb2.TabIndex = 0
        Me.Pb2.TabStop = False
        Me.Pb2.Visible = False
        '
        'Pb7
        '
        Me.Pb7.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb7.Location = New System.Drawing.Point(15, 207)
        Me.Pb7.Name = "Pb7"
        Me.Pb7.Size = New System.Drawing.Size(26, 26)
        Me.Pb7.TabIndex = 0
        Me.Pb7.TabStop = False
        Me.Pb7.Visible = False
        '
        'Pb12
        '
        Me.Pb12.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb12.Location = New System.Drawing.Point(150, 207)
        Me.Pb12.Name = "Pb12"
        Me.Pb12.Size = New System.Drawing.Size(26, 26)
        Me.Pb12.TabIndex = 0
        Me.Pb12.TabStop = False
        Me.Pb12.Visible = False
        '
        'Pb3
        '
        Me.Pb3.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb3.Location = New System.Drawing.Point(69, 144)
        Me.Pb3.Name = "Pb3"
        Me.Pb3.Size = New System.Drawing.Size(26, 26)
        Me.Pb3.TabIndex = 0
        Me.Pb3.TabStop = False
        Me.Pb3.Visible = False
        '
        'Pb4
        '
        Me.Pb4.BackgroundImage = My.Resources.Resources.windowsbk
        Me.Pb4.Location = New System.Drawing.Point(96, 144)
        Me.Pb4.Name = "Pb4"
        Me.Pb4.Size = New System.Drawing.Size(26, 26)
        Me.Pb4.TabIndex = 0
        Me.Pb4.TabStop = False
        Me.Pb4.Visible = False
        '
        'lb_w4
        '
        Me.lb_w4.AutoSize = True
        Me.lb_w4.Location = New System.Drawing.Point(68, 104)
        Me.lb_w4.Name = "lb_w4"
        Me.lb_w4.Size = New System.Drawing.Size(35, 12)
        Me.lb_w4.TabIndex = 177
        Me.lb_w4.Text = "lb_w4"
        Me.lb_w4.Visible = False
        '
        'lb_w5
        '
        Me.lb_w5.AutoSize = True
        Me.lb_w5.Location = New System.Drawing.Point(68, 104)
        Me.lb_w5.Name = "lb_w5"
        Me.lb_w5.Size = New System.Drawing.Size(35, 12)
        Me.lb_w5.TabIndex = 180
        Me.lb_w5.Text = "lb_w5"
        Me.lb_w5.Visible = False
        '
        'lb_w3
        '
        Me.lb_w3.AutoSize = True
        Me.lb_w3.Location = New System.Drawing.Point(68, 104)
        Me.lb_w3.Name = "lb_w3"
        Me.lb_w3.Size = New System.Drawing.Size(35, 12)
        Me.lb_w3.TabIndex = 179
        Me.lb_w3.Text = "lb_w3"
        Me.lb_w3.Visible = False
        '
        'tbx_rnd_blue
        '
        Me.tbx_rnd_blue.AutoSize = True
        Me.tbx_rnd_blue.Location = New System.Drawing.Point(68, 104)
        Me.tbx_rnd_blue.Name = "tbx_rnd_blue"
        Me.tbx_rnd_blue.Size = New System.Drawing.Size(47, 12)
        Me.tbx_rnd_blue.TabIndex = 181
        Me.tbx_rnd_blue.Text = "t_rnd_b"
        Me.tbx_rnd_blue.Visible = False
        '
        'lb_w6
        '
        Me.lb_w6.AutoSize = True
        Me.lb_w6.Location = New System.Drawing.Point(68, 104)
        Me.lb_w6.Name = "lb_w6"
        Me.lb_w6.Size = New System.Drawing.Size(35, 12)
        Me.lb_w6.TabIndex = 173
        Me.lb_w6.Text = "lb_w6"
        Me.lb_w6.Visible = False
        '
        'lb_w1
        '
        Me.lb_w1.AutoSize = True
        Me.lb_w1.Location = New System.Drawing.Point(68, 104)
        Me.lb_w1.Name = "lb_w1"
        Me.lb_w1.Size = New System.Drawing.Size(35, 12)
        Me.lb_w1.TabIndex = 176
        Me.lb_w1.Text = "lb_w1"
        Me.lb_w1.Visible = False
        '
        'lb_w2
        '
        Me.lb_w2.AutoSize = True
        Me.lb_w2.Location = New System.Drawing.Point(68, 104)
        Me.lb_w2.Name = "lb_w2"
        Me.lb_w2.Size = New System.Drawing.Size(35, 12)
        Me.lb_w2.TabIndex = 175
        Me.lb_w2.Text = "lb_w2"
        Me.lb_w2.Visible = False
        '
        'lb_w7
        '
        Me.lb_w7.AutoSize = True
        Me.lb_w7.Location = New System.Drawing.Point(68, 104)
        Me.lb_w7.Name = "lb_w7"
        Me.lb_w7.Size = New System.Drawing.Size(35, 12)
        Me.lb_w7.TabIndex = 174
        Me.lb_w7.Text = "lb_w7"
        Me.lb_w7.Visible = False
        '
        'Lb_wb7
        '
        Me.Lb_wb7.AutoSize = True
        Me.Lb_wb7.Location = New System.Drawing.Point(81, 103)
        Me.Lb_wb7.Name = "Lb_wb7"
        Me.Lb_wb7.Size = New System.Drawing.Size(41, 12)
        Me.Lb_wb7.TabIndex = 22
        Me.Lb_wb7.Text = "Lb_wb7"
        Me.Lb_wb7.Visible = False
        '
        'Lb_wb6
        '
        Me.Lb_wb6.AutoSize = True
        Me.Lb_wb6.Location = New System.Drawing.Point(81, 103)
        Me.Lb_wb6.Name = "Lb_wb6"
        Me.Lb_wb6.Size = New System.Drawing.Size(41, 12)
        Me.Lb_wb6.TabIndex = 22
        Me.Lb_wb6.Text = "Lb_wb6"
        Me.Lb_wb6.Visible = False
        '
        'Lb_wb5
        '
        Me.Lb_wb5.AutoSize = True
        Me.Lb_wb5.Location = New System.Drawing.Point(81, 103)
        Me.Lb_wb5.Name = "Lb_wb5"
        Me.Lb_wb5.Size = New System.Drawing.Size(41, 12)
        Me.Lb_wb5.TabIndex = 22
        Me.Lb_wb5.Text = "Lb_wb5"
        Me.Lb_wb5.Visible = False
        '
        'Lb_wb4
        '
        Me.Lb_wb4.AutoSize = True
        Me.Lb_wb4.Location = New System.Drawing.Point(81, 103)
        Me.Lb_wb4.Name = "Lb_wb4"
        Me.Lb_wb4.Size = New System.Drawing.Size(41, 12)
        Me.Lb_wb4.TabIndex = 22
        Me.Lb_wb4.Text = "Lb_wb4"
        Me.Lb_wb4.Visible = False
        '
        'Lb_wb3
        '
        Me.Lb_wb3.AutoSize = True
        Me.Lb_wb3.Location = New System.Drawing.Point(81, 103)
        Me.Lb_wb3.Name = "Lb_wb3"
        Me.Lb_wb3.Size = New System.Drawing.Size(41, 12)
        Me.Lb_wb3.TabIndex = 22
        Me.Lb_wb3.Text = "Lb_wb3"
        Me.Lb_wb3.Visible = False
        '
        'Lb_wb2
        '
        Me.Lb_wb2.AutoSize = True
        Me.Lb_wb2.Location = New System.Drawing.Point(81, 103)
        Me.Lb_wb2.Name = "Lb_wb2"
        Me.Lb_wb2.Size = New System.Drawing.Size(41, 12)
        Me.Lb_wb2.TabIndex = 22
        Me.Lb_wb2.Text = "Lb_wb2"
        Me.Lb_wb2.Visible = False
        '
        'Lb_wb1
        '
        Me.Lb_wb1.AutoSize = True
        Me.Lb_wb1.Location = New System.Drawing.Point(81, 103)
        Me.Lb_wb1.Name = "Lb_wb1"
        Me.Lb_wb1.Size = New System.Drawing.Size(41, 12)
        Me.Lb_wb1.TabIndex = 22
        Me.Lb_wb1.Text = "Lb_wb1"
        Me.Lb_wb1.Visible = False
        '
        'lb_dadi10blue
        '
        Me.lb_dadi10blue.AutoSize = True
        Me.lb_dadi10blue.Location = New System.Drawing.Point(53, 380)
        Me.lb_dadi10blue.Name = "lb_dadi10blue"
        Me.lb_dadi10blue.Size = New System.Drawing.Size(83, 12)
        Me.lb_dadi10blue.TabIndex = 166
        Me.lb_dadi10blue.Text = "lb_dadi10blue"
        Me.lb_dadi10blue.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.toolbk
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_data, Me.Tool_award, Me.ToolStripSeparator3, Me.Tool_web, Me.Tool_help, Me.ToolStripSeparator1, Me.Tool_about})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(812, 49)
        Me.ToolStrip1.TabIndex = 54
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Tool_data
        '
        Me.Tool_data.Image = CType(resources.GetObject("Tool_data.Image"), System.Drawing.Image)
        Me.Tool_data.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_data.Name = "Tool_data"
        Me.Tool_data.Size = New System.Drawing.Size(75, 46)
        Me.Tool_data.Text = "数据查询(&V)"
        Me.Tool_data.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_data.ToolTipText = "查询算号历史数据..."
        '
        'Tool_award
        '
        Me.Tool_award.Image = My.Resources.Resources.tl_ward
        Me.Tool_award.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_award.Name = "Tool_award"
        Me.Tool_award.Size = New System.Drawing.Size(75, 46)
        Me.Tool_award.Text = "模拟出蓝(&W)"
        Me.Tool_award.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 49)
        '
        'Tool_web
        '
        Me.Tool_web.Image = CType(resources.GetObject("Tool_web.Image"), System.Drawing.Image)
        Me.Tool_web.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_web.Name = "Tool_web"
        Me.Tool_web.Size = New System.Drawing.Size(75, 46)
        Me.Tool_web.Text = "程序主页(&E)"
        Me.Tool_web.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_web.ToolTipText = "访问程序主页..."
        '
        'Tool_help
        '
        Me.Tool_help.Image = CType(resources.GetObject("Tool_help.Image"), System.Drawing.Image)
        Me.Tool_help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_help.Name = "Tool_help"
        Me.Tool_help.Size = New System.Drawing.Size(75, 46)
        Me.Tool_help.Text = "操作帮助(&H)"
        Me.Tool_help.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_help.ToolTipText = "如何操作本程序..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 49)
        '
        'Tool_about
        '
        Me.Tool_about.Image = CType(resources.GetObject("Tool_about.Image"), System.Drawing.Image)
        Me.Tool_about.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_about.Name = "Tool_about"
        Me.Tool_about.Size = New System.Drawing.Size(69, 46)
        Me.Tool_about.Text = "关于(&A)..."
        Me.Tool_about.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_about.ToolTipText = "了解本程序..."
        '
        'lb_ad
        '
        Me.lb_ad.AutoSize = True
        Me.lb_ad.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lb_ad.ForeColor = System.Drawing.Color.Black
        Me.lb_ad.Location = New System.Drawing.Point(629, 19)
        Me.lb_ad.Name = "lb_ad"
        Me.lb_ad.Size = New System.Drawing.Size(149, 12)
        Me.lb_ad.TabIndex = 55
        Me.lb_ad.Text = "高效但易用,简单却神奇..."
        '
        'openFdlg1
        '
        Me.openFdlg1.FileName = "OpenFileDialog1"
        '
        'G_dingblue
        '
        Me.G_dingblue.BackgroundImage = CType(resources.GetObject("G_dingblue.BackgroundImage"), System.Drawing.Image)
        Me.G_dingblue.Controls.Add(Me.Label14)
        Me.G_dingblue.Controls.Add(Me.Label13)
        Me.G_dingblue.Controls.Add(Me.Label12)
        Me.G_dingblue.Controls.Add(Me.Dgw1)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_5d2)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_5d1)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_3d2)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_5d4)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_3d3)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_5d5)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_3d1)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_5d3)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_7d7)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_7d6)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_7d5)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_7d4)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_7d3)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_7d1)
        Me.G_dingblue.Controls.Add(Me.pbx_blue_7d2)
        Me.G_dingblue.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.G_dingblue.Location = New System.Drawing.Point(211, 202)
        Me.G_dingblue.Name = "G_dingblue"
        Me.G_dingblue.Size = New System.Drawing.Size(275, 128)
        Me.G_dingblue.TabIndex = 57
        Me.G_dingblue.TabStop = False
        Me.G_dingblue.Text = "预测出蓝"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(177, 75)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 12)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "【三码测蓝】"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(21, 75)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 12)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "【五码测蓝】"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(99, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 12)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "【七码测蓝】"
        '
        'Dgw1
        '
        Me.Dgw1.AllowUserToAddRows = False
        Me.Dgw1.BackgroundColor = System.Drawing.Color.White
        Me.Dgw1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgw1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgw1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgw1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.c0, Me.C1, Me.C2, Me.x3, Me.x4, Me.x5, Me.x6})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgw1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgw1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.Dgw1.Location = New System.Drawing.Point(254, 45)
        Me.Dgw1.Name = "Dgw1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgw1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Dgw1.RowHeadersVisible = False
        Me.Dgw1.RowHeadersWidth = 10
        Me.Dgw1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgw1.RowTemplate.Height = 23
        Me.Dgw1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgw1.Size = New System.Drawing.Size(10, 14)
        Me.Dgw1.TabIndex = 164
        Me.Dgw1.Visible = False
        '
        'c0
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Red
        Me.c0.DefaultCellStyle = DataGridViewCellStyle4
        Me.c0.HeaderText = "no."
        Me.c0.MinimumWidth = 30
        Me.c0.Name = "c0"
        Me.c0.ReadOnly = True
        Me.c0.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.c0.Width = 30
        '
        'C1
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Blue
        Me.C1.DefaultCellStyle = DataGridViewCellStyle5
        Me.C1.HeaderText = "rc"
        Me.C1.MinimumWidth = 30
        Me.C1.Name = "C1"
        Me.C1.ReadOnly = True
        Me.C1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'C2
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Red
        Me.C2.DefaultCellStyle = DataGridViewCellStyle6
        Me.C2.HeaderText = "del"
        Me.C2.MinimumWidth = 30
        Me.C2.Name = "C2"
        Me.C2.ReadOnly = True
        Me.C2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C2.Width = 30
        '
        'x3
        '
        Me.x3.HeaderText = "Column1"
        Me.x3.Name = "x3"
        Me.x3.Width = 30
        '
        'x4
        '
        Me.x4.HeaderText = "Column1"
        Me.x4.Name = "x4"
        Me.x4.Width = 30
        '
        'x5
        '
        Me.x5.HeaderText = "Column1"
        Me.x5.Name = "x5"
        Me.x5.Width = 30
        '
        'x6
        '
        Me.x6.HeaderText = "Column1"
        Me.x6.Name = "x6"
        Me.x6.Width = 30
        '
        'pbx_blue_5d2
        '
        Me.pbx_blue_5d2.BackgroundImage = CType(resources.GetObject("pbx_blue_5d2.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_5d2.Location = New System.Drawing.Point(47, 94)
        Me.pbx_blue_5d2.Name = "pbx_blue_5d2"
        Me.pbx_blue_5d2.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_5d2.TabIndex = 42
        Me.pbx_blue_5d2.TabStop = False
        Me.pbx_blue_5d2.Visible = False
        '
        'pbx_blue_5d1
        '
        Me.pbx_blue_5d1.BackgroundImage = CType(resources.GetObject("pbx_blue_5d1.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_5d1.Location = New System.Drawing.Point(22, 94)
        Me.pbx_blue_5d1.Name = "pbx_blue_5d1"
        Me.pbx_blue_5d1.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_5d1.TabIndex = 42
        Me.pbx_blue_5d1.TabStop = False
        Me.pbx_blue_5d1.Visible = False
        '
        'pbx_blue_3d2
        '
        Me.pbx_blue_3d2.BackgroundImage = CType(resources.GetObject("pbx_blue_3d2.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_3d2.Location = New System.Drawing.Point(205, 94)
        Me.pbx_blue_3d2.Name = "pbx_blue_3d2"
        Me.pbx_blue_3d2.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_3d2.TabIndex = 42
        Me.pbx_blue_3d2.TabStop = False
        Me.pbx_blue_3d2.Visible = False
        '
        'pbx_blue_5d4
        '
        Me.pbx_blue_5d4.BackgroundImage = CType(resources.GetObject("pbx_blue_5d4.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_5d4.Location = New System.Drawing.Point(97, 94)
        Me.pbx_blue_5d4.Name = "pbx_blue_5d4"
        Me.pbx_blue_5d4.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_5d4.TabIndex = 42
        Me.pbx_blue_5d4.TabStop = False
        Me.pbx_blue_5d4.Visible = False
        '
        'pbx_blue_3d3
        '
        Me.pbx_blue_3d3.BackgroundImage = CType(resources.GetObject("pbx_blue_3d3.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_3d3.Location = New System.Drawing.Point(230, 94)
        Me.pbx_blue_3d3.Name = "pbx_blue_3d3"
        Me.pbx_blue_3d3.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_3d3.TabIndex = 42
        Me.pbx_blue_3d3.TabStop = False
        Me.pbx_blue_3d3.Visible = False
        '
        'pbx_blue_5d5
        '
        Me.pbx_blue_5d5.BackgroundImage = CType(resources.GetObject("pbx_blue_5d5.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_5d5.Location = New System.Drawing.Point(122, 94)
        Me.pbx_blue_5d5.Name = "pbx_blue_5d5"
        Me.pbx_blue_5d5.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_5d5.TabIndex = 42
        Me.pbx_blue_5d5.TabStop = False
        Me.pbx_blue_5d5.Visible = False
        '
        'pbx_blue_3d1
        '
        Me.pbx_blue_3d1.BackgroundImage = CType(resources.GetObject("pbx_blue_3d1.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_3d1.Location = New System.Drawing.Point(180, 94)
        Me.pbx_blue_3d1.Name = "pbx_blue_3d1"
        Me.pbx_blue_3d1.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_3d1.TabIndex = 42
        Me.pbx_blue_3d1.TabStop = False
        Me.pbx_blue_3d1.Visible = False
        '
        'pbx_blue_5d3
        '
        Me.pbx_blue_5d3.BackgroundImage = CType(resources.GetObject("pbx_blue_5d3.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_5d3.Location = New System.Drawing.Point(72, 94)
        Me.pbx_blue_5d3.Name = "pbx_blue_5d3"
        Me.pbx_blue_5d3.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_5d3.TabIndex = 42
        Me.pbx_blue_5d3.TabStop = False
        Me.pbx_blue_5d3.Visible = False
        '
        'pbx_blue_7d7
        '
        Me.pbx_blue_7d7.BackgroundImage = CType(resources.GetObject("pbx_blue_7d7.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_7d7.Location = New System.Drawing.Point(210, 40)
        Me.pbx_blue_7d7.Name = "pbx_blue_7d7"
        Me.pbx_blue_7d7.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_7d7.TabIndex = 42
        Me.pbx_blue_7d7.TabStop = False
        Me.pbx_blue_7d7.Visible = False
        '
        'pbx_blue_7d6
        '
        Me.pbx_blue_7d6.BackgroundImage = CType(resources.GetObject("pbx_blue_7d6.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_7d6.Location = New System.Drawing.Point(182, 40)
        Me.pbx_blue_7d6.Name = "pbx_blue_7d6"
        Me.pbx_blue_7d6.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_7d6.TabIndex = 42
        Me.pbx_blue_7d6.TabStop = False
        Me.pbx_blue_7d6.Visible = False
        '
        'pbx_blue_7d5
        '
        Me.pbx_blue_7d5.BackgroundImage = CType(resources.GetObject("pbx_blue_7d5.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_7d5.Location = New System.Drawing.Point(154, 40)
        Me.pbx_blue_7d5.Name = "pbx_blue_7d5"
        Me.pbx_blue_7d5.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_7d5.TabIndex = 42
        Me.pbx_blue_7d5.TabStop = False
        Me.pbx_blue_7d5.Visible = False
        '
        'pbx_blue_7d4
        '
        Me.pbx_blue_7d4.BackgroundImage = CType(resources.GetObject("pbx_blue_7d4.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_7d4.Location = New System.Drawing.Point(126, 40)
        Me.pbx_blue_7d4.Name = "pbx_blue_7d4"
        Me.pbx_blue_7d4.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_7d4.TabIndex = 42
        Me.pbx_blue_7d4.TabStop = False
        Me.pbx_blue_7d4.Visible = False
        '
        'pbx_blue_7d3
        '
        Me.pbx_blue_7d3.BackgroundImage = CType(resources.GetObject("pbx_blue_7d3.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_7d3.Location = New System.Drawing.Point(98, 40)
        Me.pbx_blue_7d3.Name = "pbx_blue_7d3"
        Me.pbx_blue_7d3.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_7d3.TabIndex = 42
        Me.pbx_blue_7d3.TabStop = False
        Me.pbx_blue_7d3.Visible = False
        '
        'pbx_blue_7d1
        '
        Me.pbx_blue_7d1.BackgroundImage = CType(resources.GetObject("pbx_blue_7d1.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_7d1.Location = New System.Drawing.Point(42, 40)
        Me.pbx_blue_7d1.Name = "pbx_blue_7d1"
        Me.pbx_blue_7d1.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_7d1.TabIndex = 42
        Me.pbx_blue_7d1.TabStop = False
        Me.pbx_blue_7d1.Visible = False
        '
        'pbx_blue_7d2
        '
        Me.pbx_blue_7d2.BackgroundImage = CType(resources.GetObject("pbx_blue_7d2.BackgroundImage"), System.Drawing.Image)
        Me.pbx_blue_7d2.Location = New System.Drawing.Point(70, 40)
        Me.pbx_blue_7d2.Name = "pbx_blue_7d2"
        Me.pbx_blue_7d2.Size = New System.Drawing.Size(23, 23)
        Me.pbx_blue_7d2.TabIndex = 42
        Me.pbx_blue_7d2.TabStop = False
        Me.pbx_blue_7d2.Visible = False
        '
        'G_award
        '
        Me.G_award.BackgroundImage = CType(resources.GetObject("G_award.BackgroundImage"), System.Drawing.Image)
        Me.G_award.Controls.Add(Me.tbx_blue)
        Me.G_award.Controls.Add(Me.TextBox9)
        Me.G_award.Controls.Add(Me.TextBox10)
        Me.G_award.Controls.Add(Me.TextBox11)
        Me.G_award.Controls.Add(Me.btn_awardblue)
        Me.G_award.Controls.Add(Me.TextBox12)
        Me.G_award.Controls.Add(Me.btn_rad_cln)
        Me.G_award.Controls.Add(Me.lb_blue_result)
        Me.G_award.Controls.Add(Me.GroupBox1)
        Me.G_award.Controls.Add(Me.G3)
        Me.G_award.Controls.Add(Me.GroupBox2)
        Me.G_award.Controls.Add(Me.Btn_rad_selall)
        Me.G_award.Controls.Add(Me.GroupBox5)
        Me.G_award.Controls.Add(Me.G5)
        Me.G_award.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.G_award.Location = New System.Drawing.Point(211, 342)
        Me.G_award.Name = "G_award"
        Me.G_award.Size = New System.Drawing.Size(275, 180)
        Me.G_award.TabIndex = 58
        Me.G_award.TabStop = False
        Me.G_award.Text = "过滤定蓝"
        '
        'tbx_blue
        '
        Me.tbx_blue.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.tbx_blue.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.tbx_blue.ForeColor = System.Drawing.Color.Blue
        Me.tbx_blue.Location = New System.Drawing.Point(213, 20)
        Me.tbx_blue.Multiline = True
        Me.tbx_blue.Name = "tbx_blue"
        Me.tbx_blue.ReadOnly = True
        Me.tbx_blue.Size = New System.Drawing.Size(51, 150)
        Me.tbx_blue.TabIndex = 59
        Me.tbx_blue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(141, 88)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(60, 2)
        Me.TextBox9.TabIndex = 176
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.DimGray
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Enabled = False
        Me.TextBox10.Location = New System.Drawing.Point(143, 168)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(60, 2)
        Me.TextBox10.TabIndex = 175
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.DimGray
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Enabled = False
        Me.TextBox11.Location = New System.Drawing.Point(201, 89)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(2, 80)
        Me.TextBox11.TabIndex = 174
        '
        'btn_awardblue
        '
        Me.btn_awardblue.ForeColor = System.Drawing.Color.Blue
        Me.btn_awardblue.Location = New System.Drawing.Point(152, 143)
        Me.btn_awardblue.Name = "btn_awardblue"
        Me.btn_awardblue.Size = New System.Drawing.Size(40, 20)
        Me.btn_awardblue.TabIndex = 125
        Me.btn_awardblue.Text = "定蓝"
        Me.btn_awardblue.UseVisualStyleBackColor = True
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.White
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Enabled = False
        Me.TextBox12.Location = New System.Drawing.Point(141, 88)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(2, 81)
        Me.TextBox12.TabIndex = 173
        '
        'btn_rad_cln
        '
        Me.btn_rad_cln.Enabled = False
        Me.btn_rad_cln.ForeColor = System.Drawing.Color.Black
        Me.btn_rad_cln.Location = New System.Drawing.Point(152, 119)
        Me.btn_rad_cln.Name = "btn_rad_cln"
        Me.btn_rad_cln.Size = New System.Drawing.Size(40, 20)
        Me.btn_rad_cln.TabIndex = 123
        Me.btn_rad_cln.Text = "全清"
        Me.btn_rad_cln.UseVisualStyleBackColor = True
        '
        'lb_blue_result
        '
        Me.lb_blue_result.AutoSize = True
        Me.lb_blue_result.Font = New System.Drawing.Font("宋体", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lb_blue_result.Location = New System.Drawing.Point(235, 168)
        Me.lb_blue_result.Name = "lb_blue_result"
        Me.lb_blue_result.Size = New System.Drawing.Size(14, 9)
        Me.lb_blue_result.TabIndex = 22
        Me.lb_blue_result.Text = "？"
        Me.lb_blue_result.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.Rad_killa)
        Me.GroupBox1.Controls.Add(Me.Rad_killab)
        Me.GroupBox1.Controls.Add(Me.Rad_killb)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Gray
        Me.GroupBox1.Location = New System.Drawing.Point(6, 91)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(60, 79)
        Me.GroupBox1.TabIndex = 127
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "杀蓝"
        '
        'Rad_killa
        '
        Me.Rad_killa.AutoSize = True
        Me.Rad_killa.BackgroundImage = CType(resources.GetObject("Rad_killa.BackgroundImage"), System.Drawing.Image)
        Me.Rad_killa.ForeColor = System.Drawing.Color.Black
        Me.Rad_killa.Location = New System.Drawing.Point(7, 36)
        Me.Rad_killa.Name = "Rad_killa"
        Me.Rad_killa.Size = New System.Drawing.Size(47, 16)
        Me.Rad_killa.TabIndex = 126
        Me.Rad_killa.TabStop = True
        Me.Rad_killa.Text = "A 组"
        Me.Rad_killa.UseVisualStyleBackColor = True
        '
        'Rad_killab
        '
        Me.Rad_killab.AutoSize = True
        Me.Rad_killab.BackgroundImage = CType(resources.GetObject("Rad_killab.BackgroundImage"), System.Drawing.Image)
        Me.Rad_killab.ForeColor = System.Drawing.Color.Black
        Me.Rad_killab.Location = New System.Drawing.Point(7, 17)
        Me.Rad_killab.Name = "Rad_killab"
        Me.Rad_killab.Size = New System.Drawing.Size(47, 16)
        Me.Rad_killab.TabIndex = 126
        Me.Rad_killab.TabStop = True
        Me.Rad_killab.Text = "AB组"
        Me.Rad_killab.UseVisualStyleBackColor = True
        '
        'Rad_killb
        '
        Me.Rad_killb.AutoSize = True
        Me.Rad_killb.BackgroundImage = CType(resources.GetObject("Rad_killb.BackgroundImage"), System.Drawing.Image)
        Me.Rad_killb.ForeColor = System.Drawing.Color.Black
        Me.Rad_killb.Location = New System.Drawing.Point(7, 55)
        Me.Rad_killb.Name = "Rad_killb"
        Me.Rad_killb.Size = New System.Drawing.Size(47, 16)
        Me.Rad_killb.TabIndex = 126
        Me.Rad_killb.TabStop = True
        Me.Rad_killb.Text = "B 组"
        Me.Rad_killb.UseVisualStyleBackColor = True
        '
        'G3
        '
        Me.G3.BackgroundImage = CType(resources.GetObject("G3.BackgroundImage"), System.Drawing.Image)
        Me.G3.Controls.Add(Me.Rad_d)
        Me.G3.Controls.Add(Me.Rad_x)
        Me.G3.ForeColor = System.Drawing.Color.Gray
        Me.G3.Location = New System.Drawing.Point(6, 17)
        Me.G3.Name = "G3"
        Me.G3.Size = New System.Drawing.Size(60, 63)
        Me.G3.TabIndex = 28
        Me.G3.TabStop = False
        Me.G3.Text = "杀大小"
        '
        'Rad_d
        '
        Me.Rad_d.AutoSize = True
        Me.Rad_d.BackgroundImage = CType(resources.GetObject("Rad_d.BackgroundImage"), System.Drawing.Image)
        Me.Rad_d.ForeColor = System.Drawing.Color.Black
        Me.Rad_d.Location = New System.Drawing.Point(8, 19)
        Me.Rad_d.Name = "Rad_d"
        Me.Rad_d.Size = New System.Drawing.Size(47, 16)
        Me.Rad_d.TabIndex = 117
        Me.Rad_d.TabStop = True
        Me.Rad_d.Text = "大号"
        Me.Rad_d.UseVisualStyleBackColor = True
        '
        'Rad_x
        '
        Me.Rad_x.AutoSize = True
        Me.Rad_x.BackgroundImage = CType(resources.GetObject("Rad_x.BackgroundImage"), System.Drawing.Image)
        Me.Rad_x.ForeColor = System.Drawing.Color.Black
        Me.Rad_x.Location = New System.Drawing.Point(8, 39)
        Me.Rad_x.Name = "Rad_x"
        Me.Rad_x.Size = New System.Drawing.Size(47, 16)
        Me.Rad_x.TabIndex = 118
        Me.Rad_x.TabStop = True
        Me.Rad_x.Text = "小号"
        Me.Rad_x.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImage = My.Resources.Resources.windowsbk
        Me.GroupBox2.Controls.Add(Me.Rad_z)
        Me.GroupBox2.Controls.Add(Me.Rad_h)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Gray
        Me.GroupBox2.Location = New System.Drawing.Point(142, 17)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(60, 63)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "杀质合"
        '
        'Rad_z
        '
        Me.Rad_z.AutoSize = True
        Me.Rad_z.BackgroundImage = CType(resources.GetObject("Rad_z.BackgroundImage"), System.Drawing.Image)
        Me.Rad_z.ForeColor = System.Drawing.Color.Black
        Me.Rad_z.Location = New System.Drawing.Point(9, 19)
        Me.Rad_z.Name = "Rad_z"
        Me.Rad_z.Size = New System.Drawing.Size(47, 16)
        Me.Rad_z.TabIndex = 115
        Me.Rad_z.Text = "质号"
        Me.Rad_z.UseVisualStyleBackColor = True
        '
        'Rad_h
        '
        Me.Rad_h.AutoSize = True
        Me.Rad_h.BackgroundImage = CType(resources.GetObject("Rad_h.BackgroundImage"), System.Drawing.Image)
        Me.Rad_h.ForeColor = System.Drawing.Color.Black
        Me.Rad_h.Location = New System.Drawing.Point(9, 39)
        Me.Rad_h.Name = "Rad_h"
        Me.Rad_h.Size = New System.Drawing.Size(47, 16)
        Me.Rad_h.TabIndex = 116
        Me.Rad_h.Text = "合号"
        Me.Rad_h.UseVisualStyleBackColor = True
        '
        'Btn_rad_selall
        '
        Me.Btn_rad_selall.ForeColor = System.Drawing.Color.Black
        Me.Btn_rad_selall.Location = New System.Drawing.Point(152, 95)
        Me.Btn_rad_selall.Name = "Btn_rad_selall"
        Me.Btn_rad_selall.Size = New System.Drawing.Size(40, 20)
        Me.Btn_rad_selall.TabIndex = 122
        Me.Btn_rad_selall.Text = "全选"
        Me.Btn_rad_selall.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackgroundImage = CType(resources.GetObject("GroupBox5.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox5.Controls.Add(Me.Rad_j)
        Me.GroupBox5.Controls.Add(Me.Rad_r)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Gray
        Me.GroupBox5.Location = New System.Drawing.Point(74, 17)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(60, 63)
        Me.GroupBox5.TabIndex = 27
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "杀奇偶"
        '
        'Rad_j
        '
        Me.Rad_j.AutoSize = True
        Me.Rad_j.BackgroundImage = CType(resources.GetObject("Rad_j.BackgroundImage"), System.Drawing.Image)
        Me.Rad_j.ForeColor = System.Drawing.Color.Black
        Me.Rad_j.Location = New System.Drawing.Point(8, 19)
        Me.Rad_j.Name = "Rad_j"
        Me.Rad_j.Size = New System.Drawing.Size(47, 16)
        Me.Rad_j.TabIndex = 115
        Me.Rad_j.Text = "奇号"
        Me.Rad_j.UseVisualStyleBackColor = True
        '
        'Rad_r
        '
        Me.Rad_r.AutoSize = True
        Me.Rad_r.BackgroundImage = CType(resources.GetObject("Rad_r.BackgroundImage"), System.Drawing.Image)
        Me.Rad_r.ForeColor = System.Drawing.Color.Black
        Me.Rad_r.Location = New System.Drawing.Point(8, 39)
        Me.Rad_r.Name = "Rad_r"
        Me.Rad_r.Size = New System.Drawing.Size(47, 16)
        Me.Rad_r.TabIndex = 116
        Me.Rad_r.Text = "偶号"
        Me.Rad_r.UseVisualStyleBackColor = True
        '
        'G5
        '
        Me.G5.BackgroundImage = CType(resources.GetObject("G5.BackgroundImage"), System.Drawing.Image)
        Me.G5.Controls.Add(Me.Rad_y2)
        Me.G5.Controls.Add(Me.Rad_y0)
        Me.G5.Controls.Add(Me.Rad_y1)
        Me.G5.ForeColor = System.Drawing.Color.Gray
        Me.G5.Location = New System.Drawing.Point(74, 91)
        Me.G5.Name = "G5"
        Me.G5.Size = New System.Drawing.Size(60, 79)
        Me.G5.TabIndex = 24
        Me.G5.TabStop = False
        Me.G5.Text = "杀/3"
        '
        'Rad_y2
        '
        Me.Rad_y2.AutoSize = True
        Me.Rad_y2.BackgroundImage = CType(resources.GetObject("Rad_y2.BackgroundImage"), System.Drawing.Image)
        Me.Rad_y2.ForeColor = System.Drawing.Color.Black
        Me.Rad_y2.Location = New System.Drawing.Point(8, 56)
        Me.Rad_y2.Name = "Rad_y2"
        Me.Rad_y2.Size = New System.Drawing.Size(47, 16)
        Me.Rad_y2.TabIndex = 121
        Me.Rad_y2.TabStop = True
        Me.Rad_y2.Text = "余 2"
        Me.Rad_y2.UseVisualStyleBackColor = True
        '
        'Rad_y0
        '
        Me.Rad_y0.AutoSize = True
        Me.Rad_y0.BackgroundImage = CType(resources.GetObject("Rad_y0.BackgroundImage"), System.Drawing.Image)
        Me.Rad_y0.ForeColor = System.Drawing.Color.Black
        Me.Rad_y0.Location = New System.Drawing.Point(8, 17)
        Me.Rad_y0.Name = "Rad_y0"
        Me.Rad_y0.Size = New System.Drawing.Size(47, 16)
        Me.Rad_y0.TabIndex = 119
        Me.Rad_y0.TabStop = True
        Me.Rad_y0.Text = "余 0"
        Me.Rad_y0.UseVisualStyleBackColor = True
        '
        'Rad_y1
        '
        Me.Rad_y1.AutoSize = True
        Me.Rad_y1.BackgroundImage = CType(resources.GetObject("Rad_y1.BackgroundImage"), System.Drawing.Image)
        Me.Rad_y1.ForeColor = System.Drawing.Color.Black
        Me.Rad_y1.Location = New System.Drawing.Point(8, 36)
        Me.Rad_y1.Name = "Rad_y1"
        Me.Rad_y1.Size = New System.Drawing.Size(47, 16)
        Me.Rad_y1.TabIndex = 120
        Me.Rad_y1.TabStop = True
        Me.Rad_y1.Text = "余 1"
        Me.Rad_y1.UseVisualStyleBackColor = True
        '
        'KssqDataSet1
        '
        Me.KssqDataSet1.DataSetName = "kssqDataSet1"
        Me.KssqDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbBindingSource1
        '
        Me.TbBindingSource1.DataMember = "tb"
        Me.TbBindingSource1.DataSource = Me.KssqDataSet1
        '
        'TbTableAdapter1
        '
        Me.TbTableAdapter1.ClearBeforeFill = True
        '
        'G_dadi
        '
        Me.G_dadi.Controls.Add(Me.Lb_msg)
        Me.G_dadi.Controls.Add(Me.Btn_reddadi)
        Me.G_dadi.Controls.Add(Me.Pbx_dadi13)
        Me.G_dadi.Controls.Add(Me.Pbx_dadi12)
        Me.G_dadi.Controls.Add(Me.Pbx_dadi6)
        Me.G_dadi.Controls.Add(Me.Pbx_dadi11)
        Me.G_dadi.Controls.Add(Me.Pbx_dadi5)
        Me.G_dadi.Controls.Add(Me.Pbx_dadi10)
        Me.G_dadi.Controls.Add(Me.Pbx_dadi4)
        Me.G_dadi.Controls.Add(Me.Pbx_dadi9)
        Me.G_dadi.Controls.Add(Me.Pbx_dadi3)
        Me.G_dadi.Controls.Add(Me.Pbx_dadi8)
        Me.G_dadi.Controls.Add(Me.Pbx_dadi2)
        Me.G_dadi.Controls.Add(Me.Pbx_dadi7)
        Me.G_dadi.Controls.Add(Me.Pbx_dadi1)
        Me.G_dadi.ForeColor = System.Drawing.Color.Red
        Me.G_dadi.Location = New System.Drawing.Point(493, 437)
        Me.G_dadi.Name = "G_dadi"
        Me.G_dadi.Size = New System.Drawing.Size(306, 84)
        Me.G_dadi.TabIndex = 165
        Me.G_dadi.TabStop = False
        Me.G_dadi.Text = "复式【12＋1】"
        '
        'Lb_msg
        '
        Me.Lb_msg.AutoSize = True
        Me.Lb_msg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Lb_msg.ForeColor = System.Drawing.Color.Red
        Me.Lb_msg.Location = New System.Drawing.Point(96, 41)
        Me.Lb_msg.Name = "Lb_msg"
        Me.Lb_msg.Size = New System.Drawing.Size(89, 12)
        Me.Lb_msg.TabIndex = 166
        Me.Lb_msg.Text = "正计算,稍候..."
        Me.Lb_msg.Visible = False
        '
        'Btn_reddadi
        '
        Me.Btn_reddadi.Enabled = False
        Me.Btn_reddadi.ForeColor = System.Drawing.Color.Red
        Me.Btn_reddadi.Location = New System.Drawing.Point(258, 22)
        Me.Btn_reddadi.Name = "Btn_reddadi"
        Me.Btn_reddadi.Size = New System.Drawing.Size(35, 50)
        Me.Btn_reddadi.TabIndex = 43
        Me.Btn_reddadi.Text = "推" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "荐"
        Me.Btn_reddadi.UseVisualStyleBackColor = True
        '
        'Pbx_dadi13
        '
        Me.Pbx_dadi13.BackgroundImage = CType(resources.GetObject("Pbx_dadi13.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_dadi13.Location = New System.Drawing.Point(215, 34)
        Me.Pbx_dadi13.Name = "Pbx_dadi13"
        Me.Pbx_dadi13.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_dadi13.TabIndex = 42
        Me.Pbx_dadi13.TabStop = False
        Me.Pbx_dadi13.Visible = False
        '
        'Pbx_dadi12
        '
        Me.Pbx_dadi12.BackgroundImage = CType(resources.GetObject("Pbx_dadi12.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_dadi12.Location = New System.Drawing.Point(173, 49)
        Me.Pbx_dadi12.Name = "Pbx_dadi12"
        Me.Pbx_dadi12.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_dadi12.TabIndex = 42
        Me.Pbx_dadi12.TabStop = False
        Me.Pbx_dadi12.Visible = False
        '
        'Pbx_dadi6
        '
        Me.Pbx_dadi6.BackgroundImage = CType(resources.GetObject("Pbx_dadi6.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_dadi6.Location = New System.Drawing.Point(173, 19)
        Me.Pbx_dadi6.Name = "Pbx_dadi6"
        Me.Pbx_dadi6.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_dadi6.TabIndex = 42
        Me.Pbx_dadi6.TabStop = False
        Me.Pbx_dadi6.Visible = False
        '
        'Pbx_dadi11
        '
        Me.Pbx_dadi11.BackgroundImage = CType(resources.GetObject("Pbx_dadi11.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_dadi11.Location = New System.Drawing.Point(142, 49)
        Me.Pbx_dadi11.Name = "Pbx_dadi11"
        Me.Pbx_dadi11.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_dadi11.TabIndex = 42
        Me.Pbx_dadi11.TabStop = False
        Me.Pbx_dadi11.Visible = False
        '
        'Pbx_dadi5
        '
        Me.Pbx_dadi5.BackgroundImage = CType(resources.GetObject("Pbx_dadi5.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_dadi5.Location = New System.Drawing.Point(142, 19)
        Me.Pbx_dadi5.Name = "Pbx_dadi5"
        Me.Pbx_dadi5.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_dadi5.TabIndex = 42
        Me.Pbx_dadi5.TabStop = False
        Me.Pbx_dadi5.Visible = False
        '
        'Pbx_dadi10
        '
        Me.Pbx_dadi10.BackgroundImage = CType(resources.GetObject("Pbx_dadi10.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_dadi10.Location = New System.Drawing.Point(111, 49)
        Me.Pbx_dadi10.Name = "Pbx_dadi10"
        Me.Pbx_dadi10.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_dadi10.TabIndex = 42
        Me.Pbx_dadi10.TabStop = False
        Me.Pbx_dadi10.Visible = False
        '
        'Pbx_dadi4
        '
        Me.Pbx_dadi4.BackgroundImage = CType(resources.GetObject("Pbx_dadi4.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_dadi4.Location = New System.Drawing.Point(111, 19)
        Me.Pbx_dadi4.Name = "Pbx_dadi4"
        Me.Pbx_dadi4.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_dadi4.TabIndex = 42
        Me.Pbx_dadi4.TabStop = False
        Me.Pbx_dadi4.Visible = False
        '
        'Pbx_dadi9
        '
        Me.Pbx_dadi9.BackgroundImage = CType(resources.GetObject("Pbx_dadi9.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_dadi9.Location = New System.Drawing.Point(80, 49)
        Me.Pbx_dadi9.Name = "Pbx_dadi9"
        Me.Pbx_dadi9.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_dadi9.TabIndex = 42
        Me.Pbx_dadi9.TabStop = False
        Me.Pbx_dadi9.Visible = False
        '
        'Pbx_dadi3
        '
        Me.Pbx_dadi3.BackgroundImage = CType(resources.GetObject("Pbx_dadi3.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_dadi3.Location = New System.Drawing.Point(80, 19)
        Me.Pbx_dadi3.Name = "Pbx_dadi3"
        Me.Pbx_dadi3.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_dadi3.TabIndex = 42
        Me.Pbx_dadi3.TabStop = False
        Me.Pbx_dadi3.Visible = False
        '
        'Pbx_dadi8
        '
        Me.Pbx_dadi8.BackgroundImage = CType(resources.GetObject("Pbx_dadi8.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_dadi8.Location = New System.Drawing.Point(49, 49)
        Me.Pbx_dadi8.Name = "Pbx_dadi8"
        Me.Pbx_dadi8.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_dadi8.TabIndex = 42
        Me.Pbx_dadi8.TabStop = False
        Me.Pbx_dadi8.Visible = False
        '
        'Pbx_dadi2
        '
        Me.Pbx_dadi2.BackgroundImage = CType(resources.GetObject("Pbx_dadi2.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_dadi2.Location = New System.Drawing.Point(49, 19)
        Me.Pbx_dadi2.Name = "Pbx_dadi2"
        Me.Pbx_dadi2.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_dadi2.TabIndex = 42
        Me.Pbx_dadi2.TabStop = False
        Me.Pbx_dadi2.Visible = False
        '
        'Pbx_dadi7
        '
        Me.Pbx_dadi7.BackgroundImage = CType(resources.GetObject("Pbx_dadi7.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_dadi7.Location = New System.Drawing.Point(18, 49)
        Me.Pbx_dadi7.Name = "Pbx_dadi7"
        Me.Pbx_dadi7.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_dadi7.TabIndex = 42
        Me.Pbx_dadi7.TabStop = False
        Me.Pbx_dadi7.Visible = False
        '
        'Pbx_dadi1
        '
        Me.Pbx_dadi1.BackgroundImage = CType(resources.GetObject("Pbx_dadi1.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_dadi1.Location = New System.Drawing.Point(18, 19)
        Me.Pbx_dadi1.Name = "Pbx_dadi1"
        Me.Pbx_dadi1.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_dadi1.TabIndex = 42
        Me.Pbx_dadi1.TabStop = False
        Me.Pbx_dadi1.Visible = False
        Me.Pbx_dadi1.WaitOnLoad = True
        '
        'Fm1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackgroundImage = My.Resources.Resources.windowsbk
        Me.ClientSize = New System.Drawing.Size(812, 536)
        Me.Controls.Add(Me.Lb_reg1)
        Me.Controls.Add(Me.G_dadi)
        Me.Controls.Add(Me.G_award)
        Me.Controls.Add(Me.G_dingblue)
        Me.Controls.Add(Me.lb_ad)
        Me.Controls.Add(Me.Web1)
        Me.Controls.Add(Me.G_data)
        Me.Controls.Add(Me.G_comered)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.G_kred)
        Me.Controls.Add(Me.G_kblue)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Fm1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "大亨双色球算号器 v5.50"
        Me.G_comered.ResumeLayout(False)
        Me.G_comered.PerformLayout()
        CType(Me.Pbx_sred1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_sred2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_comwei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_fred12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_comwei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_sred3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_comwei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_sred4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_sred5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_fred7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_sred6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_sred7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_fred2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_fred4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_fred1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_fred5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_fred9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_fred3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_fred11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_fred10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_fred8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_fred6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kfirst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_khewei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kswhe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.G_kred.ResumeLayout(False)
        Me.G_kred.PerformLayout()
        CType(Me.Pbx_kred1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kred2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kred3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kred4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_nosame1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_nosame2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_nosame3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_nosame4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_nosame5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_nosame8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_nosame6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_nosame7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.G_kblue.ResumeLayout(False)
        Me.G_kblue.PerformLayout()
        CType(Me.Pbx_blu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_blu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_blu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_blu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_blu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_blu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_blue_a7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_blue_a6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_blue_a5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_blue_a4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_blue_a3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_blue_a2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_blue_a1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_blu7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.G_data.ResumeLayout(False)
        Me.G_data.PerformLayout()
        CType(Me.Pb15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.G_dingblue.ResumeLayout(False)
        Me.G_dingblue.PerformLayout()
        CType(Me.Dgw1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_5d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_5d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_3d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_5d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_3d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_5d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_3d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_5d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_7d7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_7d6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_7d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_7d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_7d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_7d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx_blue_7d2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.G_award.ResumeLayout(False)
        Me.G_award.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.G3.ResumeLayout(False)
        Me.G3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.G5.ResumeLayout(False)
        Me.G5.PerformLayout()
        CType(Me.KssqDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.G_dadi.ResumeLayout(False)
        Me.G_dadi.PerformLayout()
        CType(Me.Pbx_dadi13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_dadi12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_dadi6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_dadi11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_dadi5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_dadi10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_dadi4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_dadi9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_dadi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_dadi8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_dadi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_dadi7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_dadi1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
