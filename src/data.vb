' Lets the user type a draw result (six ascending red numbers and one blue number) for a chosen
' period, checks it, writes it into the bound table and saves it to the database, and switches the
' grid among seven views. Each view is selected through s_releasbtn, which may first run that
' view's routines, then shows that view's block of grid columns and labels, disables that view's
' button and recolours marker cells. The one disabled button is the only record of which view is
' active, and after a save s_btnstation reads it back to rebuild that same view. Entry flows from
' the period combo through seven auto-advancing text boxes to the Save button, whose enabled state
' s_d_wardinput keeps in step with how many boxes are filled.
Partial Public Class data
    Inherits System.Windows.Forms.Form

#Region "直接录入"
#Region "文本输入设置"
    Private Sub data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every draw, ordered by period, so grid row i is table row i; view 1 is the designer's active view.
        Me.TbTableAdapter.FillBy2(Me.KssqDataSet.tb)
        ' Showing view 1 at start-up also disables its button, which is what later tells
        ' s_btnstation that view 1 is the active one.
        s_releasbtn(1)
    End Sub
    Private Sub Cbx_d_qnum_Sel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbx_d_qnum.SelectedIndexChanged
        ' Mode 0 empties the number too, which raises this event with nothing chosen.
        If Cbx_d_qnum.Text = Nothing Then Exit Sub
        ' Mode 1 whitens and enables the seven boxes, undoing the disabled grey state that a clear
        ' leaves behind.
        s_d_wardinput(1)
        ' Focus starts on the first red box so the auto-advance chain below runs from r1 through
        ' r6 to blue.
        Tbx_d_r1.Focus()
    End Sub
    Private Sub Tbxd1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_d_r1.TextChanged
        ' Once a box holds MaxLength characters, focus jumps to the next box. Any text already
        ' there is selected first, so typing replaces it instead of appending.
        If Tbx_d_r1.TextLength = Tbx_d_r1.MaxLength Then
            If Tbx_d_r2.Text <> "" Then Tbx_d_r2.SelectAll()
            Tbx_d_r2.Focus()
        End If
        ' The filled boxes are recounted on every keystroke so Clear and Save follow the input.
        s_d_wardinput()
    End Sub
    Private Sub Tbxd2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_d_r2.TextChanged
        If Tbx_d_r2.TextLength = Tbx_d_r2.MaxLength Then
            If Tbx_d_r3.Text <> "" Then Tbx_d_r3.SelectAll()
            Tbx_d_r3.Focus()
        End If
        s_d_wardinput()
    End Sub
    Private Sub Tbxd3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_d_r3.TextChanged
        If Tbx_d_r3.TextLength = Tbx_d_r3.MaxLength Then
            If Tbx_d_r4.Text <> "" Then Tbx_d_r4.SelectAll()
            Tbx_d_r4.Focus()
        End If
        s_d_wardinput()
    End Sub
    Private Sub Tbxd4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_d_r4.TextChanged
        If Tbx_d_r4.TextLength = Tbx_d_r4.MaxLength Then
            If Tbx_d_r5.Text <> "" Then Tbx_d_r5.SelectAll()
            Tbx_d_r5.Focus()
        End If
        s_d_wardinput()
    End Sub
    Private Sub Tbxd5(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_d_r5.TextChanged
        If Tbx_d_r5.TextLength = Tbx_d_r5.MaxLength Then
            If Tbx_d_r6.Text <> "" Then Tbx_d_r6.SelectAll()
            Tbx_d_r6.Focus()
        End If
        s_d_wardinput()
    End Sub
    Private Sub Tbxd6(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_d_r6.TextChanged
        If Tbx_d_r6.TextLength = Tbx_d_r6.MaxLength Then
            If Tbx_d_blue.Text <> "" Then Tbx_d_blue.SelectAll()
            Tbx_d_blue.Focus()
        End If
        s_d_wardinput()
    End Sub
    Private Sub Tbxdblue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_d_blue.TextChanged
        ' After the last ball, focus moves to Save so Enter stores the draw; Save is enabled first.
        s_d_wardinput()
        If Tbx_d_blue.TextLength = Tbx_d_blue.MaxLength Then Btn_d_sv.Focus()
    End Sub

#End Region
#Region "按钮单击事件"
    ''' <summary>
    ''' Each of the seven view buttons passes its own number, and that number must match the
    ''' button's slot in s_hiddenbtn and s_btnstation.
    ''' </summary>
    Private Sub Btn_zushi_often(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_kredblue.Click
        s_releasbtn(1)
    End Sub
    Private Sub Btn_zushi_nosame(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_nosame.Click
        s_releasbtn(2)
    End Sub
    Private Sub Btn_zushi_comered(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cmred.Click
        s_releasbtn(3)
    End Sub

    Private Sub btn_zushi_weikua(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_weikuago.Click
        s_releasbtn(4)
    End Sub

    Private Sub Btn_zushi_red(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_zshired.Click
        s_releasbtn(5)
    End Sub

    Private Sub Btn_zushi_blue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_zshiblue.Click
        s_releasbtn(6)
    End Sub
    Private Sub Btn_zshi_ccui(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_zshiccui.Click
        s_releasbtn(7)
    End Sub
#End Region
#Region "指示按钮"
    ''' <summary>
    ''' Views 1 to 3 set up labels, columns and buttons before running their s_yn routines, while
    ''' views 4 to 7 run their routine first and then change the display. Any s outside 1 to 7
    ''' changes nothing except the recolouring at the end.
    ''' </summary>
    Public Sub s_releasbtn(ByVal s As Integer)
        If s = 1 Then '常用按钮
            s_d_dis_lable(1)
            Call s_dis_item(1)
            Call s_hiddenbtn(1)
            Call s_yn_kblue()
            Call s_yn_kred()
            Call s_yn_kfirst()
            Call s_yn_kend()
            Call s_yn_khewei()
            Call s_yn_ksouweihe()
        ElseIf s = 2 Then '不同号
            s_d_dis_lable(2)
            Call s_dis_item(2)
            Call s_hiddenbtn(2)
            Call s_yn_nosame12()
            Call s_yn_nosame34()
            Call s_yn_nosame56()
            Call s_yn_nosame16()
            Call s_yn_credwei()
        ElseIf s = 3 Then '重复红球
            s_d_dis_lable(3)
            Call s_dis_item(3)
            Call s_hiddenbtn(3)
            Call s_yn_cfirstred()
            Call s_yn_csecondred()
        ElseIf s = 4 Then
            Call s_zoushi_hekua()
            s_d_dis_lable(4)
            Call s_dis_item(4)
            Call s_hiddenbtn(4)
        ElseIf s = 5 Then
            Call s_yilou(1)
            s_d_dis_lable(5)
            Call s_dis_item(5)
            Call s_hiddenbtn(5)
        ElseIf s = 6 Then
            Call s_yilou(2)
            s_d_dis_lable(6)
            Call s_dis_item(6)
            Call s_hiddenbtn(6)
        ElseIf s = 7 Then
            Call s_zoushi_ccui()
            s_d_dis_lable(7)
            Call s_dis_item(7)
            Call s_hiddenbtn(7)
        End If
        ' Recolouring runs for every view and always covers columns 4 to 31, whichever block is
        ' showing.
        Call s_DataGridView_color()
    End Sub
    ''' <summary>
    ''' Only the button for view s is disabled and the other six are enabled, so the disabled one
    ''' identifies the current view. Slot 0 is unused so that slots equal view numbers. An s outside
    ''' 1 to 7 leaves every button enabled.
    ''' </summary>
    Public Sub s_hiddenbtn(ByVal s As Integer)
        Dim btnz(7) As Button
        btnz(1) = Btn_kredblue
        btnz(2) = btn_nosame
        btnz(3) = btn_cmred
        btnz(4) = btn_weikuago
        btnz(5) = Btn_zshired
        btnz(6) = Btn_zshiblue
        btnz(7) = Btn_zshiccui
        Dim i As Integer
        For i = 1 To 7
            If i = s Then
                btnz(i).Enabled = False
            Else
                btnz(i).Enabled = True
            End If
        Next i
    End Sub
    ''' <summary>
    ''' The current view is re-applied by finding its disabled button and calling s_releasbtn again.
    ''' That rerun keeps the same button disabled and leaves later slots enabled, so at most one
    ''' view is rebuilt. If no button is disabled, nothing happens.
    ''' </summary>
    Public Sub s_btnstation()
        Dim btnz(7) As Button
        btnz(1) = Btn_kredblue
        btnz(2) = btn_nosame
        btnz(3) = btn_cmred
        btnz(4) = btn_weikuago
        btnz(5) = Btn_zshired
        btnz(6) = Btn_zshiblue
        btnz(7) = Btn_zshiccui
        Dim i As Integer
        For i = 1 To 7
            If btnz(i).Enabled = False Then Call s_releasbtn(i)
        Next i
    End Sub
    Private Sub Btn_d_sv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_d_sv.Click
        ' Save goes through the checks, and only a draw that passes all of them reaches
        ' s_update_award.
        Call s_d_inputfocus()
    End Sub

#End Region
#Region "功能集合"
    Private Sub Btn_d_cln_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_d_cln.Click
        ' Mode 0 empties the period and all seven boxes and disables them, so a new period must be
        ' chosen before typing again.
        s_d_wardinput(0)
        Btn_d_cln.Enabled = False
    End Sub
#Region "获取焦点清除缓存"
    ''' <summary>
    ''' The checks run in order and stop at the first failure, showing one message. Only r1 and r6
    ''' get range checks, but together with the distinct and ascending checks, 1 &lt;= r1 and r6
    ''' &lt;= 33 keep every red number within 1 to 33. For example, 1 4 9 17 25 33 passes.
    ''' </summary>
    Public Sub s_d_inputfocus()
        If Cbx_d_qnum.Text = Nothing Then
            MsgBox("请先选择一个期号!", MsgBoxStyle.Exclamation, "数据确认...")
        ElseIf Tbx_d_r1.Text = "" Or Tbx_d_r2.Text = "" Or Tbx_d_r3.Text = "" Or Tbx_d_r4.Text = "" Or Tbx_d_r5.Text = "" Or Tbx_d_r6.Text = "" Or Tbx_d_blue.Text = "" Then
            MsgBox("数据不能为空!", MsgBoxStyle.Exclamation, "数据确认...")
        ElseIf Not IsNumeric(Tbx_d_r1.Text) Or Not IsNumeric(Tbx_d_r2.Text) Or Not IsNumeric(Tbx_d_r3.Text) Or Not IsNumeric(Tbx_d_r4.Text) Or Not IsNumeric(Tbx_d_r5.Text) Or Not IsNumeric(Tbx_d_r6.Text) Or Not IsNumeric(Tbx_d_blue.Text) Then
            MsgBox("号码应为数字!", MsgBoxStyle.Exclamation, "数据确认...")
        ElseIf Val(Tbx_d_r1.Text) < 1 Or Val(Tbx_d_r1.Text) > 28 Or Val(Tbx_d_r6.Text) < 6 Or Val(Tbx_d_r6.Text) > 33 Then
            MsgBox("红球太大或太小", MsgBoxStyle.Exclamation, "数据确认...")
        ElseIf Val(Tbx_d_r1.Text) = Val(Tbx_d_r2.Text) Or Val(Tbx_d_r2.Text) = Val(Tbx_d_r3.Text) Or Val(Tbx_d_r3.Text) = Val(Tbx_d_r4.Text) Or Val(Tbx_d_r4.Text) = Val(Tbx_d_r5.Text) Or Val(Tbx_d_r5.Text) = Val(Tbx_d_r6.Text) Then
            MsgBox("红球号码不会相等!", MsgBoxStyle.Exclamation, "数据确认...")
        ElseIf Val(Tbx_d_r2.Text) < Val(Tbx_d_r1.Text) Or Val(Tbx_d_r3.Text) < Val(Tbx_d_r2.Text) Or Val(Tbx_d_r4.Text) < Val(Tbx_d_r3.Text) Or Val(Tbx_d_r5.Text) < Val(Tbx_d_r4.Text) Or Val(Tbx_d_r6.Text) < Val(Tbx_d_r5.Text) Then
            MsgBox("请按由小到大顺序录入红球数据!", MsgBoxStyle.Exclamation, "数据确认...")
        ElseIf Val(Tbx_d_blue.Text) > 16 Or Val(Tbx_d_blue.Text) < 1 Then
            MsgBox("蓝球太大或者太小!", MsgBoxStyle.Exclamation, "数据确认...")
        Else
            Call s_update_award()
        End If
    End Sub
    ''' <summary>
    ''' Mode 5 (the default) only recounts filled boxes, mode 1 also whitens and enables every box,
    ''' and mode 0 also empties the period and every box and disables them. p counts non-empty
    ''' boxes: Clear is enabled when at least one box is filled and Save only when all seven are.
    ''' The settings made on the last pass of the loop are the ones that remain.
    ''' </summary>
    Public Sub s_d_wardinput(Optional ByVal s As Integer = 5) '5输入时，1恢复原样，0清空
        Dim tbx_d() As TextBox = {Tbx_d_r1, Tbx_d_r2, Tbx_d_r3, Tbx_d_r4, Tbx_d_r5, Tbx_d_r6, Tbx_d_blue}
        Dim p, i As Integer
        p = 0
        For i = 0 To 6
            If Not tbx_d(i).Text = "" Then p = p + 1
            If p > 0 Then
                Btn_d_cln.Enabled = True
            Else
                Btn_d_cln.Enabled = False
            End If
            If p = 7 Then
                Btn_d_sv.Enabled = True
            Else
                Btn_d_sv.Enabled = False
            End If
            ' Clearing a box that held text raises its TextChanged handler, which re-enters this
            ' method in mode 5 before this loop moves on.
            If s = 0 Then Cbx_d_qnum.Text = Nothing : tbx_d(i).Text = "" : tbx_d(i).BackColor = Color.Gainsboro : tbx_d(i).Enabled = False
            If s = 1 Then tbx_d(i).BackColor = Color.White : tbx_d(i).Enabled = True
        Next i
    End Sub
#End Region
    ''' <summary>
    ''' The checked draw is stored in the row whose first column equals the chosen period. Red
    ''' numbers are joined as two-digit values with single spaces, so 3 7 12 19 26 33 becomes "03 07
    ''' 12 19 26 33", and blue 5 becomes "05".
    ''' </summary>
    Sub s_update_award()
        Dim txt As String
        txt = Cbx_d_qnum.Text
        Dim i As Integer
        For i = 0 To KssqDataSet.tb.Rows.Count - 1
            If KssqDataSet.tb.Rows(i).Item(0).ToString = txt Then
                ' If either result column is already filled, the user must confirm before both are
                ' overwritten, and Cancel leaves the row unchanged.
                If KssqDataSet.tb.FindBysnid(txt).Item(1).ToString <> "" Or KssqDataSet.tb.FindBysnid(txt).Item(2).ToString <> "" Then
                    Dim MyValue As MsgBoxResult
                    MyValue = MsgBox("提醒:" & vbCrLf & vbCrLf & "数据表的相同期号中已有开奖结果数据," & vbCrLf & "如果保存,则新结果会覆盖旧的!" & vbCrLf & vbCrLf & "保存请按‘确定’,否则请按‘取消’!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "谨慎操作...")
                    If MyValue = MsgBoxResult.Ok Then
                        KssqDataSet.tb.FindBysnid(txt).Item(1) = Val(Tbx_d_r1.Text).ToString("#00") + " " + Val(Tbx_d_r2.Text).ToString("#00") + " " + Val(Tbx_d_r3.Text).ToString("#00") + " " + Val(Tbx_d_r4.Text).ToString("#00") + " " + Val(Tbx_d_r5.Text).ToString("#00") + " " + Val(Tbx_d_r6.Text).ToString("#00")
                        KssqDataSet.tb.FindBysnid(txt).Item(2) = Val(Tbx_d_blue.Text).ToString("#00")
                        Call s_d_wardinput(0)
                    End If
                Else
                    ' This branch is reached only when both result columns are empty, so the test
                    ' always holds here.
                    If KssqDataSet.tb.FindBysnid(txt).Item(1).ToString = "" Or KssqDataSet.tb.FindBysnid(txt).Item(2).ToString = "" Then
                        KssqDataSet.tb.FindBysnid(txt).Item(1) = Val(Tbx_d_r1.Text).ToString("#00") + " " + Val(Tbx_d_r2.Text).ToString("#00") + " " + Val(Tbx_d_r3.Text).ToString("#00") + " " + Val(Tbx_d_r4.Text).ToString("#00") + " " + Val(Tbx_d_r5.Text).ToString("#00") + " " + Val(Tbx_d_r6.Text).ToString("#00")
                        KssqDataSet.tb.FindBysnid(txt).Item(2) = Val(Tbx_d_blue.Text).ToString("#00")
                    End If
                End If
            End If
        Next i
        ' The clear, save and refresh run after the scan whatever the outcome, so the inputs are
        ' emptied even after Cancel or when no row matches the period.
        Call s_d_wardinput(0)
        Call S_mdb_update()
        Call S_allyn_update()
        ' The active view's routines are re-run so its display reflects the newly stored result.
        Call s_btnstation()
    End Sub
#End Region
#End Region
    '标识切换
#Region "子程序"
#Region "显示标识"
    ''' <summary>
    ''' Columns 0 to 2 are never touched and stay shown in every view. Each view shows one
    ''' contiguous block and hides the rest: 1 shows 3–14, 2 shows 15–25, 3 shows 26–31, 4 shows
    ''' 32–51, 5 shows 52–84 (33 columns), 6 shows 85–100 (16 columns) and 7 shows 101 to the last.
    ''' The fixed indexes need a grid of at least 101 columns.
    ''' </summary>
    Public Sub s_dis_item(ByVal s As Integer)
        Dim i, p As Integer
        If s = 1 Then '常用组合的按钮
            For i = 3 To 14
                TbDataGridView.Columns(i).Visible = True
            Next
            For p = 15 To TbDataGridView.Columns.Count - 1
                TbDataGridView.Columns(p).Visible = False
            Next
        ElseIf s = 2 Then '不同号的按钮
            For i = 3 To 14
                TbDataGridView.Columns(i).Visible = False
            Next
            For i = 15 To 25
                TbDataGridView.Columns(i).Visible = True
            Next
            For p = 26 To TbDataGridView.Columns.Count - 1
                TbDataGridView.Columns(p).Visible = False
            Next
        ElseIf s = 3 Then '重复的按钮
            For i = 3 To 25
                TbDataGridView.Columns(i).Visible = False
            Next
            For i = 26 To 31
                TbDataGridView.Columns(i).Visible = True
            Next
            For p = 32 To TbDataGridView.Columns.Count - 1
                TbDataGridView.Columns(p).Visible = False
            Next
        ElseIf s = 4 Then
            For i = 3 To 31
                TbDataGridView.Columns(i).Visible = False
            Next
            For i = 32 To 51
                TbDataGridView.Columns(i).Visible = True
            Next
            For p = 52 To TbDataGridView.Columns.Count - 1
                TbDataGridView.Columns(p).Visible = False
            Next
        ElseIf s = 5 Then
            For i = 3 To 51
                TbDataGridView.Columns(i).Visible = False
            Next
            For i = 52 To 84
                TbDataGridView.Columns(i).Visible = True
            Next
            For p = 85 To TbDataGridView.Columns.Count - 1
                TbDataGridView.Columns(p).Visible = False
            Next
        ElseIf s = 6 Then
            For i = 3 To 84
                TbDataGridView.Columns(i).Visible = False
            Next
            For i = 85 To 100
                TbDataGridView.Columns(i).Visible = True
            Next
            For p = 101 To TbDataGridView.Columns.Count - 1
                TbDataGridView.Columns(p).Visible = False
            Next
        ElseIf s = 7 Then
            For i = 3 To 100
                TbDataGridView.Columns(i).Visible = False
            Next
            For i = 101 To TbDataGridView.Columns.Count - 1
                TbDataGridView.Columns(i).Visible = True
            Next
        End If

    End Sub
#End Region
#Region "设置可见性"
    ''' <summary>
    ''' The view labels are gathered into one array so each view can show slices of it. View 1 shows
    ''' 0–5, 2 shows 6–11, 3 shows 12–15, 4 shows 16–17 and 36–55, 5 shows only 18, 6 shows 19–35
    ''' and 7 shows 56–68, and all other labels are hidden. Any other n changes nothing.
    ''' </summary>
    Public Sub s_d_dis_lable(ByVal n As Integer)
        Dim lbl_z(68) As Label
        lbl_z(0) = lb_d_kblue
        lbl_z(1) = Lb_d_kred
        lbl_z(2) = Lb_d_kfirst
        lbl_z(3) = Lb_d_kend
        lbl_z(4) = Lb_d_khewei
        lbl_z(5) = Lb_d_ksouweihe
        lbl_z(6) = Lb_d_nosame12
        lbl_z(7) = Lb_d_nosame34
        lbl_z(8) = Lb_d_nosame56
        lbl_z(9) = Lb_d_nosame16
        lbl_z(10) = Lb_d_cwei
        lbl_z(11) = lb_manyrwei
        lbl_z(12) = Lb_d_cfirst
        lbl_z(13) = lb_manya
        lbl_z(14) = Lb_d_csecond
        lbl_z(15) = lb_manyb
        lbl_z(16) = Lb_zshihewei
        lbl_z(17) = Lb_zshisouweihe
        lbl_z(18) = Lb_zshired
        lbl_z(19) = Lb_zshiblue
        lbl_z(20) = lb_b01
        lbl_z(21) = lb_b02
        lbl_z(22) = lb_b03
        lbl_z(23) = lb_b04
        lbl_z(24) = lb_b05
        lbl_z(25) = lb_b06
        lbl_z(26) = lb_b07
        lbl_z(27) = lb_b08
        lbl_z(28) = lb_b09
        lbl_z(29) = lb_b10
        lbl_z(30) = lb_b11
        lbl_z(31) = lb_b12
        lbl_z(32) = lb_b13
        lbl_z(33) = lb_b14
        lbl_z(34) = lb_b15
        lbl_z(35) = lb_b16
        lbl_z(36) = Lb_h0
        lbl_z(37) = Lb_h1
        lbl_z(38) = Lb_h2
        lbl_z(39) = Lb_h3
        lbl_z(40) = Lb_h4
        lbl_z(41) = Lb_h5
        lbl_z(42) = Lb_h6
        lbl_z(43) = Lb_h7
        lbl_z(44) = Lb_h8
        lbl_z(45) = Lb_h9
        lbl_z(46) = Lb_k0
        lbl_z(47) = Lb_k1
        lbl_z(48) = Lb_k2
        lbl_z(49) = Lb_k3
        lbl_z(50) = Lb_k4
        lbl_z(51) = Lb_k5
        lbl_z(52) = Lb_k6
        lbl_z(53) = Lb_k7
        lbl_z(54) = Lb_k8
        lbl_z(55) = Lb_k9
        lbl_z(56) = Lb_ccui_alljr
        lbl_z(57) = Lb_ccui_allzh
        lbl_z(58) = Lb_ccui_alldx
        lbl_z(59) = Lb_ccui_all012
        lbl_z(60) = Lb_ccui_j
        lbl_z(61) = Lb_ccui_r
        lbl_z(62) = Lb_ccui_d
        lbl_z(63) = Lb_ccui_x
        lbl_z(64) = Lb_ccui_z
        lbl_z(65) = Lb_ccui_h
        lbl_z(66) = Lb_ccui_y0
        lbl_z(67) = Lb_ccui_y1
        lbl_z(68) = Lb_ccui_y2
        Dim a, b, i, p As Integer
        If n = 1 Then
            For i = 0 To 5
                lbl_z(i).Visible = True
            Next
            For p = 6 To 68
                lbl_z(p).Visible = False
            Next
        ElseIf n = 2 Then
            For i = 0 To 5
                lbl_z(i).Visible = False
            Next
            For i = 6 To 11
                lbl_z(i).Visible = True
            Next
            For p = 12 To 68
                lbl_z(p).Visible = False
            Next
        ElseIf n = 3 Then
            For i = 0 To 11
                lbl_z(i).Visible = False
            Next
            For i = 12 To 15
                lbl_z(i).Visible = True
            Next
            For p = 16 To 68
                lbl_z(p).Visible = False
            Next
        ElseIf n = 4 Then
            For i = 0 To 15
                lbl_z(i).Visible = False
            Next
            For i = 16 To 17
                lbl_z(i).Visible = True
            Next
            For p = 18 To 35
                lbl_z(p).Visible = False
            Next
            For a = 36 To 55
                lbl_z(a).Visible = True
            Next
            For b = 56 To 68
                lbl_z(b).Visible = False
            Next
        ElseIf n = 5 Then
            For i = 0 To 17
                lbl_z(i).Visible = False
            Next
            lbl_z(18).Visible = True
            For p = 19 To 68
                lbl_z(p).Visible = False
            Next
        ElseIf n = 6 Then
            For i = 0 To 18
                lbl_z(i).Visible = False
            Next
            For i = 19 To 35
                lbl_z(i).Visible = True
            Next
            For p = 36 To 68
                lbl_z(p).Visible = False
            Next
        ElseIf n = 7 Then
            For i = 0 To 55
                lbl_z(i).Visible = False
            Next
            For i = 56 To 68
                lbl_z(i).Visible = True
            Next
        End If
    End Sub
#End Region
#Region "DataGridView"
    ''' <summary>
    ''' Validate pushes any pending control edit, and EndEdit commits the binding source's current
    ''' row into the DataTable. Only then does the adapter write the changed rows, so skipping the
    ''' first two steps could leave the last edit out of the save.
    ''' </summary>
    Private Sub S_mdb_update()
        Me.Validate()
        Me.TbBindingSource.EndEdit()
        Me.TbTableAdapter.Update(Me.KssqDataSet.tb)
    End Sub
#End Region
    Private Sub TbDataGridView_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles TbDataGridView.CellFormatting
        ' An empty picture cell (DBNull) is shown as an empty picture.
        Static empty As New Bitmap(1, 1)
        If IsDBNull(e.Value) AndAlso TypeOf TbDataGridView.Columns(e.ColumnIndex) Is DataGridViewImageColumn Then
            e.Value = empty
            ' FormattingApplied tells the grid that the value is final and needs no further
            ' conversion.
            e.FormattingApplied = True
        End If
    End Sub
    ''' <summary>
    ''' Marker cells in columns 4 to 31 are coloured: "√" and "★" red, "×" black, and anything else
    ''' keeps its current colour. The DataTable is read by row index, so this relies on grid row i
    ''' showing table row i.
    ''' </summary>
    Public Sub s_DataGridView_color()
        Dim i, p As Integer
        For i = 0 To TbDataGridView.Rows.Count - 1
            For p = 4 To 31
                If KssqDataSet.tb.Rows(i).Item(p).ToString = "√" Or KssqDataSet.tb.Rows(i).Item(p).ToString = "★" Then
                    TbDataGridView.Rows(i).Cells(p).Style.ForeColor = Color.Red
                ElseIf KssqDataSet.tb.Rows(i).Item(p).ToString = "×" Then
                    TbDataGridView.Rows(i).Cells(p).Style.ForeColor = Color.Black
                End If
            Next
        Next
        ' Update repaints the areas invalidated by the style changes at once.
        TbDataGridView.Update()
    End Sub
#End Region
End Class
