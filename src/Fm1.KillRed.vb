Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

#Region "过滤定蓝――选项与过滤"
    ''' <summary>
    ''' Empties the blue list and the shown result, so no result stands next to options it was not
    ''' computed with.
    ''' </summary>
    Public Sub s_dataG_null()
        Dgw1.Rows.Clear()
        tbx_blue.Text = ""
        lb_blue_result.Text = "？"
    End Sub

    'The twelve radios of G_award, in their five groups.
    Function F_award_rads() As RadioButton()
        Return New RadioButton() {Rad_j, Rad_r, Rad_d, Rad_x, Rad_z, Rad_h, Rad_y0, Rad_y1, Rad_y2, Rad_killa, Rad_killb, Rad_killab}
    End Function

    ''' <summary>
    ''' 全清 is enabled while any radio of G_award is checked.
    ''' </summary>
    Public Sub s_rad_btnstation()
        Dim rad As RadioButton() = F_award_rads()
        Dim k As Integer
        btn_rad_cln.Enabled = False
        For k = 0 To rad.Length - 1
            If rad(k).Checked Then btn_rad_cln.Enabled = True
        Next
    End Sub

    ''' <summary>
    ''' Unchecks every radio of G_award. The buttons are set after the loop, because each unchecked
    ''' radio raises CheckedChanged and s_rad_btnstation.
    ''' </summary>
    Public Sub s_rad_sel_cln()
        Dim rad As RadioButton() = F_award_rads()
        Dim k As Integer
        For k = 0 To rad.Length - 1
            rad(k).Checked = False
        Next
        Btn_rad_selall.Enabled = True
        btn_rad_cln.Enabled = False
    End Sub

    ''' <summary>
    ''' Checks one button of each of the five groups: odd, big, prime, remainder 0 and both killed groups.
    ''' </summary>
    Public Sub S_rad_selec_all()
        Rad_j.Checked = True
        Rad_d.Checked = True
        Rad_z.Checked = True
        Rad_y0.Checked = True
        Rad_killab.Checked = True
        Btn_rad_selall.Enabled = False
        btn_rad_cln.Enabled = True
    End Sub

    ''' <summary>
    ''' Adds 1 to the counter cell of every Dgw1 row whose ball the ban hits.
    ''' </summary>
    Private Sub s_vaward_count(ByVal banned As Func(Of Integer, Boolean))
        Dim i As Integer
        For i = 0 To Dgw1.RowCount - 1
            If banned(CInt(Val(Dgw1.Rows(i).Cells(1).Value))) Then
                Dgw1.Rows(i).Cells(2).Value = Val(Dgw1.Rows(i).Cells(2).Value) + 1
            End If
        Next
    End Sub

    '1 = 杀大 (9-16), 2 = 杀小 (1-8), 0 = no ban.
    Public Sub s_vaward_dx(ByVal idx As Integer)
        s_vaward_count(Function(b) (idx = 1 And b > 8) Or (idx = 2 And b < 9))
    End Sub

    '1 = 杀奇, 2 = 杀偶, 0 = no ban.
    Public Sub s_vaward_jr(ByVal idx As Integer)
        s_vaward_count(Function(b) (idx = 1 And b Mod 2 = 1) Or (idx = 2 And b Mod 2 = 0))
    End Sub

    '1 = 杀质 (1, 2, 3, 5, 7, 11, 13), 2 = 杀合 (the rest), 0 = no ban.
    Public Sub s_vaward_zh(ByVal idx As Integer)
        Dim prime As Integer() = {1, 2, 3, 5, 7, 11, 13}
        s_vaward_count(Function(b) (idx = 1 And Array.IndexOf(prime, b) >= 0) Or (idx = 2 And Array.IndexOf(prime, b) < 0))
    End Sub

    '0, 1, 2 = 杀除3余0, 1, 2; 3 = no ban.
    Public Sub s_vaward_012(ByVal idx As Integer)
        s_vaward_count(Function(b) b Mod 3 = idx)
    End Sub

    '1 = 杀蓝A组 (lb_w1-lb_w7), 2 = 杀蓝B组 (Lb_wb1-Lb_wb7), 3 = both, 0 = no ban.
    Public Sub s_vaward_ab(ByVal idx As Integer)
        Dim lb As Label() = {lb_w1, lb_w2, lb_w3, lb_w4, lb_w5, lb_w6, lb_w7, Lb_wb1, Lb_wb2, Lb_wb3, Lb_wb4, Lb_wb5, Lb_wb6, Lb_wb7}
        Dim kill As New List(Of Integer)
        Dim k As Integer
        For k = 0 To 13
            If (k < 7 And (idx = 1 Or idx = 3)) Or (k >= 7 And (idx = 2 Or idx = 3)) Then kill.Add(Val(lb(k).Text))
        Next
        s_vaward_count(Function(b) kill.Contains(b))
    End Sub
#End Region

#Region "导入开奖数据"
    ''' <summary>
    ''' The reverse of S_data_save: T1-T6 take the reds of two periods back, T7-T12 the reds of the
    ''' previous period, T13-T15 the blues of three, two and one periods back. A missing value leaves
    ''' its box empty.
    ''' </summary>
    Public Sub s_getwardnum()
        Dim tb As TextBox() = {Nothing, T1, T2, T3, T4, T5, T6, T7, T8, T9, T10, T11, T12, T13, T14, T15}
        Dim q As Integer = Val(Cbx_qnum.Text)
        Dim row As DataRow
        Dim k As Integer
        For k = 1 To 15
            If k <= 12 Then
                row = KssqDataSet1.tb.FindBysnid((q - 2 + (k - 1) \ 6).ToString)
                If row IsNot Nothing Then tb(k).Text = Mid(row(1).ToString, 1 + ((k - 1) Mod 6) * 3, 2)
            Else
                row = KssqDataSet1.tb.FindBysnid((q - 16 + k).ToString)
                If row IsNot Nothing Then tb(k).Text = row(2).ToString
            End If
        Next
    End Sub
#End Region

#Region "杀红球"
    ''' <summary>
    ''' The red half of the calculation, in S_kill_blue's manner: last digits of sums of the entered
    ''' draws plus fixed offsets and the period digit. It fills the storage labels that S_data_save
    ''' writes and the data window scores, shows the pictures, and ends the calculation.
    ''' </summary>
    Sub S_kill_red()
        Dim T(15) As Integer
        Dim k As Integer
        Dim tb As TextBox() = {Nothing, T1, T2, T3, T4, T5, T6, T7, T8, T9, T10, T11, T12, T13, T14, T15}
        For k = 1 To 15
            T(k) = Val(tb(k).Text)
        Next
        Dim a As Integer = F_qinum()
        Dim none(0) As Integer
        Dim off As Integer() = {0, 8, 16, 23}

        '本期杀红: four distinct reds, one from each part of 1-33.
        Dim kr(3) As Integer
        kr(0) = F_wei(T(1) + T(7) + a) + 1
        kr(1) = F_wei(T(2) + T(8) + 3) + 11
        kr(2) = F_wei(T(3) + T(9) + T(13)) + 21
        kr(3) = F_wei(T(6) + T(12) + a + 7) + 24
        Dim killred As Integer() = F_sort_anynumber(none, 33, kr, 4)
        lb_sv_killred.Text = F_join(killred)

        '首码不出 (1-10), 尾码不出 (24-33), 绝杀和尾, 杀首尾合.
        Lb_sv_kfirst.Text = (F_wei(T(1) + T(7) + T(14)) + 1).ToString("#00")
        Lb_sv_kfanal.Text = (F_wei(T(6) + T(12) + a) + 24).ToString("#00")
        Lb_sv_khewei.Text = F_wei(T(7) + T(8) + T(9) + T(10) + T(11) + T(12) + a + 3).ToString
        Lb_sv_ksouweihe.Text = F_wei(T(7) + T(12) + T(15)).ToString

        '定位不同出: two different numbers of one part, smaller first.
        lb_sv_kdingw12.Text = F_pair(F_wei(T(1) + T(7) + a) + 1, F_wei(T(1) + T(7) + a + 3) + 1)
        lb_sv_kdingw34.Text = F_pair(F_wei(T(3) + T(9) + T(14)) + 10, F_wei(T(3) + T(9) + T(14) + 5) + 10)
        lb_sv_kdingw56.Text = F_pair(F_wei(T(5) + T(11) + a) + 23, F_wei(T(5) + T(11) + a + 7) + 23)
        Lb_sv_kdingwsw.Text = F_pair(F_wei(T(1) + T(12) + a) + 1, F_wei(T(6) + T(7) + T(15)) + 24)

        '本期红尾: three distinct tails.
        Dim w As Integer() = {F_wei(T(7) + T(8) + a), F_wei(T(9) + T(10) + T(13)), F_wei(T(11) + T(12) + T(15))}
        w = F_sort_anynumber(none, 10, w, 3)
        Dim redw As String = F_sort_str(w(0), w(1), w(2))
        Lb_sv_redw.Text = Mid(redw, 1, 1) & " " & Mid(redw, 2, 1) & " " & Mid(redw, 3, 1)

        '选红 A 组 (12) and B 组 (7): distinct reds, none of them killed.
        Dim ca(11), cb(6) As Integer
        For k = 0 To 11
            ca(k) = F_wei(T(k + 1) + T(13 + k Mod 3) + a) + 1 + off(k Mod 4)
        Next
        For k = 0 To 6
            cb(k) = F_wei(T(12 - k) + T(15 - k Mod 3) + a + 5) + 1 + off(k Mod 4)
        Next
        Dim come13 As Integer() = F_sort_anynumber(killred, 33, ca, 12)
        lb_sv_come13.Text = F_join(come13)
        lb_sv_come12.Text = F_join(F_sort_anynumber(killred, 33, cb, 7))

        'Pictures: the unregistered version shows a ball only where s_date_saverecord keeps the value.
        Dim pic_r As Bitmap() = F_redball()
        Dim g As Control
        For Each box As GroupBox In {G_kred, G_comered}
            For Each g In box.Controls
                If TypeOf g Is PictureBox Then g.Visible = True : CType(g, PictureBox).Image = pic_r(34)
            Next
        Next
        Pbx_nosame3.Image = pic_r(Val(Mid(lb_sv_kdingw34.Text, 1, 2)))
        Pbx_nosame4.Image = pic_r(Val(Mid(lb_sv_kdingw34.Text, 4, 2)))
        Pbx_fred8.Image = pic_r(come13(7))
        Pbx_fred10.Image = pic_r(come13(9))
        Pbx_fred12.Image = pic_r(come13(11))

        '算号完成
        Lb_save_sn.Text = "ok"
        Btn_reddadi.Enabled = True
    End Sub

    'The last digit of x, as S_kill_blue takes it.
    Function F_wei(ByVal x As Integer) As Integer
        Return x - Int(x / 10) * 10
    End Function

    'Two numbers as "NN NN", smaller first.
    Function F_pair(ByVal x As Integer, ByVal y As Integer) As String
        Return CInt(F_sort_two(x, y, 0)).ToString("#00") & " " & CInt(F_sort_two(x, y, 1)).ToString("#00")
    End Function

    'Numbers as "NN NN ... NN".
    Function F_join(ByVal r() As Integer) As String
        Dim s As String = ""
        Dim k As Integer
        For k = 0 To r.Length - 1
            If k > 0 Then s = s & " "
            s = s & r(k).ToString("#00")
        Next
        Return s
    End Function
#End Region

    ''' <summary>
    ''' 操作帮助: the steps of the main window.
    ''' </summary>
    Public Sub s_helps()
        MsgBox("操作步骤:" & vbCrLf & _
               "  1.在‘期号’中选择要计算的期号;" & vbCrLf & _
               "  2.录入前三期开奖号码:A、B为前两期红球,a、b、c为前三期蓝球;" & vbCrLf & _
               "    数据库中已有的开奖记录会自动导入;" & vbCrLf & _
               "  3.按‘确定’算号,结果显示后自动保存到数据库;" & vbCrLf & _
               "  4.按‘重录’清除全部内容,重新开始;" & vbCrLf & _
               "  5.‘过滤定蓝’、‘推荐’与‘模拟出蓝’须在算号之后使用;" & vbCrLf & _
               "  6.‘数据查询’中可录入开奖结果,查看历次预测的对错与走势。" & vbCrLf & vbCrLf & _
               "如何升级:" & vbCrLf & _
               "  访问‘程序主页’,下载新版程序文件,所有用户均可免费升级。", _
               MsgBoxStyle.Information, "操作帮助...")
    End Sub

End Class
