' Checks the fifteen numbers typed for a draw (two ascending rows of six reds and three blues),
' shows them as ball images and then runs the blue and red kill steps. It also writes text box and
' label values into rows of the `tb` table in `KssqDataSet1` and pushes them to the database.
' Control runs `s_data_inputok` → `s_dis_calresult` → `S_kill_blue`, `S_kill_red`,
' `s_date_saverecord` → `S_data_save(0)` → `S_data_update`. `s_cal_blues` separately lists the
' sixteen blue numbers in `Dgw1`, applies five radio-chosen filters, and shows the numbers still
' left. `S_selawrddata` re-enables the OK and record buttons that `s_data_inputok` disables.
Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The radio selections are cleared first. The kill and save steps run only when `kssq.mdb`
    ''' exists beside the executable. Otherwise a critical message is shown and the method returns
    ''' without moving focus to `btn_awardblue`.
    ''' </summary>
    Public Sub s_dis_calresult()
        s_rad_sel_cln()
        '-------------------------------------
        Dim t As String = System.IO.Path.Combine(Application.StartupPath, "kssq.mdb")
        If My.Computer.FileSystem.FileExists(t) Then

            ' The save step copies label texts as they stand when it runs, so it has to come after
            ' the two kill steps.
            S_kill_blue()
            S_kill_red()
            s_date_saverecord()

        Else
            MsgBox("数据库文件损坏或者已不存在!" & _
                vbCrLf & _
                "请重新安装程序后再试！", _
                MsgBoxStyle.Critical, "抱歉...")

            ' Leaving here also skips the focus move below.
            Exit Sub
        End If
        btn_awardblue.Focus()

    End Sub
#Region "常用方法――杀蓝球,杀红球"
    '-------------------------------------
    '方法:蓝球、蓝球号码的计算
    '日期：2009年9月21日pm
    '-------------------------------------
    Public Sub s_cal_blues()
        s_dataG_null()
        Dim dgw_a() As String
        Dim cal_blueresult As Collection
        ' `rowcount` stays 0 and seeds the third cell of every row added below.
        Dim rowcount As Integer = 0
        Dim k As Integer = 0
        Dim m As Integer
        Dim blue_zuh_idx As Integer
        Dim blue_jh_idx As Integer
        Dim blue_dx_idx As Integer
        Dim blue_012_idx As Integer
        Dim blue_ab_idx As Integer
        ' Adds one row per blue number. `k` and `m` both run from 1 to 16, so column 0 equals the
        ' number and column 1 is its two-digit form, e.g. `m = 7` gives "07". Every row starts
        ' with "0" in column 2.
        For m = 1 To 16
            k += 1
            dgw_a = New String() {k, m.ToString("#00"), rowcount}
            Dgw1.Rows.Add(dgw_a)
        Next

        ' Each radio pair maps to an index passed to a filter: none checked gives 0, the first
        ' button gives 1, and the second gives 2.
        If Not Rad_j.Checked And Not Rad_r.Checked Then
            blue_jh_idx = 0
        ElseIf Rad_j.Checked Then
            blue_jh_idx = 1
        ElseIf Rad_r.Checked Then
            blue_jh_idx = 2
        End If
        If Not Rad_d.Checked And Not Rad_x.Checked Then
            blue_dx_idx = 0
        ElseIf Rad_d.Checked Then
            blue_dx_idx = 1
        ElseIf Rad_x.Checked Then
            blue_dx_idx = 2
        End If
        If Not Rad_z.Checked And Not Rad_h.Checked Then
            blue_zuh_idx = 0
        ElseIf Rad_z.Checked Then
            blue_zuh_idx = 1
        ElseIf Rad_h.Checked Then
            blue_zuh_idx = 2
        End If
        ' For the remainder filter, 0 to 2 name the remainder choices themselves, so "none
        ' checked" uses 3 instead of 0.
        If Not Rad_y0.Checked And Not Rad_y1.Checked And Not Rad_y2.Checked Then
            blue_012_idx = 3
        ElseIf Rad_y0.Checked Then
            blue_012_idx = 0
        ElseIf Rad_y1.Checked Then
            blue_012_idx = 1
        ElseIf Rad_y2.Checked Then
            blue_012_idx = 2
        End If
        ' Index 0 means no kill choice, and 1, 2 or 3 pick `Rad_killa`, `Rad_killb` or
        ' `Rad_killab`.
        If Not Rad_killa.Checked And Not Rad_killb.Checked And Not Rad_killab.Checked Then
            blue_ab_idx = 0
        ElseIf Rad_killa.Checked Then
            blue_ab_idx = 1
        ElseIf Rad_killb.Checked Then
            blue_ab_idx = 2
        ElseIf Rad_killab.Checked Then
            blue_ab_idx = 3
        End If
        '调用杀蓝球的方法
        s_vaward_dx(blue_dx_idx)
        ' The five filters run in a fixed order: dx, jr, zh, 012, then ab.
        s_vaward_jr(blue_jh_idx)
        s_vaward_zh(blue_zuh_idx)
        s_vaward_012(blue_012_idx)
        s_vaward_ab(blue_ab_idx)

        ' Collects column 1 of each row whose column 2 is still zero after the filters. `n` counts
        ' them, so it always equals `cal_blueresult.Count`.
        cal_blueresult = New Collection
        Dim n As Integer = 0
        Dim i As Integer
        For i = 0 To Dgw1.RowCount - 1
            ' The cell holds the string "0" from the string array, and comparing it with the
            ' number 0 relies on VB's loose late-bound conversion.
            If Dgw1.Rows(i).Cells(2).Value = 0 Then
                cal_blueresult.Add(Dgw1.Rows(i).Cells(1).Value, Nothing, Nothing, Nothing)
                n += 1
            End If
        Next
        Dim msg As String = ""

        ' With nothing left, the message is shown, `msg` stays empty, the text box is cleared and
        ' the count label reads "0".
        If n = 0 Then
            s_msg_noaward()
        Else
            If n > 0 Then
                ' `k` is reused as the loop index. Each number is joined with a newline except the
                ' last, so no blank line trails. For example, "03" and "11" give "03", a newline,
                ' then "11". `Val` then "#00" round-trips "07" to 7 and back to "07".
                For k = 1 To cal_blueresult.Count
                    If k <> cal_blueresult.Count Then
                        msg = msg & Val(cal_blueresult.Item(k)).ToString("#00") + vbNewLine
                    Else
                        msg = msg + Val(cal_blueresult.Item(k)).ToString("#00")
                    End If
                Next
            End If
        End If
        tbx_blue.Text = msg
        lb_blue_result.Text = n.ToString()

        ' Comparing a string with `Nothing` in VB treats it as empty, so this means "non-empty and
        ' more than eight numbers". The scroll bar is only ever turned on here, never off.
        If tbx_blue.Text <> Nothing And Val(lb_blue_result.Text) > 8 Then
            tbx_blue.ScrollBars = ScrollBars.Vertical
        End If

    End Sub

    '特别提示,注册信息异常
    Public Sub S_Msg_regdeviant()


        ' Only shows the message; nothing else is changed.
        MsgBox("程序注册信息不正常！" & vbCrLf & "请重新运行或重装程序后再试！" & _
        vbCrLf & "如自己无法解决此问题，请与作者联系！", _
        MsgBoxStyle.Information, "注册信息异常...")
    End Sub
#End Region

#Region "保存号码"
    Public Sub s_msg_noaward()
        ' Only informs the user; the caller carries on with an empty result.
        MsgBox("抱歉:" & vbCrLf & vbCrLf & _
                            "按照您设定的过滤条件," & vbCrLf & _
                            "无法找到符合您要求的蓝球!" & vbCrLf & vbCrLf & _
                            "请修改出号条件后再试!", MsgBoxStyle.Exclamation, _
                                            "条件更改...")
        Return
    End Sub
    Public Sub s_data_inputok()
        ' All three arrays leave index 0 unused, so the box number and ball number index them
        ' directly.
        Dim picturebox(15) As System.Windows.Forms.PictureBox
        picturebox(1) = Pb1
        picturebox(2) = Pb2
        picturebox(3) = Pb3
        picturebox(4) = Pb4
        picturebox(5) = Pb5
        picturebox(6) = Pb6
        picturebox(7) = Pb7
        picturebox(8) = Pb8
        picturebox(9) = Pb9
        picturebox(10) = Pb10
        picturebox(11) = Pb11
        picturebox(12) = Pb12
        picturebox(13) = Pb13
        picturebox(14) = Pb14
        picturebox(15) = Pb15
        '红球需要显示的数组
        Dim Num As Integer
        ' Red ball images are indexed by ball number from 1 to 33.
        Dim Imagefileredman_Get(33) As Bitmap
        Imagefileredman_Get(1) = My.Resources.r01
        Imagefileredman_Get(2) = My.Resources.r02
        Imagefileredman_Get(3) = My.Resources.r03
        Imagefileredman_Get(4) = My.Resources.r04
        Imagefileredman_Get(5) = My.Resources.r05
        Imagefileredman_Get(6) = My.Resources.r06
        Imagefileredman_Get(7) = My.Resources.r07
        Imagefileredman_Get(8) = My.Resources.r08
        Imagefileredman_Get(9) = My.Resources.r09
        Imagefileredman_Get(10) = My.Resources.r10
        Imagefileredman_Get(11) = My.Resources.r11
        Imagefileredman_Get(12) = My.Resources.r12
        Imagefileredman_Get(13) = My.Resources.r13
        Imagefileredman_Get(14) = My.Resources.r14
        Imagefileredman_Get(15) = My.Resources.r15
        Imagefileredman_Get(16) = My.Resources.r16
        Imagefileredman_Get(17) = My.Resources.r17
        Imagefileredman_Get(18) = My.Resources.r18
        Imagefileredman_Get(19) = My.Resources.r19
        Imagefileredman_Get(20) = My.Resources.r20
        Imagefileredman_Get(21) = My.Resources.r21
        Imagefileredman_Get(22) = My.Resources.r22
        Imagefileredman_Get(23) = My.Resources.r23
        Imagefileredman_Get(24) = My.Resources.r24
        Imagefileredman_Get(25) = My.Resources.r25
        Imagefileredman_Get(26) = My.Resources.r26
        Imagefileredman_Get(27) = My.Resources.r27
        Imagefileredman_Get(28) = My.Resources.r28
        Imagefileredman_Get(29) = My.Resources.r29
        Imagefileredman_Get(30) = My.Resources.r30
        Imagefileredman_Get(31) = My.Resources.r31
        Imagefileredman_Get(32) = My.Resources.r32
        Imagefileredman_Get(33) = My.Resources.r33
        ' 蓝球需要显则数组
        Dim Imagefileblueman_Get(16) As Bitmap
        ' Blue ball images are indexed by ball number from 1 to 16.
        Imagefileblueman_Get(1) = My.Resources.b1
        Imagefileblueman_Get(2) = My.Resources.b2
        Imagefileblueman_Get(3) = My.Resources.b3
        Imagefileblueman_Get(4) = My.Resources.b4
        Imagefileblueman_Get(5) = My.Resources.b5
        Imagefileblueman_Get(6) = My.Resources.b6
        Imagefileblueman_Get(7) = My.Resources.b7
        Imagefileblueman_Get(8) = My.Resources.b8
        Imagefileblueman_Get(9) = My.Resources.b9
        Imagefileblueman_Get(10) = My.Resources.b10
        Imagefileblueman_Get(11) = My.Resources.b11
        Imagefileblueman_Get(12) = My.Resources.b12
        Imagefileblueman_Get(13) = My.Resources.b13
        Imagefileblueman_Get(14) = My.Resources.b14
        Imagefileblueman_Get(15) = My.Resources.b15
        Imagefileblueman_Get(16) = My.Resources.b16
        Dim Num_Selected As Integer




        '显示球也是干掉自选的球号，确保是数字，并且放到数组中
        Dim T(15) As Integer
        ' `Val` turns empty or non-numeric text into 0. The checks below reject such input before
        ' `T` is used to index the image arrays.
        T(1) = Val(Me.T1.Text)
        T(2) = Val(Me.T2.Text)
        T(3) = Val(Me.T3.Text)
        T(4) = Val(Me.T4.Text)
        T(5) = Val(Me.T5.Text)
        T(6) = Val(Me.T6.Text)
        T(7) = Val(Me.T7.Text)
        T(8) = Val(Me.T8.Text)
        T(9) = Val(Me.T9.Text)
        T(10) = Val(Me.T10.Text)
        T(11) = Val(Me.T11.Text)
        T(12) = Val(Me.T12.Text)
        T(13) = Val(Me.T13.Text)
        T(14) = Val(Me.T14.Text)
        T(15) = Val(Me.T15.Text)

        '消息内容
        If Me.T1.Text = "" Or Me.T2.Text = "" Or Me.T3.Text = "" Or Me.T4.Text = "" Or Me.T5.Text = "" Or Me.T6.Text = "" _
            Or Me.T7.Text = "" Or Me.T8.Text = "" Or Me.T9.Text = "" Or Me.T10.Text = "" Or Me.T11.Text = "" Or Me.T12.Text = "" _
                    Or Me.T13.Text = "" Or Me.T14.Text = "" Or Me.T15.Text = "" Then
            MsgBox("数据不能为空!", MsgBoxStyle.Exclamation, "数据确认...")
            '消息内容
        ElseIf Not IsNumeric(Me.T1.Text) Or Not IsNumeric(Me.T2.Text) Or Not IsNumeric(Me.T3.Text) Or Not IsNumeric(Me.T4.Text) Or Not IsNumeric(Me.T5.Text) Or Not IsNumeric(Me.T6.Text) _
        Or Not IsNumeric(Me.T7.Text) Or Not IsNumeric(Me.T8.Text) Or Not IsNumeric(Me.T9.Text) Or Not IsNumeric(Me.T10.Text) Or Not IsNumeric(Me.T11.Text) Or Not IsNumeric(Me.T12.Text) _
            Or Not IsNumeric(Me.T13.Text) Or Not IsNumeric(Me.T14.Text) Or Not IsNumeric(Me.T15.Text) Then
            MsgBox("号码应为数字!", MsgBoxStyle.Exclamation, "数据确认...")
            '消息内容
        ElseIf Val(Me.T1.Text) < 1 Or Val(Me.T1.Text) > 28 Or Val(Me.T6.Text) < 6 Or Val(Me.T6.Text) > 33 Then
            MsgBox("红球太大或太小", MsgBoxStyle.Exclamation, "数据确认...")
        ElseIf Val(Me.T7.Text) < 1 Or Val(Me.T7.Text) > 28 Or Val(Me.T12.Text) < 6 Or Val(Me.T12.Text) > 33 Then
            MsgBox("红球太大或太小", MsgBoxStyle.Exclamation, "数据确认...")
            '消息内容
        ElseIf Val(Me.T1.Text) = Val(Me.T2.Text) Or Val(Me.T2.Text) = Val(Me.T3.Text) Or Val(Me.T3.Text) = Val(Me.T4.Text) _
            Or Val(Me.T4.Text) = Val(Me.T5.Text) Or Val(Me.T5.Text) = Val(Me.T6.Text) Then
            MsgBox("红球号码不会相等!", MsgBoxStyle.Exclamation, "数据确认...")
            '消息内容
        ElseIf Val(Me.T7.Text) = Val(Me.T8.Text) Or Val(Me.T8.Text) = Val(Me.T9.Text) Or Val(Me.T9.Text) = Val(Me.T10.Text) _
            Or Val(Me.T10.Text) = Val(Me.T11.Text) Or Val(Me.T11.Text) = Val(Me.T12.Text) Then
            MsgBox("红球号码不会相等!", MsgBoxStyle.Exclamation, "数据确认...")
            '消息内容
        ElseIf Val(Me.T2.Text) < Val(Me.T1.Text) Or Val(Me.T3.Text) < Val(Me.T2.Text) Or Val(Me.T4.Text) < Val(Me.T3.Text) _
            Or Val(Me.T5.Text) < Val(Me.T4.Text) Or Val(Me.T6.Text) < Val(Me.T5.Text) Then
            MsgBox("请按由小到大顺序录入红球数据!", MsgBoxStyle.Exclamation, "数据确认...")
            '消息内容
        ElseIf Val(Me.T8.Text) < Val(Me.T7.Text) Or Val(Me.T9.Text) < Val(Me.T8.Text) Or Val(Me.T10.Text) < Val(Me.T9.Text) _
            Or Val(Me.T11.Text) < Val(Me.T10.Text) Or Val(Me.T12.Text) < Val(Me.T11.Text) Then
            MsgBox("请按由小到大顺序录入红球数据!", MsgBoxStyle.Exclamation, "数据确认...")
            '消息内容
        ElseIf Val(Me.T13.Text) > 16 Or Val(Me.T14.Text) > 16 Or Val(Me.T15.Text) > 16 _
            Or Val(Me.T13.Text) < 1 Or Val(Me.T14.Text) < 1 Or Val(Me.T15.Text) < 1 Then
            MsgBox("蓝球太大或者太小!", MsgBoxStyle.Exclamation, "数据确认...")
        Else
            ' A final OK/Cancel prompt. Cancel returns at once without moving focus, while every
            ' failed check above falls through to `G_award.Select`.
            Dim Result As MsgBoxResult = MsgBox("提醒:" & vbCrLf & _
                                                "  预测结果与所选期号、已开奖数据密切相关!" & vbCrLf & _
                                                "  上述数据均会保存到数据库,以备查询!" & vbCrLf & vbCrLf & _
                                                "确认;" & vbCrLf & _
                                                "  期号与已开奖结果是否一致而且真实、对应?" & vbCrLf & vbCrLf & vbCrLf & _
                                                "  正确请按‘确定’,否则请按‘取消’!", _
                                                MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, _
                                                "谨慎操作...")
            If Result = MsgBoxResult.Ok Then
                ' Locking the issue combo keeps the issue fixed between confirming the numbers and
                ' the save, which reads `Cbx_qnum.Text`.
                Me.Cbx_qnum.Enabled = False
                S_dis_Tbxinput(0)
                s_dis_Pbxinput(1)
                ' All fifteen boxes first get red images, including boxes 13 to 15. That index is
                ' safe there because blues were checked to be 16 or less. The next loop then
                ' overwrites those three boxes with blue images.
                For Num = 1 To 15
                    picturebox(Num).Image = Imagefileredman_Get(T(Num))
                Next
                For Num_Selected = 13 To 15
                    picturebox(Num_Selected).Image = Imagefileblueman_Get(T(Num_Selected))
                Next

                ' `Btn_ok` stays disabled until `S_selawrddata` enables it again.
                Me.Btn_rec.Enabled = True
                Me.Btn_ok.Enabled = False

                s_rad_sel_cln()


                ' Runs after the radio reset, and `s_dis_calresult` clears the radios again before
                ' it checks the database file.
                s_dis_calresult()

            Else
                Exit Sub
            End If
        End If
        '把光焦点选择中号码选择试图
        Me.G_award.Select()
    End Sub

    Public Sub s_date_saverecord()
        ' The notice is always shown and the save always uses mode 0, which writes the smaller
        ' column set.
        MsgBox("提醒:" & vbCrLf & "  您使用的是未注册版," & vbCrLf & _
                                "  仅保存了已显示的有限数据!", MsgBoxStyle.Information, _
                                                "功能受限...")
        S_data_save(0)
    End Sub
    ''' <summary>
    ''' `s` chooses the prediction columns: 0 writes columns 3, 17 and 26, and 1 writes columns 3 to
    ''' 23 in odd steps plus 26 and 29. Any other value stores only the draw numbers. The three
    ''' previous issue ids are hard-coded for "2009001" to "2009003" because subtracting would cross
    ''' the year. Otherwise they are computed, e.g. "2009050" gives "2009049", "2009048" and
    ''' "2009047".
    ''' </summary>
    Public Sub S_data_save(ByVal s As Integer)
        Dim intd, intx As Integer
        Dim strqnum As String = Cbx_qnum.Text
        Dim snid_lastqa, snid_lastqb, snid_lastqc As String
        If strqnum = "2009001" Then
            snid_lastqa = "2008154"
            snid_lastqb = "2008153"
            snid_lastqc = "2008152"

        ElseIf strqnum = "2009002" Then
            snid_lastqa = "2009001"
            snid_lastqb = "2008154"
            snid_lastqc = "2008153"
        ElseIf strqnum = "2009003" Then
            snid_lastqa = "2009002"
            snid_lastqb = "2009001"
            snid_lastqc = "2008154"
        Else

            snid_lastqa = (Val(strqnum) - 1).ToString
            snid_lastqb = (Val(strqnum) - 2).ToString
            snid_lastqc = (Val(strqnum) - 3).ToString
        End If

        '准备保存表中数据
        For intd = 3 To KssqDataSet1.tb.Rows.Count - 1 Step 1
            If KssqDataSet1.tb.Rows(intd).Item(0).ToString = strqnum Then
                KssqDataSet1.tb.FindBysnid(snid_lastqb).Item(1) = _
                    T1.Text & " " & T2.Text & " " & T3.Text & " " & T4.Text & " " & T5.Text & " " & T6.Text
                KssqDataSet1.tb.FindBysnid(snid_lastqa).Item(1) = _
                    T7.Text & " " & T8.Text & " " & T9.Text & " " & T10.Text & " " & T11.Text & " " & T12.Text

                KssqDataSet1.tb.FindBysnid(snid_lastqc).Item(2) = T13.Text
                KssqDataSet1.tb.FindBysnid(snid_lastqb).Item(2) = T14.Text
                KssqDataSet1.tb.FindBysnid(snid_lastqa).Item(2) = T15.Text
            End If
        Next
        If s = 0 Then
            For intx = 3 To KssqDataSet1.tb.Rows.Count - 1 Step 1
                If KssqDataSet1.tb.Rows(intx).Item(0).ToString = strqnum Then
                    ' Column 3 is the `lb_w7` text after 18 spaces.
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(3) = _
                    Space(18) & lb_w7.Text

                    KssqDataSet1.tb.FindBysnid(strqnum).Item(17) = lb_sv_kdingw34.Text

                    ' Column 26 is rebuilt from three two-character pieces of `lb_sv_come13`, at
                    ' 1-based positions 22, 28 and 34. They follow 21 leading spaces and are
                    ' separated by four spaces each. `Mid` returns less or nothing when the label
                    ' text is shorter.
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(26) = Space(21) + _
                    Mid(lb_sv_come13.Text.ToString, 22, 2) + _
                    Space(4) + Mid(lb_sv_come13.Text.ToString, 28, 2) + _
                    Space(4) + Mid(lb_sv_come13.Text.ToString, 34, 2)

                End If
            Next
        ElseIf s = 1 Then
            For intx = 3 To KssqDataSet1.tb.Rows.Count - 1 Step 1
                If KssqDataSet1.tb.Rows(intx).Item(0).ToString = strqnum Then
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(3) = _
                    (Lb_wb1.Text + " " + Lb_wb2.Text + " " + Lb_wb3.Text + " " + Lb_wb4.Text + " " + _
                    Lb_wb5.Text + " " + Lb_wb6.Text + " " + Lb_wb7.Text)
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(5) = lb_sv_killred.Text
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(7) = Lb_sv_kfirst.Text
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(9) = Lb_sv_kfanal.Text
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(11) = Lb_sv_khewei.Text
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(13) = Lb_sv_ksouweihe.Text
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(15) = lb_sv_kdingw12.Text
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(17) = lb_sv_kdingw34.Text
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(19) = lb_sv_kdingw56.Text
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(21) = Lb_sv_kdingwsw.Text
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(23) = Lb_sv_redw.Text
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(26) = lb_sv_come13.Text
                    KssqDataSet1.tb.FindBysnid(strqnum).Item(29) = lb_sv_come12.Text
                End If
            Next
        End If
        ' The database update runs even when no row matched the issue.
        S_data_update()
    End Sub
    Public Sub S_data_update()
        ' The order matters. `Validate` commits the focused control's edit, `EndEdit` pushes
        ' pending binding-source edits into the table, and only then does `Update` write the
        ' table's changes through the adapter.
        Me.Validate()
        Me.TbBindingSource1.EndEdit()
        Me.TbTableAdapter1.Update(Me.KssqDataSet1.tb)
    End Sub
    Public Sub S_selawrddata()
        ' Comparing with `Nothing` means "combo text is non-empty". `F_mdb_null` may be called
        ' twice. A result of 0 shows the notice before `s_getwardnum`, 1 calls it silently, and
        ' any other value leaves both buttons unchanged.
        If Cbx_qnum.Text <> Nothing Then

            If F_mdb_null(Cbx_qnum.Text) = 0 Then
                MsgBox("提醒:" & vbCrLf & _
                    "  数据库中的开奖记录不完整!" & vbCrLf & _
                    "  请手动录入相关开奖结果。" & vbCrLf & vbCrLf & _
                    "技巧:" & vbCrLf & _
                    "  如在‘数据查询’中添加了完整信息," & vbCrLf & _
                    "  则开奖数据会自动导入!" & vbCrLf, _
                    MsgBoxStyle.Information, _
                    "请编辑开奖记录...")
                s_getwardnum()
                Btn_ok.Enabled = True
                Btn_rec.Enabled = True
            ElseIf F_mdb_null(Cbx_qnum.Text) = 1 Then
                s_getwardnum()
                Btn_ok.Enabled = True
                Btn_rec.Enabled = True
            End If


        End If
    End Sub
#End Region






End Class
