<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disposing this container disposes every component that was added to it. Anything that never
    ''' got added has to be disposed some other way.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Lb_kb_yere As System.Windows.Forms.Label
    ''' <summary>
    ''' The typed DataSet holds rows in memory only. Edits made through bound controls reach the
    ''' database only when the table adapter's Update is called. Until then, closing the form loses
    ''' them.
    ''' </summary>
    Friend WithEvents KssqDataSet1 As kssq.kssqDataSet
    ''' <summary>
    ''' Controls bound through this BindingSource all follow its Position. Moving it changes which
    ''' row every bound control shows, and an empty source leaves them with no current row.
    ''' </summary>
    Friend WithEvents TbBindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Fill on the table adapter replaces the rows of the target table unless ClearBeforeFill is
    ''' turned off. With it off, repeated fills can add the same rows again.
    ''' </summary>
    Friend WithEvents TbTableAdapter1 As kssq.kssqDataSetTableAdapters.tbTableAdapter
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Rad_killab As System.Windows.Forms.RadioButton
    Friend WithEvents G_dadi As System.Windows.Forms.GroupBox
    Friend WithEvents Pbx_dadi1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_dadi13 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_dadi12 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_dadi6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_dadi11 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_dadi5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_dadi10 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_dadi4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_dadi9 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_dadi3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_dadi8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_dadi2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_dadi7 As System.Windows.Forms.PictureBox
    Friend WithEvents Btn_reddadi As System.Windows.Forms.Button
    Friend WithEvents Lb_msg As System.Windows.Forms.Label
    Friend WithEvents lb_dadi10blue As System.Windows.Forms.Label
    ''' <summary>
    ''' Text box columns show each cell value through the column's formatting. A null or DBNull cell
    ''' is shown with the column's NullValue rather than raising an error.
    ''' </summary>
    Friend WithEvents c0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents x3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents x4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents x5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents x6 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
