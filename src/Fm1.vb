' Runs the main window of a ball-number picking tool: on load it fills the tb table of
' KssqDataSet1 and focuses the issue combo box. Choosing an issue reloads the table, compares the
' clock with a fixed cutoff and passes 0 or 1 to S_time_yn. S_time_yn either disables the inputs
' or relabels the earlier-issue captions and resets and loads the inputs through helper calls.
' F_remain and F_remain_col subtract one set of numbers from another, F_mdb_null checks that the
' issues before the selected one have data, and the F_award functions turn radio-button choices
' into small integer codes.
Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

    Private Sub Fm1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TbTableAdapter1.FillBy2(Me.KssqDataSet1.tb) '并加载数据
        ' UserPaint with AllPaintingInWmPaint and DoubleBuffer makes the form paint into an
        ' off-screen buffer during WM_PAINT only, without a separate background erase.
        Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.DoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True) '禁止控件的闪烁

        Me.Icon = My.Resources.ssq
        ' Focus goes to the issue combo so an issue can be picked straight away.
        Me.Cbx_qnum.Select()
    End Sub

#Region " 退出程序确认 "
    Public Sub S_Fm1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Cancel is set first, so the form stays open unless the user clicks OK; then it closes and,
        ' as the main form, ends the program.
        e.Cancel = True
        If MsgBox("您确定退出?", vbOKCancel + vbQuestion, "有谱了...") = vbOK Then
            e.Cancel = False
        End If
    End Sub
#End Region

#Region "软件更新监察...."
    ''' <summary>
    ''' The page title alone decides the notice: the one matching title shows the red text, and any
    ''' other title, an empty one included, shows the black text.
    ''' </summary>
    Private Sub Web1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles Web1.DocumentCompleted
        Web1.Refresh()
        If Web1.DocumentTitle = "v551" Then
            lb_ad.ForeColor = Color.Red
            lb_ad.Text = "提醒:新版已出,请收取邮件..."
        Else
            lb_ad.ForeColor = Color.Black
            lb_ad.Text = "高效但易用,简单却神奇..."
        End If
    End Sub
#End Region

#Region " 期号控制判断 "
    ''' <summary>
    ''' The table is reloaded on every selection before the time check, so the helpers that
    ''' S_time_yn calls work on freshly filled rows.
    ''' </summary>
    Private Sub Cbx_qnum_Sel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbx_qnum.SelectedIndexChanged
        data.Close()
        Me.TbTableAdapter1.FillBy2(Me.KssqDataSet1.tb)
        Dim tNow As DateTime = Now()
        Dim tEnd As DateTime = New DateTime(2009, 4, 21, 20, 31, 59)
        If DateTime.Compare(tNow, tEnd) < 0 Then
            S_time_yn(1)
        ElseIf DateTime.Compare(tNow, tEnd) > 0 Then
            S_time_yn(0)
        End If

        ' Only issue 2008115 writes a fixed set of fifteen values into T1 to T15; any other issue
        ' leaves those boxes as they are.
        If Cbx_qnum.Text = "2008115" Then
            T1.Text = "03"
            T2.Text = "04"
            T3.Text = "05"
            T4.Text = "16"
            T5.Text = "20"
            T6.Text = "30"
            T7.Text = "02"
            T8.Text = "08"
            T9.Text = "15"
            T10.Text = "16"
            T11.Text = "22"
            T12.Text = "28"
            T13.Text = "03"
            T14.Text = "13"
            T15.Text = "10"
        End If
    End Sub

    ''' <summary>
    ''' t is 0 or 1, and any other value does nothing. With 0, the combo is emptied and disabled
    ''' along with both buttons, so no further issue can be chosen. With 1, the selected issue
    ''' decides the captions: the red labels name the issues two and one before it, and the blue
    ''' labels name the issues three, two and one before it.
    ''' </summary>
    Public Sub S_time_yn(ByVal t As Integer)
        If t = 0 Then
            MsgBox("踏遍青山人未老," & Chr(13) + Chr(10) & "程序新版更好!" & Chr(13) + Chr(10) & Chr(13) + Chr(10) & "升级是免费的!" & Chr(13) + Chr(10) & "请访问程序主页,下载新版程序文件.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "该升级了...")
            Me.Cbx_qnum.Items.Clear()
            Me.Cbx_qnum.Enabled = False
            Me.Btn_ok.Enabled = False
            Me.Btn_rec.Enabled = False
            Exit Sub
        ElseIf t = 1 Then
            ' The placeholder text means no issue is chosen, so it is cleared, the inputs are set
            ' to mode 1, the radio choice is cleared and both buttons are disabled.
            If (Cbx_qnum.Text = "期号呢?") Then
                MsgBox("——老大别急!" + Chr(13) + Chr(10) + "期号和大奖肯定会如期而至!" + Chr(13) + Chr(10) + "如果期号用完,请及时更新程序。" + Chr(13) + Chr(10) + Chr(13) + Chr(10) + "特别提醒:" + Chr(13) + Chr(10) + "所有用户均可免费升级到最新版本!" + Chr(13) + Chr(10) + Chr(13) + Chr(10) + "如何升级?" + Chr(13) + Chr(10) + "您不妨去查阅‘操作帮助’...", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "关于期号...")
                Me.Cbx_qnum.Text = Nothing
                S_dis_Tbxinput(1)
                s_rad_sel_cln()
                Me.Btn_ok.Enabled = False
                Me.Btn_rec.Enabled = False
                Exit Sub
            ElseIf Cbx_qnum.Text = "2009001" Then
                lb_qnum_redward2.Text = "A.第2008153期红球:"
                Lb_qnum_redward1.Text = "B.第2008154期红球:"
                Lb_qnum_blueward3.Text = "a.第2008152期:"
                Lb_qnum_blueward2.Text = "b.第2008153期:"
                Lb_qnum_blueward1.Text = "c.第2008154期:"
                s_rad_sel_cln()
                S_dis_Tbxinput(2)
                S_selawrddata()
            ElseIf Cbx_qnum.Text = "2009002" Then
                lb_qnum_redward2.Text = "A.第2008154期红球:"
                Lb_qnum_redward1.Text = "B.第2009001期红球:"
                Lb_qnum_blueward3.Text = "a.第2008153期:"
                Lb_qnum_blueward2.Text = "b.第2008154期:"
                Lb_qnum_blueward1.Text = "c.第2009001期:"
                s_rad_sel_cln()
                S_dis_Tbxinput(2)
                S_selawrddata()
            ElseIf Cbx_qnum.Text = "2009003" Then
                lb_qnum_redward2.Text = "A.第2009001期红球:"
                Lb_qnum_redward1.Text = "B.第2009002期红球:"
                Lb_qnum_blueward3.Text = "a.第2008154期:"
                Lb_qnum_blueward2.Text = "b.第2009001期:"
                Lb_qnum_blueward1.Text = "c.第2009002期:"
                s_rad_sel_cln()
                S_dis_Tbxinput(2)
                S_selawrddata()

            ElseIf (Cbx_qnum.Text <> "期号呢?") And (Cbx_qnum.Text <> Nothing) And (Cbx_qnum.Text <> "2009001") And Cbx_qnum.Text <> "2009002" And Cbx_qnum.Text <> "2009003" Then
                ' Subtracting from the text converts it to a number: for 2009010 the red labels
                ' read 2009008 and 2009009, and the blue labels 2009007, 2009008 and 2009009.
                lb_qnum_redward2.Text = "A.第" & (Cbx_qnum.Text - 2) & "期红球:"
                Lb_qnum_redward1.Text = "B.第" & (Cbx_qnum.Text - 1) & "期红球:"
                Lb_qnum_blueward3.Text = "a.第" & (Cbx_qnum.Text - 3) & "期:"
                Lb_qnum_blueward2.Text = "b.第" & (Cbx_qnum.Text - 2) & "期:"
                Lb_qnum_blueward1.Text = "c.第" & (Cbx_qnum.Text - 1) & "期:"
                s_rad_sel_cln()
                S_dis_Tbxinput(2)
                S_selawrddata()
            End If
        End If
    End Sub
#End Region

#Region "去掉红蓝相同选项的红蓝球。"
    ''' <summary>
    ''' Returns the distinct values of r2, as produced by F_sort_delditto, that are not in r1.
    ''' Matches are first overwritten with the marker 88, so an 88 already in r2 is dropped as well.
    ''' Because r2 is an array, the caller's array gets the markers too. F_sort_delditto is called
    ''' again on each pass, and its results are indexed from 1.
    ''' </summary>
    Public Function F_remain(ByVal r1() As Integer, ByVal r2() As Integer)
        Dim rb As Integer
        Dim rc As Integer
        Dim b As Integer
        Dim col As Collection
        Dim a() As Integer
        For rb = 1 To F_sort_delditto(r1).count
            For b = 0 To (r2.Length - 1)
                If r2(b) = F_sort_delditto(r1)(rb) Then r2(b) = 88
            Next
        Next

        col = New Collection
        For rc = 1 To F_sort_delditto(r2).count
            If F_sort_delditto(r2)(rc) <> 88 Then
                col.Add(F_sort_delditto(r2)(rc))
            End If
        Next
        ' If nothing is left, col.Count - 1 is -1 and ReDim gives an empty array.
        ReDim a(col.Count - 1)
        For b = 0 To (col.Count - 1)
            a(b) = col.Item(b + 1)
        Next
        Return a
    End Function

    ''' <summary>
    ''' Keeps each r2 item that equals no r1 item, duplicates included. The kept items are copied
    ''' into a zero-based array, passed through F_sort_delditto, and the results are copied into a
    ''' new collection.
    ''' </summary>
    Public Function F_remain_col(ByVal r1 As Collection, ByVal r2 As Collection)
        Dim rb As Integer
        Dim rc As Integer
        Dim b As Integer
        Dim col As Collection

        Dim col_temp = New Collection
        Dim a() As Integer
        For rc = 1 To r2.Count
            For rb = 1 To r1.Count
                If r2(rc) = r1(rb) Then Exit For
            Next
            ' The inner loop ends with rb past r1.Count only when no r1 value matched.
            If rb > r1.Count Then col_temp.Add(r2(rc))
        Next

        col = New Collection
        ' An empty col_temp gives an empty array here, and the returned collection is then empty.
        ReDim a(col_temp.Count - 1)
        For rc = 1 To col_temp.Count
            a(rc - 1) = col_temp.Item(rc)
        Next
        For b = 1 To (F_sort_delditto(a).count)
            col.Add(F_sort_delditto(a)(b))
        Next

        Return col
    End Function
#End Region

#Region "判断红蓝球期数是否存在。"
    ''' <summary>
    ''' The argument is replaced by the combo text, so the check always concerns the selected issue.
    ''' It returns 1 when that issue's row is found and columns 1 and 2 of the previous two issues,
    ''' plus column 2 of the third previous issue, are all non-null. Otherwise it returns 0,
    ''' including when the issue's row is not found.
    ''' </summary>
    Public Function F_mdb_null(ByVal q As String)
        q = Me.Cbx_qnum.Text
        Dim qhmun1 As String
        Dim qhmun2 As String
        Dim qhmun3 As String
        If q = "2009001" Then '2009001.
            qhmun1 = "2008154"
            qhmun2 = "2008153"
            qhmun3 = "2008152"
        ElseIf q = "2009002" Then '2009002.
            qhmun1 = "2009001"
            qhmun2 = "2008154"
            qhmun3 = "2008153"
        ElseIf q = "2009003" Then '2009003.
            qhmun1 = "2009002"
            qhmun2 = "2009001"
            qhmun3 = "2008154"
        Else
            ' Val turns the text into a number, so 2009010 gives 2009009, 2009008 and 2009007.
            qhmun1 = (Val(q) - 1).ToString
            qhmun2 = (Val(q) - 2).ToString
            qhmun3 = (Val(q) - 3).ToString
        End If


        Dim i As Integer
        Dim f As Integer
        ' The scan starts at row index 3, and if the issue appears more than once, the last match
        ' sets f.
        For i = 3 To (KssqDataSet1.tb.Rows.Count - 1)
            If KssqDataSet1.tb.Rows(i).Item(0).ToString = q Then
                If IsDBNull(KssqDataSet1.tb.FindBysnid(qhmun1)(1)) Or IsDBNull(KssqDataSet1.tb.FindBysnid(qhmun2)(1)) Or IsDBNull(KssqDataSet1.tb.FindBysnid(qhmun1)(2)) Or IsDBNull(KssqDataSet1.tb.FindBysnid(qhmun2)(2)) Or IsDBNull(KssqDataSet1.tb.FindBysnid(qhmun3)(2)) Then
                    f = 0 '前几期红球或蓝球不存在。
                Else : f = 1  '前几期红球存在,蓝球存在。
                End If
            End If
        Next
        Return f

    End Function
#End Region

#Region "汇集选奖,兑奖信息。"
    ''' <summary>
    ''' Returns the index 0 to 2 of the checked button among Rad_y0, Rad_y1 and Rad_y2, or -1 when
    ''' none is checked.
    ''' </summary>
    Public Function F_award_rad012()
        '选奖说明.
        Dim ib(2) As RadioButton, aa As Integer
        ib(0) = Rad_y0
        ib(1) = Rad_y1
        ib(2) = Rad_y2
        aa = -1
        For i As Integer = 0 To 2
            If ib(i).Checked Then
                aa = i
            End If
        Next
        Return aa
    End Function

    ''' <summary>
    ''' Rad_x is tested first: checked gives 0, otherwise Rad_d checked gives 1, and neither gives
    ''' -1.
    ''' </summary>
    Public Function F_award_raddx()
        Dim ib(1) As RadioButton, aa As Integer
        ib(0) = Rad_x
        ib(1) = Rad_d
        aa = -1
        If ib(0).Checked = True Then
            aa = 0
        ElseIf ib(1).Checked = True Then
            aa = 1
        End If
        Return aa
    End Function

    ''' <summary>
    ''' Same coding as F_award_raddx, with 0 for Rad_r, 1 for Rad_j and -1 when neither is checked.
    ''' </summary>
    Public Function F_award_radjr()
        Dim rad(1) As RadioButton, jr As Integer
        rad(0) = Rad_r
        rad(1) = Rad_j
        If rad(0).Checked = True Then
            jr = 0
        ElseIf rad(1).Checked = True Then
            jr = 1
        Else
            jr = -1
        End If
        Return jr
    End Function

    ''' <summary>
    ''' Reads the seventh character of the issue text, so 2009003 gives 3. Val yields 0 when the
    ''' text is shorter than seven characters or that character is not a digit.
    ''' </summary>
    Public Function F_qinum()
        Dim qi As Integer
        qi = Val(Mid(Cbx_qnum.Text, 7, 1))
        Return qi
    End Function
#End Region


End Class
