Partial Class data
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(data))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lb_d_kblue = New System.Windows.Forms.Label
        Me.Lb_d_kred = New System.Windows.Forms.Label
        Me.Lb_d_kfirst = New System.Windows.Forms.Label
        Me.Lb_d_kend = New System.Windows.Forms.Label
        Me.Lb_d_khewei = New System.Windows.Forms.Label
        Me.Lb_d_ksouweihe = New System.Windows.Forms.Label
        Me.Lb_d_nosame12 = New System.Windows.Forms.Label
        Me.Lb_d_nosame34 = New System.Windows.Forms.Label
        Me.Lb_d_nosame56 = New System.Windows.Forms.Label
        Me.Lb_d_nosame16 = New System.Windows.Forms.Label
        Me.Lb_d_cwei = New System.Windows.Forms.Label
        Me.Lb_d_cfirst = New System.Windows.Forms.Label
        Me.Lb_d_csecond = New System.Windows.Forms.Label
        Me.Btn_kredblue = New System.Windows.Forms.Button
        Me.btn_nosame = New System.Windows.Forms.Button
        Me.btn_cmred = New System.Windows.Forms.Button
        Me.Cbx_d_qnum = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Tbx_d_r1 = New System.Windows.Forms.TextBox
        Me.Tbx_d_r2 = New System.Windows.Forms.TextBox
        Me.Tbx_d_r3 = New System.Windows.Forms.TextBox
        Me.Tbx_d_r4 = New System.Windows.Forms.TextBox
        Me.Tbx_d_r5 = New System.Windows.Forms.TextBox
        Me.Tbx_d_r6 = New System.Windows.Forms.TextBox
        Me.Tbx_d_blue = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Btn_d_cln = New System.Windows.Forms.Button
        Me.Btn_d_sv = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Btn_zshiccui = New System.Windows.Forms.Button
        Me.Btn_zshiblue = New System.Windows.Forms.Button
        Me.btn_weikuago = New System.Windows.Forms.Button
        Me.Btn_zshired = New System.Windows.Forms.Button
        Me.lb_manya = New System.Windows.Forms.Label
        Me.lb_manyb = New System.Windows.Forms.Label
        Me.lb_manyrwei = New System.Windows.Forms.Label
        Me.TbDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.many_rwei = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn4 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn5 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn6 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn7 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn8 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn9 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn10 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn11 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn12 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn13 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn14 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn15 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn16 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn17 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn18 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn19 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn20 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn21 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn22 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn23 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn24 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn25 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn26 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn27 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn28 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn29 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn30 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn31 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn32 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn33 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn34 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn35 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn36 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn37 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn38 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn39 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn40 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn41 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn42 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn43 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn44 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn45 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn46 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn47 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn48 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn49 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn50 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn51 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn52 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn53 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn54 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn55 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn56 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn57 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn58 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn59 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn60 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn61 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn62 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn63 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn64 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn65 = New System.Windows.Forms.DataGridViewImageColumn
        Me.db13 = New System.Windows.Forms.DataGridViewImageColumn
        Me.db14 = New System.Windows.Forms.DataGridViewImageColumn
        Me.db15 = New System.Windows.Forms.DataGridViewImageColumn
        Me.db16 = New System.Windows.Forms.DataGridViewImageColumn
        Me.b_j = New System.Windows.Forms.DataGridViewImageColumn
        Me.b_r = New System.Windows.Forms.DataGridViewImageColumn
        Me.b_d = New System.Windows.Forms.DataGridViewImageColumn
        Me.b_x = New System.Windows.Forms.DataGridViewImageColumn
        Me.b_z = New System.Windows.Forms.DataGridViewImageColumn
        Me.b_h = New System.Windows.Forms.DataGridViewImageColumn
        Me.b_y0 = New System.Windows.Forms.DataGridViewImageColumn
        Me.b_y1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.b_y2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.TbBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KssqDataSet = New kssq.kssqDataSet
        Me.Lb_zshiblue = New System.Windows.Forms.Label
        Me.Lb_zshired = New System.Windows.Forms.Label
        Me.Lb_zshihewei = New System.Windows.Forms.Label
        Me.Lb_zshisouweihe = New System.Windows.Forms.Label
        Me.lb_b01 = New System.Windows.Forms.Label
        Me.lb_b02 = New System.Windows.Forms.Label
        Me.lb_b03 = New System.Windows.Forms.Label
        Me.lb_b04 = New System.Windows.Forms.Label
        Me.lb_b05 = New System.Windows.Forms.Label
        Me.lb_b06 = New System.Windows.Forms.Label
        Me.lb_b07 = New System.Windows.Forms.Label
        Me.lb_b08 = New System.Windows.Forms.Label
        Me.lb_b09 = New System.Windows.Forms.Label
        Me.lb_b10 = New System.Windows.Forms.Label
        Me.lb_b11 = New System.Windows.Forms.Label
        Me.lb_b12 = New System.Windows.Forms.Label
        Me.lb_b13 = New System.Windows.Forms.Label
        Me.lb_b14 = New System.Windows.Forms.Label
        Me.lb_b15 = New System.Windows.Forms.Label
        Me.lb_b16 = New System.Windows.Forms.Label
        Me.Lb_h0 = New System.Windows.Forms.Label
        Me.Lb_h1 = New System.Windows.Forms.Label
        Me.Lb_h2 = New System.Windows.Forms.Label
        Me.Lb_h3 = New System.Windows.Forms.Label
        Me.Lb_h4 = New System.Windows.Forms.Label
        Me.Lb_h5 = New System.Windows.Forms.Label
        Me.Lb_h6 = New System.Windows.Forms.Label
        Me.Lb_h7 = New System.Windows.Forms.Label
        Me.Lb_h8 = New System.Windows.Forms.Label
        Me.Lb_h9 = New System.Windows.Forms.Label
        Me.Lb_k0 = New System.Windows.Forms.Label
        Me.Lb_k1 = New System.Windows.Forms.Label
        Me.Lb_k2 = New System.Windows.Forms.Label
        Me.Lb_k3 = New System.Windows.Forms.Label
        Me.Lb_k4 = New System.Windows.Forms.Label
        Me.Lb_k5 = New System.Windows.Forms.Label
        Me.Lb_k6 = New System.Windows.Forms.Label
        Me.Lb_k7 = New System.Windows.Forms.Label
        Me.Lb_k8 = New System.Windows.Forms.Label
        Me.Lb_k9 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TbTableAdapter = New kssq.kssqDataSetTableAdapters.tbTableAdapter
        Me.Lb_ccui_j = New System.Windows.Forms.Label
        Me.Lb_ccui_r = New System.Windows.Forms.Label
        Me.Lb_ccui_z = New System.Windows.Forms.Label
        Me.Lb_ccui_h = New System.Windows.Forms.Label
        Me.Lb_ccui_d = New System.Windows.Forms.Label
        Me.Lb_ccui_x = New System.Windows.Forms.Label
        Me.Lb_ccui_y1 = New System.Windows.Forms.Label
        Me.Lb_ccui_y2 = New System.Windows.Forms.Label
        Me.Lb_ccui_y0 = New System.Windows.Forms.Label
        Me.Lb_ccui_alljr = New System.Windows.Forms.Label
        Me.Lb_ccui_alldx = New System.Windows.Forms.Label
        Me.Lb_ccui_allzh = New System.Windows.Forms.Label
        Me.Lb_ccui_all012 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TbDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KssqDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "期号"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(99, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "开奖结果(红/蓝)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_d_kblue
        '
        Me.lb_d_kblue.AutoSize = True
        Me.lb_d_kblue.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_kblue.Location = New System.Drawing.Point(241, 16)
        Me.lb_d_kblue.Name = "lb_d_kblue"
        Me.lb_d_kblue.Size = New System.Drawing.Size(113, 12)
        Me.lb_d_kblue.TabIndex = 2
        Me.lb_d_kblue.Text = "本期杀蓝【无重复】"
        '
        'Lb_d_kred
        '
        Me.Lb_d_kred.AutoSize = True
        Me.Lb_d_kred.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_d_kred.Location = New System.Drawing.Point(402, 16)
        Me.Lb_d_kred.Name = "Lb_d_kred"
        Me.Lb_d_kred.Size = New System.Drawing.Size(83, 12)
        Me.Lb_d_kred.TabIndex = 2
        Me.Lb_d_kred.Text = "杀红【出0-1】"
        '
        'Lb_d_kfirst
        '
        Me.Lb_d_kfirst.AutoSize = True
        Me.Lb_d_kfirst.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_d_kfirst.Location = New System.Drawing.Point(500, 16)
        Me.Lb_d_kfirst.Name = "Lb_d_kfirst"
        Me.Lb_d_kfirst.Size = New System.Drawing.Size(41, 12)
        Me.Lb_d_kfirst.TabIndex = 2
        Me.Lb_d_kfirst.Text = "杀首码"
        '
        'Lb_d_kend
        '
        Me.Lb_d_kend.AutoSize = True
        Me.Lb_d_kend.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_d_kend.Location = New System.Drawing.Point(554, 16)
        Me.Lb_d_kend.Name = "Lb_d_kend"
        Me.Lb_d_kend.Size = New System.Drawing.Size(41, 12)
        Me.Lb_d_kend.TabIndex = 2
        Me.Lb_d_kend.Text = "杀尾码"
        '
        'Lb_d_khewei
        '
        Me.Lb_d_khewei.AutoSize = True
        Me.Lb_d_khewei.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_d_khewei.Location = New System.Drawing.Point(608, 16)
        Me.Lb_d_khewei.Name = "Lb_d_khewei"
        Me.Lb_d_khewei.Size = New System.Drawing.Size(41, 12)
        Me.Lb_d_khewei.TabIndex = 2
        Me.Lb_d_khewei.Text = "杀和尾"
        '
        'Lb_d_ksouweihe
        '
        Me.Lb_d_ksouweihe.AutoSize = True
        Me.Lb_d_ksouweihe.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_d_ksouweihe.Location = New System.Drawing.Point(660, 16)
        Me.Lb_d_ksouweihe.Name = "Lb_d_ksouweihe"
        Me.Lb_d_ksouweihe.Size = New System.Drawing.Size(53, 12)
        Me.Lb_d_ksouweihe.TabIndex = 2
        Me.Lb_d_ksouweihe.Text = "杀首尾合"
        '
        'Lb_d_nosame12
        '
        Me.Lb_d_nosame12.AutoSize = True
        Me.Lb_d_nosame12.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_d_nosame12.Location = New System.Drawing.Point(223, 16)
        Me.Lb_d_nosame12.Name = "Lb_d_nosame12"
        Me.Lb_d_nosame12.Size = New System.Drawing.Size(71, 12)
        Me.Lb_d_nosame12.TabIndex = 2
        Me.Lb_d_nosame12.Text = "1/2位不同出"
        Me.Lb_d_nosame12.Visible = False
        '
        'Lb_d_nosame34
        '
        Me.Lb_d_nosame34.AutoSize = True
        Me.Lb_d_nosame34.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_d_nosame34.Location = New System.Drawing.Point(312, 16)
        Me.Lb_d_nosame34.Name = "Lb_d_nosame34"
        Me.Lb_d_nosame34.Size = New System.Drawing.Size(71, 12)
        Me.Lb_d_nosame34.TabIndex = 2
        Me.Lb_d_nosame34.Text = "3/4位不同出"
        Me.Lb_d_nosame34.Visible = False
        '
        'Lb_d_nosame56
        '
        Me.Lb_d_nosame56.AutoSize = True
        Me.Lb_d_nosame56.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_d_nosame56.Location = New System.Drawing.Point(401, 16)
        Me.Lb_d_nosame56.Name = "Lb_d_nosame56"
        Me.Lb_d_nosame56.Size = New System.Drawing.Size(71, 12)
        Me.Lb_d_nosame56.TabIndex = 2
        Me.Lb_d_nosame56.Text = "5/6位不同出"
        Me.Lb_d_nosame56.Visible = False
        '
        'Lb_d_nosame16
        '
        Me.Lb_d_nosame16.AutoSize = True
        Me.Lb_d_nosame16.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_d_nosame16.Location = New System.Drawing.Point(490, 16)
        Me.Lb_d_nosame16.Name = "Lb_d_nosame16"
        Me.Lb_d_nosame16.Size = New System.Drawing.Size(71, 12)
        Me.Lb_d_nosame16.TabIndex = 2
        Me.Lb_d_nosame16.Text = "1/6位不同出"
        Me.Lb_d_nosame16.Visible = False
        '
        'Lb_d_cwei
        '
        Me.Lb_d_cwei.AutoSize = True
        Me.Lb_d_cwei.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_d_cwei.ForeColor = System.Drawing.Color.Black
        Me.Lb_d_cwei.Location = New System.Drawing.Point(575, 16)
        Me.Lb_d_cwei.Name = "Lb_d_cwei"
        Me.Lb_d_cwei.Size = New System.Drawing.Size(71, 12)
        Me.Lb_d_cwei.TabIndex = 2
        Me.Lb_d_cwei.Text = "出尾【1-3】"
        Me.Lb_d_cwei.Visible = False
        '
        'Lb_d_cfirst
        '
        Me.Lb_d_cfirst.AutoSize = True
        Me.Lb_d_cfirst.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_d_cfirst.Location = New System.Drawing.Point(291, 16)
        Me.Lb_d_cfirst.Name = "Lb_d_cfirst"
        Me.Lb_d_cfirst.Size = New System.Drawing.Size(95, 12)
        Me.Lb_d_cfirst.TabIndex = 2
        Me.Lb_d_cfirst.Text = "首选出红【1-4】"
        Me.Lb_d_cfirst.Visible = False
        '
        'Lb_d_csecond
        '
        Me.Lb_d_csecond.AutoSize = True
        Me.Lb_d_csecond.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_d_csecond.Location = New System.Drawing.Point(513, 16)
        Me.Lb_d_csecond.Name = "Lb_d_csecond"
        Me.Lb_d_csecond.Size = New System.Drawing.Size(95, 12)
        Me.Lb_d_csecond.TabIndex = 2
        Me.Lb_d_csecond.Text = "次选出红【1-3】"
        Me.Lb_d_csecond.Visible = False
        '
        'Btn_kredblue
        '
        Me.Btn_kredblue.Enabled = False
        Me.Btn_kredblue.ForeColor = System.Drawing.Color.Black
        Me.Btn_kredblue.Location = New System.Drawing.Point(14, 18)
        Me.Btn_kredblue.Name = "Btn_kredblue"
        Me.Btn_kredblue.Size = New System.Drawing.Size(75, 25)
        Me.Btn_kredblue.TabIndex = 3
        Me.Btn_kredblue.Text = "红/蓝杀号"
        Me.Btn_kredblue.UseVisualStyleBackColor = True
        '
        'btn_nosame
        '
        Me.btn_nosame.ForeColor = System.Drawing.Color.Black
        Me.btn_nosame.Location = New System.Drawing.Point(14, 48)
        Me.btn_nosame.Name = "btn_nosame"
        Me.btn_nosame.Size = New System.Drawing.Size(75, 25)
        Me.btn_nosame.TabIndex = 3
        Me.btn_nosame.Text = "定位算号"
        Me.btn_nosame.UseVisualStyleBackColor = True
        '
        'btn_cmred
        '
        Me.btn_cmred.ForeColor = System.Drawing.Color.Black
        Me.btn_cmred.Location = New System.Drawing.Point(14, 78)
        Me.btn_cmred.Name = "btn_cmred"
        Me.btn_cmred.Size = New System.Drawing.Size(75, 25)
        Me.btn_cmred.TabIndex = 3
        Me.btn_cmred.Text = "红球出号"
        Me.btn_cmred.UseVisualStyleBackColor = True
        '
        'Cbx_d_qnum
        '
        Me.Cbx_d_qnum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_d_qnum.FormattingEnabled = True
        Me.Cbx_d_qnum.Items.AddRange(New Object() {"2009040", "2009041", "2009042", "2009043", "2009044", "2009045", "2009046", "2009047", "2009048", "2009049", "2009050", "2009051", "2009052", "2009053", "2009054", "2009055", "2009056", "2009057", "2009058", "2009059", "2009060", "2009061", "2009062", "2009063", "2009064", "2009065", "2009066", "2009067", "2009068", "2009069", "2009070", "2009071", "2009072", "2009073", "2009074", "2009075", "2009076", "2009077", "2009078", "2009079", "2009080", "2009081", "2009082", "2009083", "2009084", "2009085", "2009086", "2009087", "2009088", "2009089", "2009090", "2009091", "2009092", "2009093", "2009094", "2009095", "2009096", "2009097", "2009098", "2009099", "2009100", "2009101", "2009102", "2009103", "2009104", "2009105", "2009106", "2009107", "2009108", "2009109", "2009110", "2009111", "2009112", "2009113", "2009114", "2009115", "2009116", "2009117", "2009118", "2009119", "2009120", "2009121", "2009122", "2009123", "2009124", "2009125", "2009126", "2009127", "2009128", "2009129", "2009130", "2009131", "2009132", "2009133", "2009134", "2009135", "2009136", "2009137", "2009138", "2009139", "2009140", "2009141", "2009142", "2009143", "2009144", "2009145", "2009146", "2009147", "2009148", "2009149", "2009150", "2009151", "2009152", "2009153", "2009154"})
        Me.Cbx_d_qnum.Location = New System.Drawing.Point(12, 42)
        Me.Cbx_d_qnum.Name = "Cbx_d_qnum"
        Me.Cbx_d_qnum.Size = New System.Drawing.Size(79, 20)
        Me.Cbx_d_qnum.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(37, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "期号"
        '
        'Tbx_d_r1
        '
        Me.Tbx_d_r1.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_r1.Enabled = False
        Me.Tbx_d_r1.ForeColor = System.Drawing.Color.Red
        Me.Tbx_d_r1.Location = New System.Drawing.Point(14, 73)
        Me.Tbx_d_r1.MaxLength = 2
        Me.Tbx_d_r1.Name = "Tbx_d_r1"
        Me.Tbx_d_r1.Size = New System.Drawing.Size(24, 21)
        Me.Tbx_d_r1.TabIndex = 5
        Me.Tbx_d_r1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tbx_d_r2
        '
        Me.Tbx_d_r2.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_r2.Enabled = False
        Me.Tbx_d_r2.ForeColor = System.Drawing.Color.Red
        Me.Tbx_d_r2.Location = New System.Drawing.Point(39, 73)
        Me.Tbx_d_r2.MaxLength = 2
        Me.Tbx_d_r2.Name = "Tbx_d_r2"
        Me.Tbx_d_r2.Size = New System.Drawing.Size(24, 21)
        Me.Tbx_d_r2.TabIndex = 5
        Me.Tbx_d_r2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tbx_d_r3
        '
        Me.Tbx_d_r3.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_r3.Enabled = False
        Me.Tbx_d_r3.ForeColor = System.Drawing.Color.Red
        Me.Tbx_d_r3.Location = New System.Drawing.Point(64, 73)
        Me.Tbx_d_r3.MaxLength = 2
        Me.Tbx_d_r3.Name = "Tbx_d_r3"
        Me.Tbx_d_r3.Size = New System.Drawing.Size(24, 21)
        Me.Tbx_d_r3.TabIndex = 5
        Me.Tbx_d_r3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tbx_d_r4
        '
        Me.Tbx_d_r4.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_r4.Enabled = False
        Me.Tbx_d_r4.ForeColor = System.Drawing.Color.Red
        Me.Tbx_d_r4.Location = New System.Drawing.Point(14, 100)
        Me.Tbx_d_r4.MaxLength = 2
        Me.Tbx_d_r4.Name = "Tbx_d_r4"
        Me.Tbx_d_r4.Size = New System.Drawing.Size(24, 21)
        Me.Tbx_d_r4.TabIndex = 5
        Me.Tbx_d_r4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tbx_d_r5
        '
        Me.Tbx_d_r5.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_r5.Enabled = False
        Me.Tbx_d_r5.ForeColor = System.Drawing.Color.Red
        Me.Tbx_d_r5.Location = New System.Drawing.Point(39, 100)
        Me.Tbx_d_r5.MaxLength = 2
        Me.Tbx_d_r5.Name = "Tbx_d_r5"
        Me.Tbx_d_r5.Size = New System.Drawing.Size(24, 21)
        Me.Tbx_d_r5.TabIndex = 5
        Me.Tbx_d_r5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tbx_d_r6
        '
        Me.Tbx_d_r6.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_r6.Enabled = False
        Me.Tbx_d_r6.ForeColor = System.Drawing.Color.Red
        Me.Tbx_d_r6.Location = New System.Drawing.Point(64, 100)
        Me.Tbx_d_r6.MaxLength = 2
        Me.Tbx_d_r6.Name = "Tbx_d_r6"
        Me.Tbx_d_r6.Size = New System.Drawing.Size(24, 21)
        Me.Tbx_d_r6.TabIndex = 5
        Me.Tbx_d_r6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tbx_d_blue
        '
        Me.Tbx_d_blue.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_blue.Enabled = False
        Me.Tbx_d_blue.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Tbx_d_blue.ForeColor = System.Drawing.Color.Blue
        Me.Tbx_d_blue.Location = New System.Drawing.Point(50, 127)
        Me.Tbx_d_blue.MaxLength = 2
        Me.Tbx_d_blue.Name = "Tbx_d_blue"
        Me.Tbx_d_blue.Size = New System.Drawing.Size(24, 21)
        Me.Tbx_d_blue.TabIndex = 5
        Me.Tbx_d_blue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.Btn_d_cln)
        Me.GroupBox1.Controls.Add(Me.Btn_d_sv)
        Me.GroupBox1.Controls.Add(Me.Cbx_d_qnum)
        Me.GroupBox1.Controls.Add(Me.Tbx_d_blue)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Tbx_d_r6)
        Me.GroupBox1.Controls.Add(Me.Tbx_d_r1)
        Me.GroupBox1.Controls.Add(Me.Tbx_d_r5)
        Me.GroupBox1.Controls.Add(Me.Tbx_d_r2)
        Me.GroupBox1.Controls.Add(Me.Tbx_d_r4)
        Me.GroupBox1.Controls.Add(Me.Tbx_d_r3)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Location = New System.Drawing.Point(747, 320)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(102, 190)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "开奖结果编辑"
        '
        'Btn_d_cln
        '
        Me.Btn_d_cln.Enabled = False
        Me.Btn_d_cln.ForeColor = System.Drawing.Color.Black
        Me.Btn_d_cln.Location = New System.Drawing.Point(8, 158)
        Me.Btn_d_cln.Name = "Btn_d_cln"
        Me.Btn_d_cln.Size = New System.Drawing.Size(40, 24)
        Me.Btn_d_cln.TabIndex = 6
        Me.Btn_d_cln.Text = "清除"
        Me.Btn_d_cln.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_d_cln.UseVisualStyleBackColor = True
        '
        'Btn_d_sv
        '
        Me.Btn_d_sv.Enabled = False
        Me.Btn_d_sv.ForeColor = System.Drawing.Color.Black
        Me.Btn_d_sv.Location = New System.Drawing.Point(54, 158)
        Me.Btn_d_sv.Name = "Btn_d_sv"
        Me.Btn_d_sv.Size = New System.Drawing.Size(40, 24)
        Me.Btn_d_sv.TabIndex = 6
        Me.Btn_d_sv.Text = "保存"
        Me.Btn_d_sv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_d_sv.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(29, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 14)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "+"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.Btn_zshiccui)
        Me.GroupBox2.Controls.Add(Me.Btn_zshiblue)
        Me.GroupBox2.Controls.Add(Me.btn_weikuago)
        Me.GroupBox2.Controls.Add(Me.Btn_zshired)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox2.Location = New System.Drawing.Point(747, 159)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(102, 145)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "走势图"
        '
        'Btn_zshiccui
        '
        Me.Btn_zshiccui.ForeColor = System.Drawing.Color.Black
        Me.Btn_zshiccui.Location = New System.Drawing.Point(14, 49)
        Me.Btn_zshiccui.Name = "Btn_zshiccui"
        Me.Btn_zshiccui.Size = New System.Drawing.Size(75, 25)
        Me.Btn_zshiccui.TabIndex = 3
        Me.Btn_zshiccui.Text = "蓝号常规"
        Me.Btn_zshiccui.UseVisualStyleBackColor = True
        '
        'Btn_zshiblue
        '
        Me.Btn_zshiblue.ForeColor = System.Drawing.Color.Black
        Me.Btn_zshiblue.Location = New System.Drawing.Point(14, 109)
        Me.Btn_zshiblue.Name = "Btn_zshiblue"
        Me.Btn_zshiblue.Size = New System.Drawing.Size(75, 25)
        Me.Btn_zshiblue.TabIndex = 3
        Me.Btn_zshiblue.Text = "蓝球/遗漏"
        Me.Btn_zshiblue.UseVisualStyleBackColor = True
        '
        'btn_weikuago
        '
        Me.btn_weikuago.ForeColor = System.Drawing.Color.Black
        Me.btn_weikuago.Location = New System.Drawing.Point(14, 19)
        Me.btn_weikuago.Name = "btn_weikuago"
        Me.btn_weikuago.Size = New System.Drawing.Size(75, 25)
        Me.btn_weikuago.TabIndex = 3
        Me.btn_weikuago.Text = "红号合值"
        Me.btn_weikuago.UseVisualStyleBackColor = True
        '
        'Btn_zshired
        '
        Me.Btn_zshired.ForeColor = System.Drawing.Color.Black
        Me.Btn_zshired.Location = New System.Drawing.Point(14, 79)
        Me.Btn_zshired.Name = "Btn_zshired"
        Me.Btn_zshired.Size = New System.Drawing.Size(75, 25)
        Me.Btn_zshired.TabIndex = 3
        Me.Btn_zshired.Text = "红球/遗漏"
        Me.Btn_zshired.UseVisualStyleBackColor = True
        '
        'lb_manya
        '
        Me.lb_manya.AutoSize = True
        Me.lb_manya.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_manya.ForeColor = System.Drawing.Color.Red
        Me.lb_manya.Location = New System.Drawing.Point(435, 16)
        Me.lb_manya.Name = "lb_manya"
        Me.lb_manya.Size = New System.Drawing.Size(29, 12)
        Me.lb_manya.TabIndex = 2
        Me.lb_manya.Text = "实出"
        Me.lb_manya.Visible = False
        '
        'lb_manyb
        '
        Me.lb_manyb.AutoSize = True
        Me.lb_manyb.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_manyb.ForeColor = System.Drawing.Color.Red
        Me.lb_manyb.Location = New System.Drawing.Point(621, 16)
        Me.lb_manyb.Name = "lb_manyb"
        Me.lb_manyb.Size = New System.Drawing.Size(29, 12)
        Me.lb_manyb.TabIndex = 2
        Me.lb_manyb.Text = "实出"
        Me.lb_manyb.Visible = False
        '
        'lb_manyrwei
        '
        Me.lb_manyrwei.AutoSize = True
        Me.lb_manyrwei.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_manyrwei.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lb_manyrwei.ForeColor = System.Drawing.Color.Red
        Me.lb_manyrwei.Location = New System.Drawing.Point(647, 16)
        Me.lb_manyrwei.Name = "lb_manyrwei"
        Me.lb_manyrwei.Size = New System.Drawing.Size(29, 12)
        Me.lb_manyrwei.TabIndex = 2
        Me.lb_manyrwei.Text = "实出"
        Me.lb_manyrwei.Visible = False
        '
        'TbDataGridView
        '
        Me.TbDataGridView.AllowUserToAddRows = False
        Me.TbDataGridView.AllowUserToDeleteRows = False
        Me.TbDataGridView.AllowUserToResizeColumns = False
        Me.TbDataGridView.AllowUserToResizeRows = False
        Me.TbDataGridView.AutoGenerateColumns = False
        Me.TbDataGridView.BackgroundColor = System.Drawing.Color.CornflowerBlue
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TbDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TbDataGridView.ColumnHeadersVisible = False
        Me.TbDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.many_rwei, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewImageColumn1, Me.DataGridViewImageColumn2, Me.DataGridViewImageColumn3, Me.DataGridViewImageColumn4, Me.DataGridViewImageColumn5, Me.DataGridViewImageColumn6, Me.DataGridViewImageColumn7, Me.DataGridViewImageColumn8, Me.DataGridViewImageColumn9, Me.DataGridViewImageColumn10, Me.DataGridViewImageColumn11, Me.DataGridViewImageColumn12, Me.DataGridViewImageColumn13, Me.DataGridViewImageColumn14, Me.DataGridViewImageColumn15, Me.DataGridViewImageColumn16, Me.DataGridViewImageColumn17, Me.DataGridViewImageColumn18, Me.DataGridViewImageColumn19, Me.DataGridViewImageColumn20, Me.DataGridViewImageColumn21, Me.DataGridViewImageColumn22, Me.DataGridViewImageColumn23, Me.DataGridViewImageColumn24, Me.DataGridViewImageColumn25, Me.DataGridViewImageColumn26, Me.DataGridViewImageColumn27, Me.DataGridViewImageColumn28, Me.DataGridViewImageColumn29, Me.DataGridViewImageColumn30, Me.DataGridViewImageColumn31, Me.DataGridViewImageColumn32, Me.DataGridViewImageColumn33, Me.DataGridViewImageColumn34, Me.DataGridViewImageColumn35, Me.DataGridViewImageColumn36, Me.DataGridViewImageColumn37, Me.DataGridViewImageColumn38, Me.DataGridViewImageColumn39, Me.DataGridViewImageColumn40, Me.DataGridViewImageColumn41, Me.DataGridViewImageColumn42, Me.DataGridViewImageColumn43, Me.DataGridViewImageColumn44, Me.DataGridViewImageColumn45, Me.DataGridViewImageColumn46, Me.DataGridViewImageColumn47, Me.DataGridViewImageColumn48, Me.DataGridViewImageColumn49, Me.DataGridViewImageColumn50, Me.DataGridViewImageColumn51, Me.DataGridViewImageColumn52, Me.DataGridViewImageColumn53, Me.DataGridViewImageColumn54, Me.DataGridViewImageColumn55, Me.DataGridViewImageColumn56, Me.DataGridViewImageColumn57, Me.DataGridViewImageColumn58, Me.DataGridViewImageColumn59, Me.DataGridViewImageColumn60, Me.DataGridViewImageColumn61, Me.DataGridViewImageColumn62, Me.DataGridViewImageColumn63, Me.DataGridViewImageColumn64, Me.DataGridViewImageColumn65, Me.db13, Me.db14, Me.db15, Me.db16, Me.b_j, Me.b_r, Me.b_d, Me.b_x, Me.b_z, Me.b_h, Me.b_y0, Me.b_y1, Me.b_y2})
        Me.TbDataGridView.DataSource = Me.TbBindingSource
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle87.BackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle87.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle87.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle87.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle87.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle87.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TbDataGridView.DefaultCellStyle = DataGridViewCellStyle87
        Me.TbDataGridView.GridColor = System.Drawing.Color.Gray
        Me.TbDataGridView.Location = New System.Drawing.Point(12, 35)
        Me.TbDataGridView.Name = "TbDataGridView"
        Me.TbDataGridView.ReadOnly = True
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle88.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle88.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle88.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle88.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle88.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TbDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle88
        Me.TbDataGridView.RowHeadersVisible = False
        Me.TbDataGridView.RowTemplate.Height = 23
        Me.TbDataGridView.Size = New System.Drawing.Size(720, 486)
        Me.TbDataGridView.TabIndex = 21
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "snid"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(210, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn1.DividerWidth = 1
        Me.DataGridViewTextBoxColumn1.HeaderText = "snid"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "wardred"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn2.HeaderText = "wardred"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 115
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 115
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "wardblue"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn3.DividerWidth = 1
        Me.DataGridViewTextBoxColumn3.HeaderText = "wardblue"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 25
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 25
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "k_blue"
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn4.HeaderText = "k_blue"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 140
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 140
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "yn_kblue"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn5.DividerWidth = 1
        Me.DataGridViewTextBoxColumn5.HeaderText = "yn_kblue"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 25
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 25
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "k_red"
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Fuchsia
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn6.HeaderText = "k_red"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 82
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 82
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "yn_kred"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn7.DividerWidth = 1
        Me.DataGridViewTextBoxColumn7.HeaderText = "yn_kred"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 25
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 25
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "kfirst"
        Me.DataGridViewTextBoxColumn8.HeaderText = "kfirst"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 32
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 32
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "yn_kfirst"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn9.DividerWidth = 1
        Me.DataGridViewTextBoxColumn9.HeaderText = "yn_kfirst"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 25
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 25
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "k_end"
        Me.DataGridViewTextBoxColumn10.HeaderText = "k_end"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 32
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 32
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "yn_kend"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn11.DividerWidth = 1
        Me.DataGridViewTextBoxColumn11.HeaderText = "yn_kend"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 25
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 25
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "k_hewei"
        Me.DataGridViewTextBoxColumn12.HeaderText = "k_hewei"
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 32
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 32
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "yn_khewei"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn13.DividerWidth = 1
        Me.DataGridViewTextBoxColumn13.HeaderText = "yn_khewei"
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 25
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 25
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "k_souweihe"
        Me.DataGridViewTextBoxColumn14.HeaderText = "k_souweihe"
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 32
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 32
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "yn_ksouweihe"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn15.DividerWidth = 1
        Me.DataGridViewTextBoxColumn15.HeaderText = "yn_ksouweihe"
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 25
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 25
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "nosame12"
        Me.DataGridViewTextBoxColumn16.HeaderText = "nosame12"
        Me.DataGridViewTextBoxColumn16.MinimumWidth = 65
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 65
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "yn_same12"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn17.DividerWidth = 1
        Me.DataGridViewTextBoxColumn17.HeaderText = "yn_same12"
        Me.DataGridViewTextBoxColumn17.MinimumWidth = 25
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 25
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "nosame34"
        Me.DataGridViewTextBoxColumn18.HeaderText = "nosame34"
        Me.DataGridViewTextBoxColumn18.MinimumWidth = 65
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 65
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "yn_same34"
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn19.DividerWidth = 1
        Me.DataGridViewTextBoxColumn19.HeaderText = "yn_same34"
        Me.DataGridViewTextBoxColumn19.MinimumWidth = 25
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 25
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "nosame56"
        Me.DataGridViewTextBoxColumn20.HeaderText = "nosame56"
        Me.DataGridViewTextBoxColumn20.MinimumWidth = 65
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 65
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "yn_same56"
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn21.DividerWidth = 1
        Me.DataGridViewTextBoxColumn21.HeaderText = "yn_same56"
        Me.DataGridViewTextBoxColumn21.MinimumWidth = 25
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 25
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "nosamesw"
        Me.DataGridViewTextBoxColumn22.HeaderText = "nosamesw"
        Me.DataGridViewTextBoxColumn22.MinimumWidth = 65
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 65
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "yn_samesw"
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn23.DividerWidth = 1
        Me.DataGridViewTextBoxColumn23.HeaderText = "yn_samesw"
        Me.DataGridViewTextBoxColumn23.MinimumWidth = 25
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 25
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "cmredwei"
        DataGridViewCellStyle17.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn24.HeaderText = "cmredwei"
        Me.DataGridViewTextBoxColumn24.MinimumWidth = 70
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 70
        '
        'many_rwei
        '
        Me.many_rwei.DataPropertyName = "many_rwei"
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.LavenderBlush
        DataGridViewCellStyle18.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Red
        Me.many_rwei.DefaultCellStyle = DataGridViewCellStyle18
        Me.many_rwei.HeaderText = "many_rwei"
        Me.many_rwei.MinimumWidth = 30
        Me.many_rwei.Name = "many_rwei"
        Me.many_rwei.ReadOnly = True
        Me.many_rwei.Width = 30
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "yn_redwei"
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn25.DividerWidth = 1
        Me.DataGridViewTextBoxColumn25.HeaderText = "yn_redwei"
        Me.DataGridViewTextBoxColumn25.MinimumWidth = 25
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 25
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "cmfirst"
        Me.DataGridViewTextBoxColumn26.HeaderText = "cmfirst"
        Me.DataGridViewTextBoxColumn26.MinimumWidth = 220
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 220
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "manya"
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.LavenderBlush
        DataGridViewCellStyle20.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn27.HeaderText = "manya"
        Me.DataGridViewTextBoxColumn27.MinimumWidth = 30
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 30
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "yn_cmfirst"
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn28.DividerWidth = 1
        Me.DataGridViewTextBoxColumn28.HeaderText = "yn_cmfirst"
        Me.DataGridViewTextBoxColumn28.MinimumWidth = 25
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 25
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "cmsecond"
        Me.DataGridViewTextBoxColumn29.HeaderText = "cmsecond"
        Me.DataGridViewTextBoxColumn29.MinimumWidth = 130
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Width = 130
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "manyb"
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.LavenderBlush
        DataGridViewCellStyle22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn30.HeaderText = "manyb"
        Me.DataGridViewTextBoxColumn30.MinimumWidth = 30
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = 30
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "yn_cmsecond"
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn31.DividerWidth = 1
        Me.DataGridViewTextBoxColumn31.HeaderText = "yn_cmsecond"
        Me.DataGridViewTextBoxColumn31.MinimumWidth = 25
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 25
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "h0"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle24.NullValue = CType(resources.GetObject("DataGridViewCellStyle24.NullValue"), Object)
        Me.DataGridViewImageColumn1.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewImageColumn1.HeaderText = "h0"
        Me.DataGridViewImageColumn1.MinimumWidth = 24
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Width = 24
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.DataPropertyName = "h1"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle25.NullValue = CType(resources.GetObject("DataGridViewCellStyle25.NullValue"), Object)
        Me.DataGridViewImageColumn2.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewImageColumn2.HeaderText = "h1"
        Me.DataGridViewImageColumn2.MinimumWidth = 24
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Width = 24
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.DataPropertyName = "h2"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle26.NullValue = CType(resources.GetObject("DataGridViewCellStyle26.NullValue"), Object)
        Me.DataGridViewImageColumn3.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewImageColumn3.HeaderText = "h2"
        Me.DataGridViewImageColumn3.MinimumWidth = 24
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        Me.DataGridViewImageColumn3.ReadOnly = True
        Me.DataGridViewImageColumn3.Width = 24
        '
        'DataGridViewImageColumn4
        '
        Me.DataGridViewImageColumn4.DataPropertyName = "h3"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle27.NullValue = CType(resources.GetObject("DataGridViewCellStyle27.NullValue"), Object)
        Me.DataGridViewImageColumn4.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewImageColumn4.HeaderText = "h3"
        Me.DataGridViewImageColumn4.MinimumWidth = 24
        Me.DataGridViewImageColumn4.Name = "DataGridViewImageColumn4"
        Me.DataGridViewImageColumn4.ReadOnly = True
        Me.DataGridViewImageColumn4.Width = 24
        '
        'DataGridViewImageColumn5
        '
        Me.DataGridViewImageColumn5.DataPropertyName = "h4"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle28.NullValue = CType(resources.GetObject("DataGridViewCellStyle28.NullValue"), Object)
        Me.DataGridViewImageColumn5.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewImageColumn5.HeaderText = "h4"
        Me.DataGridViewImageColumn5.MinimumWidth = 24
        Me.DataGridViewImageColumn5.Name = "DataGridViewImageColumn5"
        Me.DataGridViewImageColumn5.ReadOnly = True
        Me.DataGridViewImageColumn5.Width = 24
        '
        'DataGridViewImageColumn6
        '
        Me.DataGridViewImageColumn6.DataPropertyName = "h5"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle29.NullValue = CType(resources.GetObject("DataGridViewCellStyle29.NullValue"), Object)
        Me.DataGridViewImageColumn6.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewImageColumn6.HeaderText = "h5"
        Me.DataGridViewImageColumn6.MinimumWidth = 24
        Me.DataGridViewImageColumn6.Name = "DataGridViewImageColumn6"
        Me.DataGridViewImageColumn6.ReadOnly = True
        Me.DataGridViewImageColumn6.Width = 24
        '
        'DataGridViewImageColumn7
        '
        Me.DataGridViewImageColumn7.DataPropertyName = "h6"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle30.NullValue = CType(resources.GetObject("DataGridViewCellStyle30.NullValue"), Object)
        Me.DataGridViewImageColumn7.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewImageColumn7.HeaderText = "h6"
        Me.DataGridViewImageColumn7.MinimumWidth = 24
        Me.DataGridViewImageColumn7.Name = "DataGridViewImageColumn7"
        Me.DataGridViewImageColumn7.ReadOnly = True
        Me.DataGridViewImageColumn7.Width = 24
        '
        'DataGridViewImageColumn8
        '
        Me.DataGridViewImageColumn8.DataPropertyName = "h7"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle31.NullValue = CType(resources.GetObject("DataGridViewCellStyle31.NullValue"), Object)
        Me.DataGridViewImageColumn8.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewImageColumn8.HeaderText = "h7"
        Me.DataGridViewImageColumn8.MinimumWidth = 24
        Me.DataGridViewImageColumn8.Name = "DataGridViewImageColumn8"
        Me.DataGridViewImageColumn8.ReadOnly = True
        Me.DataGridViewImageColumn8.Width = 24
        '
        'DataGridViewImageColumn9
        '
        Me.DataGridViewImageColumn9.DataPropertyName = "h8"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle32.NullValue = CType(resources.GetObject("DataGridViewCellStyle32.NullValue"), Object)
        Me.DataGridViewImageColumn9.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewImageColumn9.HeaderText = "h8"
        Me.DataGridViewImageColumn9.MinimumWidth = 24
        Me.DataGridViewImageColumn9.Name = "DataGridViewImageColumn9"
        Me.DataGridViewImageColumn9.ReadOnly = True
        Me.DataGridViewImageColumn9.Width = 24
        '
        'DataGridViewImageColumn10
        '
        Me.DataGridViewImageColumn10.DataPropertyName = "h9"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle33.NullValue = CType(resources.GetObject("DataGridViewCellStyle33.NullValue"), Object)
        Me.DataGridViewImageColumn10.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewImageColumn10.DividerWidth = 3
        Me.DataGridViewImageColumn10.HeaderText = "h9"
        Me.DataGridViewImageColumn10.MinimumWidth = 24
        Me.DataGridViewImageColumn10.Name = "DataGridViewImageColumn10"
        Me.DataGridViewImageColumn10.ReadOnly = True
        Me.DataGridViewImageColumn10.Width = 24
        '
        'DataGridViewImageColumn11
        '
        Me.DataGridViewImageColumn11.DataPropertyName = "sw0"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle34.NullValue = CType(resources.GetObject("DataGridViewCellStyle34.NullValue"), Object)
        Me.DataGridViewImageColumn11.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewImageColumn11.HeaderText = "sw0"
        Me.DataGridViewImageColumn11.MinimumWidth = 24
        Me.DataGridViewImageColumn11.Name = "DataGridViewImageColumn11"
        Me.DataGridViewImageColumn11.ReadOnly = True
        Me.DataGridViewImageColumn11.Width = 24
        '
        'DataGridViewImageColumn12
        '
        Me.DataGridViewImageColumn12.DataPropertyName = "sw1"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle35.NullValue = CType(resources.GetObject("DataGridViewCellStyle35.NullValue"), Object)
        Me.DataGridViewImageColumn12.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewImageColumn12.HeaderText = "sw1"
        Me.DataGridViewImageColumn12.MinimumWidth = 24
        Me.DataGridViewImageColumn12.Name = "DataGridViewImageColumn12"
        Me.DataGridViewImageColumn12.ReadOnly = True
        Me.DataGridViewImageColumn12.Width = 24
        '
        'DataGridViewImageColumn13
        '
        Me.DataGridViewImageColumn13.DataPropertyName = "sw2"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle36.NullValue = CType(resources.GetObject("DataGridViewCellStyle36.NullValue"), Object)
        Me.DataGridViewImageColumn13.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewImageColumn13.HeaderText = "sw2"
        Me.DataGridViewImageColumn13.MinimumWidth = 24
        Me.DataGridViewImageColumn13.Name = "DataGridViewImageColumn13"
        Me.DataGridViewImageColumn13.ReadOnly = True
        Me.DataGridViewImageColumn13.Width = 24
        '
        'DataGridViewImageColumn14
        '
        Me.DataGridViewImageColumn14.DataPropertyName = "sw3"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle37.NullValue = CType(resources.GetObject("DataGridViewCellStyle37.NullValue"), Object)
        Me.DataGridViewImageColumn14.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewImageColumn14.HeaderText = "sw3"
        Me.DataGridViewImageColumn14.MinimumWidth = 24
        Me.DataGridViewImageColumn14.Name = "DataGridViewImageColumn14"
        Me.DataGridViewImageColumn14.ReadOnly = True
        Me.DataGridViewImageColumn14.Width = 24
        '
        'DataGridViewImageColumn15
        '
        Me.DataGridViewImageColumn15.DataPropertyName = "sw4"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle38.NullValue = CType(resources.GetObject("DataGridViewCellStyle38.NullValue"), Object)
        Me.DataGridViewImageColumn15.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewImageColumn15.HeaderText = "sw4"
        Me.DataGridViewImageColumn15.MinimumWidth = 24
        Me.DataGridViewImageColumn15.Name = "DataGridViewImageColumn15"
        Me.DataGridViewImageColumn15.ReadOnly = True
        Me.DataGridViewImageColumn15.Width = 24
        '
        'DataGridViewImageColumn16
        '
        Me.DataGridViewImageColumn16.DataPropertyName = "sw5"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle39.NullValue = CType(resources.GetObject("DataGridViewCellStyle39.NullValue"), Object)
        Me.DataGridViewImageColumn16.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewImageColumn16.HeaderText = "sw5"
        Me.DataGridViewImageColumn16.MinimumWidth = 24
        Me.DataGridViewImageColumn16.Name = "DataGridViewImageColumn16"
        Me.DataGridViewImageColumn16.ReadOnly = True
        Me.DataGridViewImageColumn16.Width = 24
        '
        'DataGridViewImageColumn17
        '
        Me.DataGridViewImageColumn17.DataPropertyName = "sw6"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle40.NullValue = CType(resources.GetObject("DataGridViewCellStyle40.NullValue"), Object)
        Me.DataGridViewImageColumn17.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewImageColumn17.HeaderText = "sw6"
        Me.DataGridViewImageColumn17.MinimumWidth = 24
        Me.DataGridViewImageColumn17.Name = "DataGridViewImageColumn17"
        Me.DataGridViewImageColumn17.ReadOnly = True
        Me.DataGridViewImageColumn17.Width = 24
        '
        'DataGridViewImageColumn18
        '
        Me.DataGridViewImageColumn18.DataPropertyName = "sw7"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle41.NullValue = CType(resources.GetObject("DataGridViewCellStyle41.NullValue"), Object)
        Me.DataGridViewImageColumn18.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewImageColumn18.HeaderText = "sw7"
        Me.DataGridViewImageColumn18.MinimumWidth = 24
        Me.DataGridViewImageColumn18.Name = "DataGridViewImageColumn18"
        Me.DataGridViewImageColumn18.ReadOnly = True
        Me.DataGridViewImageColumn18.Width = 24
        '
        'DataGridViewImageColumn19
        '
        Me.DataGridViewImageColumn19.DataPropertyName = "sw8"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle42.NullValue = CType(resources.GetObject("DataGridViewCellStyle42.NullValue"), Object)
        Me.DataGridViewImageColumn19.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewImageColumn19.HeaderText = "sw8"
        Me.DataGridViewImageColumn19.MinimumWidth = 24
        Me.DataGridViewImageColumn19.Name = "DataGridViewImageColumn19"
        Me.DataGridViewImageColumn19.ReadOnly = True
        Me.DataGridViewImageColumn19.Width = 24
        '
        'DataGridViewImageColumn20
        '
        Me.DataGridViewImageColumn20.DataPropertyName = "sw9"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle43.NullValue = CType(resources.GetObject("DataGridViewCellStyle43.NullValue"), Object)
        Me.DataGridViewImageColumn20.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewImageColumn20.DividerWidth = 2
        Me.DataGridViewImageColumn20.HeaderText = "sw9"
        Me.DataGridViewImageColumn20.MinimumWidth = 24
        Me.DataGridViewImageColumn20.Name = "DataGridViewImageColumn20"
        Me.DataGridViewImageColumn20.ReadOnly = True
        Me.DataGridViewImageColumn20.Width = 24
        '
        'DataGridViewImageColumn21
        '
        Me.DataGridViewImageColumn21.DataPropertyName = "dr1"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle44.NullValue = CType(resources.GetObject("DataGridViewCellStyle44.NullValue"), Object)
        Me.DataGridViewImageColumn21.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewImageColumn21.HeaderText = "dr1"
        Me.DataGridViewImageColumn21.MinimumWidth = 21
        Me.DataGridViewImageColumn21.Name = "DataGridViewImageColumn21"
        Me.DataGridViewImageColumn21.ReadOnly = True
        Me.DataGridViewImageColumn21.Width = 21
        '
        'DataGridViewImageColumn22
        '
        Me.DataGridViewImageColumn22.DataPropertyName = "dr2"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle45.NullValue = CType(resources.GetObject("DataGridViewCellStyle45.NullValue"), Object)
        Me.DataGridViewImageColumn22.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewImageColumn22.HeaderText = "dr2"
        Me.DataGridViewImageColumn22.MinimumWidth = 21
        Me.DataGridViewImageColumn22.Name = "DataGridViewImageColumn22"
        Me.DataGridViewImageColumn22.ReadOnly = True
        Me.DataGridViewImageColumn22.Width = 21
        '
        'DataGridViewImageColumn23
        '
        Me.DataGridViewImageColumn23.DataPropertyName = "dr3"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle46.NullValue = CType(resources.GetObject("DataGridViewCellStyle46.NullValue"), Object)
        Me.DataGridViewImageColumn23.DefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridViewImageColumn23.HeaderText = "dr3"
        Me.DataGridViewImageColumn23.MinimumWidth = 21
        Me.DataGridViewImageColumn23.Name = "DataGridViewImageColumn23"
        Me.DataGridViewImageColumn23.ReadOnly = True
        Me.DataGridViewImageColumn23.Width = 21
        '
        'DataGridViewImageColumn24
        '
        Me.DataGridViewImageColumn24.DataPropertyName = "dr4"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle47.NullValue = CType(resources.GetObject("DataGridViewCellStyle47.NullValue"), Object)
        Me.DataGridViewImageColumn24.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewImageColumn24.HeaderText = "dr4"
        Me.DataGridViewImageColumn24.MinimumWidth = 21
        Me.DataGridViewImageColumn24.Name = "DataGridViewImageColumn24"
        Me.DataGridViewImageColumn24.ReadOnly = True
        Me.DataGridViewImageColumn24.Width = 21
        '
        'DataGridViewImageColumn25
        '
        Me.DataGridViewImageColumn25.DataPropertyName = "dr5"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle48.NullValue = CType(resources.GetObject("DataGridViewCellStyle48.NullValue"), Object)
        Me.DataGridViewImageColumn25.DefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridViewImageColumn25.DividerWidth = 1
        Me.DataGridViewImageColumn25.HeaderText = "dr5"
        Me.DataGridViewImageColumn25.MinimumWidth = 21
        Me.DataGridViewImageColumn25.Name = "DataGridViewImageColumn25"
        Me.DataGridViewImageColumn25.ReadOnly = True
        Me.DataGridViewImageColumn25.Width = 21
        '
        'DataGridViewImageColumn26
        '
        Me.DataGridViewImageColumn26.DataPropertyName = "dr6"
        Me.DataGridViewImageColumn26.HeaderText = "dr6"
        Me.DataGridViewImageColumn26.MinimumWidth = 21
        Me.DataGridViewImageColumn26.Name = "DataGridViewImageColumn26"
        Me.DataGridViewImageColumn26.ReadOnly = True
        Me.DataGridViewImageColumn26.Width = 21
        '
        'DataGridViewImageColumn27
        '
        Me.DataGridViewImageColumn27.DataPropertyName = "dr7"
        Me.DataGridViewImageColumn27.HeaderText = "dr7"
        Me.DataGridViewImageColumn27.MinimumWidth = 21
        Me.DataGridViewImageColumn27.Name = "DataGridViewImageColumn27"
        Me.DataGridViewImageColumn27.ReadOnly = True
        Me.DataGridViewImageColumn27.Width = 21
        '
        'DataGridViewImageColumn28
        '
        Me.DataGridViewImageColumn28.DataPropertyName = "dr8"
        Me.DataGridViewImageColumn28.HeaderText = "dr8"
        Me.DataGridViewImageColumn28.MinimumWidth = 21
        Me.DataGridViewImageColumn28.Name = "DataGridViewImageColumn28"
        Me.DataGridViewImageColumn28.ReadOnly = True
        Me.DataGridViewImageColumn28.Width = 21
        '
        'DataGridViewImageColumn29
        '
        Me.DataGridViewImageColumn29.DataPropertyName = "dr9"
        Me.DataGridViewImageColumn29.HeaderText = "dr9"
        Me.DataGridViewImageColumn29.MinimumWidth = 21
        Me.DataGridViewImageColumn29.Name = "DataGridViewImageColumn29"
        Me.DataGridViewImageColumn29.ReadOnly = True
        Me.DataGridViewImageColumn29.Width = 21
        '
        'DataGridViewImageColumn30
        '
        Me.DataGridViewImageColumn30.DataPropertyName = "dr10"
        Me.DataGridViewImageColumn30.DividerWidth = 1
        Me.DataGridViewImageColumn30.HeaderText = "dr10"
        Me.DataGridViewImageColumn30.MinimumWidth = 21
        Me.DataGridViewImageColumn30.Name = "DataGridViewImageColumn30"
        Me.DataGridViewImageColumn30.ReadOnly = True
        Me.DataGridViewImageColumn30.Width = 21
        '
        'DataGridViewImageColumn31
        '
        Me.DataGridViewImageColumn31.DataPropertyName = "dr11"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle49.NullValue = CType(resources.GetObject("DataGridViewCellStyle49.NullValue"), Object)
        Me.DataGridViewImageColumn31.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewImageColumn31.HeaderText = "dr11"
        Me.DataGridViewImageColumn31.MinimumWidth = 21
        Me.DataGridViewImageColumn31.Name = "DataGridViewImageColumn31"
        Me.DataGridViewImageColumn31.ReadOnly = True
        Me.DataGridViewImageColumn31.Width = 21
        '
        'DataGridViewImageColumn32
        '
        Me.DataGridViewImageColumn32.DataPropertyName = "dr12"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle50.NullValue = CType(resources.GetObject("DataGridViewCellStyle50.NullValue"), Object)
        Me.DataGridViewImageColumn32.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewImageColumn32.HeaderText = "dr12"
        Me.DataGridViewImageColumn32.MinimumWidth = 21
        Me.DataGridViewImageColumn32.Name = "DataGridViewImageColumn32"
        Me.DataGridViewImageColumn32.ReadOnly = True
        Me.DataGridViewImageColumn32.Width = 21
        '
        'DataGridViewImageColumn33
        '
        Me.DataGridViewImageColumn33.DataPropertyName = "dr13"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle51.NullValue = CType(resources.GetObject("DataGridViewCellStyle51.NullValue"), Object)
        Me.DataGridViewImageColumn33.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewImageColumn33.HeaderText = "dr13"
        Me.DataGridViewImageColumn33.MinimumWidth = 21
        Me.DataGridViewImageColumn33.Name = "DataGridViewImageColumn33"
        Me.DataGridViewImageColumn33.ReadOnly = True
        Me.DataGridViewImageColumn33.Width = 21
        '
        'DataGridViewImageColumn34
        '
        Me.DataGridViewImageColumn34.DataPropertyName = "dr14"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle52.NullValue = CType(resources.GetObject("DataGridViewCellStyle52.NullValue"), Object)
        Me.DataGridViewImageColumn34.DefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridViewImageColumn34.HeaderText = "dr14"
        Me.DataGridViewImageColumn34.MinimumWidth = 21
        Me.DataGridViewImageColumn34.Name = "DataGridViewImageColumn34"
        Me.DataGridViewImageColumn34.ReadOnly = True
        Me.DataGridViewImageColumn34.Width = 21
        '
        'DataGridViewImageColumn35
        '
        Me.DataGridViewImageColumn35.DataPropertyName = "dr15"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle53.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle53.NullValue = CType(resources.GetObject("DataGridViewCellStyle53.NullValue"), Object)
        Me.DataGridViewImageColumn35.DefaultCellStyle = DataGridViewCellStyle53
        Me.DataGridViewImageColumn35.DividerWidth = 1
        Me.DataGridViewImageColumn35.HeaderText = "dr15"
        Me.DataGridViewImageColumn35.MinimumWidth = 21
        Me.DataGridViewImageColumn35.Name = "DataGridViewImageColumn35"
        Me.DataGridViewImageColumn35.ReadOnly = True
        Me.DataGridViewImageColumn35.Width = 21
        '
        'DataGridViewImageColumn36
        '
        Me.DataGridViewImageColumn36.DataPropertyName = "dr16"
        Me.DataGridViewImageColumn36.HeaderText = "dr16"
        Me.DataGridViewImageColumn36.MinimumWidth = 21
        Me.DataGridViewImageColumn36.Name = "DataGridViewImageColumn36"
        Me.DataGridViewImageColumn36.ReadOnly = True
        Me.DataGridViewImageColumn36.Width = 21
        '
        'DataGridViewImageColumn37
        '
        Me.DataGridViewImageColumn37.DataPropertyName = "dr17"
        Me.DataGridViewImageColumn37.HeaderText = "dr17"
        Me.DataGridViewImageColumn37.MinimumWidth = 21
        Me.DataGridViewImageColumn37.Name = "DataGridViewImageColumn37"
        Me.DataGridViewImageColumn37.ReadOnly = True
        Me.DataGridViewImageColumn37.Width = 21
        '
        'DataGridViewImageColumn38
        '
        Me.DataGridViewImageColumn38.DataPropertyName = "dr18"
        Me.DataGridViewImageColumn38.HeaderText = "dr18"
        Me.DataGridViewImageColumn38.MinimumWidth = 21
        Me.DataGridViewImageColumn38.Name = "DataGridViewImageColumn38"
        Me.DataGridViewImageColumn38.ReadOnly = True
        Me.DataGridViewImageColumn38.Width = 21
        '
        'DataGridViewImageColumn39
        '
        Me.DataGridViewImageColumn39.DataPropertyName = "dr19"
        Me.DataGridViewImageColumn39.HeaderText = "dr19"
        Me.DataGridViewImageColumn39.MinimumWidth = 21
        Me.DataGridViewImageColumn39.Name = "DataGridViewImageColumn39"
        Me.DataGridViewImageColumn39.ReadOnly = True
        Me.DataGridViewImageColumn39.Width = 21
        '
        'DataGridViewImageColumn40
        '
        Me.DataGridViewImageColumn40.DataPropertyName = "dr20"
        Me.DataGridViewImageColumn40.DividerWidth = 1
        Me.DataGridViewImageColumn40.HeaderText = "dr20"
        Me.DataGridViewImageColumn40.MinimumWidth = 21
        Me.DataGridViewImageColumn40.Name = "DataGridViewImageColumn40"
        Me.DataGridViewImageColumn40.ReadOnly = True
        Me.DataGridViewImageColumn40.Width = 21
        '
        'DataGridViewImageColumn41
        '
        Me.DataGridViewImageColumn41.DataPropertyName = "dr21"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle54.NullValue = CType(resources.GetObject("DataGridViewCellStyle54.NullValue"), Object)
        Me.DataGridViewImageColumn41.DefaultCellStyle = DataGridViewCellStyle54
        Me.DataGridViewImageColumn41.HeaderText = "dr21"
        Me.DataGridViewImageColumn41.MinimumWidth = 21
        Me.DataGridViewImageColumn41.Name = "DataGridViewImageColumn41"
        Me.DataGridViewImageColumn41.ReadOnly = True
        Me.DataGridViewImageColumn41.Width = 21
        '
        'DataGridViewImageColumn42
        '
        Me.DataGridViewImageColumn42.DataPropertyName = "dr22"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle55.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle55.NullValue = CType(resources.GetObject("DataGridViewCellStyle55.NullValue"), Object)
        Me.DataGridViewImageColumn42.DefaultCellStyle = DataGridViewCellStyle55
        Me.DataGridViewImageColumn42.HeaderText = "dr22"
        Me.DataGridViewImageColumn42.MinimumWidth = 21
        Me.DataGridViewImageColumn42.Name = "DataGridViewImageColumn42"
        Me.DataGridViewImageColumn42.ReadOnly = True
        Me.DataGridViewImageColumn42.Width = 21
        '
        'DataGridViewImageColumn43
        '
        Me.DataGridViewImageColumn43.DataPropertyName = "dr23"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle56.NullValue = CType(resources.GetObject("DataGridViewCellStyle56.NullValue"), Object)
        Me.DataGridViewImageColumn43.DefaultCellStyle = DataGridViewCellStyle56
        Me.DataGridViewImageColumn43.HeaderText = "dr23"
        Me.DataGridViewImageColumn43.MinimumWidth = 21
        Me.DataGridViewImageColumn43.Name = "DataGridViewImageColumn43"
        Me.DataGridViewImageColumn43.ReadOnly = True
        Me.DataGridViewImageColumn43.Width = 21
        '
        'DataGridViewImageColumn44
        '
        Me.DataGridViewImageColumn44.DataPropertyName = "dr24"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle57.NullValue = CType(resources.GetObject("DataGridViewCellStyle57.NullValue"), Object)
        Me.DataGridViewImageColumn44.DefaultCellStyle = DataGridViewCellStyle57
        Me.DataGridViewImageColumn44.HeaderText = "dr24"
        Me.DataGridViewImageColumn44.MinimumWidth = 21
        Me.DataGridViewImageColumn44.Name = "DataGridViewImageColumn44"
        Me.DataGridViewImageColumn44.ReadOnly = True
        Me.DataGridViewImageColumn44.Width = 21
        '
        'DataGridViewImageColumn45
        '
        Me.DataGridViewImageColumn45.DataPropertyName = "dr25"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle58.NullValue = CType(resources.GetObject("DataGridViewCellStyle58.NullValue"), Object)
        Me.DataGridViewImageColumn45.DefaultCellStyle = DataGridViewCellStyle58
        Me.DataGridViewImageColumn45.DividerWidth = 1
        Me.DataGridViewImageColumn45.HeaderText = "dr25"
        Me.DataGridViewImageColumn45.MinimumWidth = 21
        Me.DataGridViewImageColumn45.Name = "DataGridViewImageColumn45"
        Me.DataGridViewImageColumn45.ReadOnly = True
        Me.DataGridViewImageColumn45.Width = 21
        '
        'DataGridViewImageColumn46
        '
        Me.DataGridViewImageColumn46.DataPropertyName = "dr26"
        Me.DataGridViewImageColumn46.HeaderText = "dr26"
        Me.DataGridViewImageColumn46.MinimumWidth = 21
        Me.DataGridViewImageColumn46.Name = "DataGridViewImageColumn46"
        Me.DataGridViewImageColumn46.ReadOnly = True
        Me.DataGridViewImageColumn46.Width = 21
        '
        'DataGridViewImageColumn47
        '
        Me.DataGridViewImageColumn47.DataPropertyName = "dr27"
        Me.DataGridViewImageColumn47.HeaderText = "dr27"
        Me.DataGridViewImageColumn47.MinimumWidth = 21
        Me.DataGridViewImageColumn47.Name = "DataGridViewImageColumn47"
        Me.DataGridViewImageColumn47.ReadOnly = True
        Me.DataGridViewImageColumn47.Width = 21
        '
        'DataGridViewImageColumn48
        '
        Me.DataGridViewImageColumn48.DataPropertyName = "dr28"
        Me.DataGridViewImageColumn48.HeaderText = "dr28"
        Me.DataGridViewImageColumn48.MinimumWidth = 21
        Me.DataGridViewImageColumn48.Name = "DataGridViewImageColumn48"
        Me.DataGridViewImageColumn48.ReadOnly = True
        Me.DataGridViewImageColumn48.Width = 21
        '
        'DataGridViewImageColumn49
        '
        Me.DataGridViewImageColumn49.DataPropertyName = "dr29"
        Me.DataGridViewImageColumn49.HeaderText = "dr29"
        Me.DataGridViewImageColumn49.MinimumWidth = 21
        Me.DataGridViewImageColumn49.Name = "DataGridViewImageColumn49"
        Me.DataGridViewImageColumn49.ReadOnly = True
        Me.DataGridViewImageColumn49.Width = 21
        '
        'DataGridViewImageColumn50
        '
        Me.DataGridViewImageColumn50.DataPropertyName = "dr30"
        Me.DataGridViewImageColumn50.DividerWidth = 1
        Me.DataGridViewImageColumn50.HeaderText = "dr30"
        Me.DataGridViewImageColumn50.MinimumWidth = 21
        Me.DataGridViewImageColumn50.Name = "DataGridViewImageColumn50"
        Me.DataGridViewImageColumn50.ReadOnly = True
        Me.DataGridViewImageColumn50.Width = 21
        '
        'DataGridViewImageColumn51
        '
        Me.DataGridViewImageColumn51.DataPropertyName = "dr31"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle59.NullValue = CType(resources.GetObject("DataGridViewCellStyle59.NullValue"), Object)
        Me.DataGridViewImageColumn51.DefaultCellStyle = DataGridViewCellStyle59
        Me.DataGridViewImageColumn51.HeaderText = "dr31"
        Me.DataGridViewImageColumn51.MinimumWidth = 21
        Me.DataGridViewImageColumn51.Name = "DataGridViewImageColumn51"
        Me.DataGridViewImageColumn51.ReadOnly = True
        Me.DataGridViewImageColumn51.Width = 21
        '
        'DataGridViewImageColumn52
        '
        Me.DataGridViewImageColumn52.DataPropertyName = "dr32"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle60.NullValue = CType(resources.GetObject("DataGridViewCellStyle60.NullValue"), Object)
        Me.DataGridViewImageColumn52.DefaultCellStyle = DataGridViewCellStyle60
        Me.DataGridViewImageColumn52.HeaderText = "dr32"
        Me.DataGridViewImageColumn52.MinimumWidth = 21
        Me.DataGridViewImageColumn52.Name = "DataGridViewImageColumn52"
        Me.DataGridViewImageColumn52.ReadOnly = True
        Me.DataGridViewImageColumn52.Width = 21
        '
        'DataGridViewImageColumn53
        '
        Me.DataGridViewImageColumn53.DataPropertyName = "dr33"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle61.NullValue = CType(resources.GetObject("DataGridViewCellStyle61.NullValue"), Object)
        Me.DataGridViewImageColumn53.DefaultCellStyle = DataGridViewCellStyle61
        Me.DataGridViewImageColumn53.DividerWidth = 2
        Me.DataGridViewImageColumn53.HeaderText = "dr33"
        Me.DataGridViewImageColumn53.MinimumWidth = 21
        Me.DataGridViewImageColumn53.Name = "DataGridViewImageColumn53"
        Me.DataGridViewImageColumn53.ReadOnly = True
        Me.DataGridViewImageColumn53.Width = 21
        '
        'DataGridViewImageColumn54
        '
        Me.DataGridViewImageColumn54.DataPropertyName = "db1"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.LavenderBlush
        DataGridViewCellStyle62.NullValue = CType(resources.GetObject("DataGridViewCellStyle62.NullValue"), Object)
        Me.DataGridViewImageColumn54.DefaultCellStyle = DataGridViewCellStyle62
        Me.DataGridViewImageColumn54.HeaderText = "db1"
        Me.DataGridViewImageColumn54.MinimumWidth = 30
        Me.DataGridViewImageColumn54.Name = "DataGridViewImageColumn54"
        Me.DataGridViewImageColumn54.ReadOnly = True
        Me.DataGridViewImageColumn54.Width = 30
        '
        'DataGridViewImageColumn55
        '
        Me.DataGridViewImageColumn55.DataPropertyName = "db2"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.LavenderBlush
        DataGridViewCellStyle63.NullValue = CType(resources.GetObject("DataGridViewCellStyle63.NullValue"), Object)
        Me.DataGridViewImageColumn55.DefaultCellStyle = DataGridViewCellStyle63
        Me.DataGridViewImageColumn55.HeaderText = "db2"
        Me.DataGridViewImageColumn55.MinimumWidth = 30
        Me.DataGridViewImageColumn55.Name = "DataGridViewImageColumn55"
        Me.DataGridViewImageColumn55.ReadOnly = True
        Me.DataGridViewImageColumn55.Width = 30
        '
        'DataGridViewImageColumn56
        '
        Me.DataGridViewImageColumn56.DataPropertyName = "db3"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle64.BackColor = System.Drawing.Color.LavenderBlush
        DataGridViewCellStyle64.NullValue = CType(resources.GetObject("DataGridViewCellStyle64.NullValue"), Object)
        Me.DataGridViewImageColumn56.DefaultCellStyle = DataGridViewCellStyle64
        Me.DataGridViewImageColumn56.HeaderText = "db3"
        Me.DataGridViewImageColumn56.MinimumWidth = 30
        Me.DataGridViewImageColumn56.Name = "DataGridViewImageColumn56"
        Me.DataGridViewImageColumn56.ReadOnly = True
        Me.DataGridViewImageColumn56.Width = 30
        '
        'DataGridViewImageColumn57
        '
        Me.DataGridViewImageColumn57.DataPropertyName = "db4"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle65.BackColor = System.Drawing.Color.LavenderBlush
        DataGridViewCellStyle65.NullValue = CType(resources.GetObject("DataGridViewCellStyle65.NullValue"), Object)
        Me.DataGridViewImageColumn57.DefaultCellStyle = DataGridViewCellStyle65
        Me.DataGridViewImageColumn57.HeaderText = "db4"
        Me.DataGridViewImageColumn57.MinimumWidth = 30
        Me.DataGridViewImageColumn57.Name = "DataGridViewImageColumn57"
        Me.DataGridViewImageColumn57.ReadOnly = True
        Me.DataGridViewImageColumn57.Width = 30
        '
        'DataGridViewImageColumn58
        '
        Me.DataGridViewImageColumn58.DataPropertyName = "db5"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.LavenderBlush
        DataGridViewCellStyle66.NullValue = CType(resources.GetObject("DataGridViewCellStyle66.NullValue"), Object)
        Me.DataGridViewImageColumn58.DefaultCellStyle = DataGridViewCellStyle66
        Me.DataGridViewImageColumn58.HeaderText = "db5"
        Me.DataGridViewImageColumn58.MinimumWidth = 30
        Me.DataGridViewImageColumn58.Name = "DataGridViewImageColumn58"
        Me.DataGridViewImageColumn58.ReadOnly = True
        Me.DataGridViewImageColumn58.Width = 30
        '
        'DataGridViewImageColumn59
        '
        Me.DataGridViewImageColumn59.DataPropertyName = "db6"
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle67.BackColor = System.Drawing.Color.LavenderBlush
        DataGridViewCellStyle67.NullValue = CType(resources.GetObject("DataGridViewCellStyle67.NullValue"), Object)
        Me.DataGridViewImageColumn59.DefaultCellStyle = DataGridViewCellStyle67
        Me.DataGridViewImageColumn59.HeaderText = "db6"
        Me.DataGridViewImageColumn59.MinimumWidth = 30
        Me.DataGridViewImageColumn59.Name = "DataGridViewImageColumn59"
        Me.DataGridViewImageColumn59.ReadOnly = True
        Me.DataGridViewImageColumn59.Width = 30
        '
        'DataGridViewImageColumn60
        '
        Me.DataGridViewImageColumn60.DataPropertyName = "db7"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle68.BackColor = System.Drawing.Color.LavenderBlush
        DataGridViewCellStyle68.NullValue = CType(resources.GetObject("DataGridViewCellStyle68.NullValue"), Object)
        Me.DataGridViewImageColumn60.DefaultCellStyle = DataGridViewCellStyle68
        Me.DataGridViewImageColumn60.HeaderText = "db7"
        Me.DataGridViewImageColumn60.MinimumWidth = 30
        Me.DataGridViewImageColumn60.Name = "DataGridViewImageColumn60"
        Me.DataGridViewImageColumn60.ReadOnly = True
        Me.DataGridViewImageColumn60.Width = 30
        '
        'DataGridViewImageColumn61
        '
        Me.DataGridViewImageColumn61.DataPropertyName = "db8"
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle69.BackColor = System.Drawing.Color.LavenderBlush
        DataGridViewCellStyle69.NullValue = CType(resources.GetObject("DataGridViewCellStyle69.NullValue"), Object)
        Me.DataGridViewImageColumn61.DefaultCellStyle = DataGridViewCellStyle69
        Me.DataGridViewImageColumn61.HeaderText = "db8"
        Me.DataGridViewImageColumn61.MinimumWidth = 30
        Me.DataGridViewImageColumn61.Name = "DataGridViewImageColumn61"
        Me.DataGridViewImageColumn61.ReadOnly = True
        Me.DataGridViewImageColumn61.Width = 30
        '
        'DataGridViewImageColumn62
        '
        Me.DataGridViewImageColumn62.DataPropertyName = "db9"
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(210, Byte), Integer))
        DataGridViewCellStyle70.NullValue = CType(resources.GetObject("DataGridViewCellStyle70.NullValue"), Object)
        Me.DataGridViewImageColumn62.DefaultCellStyle = DataGridViewCellStyle70
        Me.DataGridViewImageColumn62.HeaderText = "db9"
        Me.DataGridViewImageColumn62.MinimumWidth = 30
        Me.DataGridViewImageColumn62.Name = "DataGridViewImageColumn62"
        Me.DataGridViewImageColumn62.ReadOnly = True
        Me.DataGridViewImageColumn62.Width = 30
        '
        'DataGridViewImageColumn63
        '
        Me.DataGridViewImageColumn63.DataPropertyName = "db10"
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle71.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(210, Byte), Integer))
        DataGridViewCellStyle71.NullValue = CType(resources.GetObject("DataGridViewCellStyle71.NullValue"), Object)
        Me.DataGridViewImageColumn63.DefaultCellStyle = DataGridViewCellStyle71
        Me.DataGridViewImageColumn63.HeaderText = "db10"
        Me.DataGridViewImageColumn63.MinimumWidth = 30
        Me.DataGridViewImageColumn63.Name = "DataGridViewImageColumn63"
        Me.DataGridViewImageColumn63.ReadOnly = True
        Me.DataGridViewImageColumn63.Width = 30
        '
        'DataGridViewImageColumn64
        '
        Me.DataGridViewImageColumn64.DataPropertyName = "db11"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(210, Byte), Integer))
        DataGridViewCellStyle72.NullValue = CType(resources.GetObject("DataGridViewCellStyle72.NullValue"), Object)
        Me.DataGridViewImageColumn64.DefaultCellStyle = DataGridViewCellStyle72
        Me.DataGridViewImageColumn64.HeaderText = "db11"
        Me.DataGridViewImageColumn64.MinimumWidth = 30
        Me.DataGridViewImageColumn64.Name = "DataGridViewImageColumn64"
        Me.DataGridViewImageColumn64.ReadOnly = True
        Me.DataGridViewImageColumn64.Width = 30
        '
        'DataGridViewImageColumn65
        '
        Me.DataGridViewImageColumn65.DataPropertyName = "db12"
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(210, Byte), Integer))
        DataGridViewCellStyle73.NullValue = CType(resources.GetObject("DataGridViewCellStyle73.NullValue"), Object)
        Me.DataGridViewImageColumn65.DefaultCellStyle = DataGridViewCellStyle73
        Me.DataGridViewImageColumn65.HeaderText = "db12"
        Me.DataGridViewImageColumn65.MinimumWidth = 30
        Me.DataGridViewImageColumn65.Name = "DataGridViewImageColumn65"
        Me.DataGridViewImageColumn65.ReadOnly = True
        Me.DataGridViewImageColumn65.Width = 30
        '
        'db13
        '
        Me.db13.DataPropertyName = "db13"
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle74.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(210, Byte), Integer))
        DataGridViewCellStyle74.NullValue = CType(resources.GetObject("DataGridViewCellStyle74.NullValue"), Object)
        Me.db13.DefaultCellStyle = DataGridViewCellStyle74
        Me.db13.HeaderText = "db13"
        Me.db13.MinimumWidth = 30
        Me.db13.Name = "db13"
        Me.db13.ReadOnly = True
        Me.db13.Width = 30
        '
        'db14
        '
        Me.db14.DataPropertyName = "db14"
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle75.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(210, Byte), Integer))
        DataGridViewCellStyle75.NullValue = CType(resources.GetObject("DataGridViewCellStyle75.NullValue"), Object)
        Me.db14.DefaultCellStyle = DataGridViewCellStyle75
        Me.db14.HeaderText = "db14"
        Me.db14.MinimumWidth = 30
        Me.db14.Name = "db14"
        Me.db14.ReadOnly = True
        Me.db14.Width = 30
        '
        'db15
        '
        Me.db15.DataPropertyName = "db15"
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle76.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(210, Byte), Integer))
        DataGridViewCellStyle76.NullValue = CType(resources.GetObject("DataGridViewCellStyle76.NullValue"), Object)
        Me.db15.DefaultCellStyle = DataGridViewCellStyle76
        Me.db15.HeaderText = "db15"
        Me.db15.MinimumWidth = 30
        Me.db15.Name = "db15"
        Me.db15.ReadOnly = True
        Me.db15.Width = 30
        '
        'db16
        '
        Me.db16.DataPropertyName = "db16"
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle77.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(210, Byte), Integer))
        DataGridViewCellStyle77.NullValue = CType(resources.GetObject("DataGridViewCellStyle77.NullValue"), Object)
        Me.db16.DefaultCellStyle = DataGridViewCellStyle77
        Me.db16.HeaderText = "db16"
        Me.db16.MinimumWidth = 30
        Me.db16.Name = "db16"
        Me.db16.ReadOnly = True
        Me.db16.Width = 30
        '
        'b_j
        '
        Me.b_j.DataPropertyName = "b_j"
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle78.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle78.NullValue = CType(resources.GetObject("DataGridViewCellStyle78.NullValue"), Object)
        Me.b_j.DefaultCellStyle = DataGridViewCellStyle78
        Me.b_j.HeaderText = "b_j"
        Me.b_j.MinimumWidth = 55
        Me.b_j.Name = "b_j"
        Me.b_j.ReadOnly = True
        Me.b_j.Width = 55
        '
        'b_r
        '
        Me.b_r.DataPropertyName = "b_r"
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle79.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle79.NullValue = CType(resources.GetObject("DataGridViewCellStyle79.NullValue"), Object)
        Me.b_r.DefaultCellStyle = DataGridViewCellStyle79
        Me.b_r.DividerWidth = 1
        Me.b_r.HeaderText = "b_r"
        Me.b_r.MinimumWidth = 55
        Me.b_r.Name = "b_r"
        Me.b_r.ReadOnly = True
        Me.b_r.Width = 55
        '
        'b_d
        '
        Me.b_d.DataPropertyName = "b_d"
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle80.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle80.NullValue = CType(resources.GetObject("DataGridViewCellStyle80.NullValue"), Object)
        Me.b_d.DefaultCellStyle = DataGridViewCellStyle80
        Me.b_d.HeaderText = "b_d"
        Me.b_d.MinimumWidth = 55
        Me.b_d.Name = "b_d"
        Me.b_d.ReadOnly = True
        Me.b_d.Width = 55
        '
        'b_x
        '
        Me.b_x.DataPropertyName = "b_x"
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle81.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle81.NullValue = CType(resources.GetObject("DataGridViewCellStyle81.NullValue"), Object)
        Me.b_x.DefaultCellStyle = DataGridViewCellStyle81
        Me.b_x.DividerWidth = 1
        Me.b_x.HeaderText = "b_x"
        Me.b_x.MinimumWidth = 55
        Me.b_x.Name = "b_x"
        Me.b_x.ReadOnly = True
        Me.b_x.Width = 55
        '
        'b_z
        '
        Me.b_z.DataPropertyName = "b_z"
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle82.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle82.NullValue = CType(resources.GetObject("DataGridViewCellStyle82.NullValue"), Object)
        Me.b_z.DefaultCellStyle = DataGridViewCellStyle82
        Me.b_z.HeaderText = "b_z"
        Me.b_z.MinimumWidth = 55
        Me.b_z.Name = "b_z"
        Me.b_z.ReadOnly = True
        Me.b_z.Width = 55
        '
        'b_h
        '
        Me.b_h.DataPropertyName = "b_h"
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle83.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle83.NullValue = CType(resources.GetObject("DataGridViewCellStyle83.NullValue"), Object)
        Me.b_h.DefaultCellStyle = DataGridViewCellStyle83
        Me.b_h.DividerWidth = 1
        Me.b_h.HeaderText = "b_h"
        Me.b_h.MinimumWidth = 55
        Me.b_h.Name = "b_h"
        Me.b_h.ReadOnly = True
        Me.b_h.Width = 55
        '
        'b_y0
        '
        Me.b_y0.DataPropertyName = "b_y0"
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle84.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle84.NullValue = CType(resources.GetObject("DataGridViewCellStyle84.NullValue"), Object)
        Me.b_y0.DefaultCellStyle = DataGridViewCellStyle84
        Me.b_y0.HeaderText = "b_y0"
        Me.b_y0.MinimumWidth = 55
        Me.b_y0.Name = "b_y0"
        Me.b_y0.ReadOnly = True
        Me.b_y0.Width = 55
        '
        'b_y1
        '
        Me.b_y1.DataPropertyName = "b_y1"
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle85.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle85.NullValue = CType(resources.GetObject("DataGridViewCellStyle85.NullValue"), Object)
        Me.b_y1.DefaultCellStyle = DataGridViewCellStyle85
        Me.b_y1.HeaderText = "b_y1"
        Me.b_y1.Name = "b_y1"
        Me.b_y1.ReadOnly = True
        Me.b_y1.Width = 50
        '
        'b_y2
        '
        Me.b_y2.DataPropertyName = "b_y2"
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle86.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle86.NullValue = CType(resources.GetObject("DataGridViewCellStyle86.NullValue"), Object)
        Me.b_y2.DefaultCellStyle = DataGridViewCellStyle86
        Me.b_y2.DividerWidth = 1
        Me.b_y2.HeaderText = "b_y2"
        Me.b_y2.MinimumWidth = 55
        Me.b_y2.Name = "b_y2"
        Me.b_y2.ReadOnly = True
        Me.b_y2.Width = 55
        '
        'TbBindingSource
        '
        Me.TbBindingSource.DataMember = "tb"
        Me.TbBindingSource.DataSource = Me.KssqDataSet
        '
        'KssqDataSet
        '
        Me.KssqDataSet.DataSetName = "kssqDataSet"
        Me.KssqDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lb_zshiblue
        '
        Me.Lb_zshiblue.AutoSize = True
        Me.Lb_zshiblue.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_zshiblue.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_zshiblue.ForeColor = System.Drawing.Color.Blue
        Me.Lb_zshiblue.Location = New System.Drawing.Point(424, 5)
        Me.Lb_zshiblue.Name = "Lb_zshiblue"
        Me.Lb_zshiblue.Size = New System.Drawing.Size(57, 12)
        Me.Lb_zshiblue.TabIndex = 22
        Me.Lb_zshiblue.Text = "蓝球走势"
        Me.Lb_zshiblue.Visible = False
        '
        'Lb_zshired
        '
        Me.Lb_zshired.AutoSize = True
        Me.Lb_zshired.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_zshired.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_zshired.ForeColor = System.Drawing.Color.Red
        Me.Lb_zshired.Location = New System.Drawing.Point(440, 16)
        Me.Lb_zshired.Name = "Lb_zshired"
        Me.Lb_zshired.Size = New System.Drawing.Size(57, 12)
        Me.Lb_zshired.TabIndex = 22
        Me.Lb_zshired.Text = "红球走势"
        Me.Lb_zshired.Visible = False
        '
        'Lb_zshihewei
        '
        Me.Lb_zshihewei.AutoSize = True
        Me.Lb_zshihewei.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_zshihewei.Location = New System.Drawing.Point(301, 5)
        Me.Lb_zshihewei.Name = "Lb_zshihewei"
        Me.Lb_zshihewei.Size = New System.Drawing.Size(77, 12)
        Me.Lb_zshihewei.TabIndex = 22
        Me.Lb_zshihewei.Text = "红球和尾走势"
        Me.Lb_zshihewei.Visible = False
        '
        'Lb_zshisouweihe
        '
        Me.Lb_zshisouweihe.AutoSize = True
        Me.Lb_zshisouweihe.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_zshisouweihe.ForeColor = System.Drawing.Color.DeepPink
        Me.Lb_zshisouweihe.Location = New System.Drawing.Point(530, 5)
        Me.Lb_zshisouweihe.Name = "Lb_zshisouweihe"
        Me.Lb_zshisouweihe.Size = New System.Drawing.Size(89, 12)
        Me.Lb_zshisouweihe.TabIndex = 22
        Me.Lb_zshisouweihe.Text = "红球首尾合走势"
        Me.Lb_zshisouweihe.Visible = False
        '
        'lb_b01
        '
        Me.lb_b01.AutoSize = True
        Me.lb_b01.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b01.ForeColor = System.Drawing.Color.Gray
        Me.lb_b01.Location = New System.Drawing.Point(220, 20)
        Me.lb_b01.Name = "lb_b01"
        Me.lb_b01.Size = New System.Drawing.Size(17, 12)
        Me.lb_b01.TabIndex = 23
        Me.lb_b01.Text = "01"
        Me.lb_b01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b01.Visible = False
        '
        'lb_b02
        '
        Me.lb_b02.AutoSize = True
        Me.lb_b02.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b02.ForeColor = System.Drawing.Color.Gray
        Me.lb_b02.Location = New System.Drawing.Point(250, 20)
        Me.lb_b02.Name = "lb_b02"
        Me.lb_b02.Size = New System.Drawing.Size(17, 12)
        Me.lb_b02.TabIndex = 23
        Me.lb_b02.Text = "02"
        Me.lb_b02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b02.Visible = False
        '
        'lb_b03
        '
        Me.lb_b03.AutoSize = True
        Me.lb_b03.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b03.ForeColor = System.Drawing.Color.Gray
        Me.lb_b03.Location = New System.Drawing.Point(280, 20)
        Me.lb_b03.Name = "lb_b03"
        Me.lb_b03.Size = New System.Drawing.Size(17, 12)
        Me.lb_b03.TabIndex = 23
        Me.lb_b03.Text = "03"
        Me.lb_b03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b03.Visible = False
        '
        'lb_b04
        '
        Me.lb_b04.AutoSize = True
        Me.lb_b04.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b04.ForeColor = System.Drawing.Color.Gray
        Me.lb_b04.Location = New System.Drawing.Point(310, 20)
        Me.lb_b04.Name = "lb_b04"
        Me.lb_b04.Size = New System.Drawing.Size(17, 12)
        Me.lb_b04.TabIndex = 23
        Me.lb_b04.Text = "04"
        Me.lb_b04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b04.Visible = False
        '
        'lb_b05
        '
        Me.lb_b05.AutoSize = True
        Me.lb_b05.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b05.ForeColor = System.Drawing.Color.Gray
        Me.lb_b05.Location = New System.Drawing.Point(340, 20)
        Me.lb_b05.Name = "lb_b05"
        Me.lb_b05.Size = New System.Drawing.Size(17, 12)
        Me.lb_b05.TabIndex = 23
        Me.lb_b05.Text = "05"
        Me.lb_b05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b05.Visible = False
        '
        'lb_b06
        '
        Me.lb_b06.AutoSize = True
        Me.lb_b06.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b06.ForeColor = System.Drawing.Color.Gray
        Me.lb_b06.Location = New System.Drawing.Point(370, 20)
        Me.lb_b06.Name = "lb_b06"
        Me.lb_b06.Size = New System.Drawing.Size(17, 12)
        Me.lb_b06.TabIndex = 23
        Me.lb_b06.Text = "06"
        Me.lb_b06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b06.Visible = False
        '
        'lb_b07
        '
        Me.lb_b07.AutoSize = True
        Me.lb_b07.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b07.ForeColor = System.Drawing.Color.Gray
        Me.lb_b07.Location = New System.Drawing.Point(400, 20)
        Me.lb_b07.Name = "lb_b07"
        Me.lb_b07.Size = New System.Drawing.Size(17, 12)
        Me.lb_b07.TabIndex = 23
        Me.lb_b07.Text = "07"
        Me.lb_b07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b07.Visible = False
        '
        'lb_b08
        '
        Me.lb_b08.AutoSize = True
        Me.lb_b08.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b08.ForeColor = System.Drawing.Color.Gray
        Me.lb_b08.Location = New System.Drawing.Point(430, 20)
        Me.lb_b08.Name = "lb_b08"
        Me.lb_b08.Size = New System.Drawing.Size(17, 12)
        Me.lb_b08.TabIndex = 23
        Me.lb_b08.Text = "08"
        Me.lb_b08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b08.Visible = False
        '
        'lb_b09
        '
        Me.lb_b09.AutoSize = True
        Me.lb_b09.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b09.ForeColor = System.Drawing.Color.Gray
        Me.lb_b09.Location = New System.Drawing.Point(460, 20)
        Me.lb_b09.Name = "lb_b09"
        Me.lb_b09.Size = New System.Drawing.Size(17, 12)
        Me.lb_b09.TabIndex = 23
        Me.lb_b09.Text = "09"
        Me.lb_b09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b09.Visible = False
        '
        'lb_b10
        '
        Me.lb_b10.AutoSize = True
        Me.lb_b10.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b10.ForeColor = System.Drawing.Color.Gray
        Me.lb_b10.Location = New System.Drawing.Point(490, 20)
        Me.lb_b10.Name = "lb_b10"
        Me.lb_b10.Size = New System.Drawing.Size(17, 12)
        Me.lb_b10.TabIndex = 23
        Me.lb_b10.Text = "10"
        Me.lb_b10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b10.Visible = False
        '
        'lb_b11
        '
        Me.lb_b11.AutoSize = True
        Me.lb_b11.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b11.ForeColor = System.Drawing.Color.Gray
        Me.lb_b11.Location = New System.Drawing.Point(520, 20)
        Me.lb_b11.Name = "lb_b11"
        Me.lb_b11.Size = New System.Drawing.Size(17, 12)
        Me.lb_b11.TabIndex = 23
        Me.lb_b11.Text = "11"
        Me.lb_b11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b11.Visible = False
        '
        'lb_b12
        '
        Me.lb_b12.AutoSize = True
        Me.lb_b12.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b12.ForeColor = System.Drawing.Color.Gray
        Me.lb_b12.Location = New System.Drawing.Point(550, 20)
        Me.lb_b12.Name = "lb_b12"
        Me.lb_b12.Size = New System.Drawing.Size(17, 12)
        Me.lb_b12.TabIndex = 23
        Me.lb_b12.Text = "12"
        Me.lb_b12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b12.Visible = False
        '
        'lb_b13
        '
        Me.lb_b13.AutoSize = True
        Me.lb_b13.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b13.ForeColor = System.Drawing.Color.Gray
        Me.lb_b13.Location = New System.Drawing.Point(580, 20)
        Me.lb_b13.Name = "lb_b13"
        Me.lb_b13.Size = New System.Drawing.Size(17, 12)
        Me.lb_b13.TabIndex = 23
        Me.lb_b13.Text = "13"
        Me.lb_b13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b13.Visible = False
        '
        'lb_b14
        '
        Me.lb_b14.AutoSize = True
        Me.lb_b14.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b14.ForeColor = System.Drawing.Color.Gray
        Me.lb_b14.Location = New System.Drawing.Point(610, 20)
        Me.lb_b14.Name = "lb_b14"
        Me.lb_b14.Size = New System.Drawing.Size(17, 12)
        Me.lb_b14.TabIndex = 23
        Me.lb_b14.Text = "14"
        Me.lb_b14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b14.Visible = False
        '
        'lb_b15
        '
        Me.lb_b15.AutoSize = True
        Me.lb_b15.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b15.ForeColor = System.Drawing.Color.Gray
        Me.lb_b15.Location = New System.Drawing.Point(640, 20)
        Me.lb_b15.Name = "lb_b15"
        Me.lb_b15.Size = New System.Drawing.Size(17, 12)
        Me.lb_b15.TabIndex = 23
        Me.lb_b15.Text = "15"
        Me.lb_b15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b15.Visible = False
        '
        'lb_b16
        '
        Me.lb_b16.AutoSize = True
        Me.lb_b16.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_b16.ForeColor = System.Drawing.Color.Gray
        Me.lb_b16.Location = New System.Drawing.Point(670, 20)
        Me.lb_b16.Name = "lb_b16"
        Me.lb_b16.Size = New System.Drawing.Size(17, 12)
        Me.lb_b16.TabIndex = 23
        Me.lb_b16.Text = "16"
        Me.lb_b16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_b16.Visible = False
        '
        'Lb_h0
        '
        Me.Lb_h0.AutoSize = True
        Me.Lb_h0.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_h0.ForeColor = System.Drawing.Color.Gray
        Me.Lb_h0.Location = New System.Drawing.Point(220, 20)
        Me.Lb_h0.Name = "Lb_h0"
        Me.Lb_h0.Size = New System.Drawing.Size(11, 12)
        Me.Lb_h0.TabIndex = 23
        Me.Lb_h0.Text = "0"
        Me.Lb_h0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_h0.Visible = False
        '
        'Lb_h1
        '
        Me.Lb_h1.AutoSize = True
        Me.Lb_h1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_h1.ForeColor = System.Drawing.Color.Gray
        Me.Lb_h1.Location = New System.Drawing.Point(244, 20)
        Me.Lb_h1.Name = "Lb_h1"
        Me.Lb_h1.Size = New System.Drawing.Size(11, 12)
        Me.Lb_h1.TabIndex = 23
        Me.Lb_h1.Text = "1"
        Me.Lb_h1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_h1.Visible = False
        '
        'Lb_h2
        '
        Me.Lb_h2.AutoSize = True
        Me.Lb_h2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_h2.ForeColor = System.Drawing.Color.Gray
        Me.Lb_h2.Location = New System.Drawing.Point(268, 20)
        Me.Lb_h2.Name = "Lb_h2"
        Me.Lb_h2.Size = New System.Drawing.Size(11, 12)
        Me.Lb_h2.TabIndex = 23
        Me.Lb_h2.Text = "2"
        Me.Lb_h2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_h2.Visible = False
        '
        'Lb_h3
        '
        Me.Lb_h3.AutoSize = True
        Me.Lb_h3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_h3.ForeColor = System.Drawing.Color.Gray
        Me.Lb_h3.Location = New System.Drawing.Point(292, 20)
        Me.Lb_h3.Name = "Lb_h3"
        Me.Lb_h3.Size = New System.Drawing.Size(11, 12)
        Me.Lb_h3.TabIndex = 23
        Me.Lb_h3.Text = "3"
        Me.Lb_h3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_h3.Visible = False
        '
        'Lb_h4
        '
        Me.Lb_h4.AutoSize = True
        Me.Lb_h4.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_h4.ForeColor = System.Drawing.Color.Gray
        Me.Lb_h4.Location = New System.Drawing.Point(316, 20)
        Me.Lb_h4.Name = "Lb_h4"
        Me.Lb_h4.Size = New System.Drawing.Size(11, 12)
        Me.Lb_h4.TabIndex = 23
        Me.Lb_h4.Text = "4"
        Me.Lb_h4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_h4.Visible = False
        '
        'Lb_h5
        '
        Me.Lb_h5.AutoSize = True
        Me.Lb_h5.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_h5.ForeColor = System.Drawing.Color.Gray
        Me.Lb_h5.Location = New System.Drawing.Point(340, 20)
        Me.Lb_h5.Name = "Lb_h5"
        Me.Lb_h5.Size = New System.Drawing.Size(11, 12)
        Me.Lb_h5.TabIndex = 23
        Me.Lb_h5.Text = "5"
        Me.Lb_h5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_h5.Visible = False
        '
        'Lb_h6
        '
        Me.Lb_h6.AutoSize = True
        Me.Lb_h6.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_h6.ForeColor = System.Drawing.Color.Gray
        Me.Lb_h6.Location = New System.Drawing.Point(364, 20)
        Me.Lb_h6.Name = "Lb_h6"
        Me.Lb_h6.Size = New System.Drawing.Size(11, 12)
        Me.Lb_h6.TabIndex = 23
        Me.Lb_h6.Text = "6"
        Me.Lb_h6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_h6.Visible = False
        '
        'Lb_h7
        '
        Me.Lb_h7.AutoSize = True
        Me.Lb_h7.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_h7.ForeColor = System.Drawing.Color.Gray
        Me.Lb_h7.Location = New System.Drawing.Point(388, 20)
        Me.Lb_h7.Name = "Lb_h7"
        Me.Lb_h7.Size = New System.Drawing.Size(11, 12)
        Me.Lb_h7.TabIndex = 23
        Me.Lb_h7.Text = "7"
        Me.Lb_h7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_h7.Visible = False
        '
        'Lb_h8
        '
        Me.Lb_h8.AutoSize = True
        Me.Lb_h8.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_h8.ForeColor = System.Drawing.Color.Gray
        Me.Lb_h8.Location = New System.Drawing.Point(412, 20)
        Me.Lb_h8.Name = "Lb_h8"
        Me.Lb_h8.Size = New System.Drawing.Size(11, 12)
        Me.Lb_h8.TabIndex = 23
        Me.Lb_h8.Text = "8"
        Me.Lb_h8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_h8.Visible = False
        '
        'Lb_h9
        '
        Me.Lb_h9.AutoSize = True
        Me.Lb_h9.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_h9.ForeColor = System.Drawing.Color.Gray
        Me.Lb_h9.Location = New System.Drawing.Point(436, 20)
        Me.Lb_h9.Name = "Lb_h9"
        Me.Lb_h9.Size = New System.Drawing.Size(11, 12)
        Me.Lb_h9.TabIndex = 23
        Me.Lb_h9.Text = "9"
        Me.Lb_h9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_h9.Visible = False
        '
        'Lb_k0
        '
        Me.Lb_k0.AutoSize = True
        Me.Lb_k0.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_k0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lb_k0.Location = New System.Drawing.Point(460, 20)
        Me.Lb_k0.Name = "Lb_k0"
        Me.Lb_k0.Size = New System.Drawing.Size(11, 12)
        Me.Lb_k0.TabIndex = 23
        Me.Lb_k0.Text = "0"
        Me.Lb_k0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_k0.Visible = False
        '
        'Lb_k1
        '
        Me.Lb_k1.AutoSize = True
        Me.Lb_k1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_k1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lb_k1.Location = New System.Drawing.Point(484, 20)
        Me.Lb_k1.Name = "Lb_k1"
        Me.Lb_k1.Size = New System.Drawing.Size(11, 12)
        Me.Lb_k1.TabIndex = 23
        Me.Lb_k1.Text = "1"
        Me.Lb_k1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_k1.Visible = False
        '
        'Lb_k2
        '
        Me.Lb_k2.AutoSize = True
        Me.Lb_k2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_k2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lb_k2.Location = New System.Drawing.Point(508, 20)
        Me.Lb_k2.Name = "Lb_k2"
        Me.Lb_k2.Size = New System.Drawing.Size(11, 12)
        Me.Lb_k2.TabIndex = 23
        Me.Lb_k2.Text = "2"
        Me.Lb_k2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_k2.Visible = False
        '
        'Lb_k3
        '
        Me.Lb_k3.AutoSize = True
        Me.Lb_k3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_k3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lb_k3.Location = New System.Drawing.Point(532, 20)
        Me.Lb_k3.Name = "Lb_k3"
        Me.Lb_k3.Size = New System.Drawing.Size(11, 12)
        Me.Lb_k3.TabIndex = 23
        Me.Lb_k3.Text = "3"
        Me.Lb_k3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_k3.Visible = False
        '
        'Lb_k4
        '
        Me.Lb_k4.AutoSize = True
        Me.Lb_k4.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_k4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lb_k4.Location = New System.Drawing.Point(556, 20)
        Me.Lb_k4.Name = "Lb_k4"
        Me.Lb_k4.Size = New System.Drawing.Size(11, 12)
        Me.Lb_k4.TabIndex = 23
        Me.Lb_k4.Text = "4"
        Me.Lb_k4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_k4.Visible = False
        '
        'Lb_k5
        '
        Me.Lb_k5.AutoSize = True
        Me.Lb_k5.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_k5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lb_k5.Location = New System.Drawing.Point(580, 20)
        Me.Lb_k5.Name = "Lb_k5"
        Me.Lb_k5.Size = New System.Drawing.Size(11, 12)
        Me.Lb_k5.TabIndex = 23
        Me.Lb_k5.Text = "5"
        Me.Lb_k5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_k5.Visible = False
        '
        'Lb_k6
        '
        Me.Lb_k6.AutoSize = True
        Me.Lb_k6.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_k6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lb_k6.Location = New System.Drawing.Point(604, 20)
        Me.Lb_k6.Name = "Lb_k6"
        Me.Lb_k6.Size = New System.Drawing.Size(11, 12)
        Me.Lb_k6.TabIndex = 23
        Me.Lb_k6.Text = "6"
        Me.Lb_k6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_k6.Visible = False
        '
        'Lb_k7
        '
        Me.Lb_k7.AutoSize = True
        Me.Lb_k7.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_k7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lb_k7.Location = New System.Drawing.Point(628, 20)
        Me.Lb_k7.Name = "Lb_k7"
        Me.Lb_k7.Size = New System.Drawing.Size(11, 12)
        Me.Lb_k7.TabIndex = 23
        Me.Lb_k7.Text = "7"
        Me.Lb_k7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_k7.Visible = False
        '
        'Lb_k8
        '
        Me.Lb_k8.AutoSize = True
        Me.Lb_k8.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_k8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lb_k8.Location = New System.Drawing.Point(652, 20)
        Me.Lb_k8.Name = "Lb_k8"
        Me.Lb_k8.Size = New System.Drawing.Size(11, 12)
        Me.Lb_k8.TabIndex = 23
        Me.Lb_k8.Text = "8"
        Me.Lb_k8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_k8.Visible = False
        '
        'Lb_k9
        '
        Me.Lb_k9.AutoSize = True
        Me.Lb_k9.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_k9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lb_k9.Location = New System.Drawing.Point(676, 20)
        Me.Lb_k9.Name = "Lb_k9"
        Me.Lb_k9.Size = New System.Drawing.Size(11, 12)
        Me.Lb_k9.TabIndex = 23
        Me.Lb_k9.Text = "9"
        Me.Lb_k9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_k9.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.Btn_kredblue)
        Me.GroupBox3.Controls.Add(Me.btn_nosame)
        Me.GroupBox3.Controls.Add(Me.btn_cmred)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox3.Location = New System.Drawing.Point(747, 33)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(102, 110)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "算号结果"
        '
        'TbTableAdapter
        '
        Me.TbTableAdapter.ClearBeforeFill = True
        '
        'Lb_ccui_j
        '
        Me.Lb_ccui_j.AutoSize = True
        Me.Lb_ccui_j.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_ccui_j.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_ccui_j.Location = New System.Drawing.Point(237, 19)
        Me.Lb_ccui_j.Name = "Lb_ccui_j"
        Me.Lb_ccui_j.Size = New System.Drawing.Size(17, 12)
        Me.Lb_ccui_j.TabIndex = 25
        Me.Lb_ccui_j.Text = "奇"
        Me.Lb_ccui_j.Visible = False
        '
        'Lb_ccui_r
        '
        Me.Lb_ccui_r.AutoSize = True
        Me.Lb_ccui_r.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_ccui_r.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_ccui_r.Location = New System.Drawing.Point(291, 19)
        Me.Lb_ccui_r.Name = "Lb_ccui_r"
        Me.Lb_ccui_r.Size = New System.Drawing.Size(17, 12)
        Me.Lb_ccui_r.TabIndex = 25
        Me.Lb_ccui_r.Text = "偶"
        Me.Lb_ccui_r.Visible = False
        '
        'Lb_ccui_z
        '
        Me.Lb_ccui_z.AutoSize = True
        Me.Lb_ccui_z.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_ccui_z.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_ccui_z.Location = New System.Drawing.Point(453, 19)
        Me.Lb_ccui_z.Name = "Lb_ccui_z"
        Me.Lb_ccui_z.Size = New System.Drawing.Size(17, 12)
        Me.Lb_ccui_z.TabIndex = 25
        Me.Lb_ccui_z.Text = "质"
        Me.Lb_ccui_z.Visible = False
        '
        'Lb_ccui_h
        '
        Me.Lb_ccui_h.AutoSize = True
        Me.Lb_ccui_h.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_ccui_h.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_ccui_h.Location = New System.Drawing.Point(507, 19)
        Me.Lb_ccui_h.Name = "Lb_ccui_h"
        Me.Lb_ccui_h.Size = New System.Drawing.Size(17, 12)
        Me.Lb_ccui_h.TabIndex = 25
        Me.Lb_ccui_h.Text = "合"
        Me.Lb_ccui_h.Visible = False
        '
        'Lb_ccui_d
        '
        Me.Lb_ccui_d.AutoSize = True
        Me.Lb_ccui_d.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_ccui_d.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_ccui_d.Location = New System.Drawing.Point(345, 19)
        Me.Lb_ccui_d.Name = "Lb_ccui_d"
        Me.Lb_ccui_d.Size = New System.Drawing.Size(17, 12)
        Me.Lb_ccui_d.TabIndex = 25
        Me.Lb_ccui_d.Text = "大"
        Me.Lb_ccui_d.Visible = False
        '
        'Lb_ccui_x
        '
        Me.Lb_ccui_x.AutoSize = True
        Me.Lb_ccui_x.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_ccui_x.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_ccui_x.Location = New System.Drawing.Point(399, 19)
        Me.Lb_ccui_x.Name = "Lb_ccui_x"
        Me.Lb_ccui_x.Size = New System.Drawing.Size(17, 12)
        Me.Lb_ccui_x.TabIndex = 25
        Me.Lb_ccui_x.Text = "小"
        Me.Lb_ccui_x.Visible = False
        '
        'Lb_ccui_y1
        '
        Me.Lb_ccui_y1.AutoSize = True
        Me.Lb_ccui_y1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_ccui_y1.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_ccui_y1.Location = New System.Drawing.Point(614, 19)
        Me.Lb_ccui_y1.Name = "Lb_ccui_y1"
        Me.Lb_ccui_y1.Size = New System.Drawing.Size(23, 12)
        Me.Lb_ccui_y1.TabIndex = 25
        Me.Lb_ccui_y1.Text = "余1"
        Me.Lb_ccui_y1.Visible = False
        '
        'Lb_ccui_y2
        '
        Me.Lb_ccui_y2.AutoSize = True
        Me.Lb_ccui_y2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_ccui_y2.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_ccui_y2.Location = New System.Drawing.Point(671, 19)
        Me.Lb_ccui_y2.Name = "Lb_ccui_y2"
        Me.Lb_ccui_y2.Size = New System.Drawing.Size(23, 12)
        Me.Lb_ccui_y2.TabIndex = 25
        Me.Lb_ccui_y2.Text = "余2"
        Me.Lb_ccui_y2.Visible = False
        '
        'Lb_ccui_y0
        '
        Me.Lb_ccui_y0.AutoSize = True
        Me.Lb_ccui_y0.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_ccui_y0.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_ccui_y0.Location = New System.Drawing.Point(557, 19)
        Me.Lb_ccui_y0.Name = "Lb_ccui_y0"
        Me.Lb_ccui_y0.Size = New System.Drawing.Size(23, 12)
        Me.Lb_ccui_y0.TabIndex = 25
        Me.Lb_ccui_y0.Text = "余0"
        Me.Lb_ccui_y0.Visible = False
        '
        'Lb_ccui_alljr
        '
        Me.Lb_ccui_alljr.AutoSize = True
        Me.Lb_ccui_alljr.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_ccui_alljr.Location = New System.Drawing.Point(247, 5)
        Me.Lb_ccui_alljr.Name = "Lb_ccui_alljr"
        Me.Lb_ccui_alljr.Size = New System.Drawing.Size(53, 12)
        Me.Lb_ccui_alljr.TabIndex = 25
        Me.Lb_ccui_alljr.Text = "蓝号奇偶"
        Me.Lb_ccui_alljr.Visible = False
        '
        'Lb_ccui_alldx
        '
        Me.Lb_ccui_alldx.AutoSize = True
        Me.Lb_ccui_alldx.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_ccui_alldx.ForeColor = System.Drawing.Color.Blue
        Me.Lb_ccui_alldx.Location = New System.Drawing.Point(356, 5)
        Me.Lb_ccui_alldx.Name = "Lb_ccui_alldx"
        Me.Lb_ccui_alldx.Size = New System.Drawing.Size(53, 12)
        Me.Lb_ccui_alldx.TabIndex = 25
        Me.Lb_ccui_alldx.Text = "蓝号大小"
        Me.Lb_ccui_alldx.Visible = False
        '
        'Lb_ccui_allzh
        '
        Me.Lb_ccui_allzh.AutoSize = True
        Me.Lb_ccui_allzh.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_ccui_allzh.Location = New System.Drawing.Point(465, 5)
        Me.Lb_ccui_allzh.Name = "Lb_ccui_allzh"
        Me.Lb_ccui_allzh.Size = New System.Drawing.Size(53, 12)
        Me.Lb_ccui_allzh.TabIndex = 25
        Me.Lb_ccui_allzh.Text = "蓝号质合"
        Me.Lb_ccui_allzh.Visible = False
        '
        'Lb_ccui_all012
        '
        Me.Lb_ccui_all012.AutoSize = True
        Me.Lb_ccui_all012.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_ccui_all012.ForeColor = System.Drawing.Color.Blue
        Me.Lb_ccui_all012.Location = New System.Drawing.Point(589, 5)
        Me.Lb_ccui_all012.Name = "Lb_ccui_all012"
        Me.Lb_ccui_all012.Size = New System.Drawing.Size(71, 12)
        Me.Lb_ccui_all012.TabIndex = 25
        Me.Lb_ccui_all012.Text = "蓝号除3余数"
        Me.Lb_ccui_all012.Visible = False
        '
        'data
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackgroundImage = My.Resources.Resources.windowsbk
        Me.ClientSize = New System.Drawing.Size(864, 533)
        Me.Controls.Add(Me.Lb_ccui_y0)
        Me.Controls.Add(Me.Lb_ccui_y2)
        Me.Controls.Add(Me.Lb_ccui_x)
        Me.Controls.Add(Me.Lb_ccui_h)
        Me.Controls.Add(Me.Lb_ccui_y1)
        Me.Controls.Add(Me.Lb_ccui_d)
        Me.Controls.Add(Me.Lb_ccui_z)
        Me.Controls.Add(Me.Lb_ccui_all012)
        Me.Controls.Add(Me.Lb_ccui_allzh)
        Me.Controls.Add(Me.Lb_ccui_alldx)
        Me.Controls.Add(Me.Lb_ccui_alljr)
        Me.Controls.Add(Me.Lb_ccui_r)
        Me.Controls.Add(Me.Lb_ccui_j)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.lb_b16)
        Me.Controls.Add(Me.lb_b15)
        Me.Controls.Add(Me.lb_b14)
        Me.Controls.Add(Me.lb_b13)
        Me.Controls.Add(Me.lb_b12)
        Me.Controls.Add(Me.lb_b11)
        Me.Controls.Add(Me.Lb_k9)
        Me.Controls.Add(Me.Lb_h9)
        Me.Controls.Add(Me.lb_b10)
        Me.Controls.Add(Me.Lb_k8)
        Me.Controls.Add(Me.Lb_h8)
        Me.Controls.Add(Me.lb_b09)
        Me.Controls.Add(Me.Lb_k7)
        Me.Controls.Add(Me.Lb_h7)
        Me.Controls.Add(Me.lb_b08)
        Me.Controls.Add(Me.Lb_k6)
        Me.Controls.Add(Me.Lb_h6)
        Me.Controls.Add(Me.Lb_k5)
        Me.Controls.Add(Me.Lb_h5)
        Me.Controls.Add(Me.lb_b07)
        Me.Controls.Add(Me.Lb_k4)
        Me.Controls.Add(Me.Lb_h4)
        Me.Controls.Add(Me.lb_b06)
        Me.Controls.Add(Me.Lb_k3)
        Me.Controls.Add(Me.Lb_h3)
        Me.Controls.Add(Me.lb_b05)
        Me.Controls.Add(Me.Lb_k2)
        Me.Controls.Add(Me.Lb_h2)
        Me.Controls.Add(Me.lb_b04)
        Me.Controls.Add(Me.Lb_k1)
        Me.Controls.Add(Me.Lb_h1)
        Me.Controls.Add(Me.Lb_k0)
        Me.Controls.Add(Me.lb_b03)
        Me.Controls.Add(Me.Lb_h0)
        Me.Controls.Add(Me.lb_b02)
        Me.Controls.Add(Me.lb_b01)
        Me.Controls.Add(Me.Lb_zshisouweihe)
        Me.Controls.Add(Me.Lb_zshihewei)
        Me.Controls.Add(Me.Lb_zshired)
        Me.Controls.Add(Me.Lb_zshiblue)
        Me.Controls.Add(Me.TbDataGridView)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lb_d_ksouweihe)
        Me.Controls.Add(Me.Lb_d_khewei)
        Me.Controls.Add(Me.Lb_d_kend)
        Me.Controls.Add(Me.Lb_d_kfirst)
        Me.Controls.Add(Me.Lb_d_kred)
        Me.Controls.Add(Me.Lb_d_nosame16)
        Me.Controls.Add(Me.Lb_d_nosame56)
        Me.Controls.Add(Me.Lb_d_nosame34)
        Me.Controls.Add(Me.Lb_d_csecond)
        Me.Controls.Add(Me.lb_manyrwei)
        Me.Controls.Add(Me.lb_manyb)
        Me.Controls.Add(Me.lb_manya)
        Me.Controls.Add(Me.Lb_d_cfirst)
        Me.Controls.Add(Me.Lb_d_cwei)
        Me.Controls.Add(Me.Lb_d_nosame12)
        Me.Controls.Add(Me.lb_d_kblue)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "data"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "数据查询__双色球"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.TbDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KssqDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
