Imports kssq

''' <summary>
''' Drives the main window through period choice, input checks, calculation, the blue-ball filter
''' and the toolbar, using one fixed set of fifteen numbers. Queued answers decide the confirmation
''' questions, and recorded messages are compared by title and text. Results are checked both on the
''' window and as stored in kssq.mdb. Calculate leaves the window in its calculated state with the
''' period box locked, and the filter, recommendation and toolbar tests build on that state.
''' </summary>
Module MainWindowTests
    ''' <summary>
    ''' Two six-red draws and three blues: for period 2009050 the reds are saved as 2009048 and
    ''' 2009049, and the blues 03, 13 and 10 as 2009047 to 2009049.
    ''' </summary>
    Const Draws As String = "03 04 05 16 20 30 02 08 15 16 22 28 03 13 10"

    Public Sub TestPeriodExpiryLocksTheBoxAndBothButtons()
        Dim f As Fm1 = MainWindow()
        f.Cbx_qnum.SelectedIndex = f.Cbx_qnum.FindStringExact("2009050")
        Pump(100)
        Messages("该升级了...")
        Same(0, f.Cbx_qnum.Items.Count, "periods left")
        Check(Not f.Cbx_qnum.Enabled And Not f.Btn_ok.Enabled And Not f.Btn_rec.Enabled, "box and buttons locked")
    End Sub

    Public Sub TestPeriodNamesPreviousDrawsAndImportsThem()
        SaveDraws("2009047 01 02 03 04 05 06 07", "2009048 08 09 10 11 12 13 14", "2009049 15 16 17 18 19 20 16")
        Dim f As Fm1 = MainWindow()
        ChoosePeriod(f, "2009050")
        Messages()
        ' The red labels name the two periods before 2009050, and the blue labels name the three
        ' before it.
        Same("A.第2009048期红球: B.第2009049期红球: a.第2009047期: b.第2009048期: c.第2009049期:", _
             String.Join(" ", f.lb_qnum_redward2.Text, f.Lb_qnum_redward1.Text, f.Lb_qnum_blueward3.Text, f.Lb_qnum_blueward2.Text, f.Lb_qnum_blueward1.Text), "labels")
        ' The expected text is the reds of 2009048, then the reds of 2009049, then the blues of
        ' 2009047 to 2009049.
        Same("08 09 10 11 12 13 15 16 17 18 19 20 07 14 16", String.Join(" ", {f.T1, f.T2, f.T3, f.T4, f.T5, f.T6, f.T7, f.T8, f.T9, f.T10, f.T11, f.T12, f.T13, f.T14, f.T15}.Select(Function(t) t.Text)), "imported draws")
        Check(f.T1.Enabled And f.T15.Enabled And f.Btn_ok.Enabled And f.Btn_rec.Enabled, "boxes and buttons enabled")
    End Sub

    Public Sub TestPeriodWithIncompleteRecordRemindsAndPlaceholderResets()
        Dim f As Fm1 = MainWindow()
        ChoosePeriod(f, "2009060")
        ' 2009060 has no complete stored record, so the boxes open empty for typing instead of
        ' being filled from earlier draws.
        Messages("请编辑开奖记录...")
        Check(f.T1.Text = "" And f.T1.Enabled And f.Btn_ok.Enabled, "empty boxes to fill")
        f.Cbx_qnum.Text = "期号呢?"
        ' A period box holding the placeholder text counts as no period: a message appears, then
        ' every input is reset.
        f.S_time_yn(1)
        Messages("关于期号...")
        Check(f.Cbx_qnum.Text = "" And Not f.T1.Enabled And Not f.Btn_ok.Enabled And Not f.Btn_rec.Enabled, "inputs reset")
    End Sub

    Public Sub TestCalculateShowsBallsKillsAndSaves()
        Dim f As Fm1 = MainWindow()
        Calculate(f, "2009050", Draws)
        Messages("谨慎操作...", "功能受限...")
        Check({f.Pb1, f.Pb13, f.Pb15}.All(Function(p) p.Visible And p.Image IsNot Nothing), "the fifteen balls")
        Check({f.Pbx_blu7, f.Pbx_kred1, f.Pbx_nosame3, f.Pbx_fred12, f.Pbx_sred7}.All(Function(p) p.Visible And p.Image IsNot Nothing), "kill pictures")
        Same("ok", f.Lb_save_sn.Text, "calculation flag")
        Check(f.Btn_reddadi.Enabled And Not f.Btn_ok.Enabled And Not f.Cbx_qnum.Enabled, "buttons after the calculation")
        Dim row As DataRow = Stored("2009050")
        ' The saved blue sits after 18 spaces, the width of six two-digit numbers with their
        ' separators.
        Same(Space(18) & f.lb_w7.Text, row(3), "saved blue")
        Same(f.lb_sv_kdingw34.Text, row(17), "saved 3/4 pair")
        ' Tokens of the A group are three characters wide, so offsets 21, 27 and 33 are tokens 7,
        ' 9 and 11; the padding keeps each token at the same offset in the stored text.
        Same(Space(21) & f.lb_sv_come13.Text.Substring(21, 2) & Space(4) & f.lb_sv_come13.Text.Substring(27, 2) & Space(4) & f.lb_sv_come13.Text.Substring(33, 2), row(26), "saved A group")
        Same("03 04 05 16 20 30|02 08 15 16 22 28", Stored("2009048")(1) & "|" & Stored("2009049")(1), "saved reds")
        Same("03 13 10", String.Join(" ", Stored("2009047")(2), Stored("2009048")(2), Stored("2009049")(2)), "saved blues")
        Dim r1 As New Collection, r2 As New Collection
        r1.Add(1) : r1.Add(2) : r2.Add(2) : r2.Add(3)
        ' With {1, 2} and {2, 3}, F_remain_col keeps the values of the second list that are
        ' missing from the first, here 3.
        Same("3", String.Join(" ", CType(f.F_remain_col(r1, r2), Collection).Cast(Of Object)()), "F_remain_col drops every value of the first list")
    End Sub

    Public Sub TestCalculateCancelChangesNothing()
        Dim f As Fm1 = MainWindow()
        ChoosePeriod(f, "2009050")
        Shown.Clear()
        Enter(f, Draws)
        Answers.Enqueue(DialogResult.Cancel)
        f.Btn_ok.PerformClick()
        Messages("谨慎操作...")
        Check(f.Btn_ok.Enabled And f.T1.Visible And Not f.Pb1.Visible And f.Lb_save_sn.Text <> "ok", "nothing shown")
        ' Neither the blue column of the period nor the red column of 2009049 was written.
        Check(IsDBNull(Stored("2009050")(3)) And IsDBNull(Stored("2009049")(1)), "nothing saved")
    End Sub

    Public Sub TestCalculateStopsOnEachInvalidInput()
        Dim f As Fm1 = MainWindow()
        ChoosePeriod(f, "2009050")
        Dim cases As String()() = {
            New String() {"03 04 05 16 20 30 02 08 15 16 22 28 03 13 ", "数据不能为空!"},
            New String() {"03 04 05 16 20 30 02 08 15 16 22 28 03 13 1a", "号码应为数字!"},
            New String() {"29 30 31 32 33 34 02 08 15 16 22 28 03 13 10", "红球太大或太小"},
            New String() {"03 04 05 16 20 30 02 08 15 16 22 40 03 13 10", "红球太大或太小"},
            New String() {"03 04 04 16 20 30 02 08 15 16 22 28 03 13 10", "红球号码不会相等!"},
            New String() {"03 04 05 16 20 30 02 08 15 15 22 28 03 13 10", "红球号码不会相等!"},
            New String() {"03 05 04 16 20 30 02 08 15 16 22 28 03 13 10", "请按由小到大顺序录入红球数据!"},
            New String() {"03 04 05 16 20 30 02 15 08 16 22 28 03 13 10", "请按由小到大顺序录入红球数据!"},
            New String() {"03 04 05 16 20 30 02 08 15 16 22 28 03 17 10", "蓝球太大或者太小!"},
            New String() {"03 04 05 16 20 30 02 08 15 16 22 28 00 13 10", "蓝球太大或者太小!"}}
        ' The cases reach both six-red groups and both ends of the blue range, 17 and 00. The 30
        ' followed by 02 at the boundary between the groups is accepted, so order is checked
        ' within each group only.
        For Each c As String() In cases
            Shown.Clear()
            Enter(f, c(0))
            f.Btn_ok.PerformClick()
            Same("数据确认...|" & c(1), String.Join(" / ", Shown.ToArray()), "message for " & c(0))
            ' After each error the OK button stays enabled and no ball is shown, so the next case
            ' can run at once.
            Check(f.Btn_ok.Enabled And Not f.Pb1.Visible, "stopped for " & c(0))
        Next
    End Sub

    Public Sub TestKillRedFollowsTheDrawsAndKeepsItsFormats()
        Dim f As Fm1 = MainWindow()
        Calculate(f, "2009050", Draws)
        Dim first As String = f.lb_sv_killred.Text & "|" & f.lb_sv_come13.Text & "|" & f.lb_sv_come12.Text & "|" & f.Lb_sv_redw.Text
        ' The first input repeats the calculation; the other two change the reds and blues to show
        ' that the checks hold beyond one draw.
        For Each numbers As String In {Draws, "01 09 14 22 27 33 05 06 18 24 29 31 16 01 08", "10 11 12 13 14 15 20 21 22 23 24 25 09 09 09"}
            Enter(f, numbers)
            f.S_kill_red()
            Dim kill As Integer() = f.lb_sv_killred.Text.Split(" "c).Select(Function(s) CInt(s)).ToArray()
            Check(kill.Length = 4 And kill.Distinct().Count() = 4 And kill.All(Function(k) k >= 1 And k <= 33) And kill.SequenceEqual(kill.OrderBy(Function(k) k)), "four killed reds: " & f.lb_sv_killred.Text)
            For Each group As Label In {f.lb_sv_come13, f.lb_sv_come12}
                Dim reds As Integer() = group.Text.Split(" "c).Select(Function(s) CInt(s)).ToArray()
                Check(reds.Length = If(group Is f.lb_sv_come13, 12, 7) And reds.Distinct().Count() = reds.Length And reds.SequenceEqual(reds.OrderBy(Function(k) k)), "group " & group.Text)
                Check(reds.All(Function(r) r >= 1 And r <= 33 And Not kill.Contains(r)), "no killed red in " & group.Text)
            Next
            ' The first of six ascending reds can be at most 28 (33 minus the five larger reds),
            ' and the last at least 6.
            Check(Val(f.Lb_sv_kfirst.Text) >= 1 And Val(f.Lb_sv_kfirst.Text) <= 28 And Val(f.Lb_sv_kfanal.Text) >= 6 And Val(f.Lb_sv_kfanal.Text) <= 33, "first and last")
            Check(f.Lb_sv_khewei.Text Like "#" And f.Lb_sv_ksouweihe.Text Like "#", "one-digit tails")
            For Each pair As Label In {f.lb_sv_kdingw12, f.lb_sv_kdingw34, f.lb_sv_kdingw56, f.Lb_sv_kdingwsw}
                Check(pair.Text Like "## ##" AndAlso Val(pair.Text.Substring(0, 2)) < Val(pair.Text.Substring(3)), "pair " & pair.Text)
            Next
            Dim w As String() = f.Lb_sv_redw.Text.Split(" "c)
            Check(f.Lb_sv_redw.Text Like "# # #" And w.Distinct().Count() = 3, "red tails " & f.Lb_sv_redw.Text)
        Next
        ' The state after the third input must differ from the first calculation in at least one
        ' of the four labels.
        Check(first <> f.lb_sv_killred.Text & "|" & f.lb_sv_come13.Text & "|" & f.lb_sv_come12.Text & "|" & f.Lb_sv_redw.Text, "other draws give other results")
    End Sub

    Public Sub TestResetReturnsToStartAndClosesDataWindow()
        Dim f As Fm1 = MainWindow()
        Calculate(f, "2009050", Draws)
        f.Tool_data.PerformClick()
        Pump(100)
        Check(Application.OpenForms("data") IsNot Nothing, "data window open")
        f.Btn_rec.PerformClick()
        Pump(100)
        Check(Application.OpenForms("data") Is Nothing, "data window closed")
        Check(f.Cbx_qnum.Text = "" And f.Cbx_qnum.Enabled And f.lb_qnum_redward2.Text = "A.第 ? 期红球:" And f.Lb_save_sn.Text = "", "period reset")
        Check(Not f.Btn_ok.Enabled And Not f.Btn_rec.Enabled And Not f.Btn_reddadi.Enabled, "buttons off")
        Check(Not f.Pb1.Visible And Not f.Pbx_kred1.Visible And Not f.Lb_per1.Visible And f.T1.Visible And Not f.T1.Enabled And f.T1.Text = "", "pictures hidden, boxes empty")
    End Sub

    Public Sub TestBlueFilterRadiosSelectAllAndClear()
        Dim f As Fm1 = MainWindow()
        f.Rad_h.Checked = True
        Check(f.btn_rad_cln.Enabled, "clear enabled by a radio")
        f.btn_rad_cln.PerformClick()
        Check(Not f.Rad_h.Checked And Not f.btn_rad_cln.Enabled And f.Btn_rad_selall.Enabled, "all cleared")
        f.Btn_rad_selall.PerformClick()
        Check(f.Rad_j.Checked And f.Rad_d.Checked And f.Rad_z.Checked And f.Rad_y0.Checked And f.Rad_killab.Checked, "one of each group")
        Check(Not f.Btn_rad_selall.Enabled And f.btn_rad_cln.Enabled, "buttons after select all")
    End Sub

    Public Sub TestDingLanAsksForCalculationThenStaysRegistered()
        Dim f As Fm1 = MainWindow()
        f.btn_awardblue.PerformClick()
        Messages("操作提醒...")
        Calculate(f, "2009050", Draws)
        Shown.Clear()
        f.btn_awardblue.PerformClick()
        ' Line breaks are normalised to CR LF before comparing, so breaks that are LF only or
        ' doubled CR still match.
        Same("功能受限...|抱歉:" & vbCrLf & vbCrLf & "此为注册版功能!", String.Join(" / ", Shown.ToArray()).Replace(vbLf, vbCrLf).Replace(vbCr & vbCr, vbCr), "registered-version message")
    End Sub

    Public Sub TestBlueFilterListsExactlyTheBallsNoBanHits()
        Dim f As Fm1 = MainWindow()
        Calculate(f, "2009050", Draws)
        Messages("谨慎操作...", "功能受限...")
        Dim a As Integer() = {f.lb_w1, f.lb_w2, f.lb_w3, f.lb_w4, f.lb_w5, f.lb_w6, f.lb_w7}.Select(Function(l) CInt(l.Text)).ToArray()
        Dim b As Integer() = {f.Lb_wb1, f.Lb_wb2, f.Lb_wb3, f.Lb_wb4, f.Lb_wb5, f.Lb_wb6, f.Lb_wb7}.Select(Function(l) CInt(l.Text)).ToArray()
        ' This list of primes up to 16 includes 1, so 1 counts among the primes in the
        ' expectations.
        Dim prime As Integer() = {1, 2, 3, 5, 7, 11, 13}
        ' Each case pairs the radios to check with the balls from 1 to 16 that must remain; for
        ' example, Rad_x with Rad_r leaves the odd balls above 8: 09, 11, 13 and 15.
        Dim cases As Object()() = {
            New Object() {New RadioButton() {f.Rad_d}, CType(Function(n As Integer) n <= 8, Func(Of Integer, Boolean))},
            New Object() {New RadioButton() {f.Rad_x, f.Rad_r}, CType(Function(n As Integer) n > 8 And n Mod 2 = 1, Func(Of Integer, Boolean))},
            New Object() {New RadioButton() {f.Rad_j, f.Rad_h}, CType(Function(n As Integer) n Mod 2 = 0 And prime.Contains(n), Func(Of Integer, Boolean))},
            New Object() {New RadioButton() {f.Rad_z, f.Rad_y1}, CType(Function(n As Integer) Not prime.Contains(n) And n Mod 3 <> 1, Func(Of Integer, Boolean))},
            New Object() {New RadioButton() {f.Rad_y0, f.Rad_killa}, CType(Function(n As Integer) n Mod 3 <> 0 And Not a.Contains(n), Func(Of Integer, Boolean))},
            New Object() {New RadioButton() {f.Rad_y2, f.Rad_killb}, CType(Function(n As Integer) n Mod 3 <> 2 And Not b.Contains(n), Func(Of Integer, Boolean))},
            New Object() {New RadioButton() {f.Rad_killab}, CType(Function(n As Integer) Not a.Contains(n) And Not b.Contains(n), Func(Of Integer, Boolean))}}
        For Each c As Object() In cases
            f.s_rad_sel_cln()
            For Each r As RadioButton In CType(c(0), RadioButton())
                r.Checked = True
            Next
            f.s_cal_blues()
            ' The expected balls, two digits each, are compared with the lines of tbx_blue joined
            ' by commas, and their number with the count label.
            Dim expected As Integer() = Enumerable.Range(1, 16).Where(CType(c(1), Func(Of Integer, Boolean))).ToArray()
            Dim names As String = String.Join("+", CType(c(0), RadioButton()).Select(Function(r) r.Name))
            Same(String.Join(",", expected.Select(Function(n) n.ToString("00"))), f.tbx_blue.Text.Replace(vbCrLf, ",").Replace(vbLf, ","), "balls left by " & names)
            Same(expected.Length.ToString(), f.lb_blue_result.Text, "count left by " & names)
        Next
        f.s_rad_sel_cln()
        ' The even balls up to 8 that are in the prime list leave only 2, and Rad_y2 drops it for
        ' remainder 2, so nothing is left.
        f.Rad_d.Checked = True : f.Rad_j.Checked = True : f.Rad_h.Checked = True : f.Rad_y2.Checked = True
        f.s_cal_blues()
        Messages("条件更改...")
        Same("0", f.lb_blue_result.Text, "nothing left")
        f.Rad_z.Checked = True
        ' Checking any further radio clears the list and the grid and sets the count to a
        ' full-width question mark.
        Check(f.tbx_blue.Text = "" And f.lb_blue_result.Text = "？" And f.Dgw1.RowCount = 0, "a new option empties the result")
    End Sub

    Public Sub TestRecommendRemindsThenShowsQuestionMarks()
        Dim f As Fm1 = MainWindow()
        ' The handler is invoked directly because PerformClick raises Click only on a button that
        ' can be selected.
        GetType(Fm1).GetMethod("Btn_reddadis_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {f.Btn_reddadi, EventArgs.Empty})
        Messages("操作有误...")
        Calculate(f, "2009050", Draws)
        Shown.Clear()
        f.Btn_reddadi.PerformClick()
        Messages("功能受限...")
        Check({f.Pbx_dadi1, f.Pbx_dadi7, f.Pbx_dadi13}.All(Function(p) p.Visible And p.Image IsNot Nothing), "13 pictures")
        Check(Not f.Btn_reddadi.Enabled, "button off")
    End Sub

    Public Sub TestToolbarOpensDataHelpAboutAndSimulation()
        Dim f As Fm1 = MainWindow()
        f.Tool_data.PerformClick()
        Pump(100)
        Check(Application.OpenForms("data") IsNot Nothing AndAlso Application.OpenForms("data").Visible, "data window shown")
        f.Tool_help.PerformClick()
        Messages("操作帮助...")
        Dim aboutTitle As String = Nothing
        ' The queued action reads the title and icon of the about dialog, then closes the dialog
        ' with its OK button so Tool_about can return.
        Later.Enqueue(Sub()
                          Dim d As kssq.about = CType(Application.OpenForms("about"), kssq.about)
                          aboutTitle = d.Lb_title.Text & "|" & (d.Icon IsNot Nothing)
                          d.Btn_about_ok.PerformClick()
                      End Sub)
        f.Tool_about.PerformClick()
        Same("大亨双色球算号器 v5.50|True", aboutTitle, "about dialog")
        f.Tool_award.PerformClick()
        Messages("操作提醒...")
        Calculate(f, "2009050", Draws)
        Shown.Clear()
        Dim killed As String = Nothing
        Later.Enqueue(Sub()
                          Dim d As fm_award = CType(Application.OpenForms("fm_award"), fm_award)
                          killed = String.Join(" ", {d.lb_w1, d.lb_w2, d.lb_w3, d.lb_w4, d.lb_w5, d.lb_w6, d.lb_w7}.Select(Function(l) l.Text))
                          d.DialogResult = DialogResult.Cancel
                      End Sub)
        f.Tool_award.PerformClick()
        ' The kill labels of the simulation dialog must show the B group of the main window.
        Same(String.Join(" ", {f.Lb_wb1, f.Lb_wb2, f.Lb_wb3, f.Lb_wb4, f.Lb_wb5, f.Lb_wb6, f.Lb_wb7}.Select(Function(l) l.Text)), killed, "B group in the dialog")
        ' With kssq.mdb moved away, opening the data window shows an error message; Finally puts
        ' the file back so later tests find it.
        IO.File.Move(Db("kssq.mdb"), Db("kssq.away"))
        Try
            f.Tool_data.PerformClick()
            Messages("抱歉...")
        Finally
            IO.File.Move(Db("kssq.away"), Db("kssq.mdb"))
        End Try
    End Sub

    Public Sub TestFullBoxesMoveTheCaretOn()
        Dim f As Fm1 = MainWindow()
        ChoosePeriod(f, "2009060")
        f.T1.Focus()
        f.T1.Text = "03"
        Check(f.T2.Focused, "T1 full moves to T2")
        f.T12.Text = "28"
        Check(f.T13.Focused, "T12 full moves to T13")
        f.T15.Text = "10"
        Check(f.Btn_ok.Focused, "T15 full moves to the OK button")
    End Sub

    Public Sub TestClosingCancelKeepsTheWindow()
        Dim f As Fm1 = MainWindow()
        Answers.Enqueue(DialogResult.Cancel)
        f.Close()
        Pump(100)
        Messages("有谱了...")
        Check(f.Visible And Not f.IsDisposed, "window kept")
    End Sub
End Module
