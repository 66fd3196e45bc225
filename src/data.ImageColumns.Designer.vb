<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class data
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewImageColumn11 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn12 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn13 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn14 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn15 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn16 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn17 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn18 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn19 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn20 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn21 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn22 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn23 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn24 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn25 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn26 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn27 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn28 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn29 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn30 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn31 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn32 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn33 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn34 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn35 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn36 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn37 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn38 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn39 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn40 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn41 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn42 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn43 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn44 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn45 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn46 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn47 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn48 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn49 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn50 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn51 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn52 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn53 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn54 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn55 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn56 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn57 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn58 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn59 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn60 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn61 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn62 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn63 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn64 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn65 As System.Windows.Forms.DataGridViewImageColumn
    ''' <summary>
    ''' db13 to db16 and the b_ columns are image columns with their own names, not numbered ones.
    ''' Code that refers to them depends on these exact field names.
    ''' </summary>
    Friend WithEvents db13 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents db14 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents db15 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents db16 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents b_j As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents b_r As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents b_d As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents b_x As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents b_z As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents b_h As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents b_y0 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents b_y1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents b_y2 As System.Windows.Forms.DataGridViewImageColumn
End Class
