' Holds the main form's event handlers and helpers. The helpers are image tables that map a ball
' number straight to its picture, and small integer sorting and de-duplication routines. The
' handlers serve the form's buttons, entry boxes, radio buttons and menu items. F_sort_anynumber
' builds on F_sort_delditto, which builds on F_Sort_dx, and S_Sort_dataDX sorts arrays in place
' for them. Several handlers act only when Lb_save_sn.Text is "ok", so that label's text gates
' those actions. The entry boxes T1 to T15 hand focus along in order, and every radio change runs
' the same two reset calls.
Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns a 35-slot Bitmap array indexed by ball number. Slots 1 to 33 hold d01 to d33, slot
    ''' 34 holds a separate image and slot 0 stays Nothing, so a caller can index by the number
    ''' itself with no offset.
    ''' </summary>
    Function F_redball()
        Dim pic_r(34) As Bitmap
        pic_r(1) = My.Resources.d01
        pic_r(2) = My.Resources.d02
        pic_r(3) = My.Resources.d03
        pic_r(4) = My.Resources.d04
        pic_r(5) = My.Resources.d05
        pic_r(6) = My.Resources.d06
        pic_r(7) = My.Resources.d07
        pic_r(8) = My.Resources.d08
        pic_r(9) = My.Resources.d09
        pic_r(10) = My.Resources.d10
        pic_r(11) = My.Resources.d11
        pic_r(12) = My.Resources.d12
        pic_r(13) = My.Resources.d13
        pic_r(14) = My.Resources.d14
        pic_r(15) = My.Resources.d15
        pic_r(16) = My.Resources.d16
        pic_r(17) = My.Resources.d17
        pic_r(18) = My.Resources.d18
        pic_r(19) = My.Resources.d19
        pic_r(20) = My.Resources.d20
        pic_r(21) = My.Resources.d21
        pic_r(22) = My.Resources.d22
        pic_r(23) = My.Resources.d23
        pic_r(24) = My.Resources.d24
        pic_r(25) = My.Resources.d25
        pic_r(26) = My.Resources.d26
        pic_r(27) = My.Resources.d27
        pic_r(28) = My.Resources.d28
        pic_r(29) = My.Resources.d29
        pic_r(30) = My.Resources.d30
        pic_r(31) = My.Resources.d31
        pic_r(32) = My.Resources.d32
        pic_r(33) = My.Resources.d33
        pic_r(34) = My.Resources.que
        Return pic_r
    End Function
    ''' <summary>
    ''' Same layout as F_redball on a smaller range: slots 1 to 16 hold b1 to b16, slot 17 holds the
    ''' extra image and slot 0 stays Nothing.
    ''' </summary>
    Function F_blueball()
        'blue......
        Dim pic_b(17) As Bitmap
        pic_b(1) = My.Resources.b1
        pic_b(2) = My.Resources.b2
        pic_b(3) = My.Resources.b3
        pic_b(4) = My.Resources.b4
        pic_b(5) = My.Resources.b5
        pic_b(6) = My.Resources.b6
        pic_b(7) = My.Resources.b7
        pic_b(8) = My.Resources.b8
        pic_b(9) = My.Resources.b9
        pic_b(10) = My.Resources.b10
        pic_b(11) = My.Resources.b11
        pic_b(12) = My.Resources.b12
        pic_b(13) = My.Resources.b13
        pic_b(14) = My.Resources.b14
        pic_b(15) = My.Resources.b15
        pic_b(16) = My.Resources.b16
        pic_b(17) = My.Resources.que
        Return pic_b
    End Function
    ''' <summary>
    ''' Returns the three numbers as one string in ascending order. The six branches cover every
    ''' ordering, and ties match the first branch that fits, so the result is never Nothing.
    ''' Example: x=3, y=1, z=2 fails the first test (1&gt;=2) and passes the second, giving
    ''' y&amp;z&amp;x = "123". Multi-digit values are joined with no separator.
    ''' </summary>
    Function F_sort_str(ByVal x As Integer, ByVal y As Integer, ByVal z As Integer)
        Dim y_str As String = Nothing
        If x >= y And y >= z Then
            y_str = z.ToString & y.ToString & x.ToString
        ElseIf x >= z And z >= y Then
            y_str = y.ToString & z.ToString & x.ToString
        ElseIf y >= x And x >= z Then
            y_str = z.ToString & x.ToString & y.ToString
        ElseIf y >= z And z >= x Then
            y_str = x.ToString & z.ToString & y.ToString
        ElseIf z >= x And x >= y Then
            y_str = y.ToString & x.ToString & z.ToString
        ElseIf z >= y And y >= x Then
            y_str = x.ToString & y.ToString & z.ToString
        End If


        Return y_str
    End Function
    ''' <summary>
    ''' Returns the smaller of x and y when s is 0 and the larger for any other s. Example: x=4,
    ''' y=7, s=0 gives 4; s=1 gives 7.
    ''' </summary>
    Function F_sort_two(ByVal x As Integer, ByVal y As Integer, ByVal s As Integer)
        Dim sml, bg As Integer
        If x <= y Then
            sml = x
        ElseIf y <= x Then
            sml = y
        End If
        If x >= y Then
            bg = x
        ElseIf y >= x Then
            bg = y
        End If
        If s = 0 Then Return sml Else Return bg
    End Function
    ''' <summary>
    ''' Bubble sort. Each inner pass walks from the end toward index 0, so the smallest unsorted
    ''' value sinks to the front. The outer loop stops early once a pass makes no swap. Arrays are
    ''' references, so R is sorted in place for the caller as well, and the copied xr is what gets
    ''' returned. An empty array skips both loops and returns an empty array.
    ''' </summary>
    Public Function F_Sort_dx(ByVal R() As Integer)
        Dim i, j, k, t As Integer
        Dim ExchangeFlag As Boolean
        k = 0
        For i = k To R.Length - 1
            ExchangeFlag = False
            For j = R.Length - 2 To 0 Step -1
                If R(j + 1) < R(j) Then
                    t = R(j + 1)
                    R(j + 1) = R(j)
                    R(j) = t
                    ExchangeFlag = True
                End If
            Next
            If Not ExchangeFlag Then
                Exit For
            End If
        Next
        Dim xr(R.Length - 1) As Integer
        For k = 0 To R.Length - 1
            xr(k) = R(k)
        Next
        Return xr
    End Function

    ''' <summary>
    ''' Returns a 1-based Collection of the distinct values of r in ascending order. Each F_Sort_dx
    ''' call re-sorts r, which is already in order after the first call, and returns a fresh copy to
    ''' read from. Example: {5,2,5,3} sorts to {2,3,5,5}. Pairs (2,3) and (3,5) add 2 and 3, the
    ''' pair (5,5) is skipped, and the final element adds 5, giving {2,3,5}. An empty r returns an
    ''' empty Collection.
    ''' </summary>
    Function F_sort_delditto(ByVal r() As Integer)
        Dim R_list As New Collection
        Dim k, t1 As Integer
        If F_Sort_dx(r).Length = 1 Then
            R_list.Add(r(0))
            Return R_list
        ElseIf F_Sort_dx(r).Length > 1 Then
            ' The loop compares each element with its successor and keeps it only where they
            ' differ, so the last element of every run of equal values is added separately after
            ' the loop.
            t1 = F_Sort_dx(r).Length - 2
            For k = 0 To t1
                If F_Sort_dx(r)(k) <> F_Sort_dx(r)(k + 1) Then
                    R_list.Add(F_Sort_dx(r)(k))
                End If
            Next
            R_list.Add(F_Sort_dx(r)(F_Sort_dx(r).Length - 1))
            Return R_list
        Else
            Return R_list
        End If


    End Function
    ''' <summary>
    ''' Builds a sorted array of exactly total numbers. It takes the distinct values of myResult
    ''' that are not in rkill, then pads with pool numbers found in neither list. The pool is 0 to 9
    ''' when s is 10, otherwise 1 to s. The value 88 marks a removed entry throughout, so 88 must
    ''' not occur as a real number. myResult is also changed in place for the caller.
    ''' </summary>
    Function F_sort_anynumber(ByVal rkill() As Integer, ByVal s As Integer, ByVal myResult() As Integer, ByVal total As Integer)
        Dim i, j, k, l As Integer
        Dim r_max, f_max As Integer
        Dim myrs(s - 1) As Integer
        For k = 0 To s - 1
            If s = 10 Then
                myrs(k) = k
            Else
                myrs(k) = k + 1
            End If
        Next
        ' Marks pool numbers that appear in rkill or in myResult as 88. Whatever stays unmarked
        ' becomes the padding list.
        For i = 0 To myrs.Length - 1
            For j = 0 To rkill.Length - 1
                If myrs(i) = rkill(j) Then
                    myrs(i) = 88
                End If
            Next
        Next
        For i = 0 To myrs.Length - 1
            For j = 0 To myResult.Length - 1
                If myrs(i) = myResult(j) Then
                    myrs(i) = 88
                End If
            Next
        Next
        f_max = -1
        For l = 0 To myrs.Length - 1
            If myrs(l) > f_max And myrs(l) <> 88 Then
                r_max = myrs(l)
            End If
        Next
        Dim cbz_list As New Collection
        ' cbz_list keeps the remaining pool numbers in ascending order, because myrs was built in
        ' ascending order.
        For k = 0 To myrs.Length - 1
            If myrs(k) <> 88 Then cbz_list.Add(myrs(k))
        Next
        Dim R_list As New Collection
        ' Excluded numbers inside myResult are also turned into 88. Sorting then pushes these
        ' markers to the end, since 88 is larger than any pool value.
        For i = 0 To myResult.Length - 1
            For j = 0 To rkill.Length - 1
                If myResult(i) = rkill(j) Then myResult(i) = 88
            Next
        Next
        S_Sort_dataDX(myResult)
        Dim ip As Integer = 0
        For n = 0 To myResult.Length - 1
            If myResult(n) = 88 Then
                ip = ip + 1
            End If
        Next
        ' When every entry of myResult was excluded, R_list gets only r_max, the last unmarked
        ' pool number found by the scan above.
        If ip = myResult.Length Then
            R_list.Add(r_max)
        Else
            For n = 1 To F_sort_delditto(myResult).count
                If F_sort_delditto(myResult)(n) <> 88 Then
                    R_list.Add(F_sort_delditto(myResult)(n))
                End If
            Next
        End If

        Dim cbz_result() As Integer
        ' If there are enough kept values, the smallest total of them are copied. Otherwise the
        ' copy is padded from cbz_list, starting at position R_list.Count+1. Worked example: s=10,
        ' rkill={3}, myResult={5,3,5}, total=3. cbz_list becomes {0,1,2,4,6,7,8,9} and R_list
        ' becomes {5}. Padding reads cbz_list(2)=1 and cbz_list(3)=2, and the sorted result is
        ' {1,2,5}.
        If R_list.Count >= total Then
            ReDim cbz_result(total - 1)
            For n = 0 To total - 1
                cbz_result(n) = R_list(n + 1)
            Next
        Else
            ReDim cbz_result(total - 1)
            For n = 0 To R_list.Count - 1
                cbz_result(n) = R_list(n + 1)
            Next
            For n = R_list.Count + 1 To total
                cbz_result(n - 1) = cbz_list(n)
            Next
        End If
        S_Sort_dataDX(cbz_result)
        Return cbz_result
    End Function
    ''' <summary>
    ''' In-place bubble sort used where the caller's own array must end up sorted. It exits at once
    ''' for a single element.
    ''' </summary>
    Sub S_Sort_dataDX(ByVal R() As Integer)
        Dim i, j, t As Integer
        Dim ExchangeFlag As Boolean
        If R.Length = 1 Then Exit Sub
        For i = 0 To R.Length - 1
            ExchangeFlag = False
            For j = R.Length - 2 To 0 Step -1
                If R(j + 1) < R(j) Then
                    t = R(j + 1)
                    R(j + 1) = R(j)
                    R(j) = t
                    ExchangeFlag = True
                End If
            Next
            If Not ExchangeFlag Then
                Exit For
            End If
        Next

    End Sub


    ''' <summary>
    ''' Closes the data form before s_data_inputok runs.
    ''' </summary>
    Private Sub Btn_dataOk(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ok.Click
        data.Close()
        s_data_inputok()

    End Sub

    Private Sub Btn_Re(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rec.Click
        S_dis_cln_all()

    End Sub

    Private Sub btn_awardblues(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_awardblue.Click

        If Lb_save_sn.Text = "ok" Then
            MsgBox("抱歉:" & vbNewLine & vbNewLine & "此为注册版功能!", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "功能受限...")
        Else
            MsgBox("请先完成算号操作!", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "操作提醒...")
        End If
    End Sub

    Private Sub But_selall(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rad_selall.Click
        S_rad_selec_all()
    End Sub

    Private Sub But_cln(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rad_cln.Click
        s_rad_sel_cln()
    End Sub

    ''' <summary>
    ''' Clears the grid only when it has more than one row. The rest runs only after Lb_save_sn.Text
    ''' is "ok".
    ''' </summary>
    Private Sub Btn_reddadis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_reddadi.Click
        If Dgw1.RowCount > 1 Then Dgw1.RowCount = 0
        If Lb_save_sn.Text <> "ok" Then
            MsgBox("提醒:" & vbNewLine & "请先完成算号操作!", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "操作有误...")
            Exit Sub
        End If
        MsgBox("抱歉:" & vbNewLine & "此为注册版功能!", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "功能受限...")
        ' Slot 0 is Nothing, so n matches the box number. The F_redball(34) call indexes the
        ' returned array and shows that slot's image in each of the 13 boxes. The button is then
        ' disabled, so this fill happens once until something re-enables it.
        Dim pb As PictureBox() = {Nothing, Pbx_dadi1, Pbx_dadi2, Pbx_dadi3, Pbx_dadi4, Pbx_dadi5, Pbx_dadi6, Pbx_dadi7, Pbx_dadi8, Pbx_dadi9, Pbx_dadi10, Pbx_dadi11, Pbx_dadi12, Pbx_dadi13}
        Dim n As Integer
        For n = 1 To 13
            pb(n).Visible = True
            pb(n).Image = F_redball(34)
        Next
        Btn_reddadi.Enabled = False
    End Sub
#Region "录入框与过滤选项"
    ''' <summary>
    ''' Auto-advance: once T1 reaches its MaxLength, focus moves to T2. Any text already in T2 is
    ''' selected so the next keystrokes replace it. T2 to T14 follow the same pattern down the
    ''' chain.
    ''' </summary>
    Private Sub T1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1.TextChanged
        If T1.TextLength = T1.MaxLength Then
            If T2.Text <> "" Then
                T2.SelectAll()
            End If
            T2.Focus()
        End If
    End Sub

    Private Sub T2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2.TextChanged

        If T2.TextLength = T2.MaxLength Then
            If T3.Text <> "" Then
                T3.SelectAll()
            End If
            T3.Focus()
        End If
    End Sub

    Private Sub T3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3.TextChanged


        If T3.TextLength = T3.MaxLength Then
            If T4.Text <> "" Then
                T4.SelectAll()
            End If
            T4.Focus()
        End If

    End Sub

    Private Sub T4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T4.TextChanged

        If T4.TextLength = T4.MaxLength Then
            If T5.Text <> "" Then
                T5.SelectAll()
            End If
            T5.Focus()
        End If

    End Sub

    Private Sub T5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T5.TextChanged
        If T5.TextLength = T5.MaxLength Then
            If T6.Text <> "" Then
                T6.SelectAll()
            End If
            T6.Focus()
        End If
    End Sub

    Private Sub T6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T6.TextChanged
        If T6.TextLength = T6.MaxLength Then
            If T7.Text <> "" Then
                T7.SelectAll()
            End If
            T7.Focus()
        End If
    End Sub

    Private Sub T7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T7.TextChanged
        If T7.TextLength = T7.MaxLength Then
            If T8.Text <> "" Then
                T8.SelectAll()
            End If
            T8.Focus()
        End If
    End Sub

    Private Sub T8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T8.TextChanged
        If T8.TextLength = T8.MaxLength Then
            If T9.Text <> "" Then
                T9.SelectAll()
            End If
            T9.Focus()
        End If
    End Sub

    Private Sub T9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T9.TextChanged
        If T9.TextLength = T9.MaxLength Then
            If T10.Text <> "" Then
                T10.SelectAll()
            End If
            T10.Focus()
        End If
    End Sub

    Private Sub T10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T10.TextChanged
        If T10.TextLength = T10.MaxLength Then
            If T11.Text <> "" Then
                T11.SelectAll()
            End If
            T11.Focus()
        End If
    End Sub

    Private Sub T11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T11.TextChanged
        If T11.TextLength = T11.MaxLength Then
            If T12.Text <> "" Then
                T12.SelectAll()
            End If
            T12.Focus()
        End If
    End Sub

    Private Sub T12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T12.TextChanged
        If T12.TextLength = T12.MaxLength Then
            If T13.Text <> "" Then
                T13.SelectAll()
            End If
            T13.Focus()
        End If
    End Sub

    Private Sub T13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T13.TextChanged
        If T13.TextLength = T13.MaxLength Then

            If T14.Text <> "" Then
                T14.SelectAll()
            End If
            T14.Focus()
        End If

    End Sub

    Private Sub T14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T14.TextChanged
        If T14.TextLength = T14.MaxLength Then

            If T15.Text <> "" Then
                T15.SelectAll()
            End If
            T15.Focus()
        End If

    End Sub

    ''' <summary>
    ''' T15 is the last box, so a full entry moves focus to the OK button instead.
    ''' </summary>
    Private Sub T15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T15.TextChanged
        If T15.TextLength = T15.MaxLength Then
            Btn_ok.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Comparing a String with Nothing in Visual Basic also matches the empty string, so clearing
    ''' the box hides its scroll bars.
    ''' </summary>
    Private Sub tbx_blue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbx_blue.TextChanged
        If tbx_blue.Text = Nothing Then tbx_blue.ScrollBars = ScrollBars.None
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the radio button being unchecked and for the one being
    ''' checked, so switching within a group runs these two resets twice. Every radio handler below
    ''' does the same.
    ''' </summary>
    Private Sub Rad_d_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_d.CheckedChanged
        s_rad_btnstation()
        s_dataG_null()
    End Sub


    Private Sub Rad_x_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_x.CheckedChanged
        s_rad_btnstation()
        s_dataG_null()
    End Sub

    Private Sub Rad_j_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_j.CheckedChanged
        s_rad_btnstation()
        s_dataG_null()
    End Sub

    Private Sub Rad_r_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_r.CheckedChanged
        s_rad_btnstation()
        s_dataG_null()
    End Sub

    Private Sub Rad_z_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_z.CheckedChanged
        s_rad_btnstation()
        s_dataG_null()
    End Sub

    Private Sub Rad_h_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_h.CheckedChanged
        s_rad_btnstation()
        s_dataG_null()
    End Sub

    Private Sub Rad_y0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_y0.CheckedChanged
        s_rad_btnstation()
        s_dataG_null()
    End Sub

    Private Sub Rad_y1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_y1.CheckedChanged
        s_rad_btnstation()
        s_dataG_null()
    End Sub

    Private Sub Rad_y2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_y2.CheckedChanged
        s_rad_btnstation()
        s_dataG_null()
    End Sub

    Private Sub Rad_killa_sel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_killa.CheckedChanged
        s_rad_btnstation()
        s_dataG_null()
    End Sub

    Private Sub Rad_killb_sel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_killb.CheckedChanged
        s_rad_btnstation()
        s_dataG_null()
    End Sub

    Private Sub Rad_killab_sel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_killab.CheckedChanged
        s_rad_btnstation()
        s_dataG_null()
    End Sub
#End Region

    ''' <summary>
    ''' Process.Start on a web address opens it in the system's default browser.
    ''' </summary>
    Private Sub Tool_home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_web.Click
        Dim pushButtonUrl As String = "http://www.numbertool.example"
        System.Diagnostics.Process.Start(pushButtonUrl)
    End Sub

    Private Sub Tool_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_about.Click
        about.ShowDialog()
    End Sub

    ''' <summary>
    ''' The data form is shown only if kssq.mdb exists in the startup folder. Calling Show, Activate
    ''' and setting WindowState to Normal brings an already open or minimised form to the front.
    ''' </summary>
    Private Sub Tool_data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_data.Click
        Dim strFileName As String = System.IO.Path.Combine(Application.StartupPath, "kssq.mdb")
        If My.Computer.FileSystem.FileExists(strFileName) Then
            data.Show()
            data.Activate()
            data.WindowState = FormWindowState.Normal
        Else
            MsgBox("数据库文件损坏或者已不存在!" & vbNewLine & "请重新安装程序后再试！", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "抱歉...")
        End If
    End Sub

    ''' <summary>
    ''' The modal award dialog opens only when Lb_save_sn.Text is "ok".
    ''' </summary>
    Private Sub Tool_award_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_award.Click
        If Lb_save_sn.Text <> "ok" Then
            MsgBox("请先完成算号操作!", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "操作提醒...")
            Exit Sub
        End If

        fm_award.ShowDialog()
    End Sub

    Private Sub Tool_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_help.Click
        s_helps()
    End Sub

    ''' <summary>
    ''' Sets all fifteen entry boxes to one state, chosen by n. 0 hides them. 1 clears, shows and
    ''' disables them on a grey background. 2 clears, shows and enables them on white. Any other n
    ''' leaves them unchanged, and slot 0 is Nothing so k matches the box number.
    ''' </summary>
    Sub S_dis_Tbxinput(ByVal n As Integer)
        Dim tb As TextBox() = {Nothing, T1, T2, T3, T4, T5, T6, T7, T8, T9, T10, T11, T12, T13, T14, T15}
        Dim k As Integer
        For k = 1 To 15
            If n = 0 Then
                tb(k).Visible = False
            ElseIf n = 1 Then
                tb(k).Text = ""
                tb(k).Visible = True
                tb(k).Enabled = False
                tb(k).BackColor = Color.Gainsboro
            ElseIf n = 2 Then
                tb(k).Text = ""
                tb(k).Visible = True
                tb(k).Enabled = True
                tb(k).BackColor = Color.White
            End If
        Next
    End Sub
    ''' <summary>
    ''' Mode 0 drops each picture and hides the box. Mode 1 shows and enables the boxes but keeps
    ''' whatever image they already hold. Other values do nothing.
    ''' </summary>
    Sub s_dis_Pbxinput(ByVal n As Integer)
        Dim pb As PictureBox() = {Nothing, Pb1, Pb2, Pb3, Pb4, Pb5, Pb6, Pb7, Pb8, Pb9, Pb10, Pb11, Pb12, Pb13, Pb14, Pb15}
        Dim k As Integer
        For k = 1 To 15
            If n = 0 Then
                pb(k).Image = Nothing
                pb(k).Visible = False
            ElseIf n = 1 Then
                pb(k).Visible = True
                pb(k).Enabled = True
            End If
        Next
    End Sub


End Class
