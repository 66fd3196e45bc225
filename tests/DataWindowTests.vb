Imports kssq

''' <summary>
''' Opens the data window over kssq.mdb and checks its grid, its seven views and the pictures
''' computed for a draw. DataEntryTests then drives the period box and the seven entry boxes: the
''' validation messages, saving with its overwrite question, and the hit-and-miss marks written once
''' a draw is entered. Draws are typed into the boxes, saved through the buttons and read back from
''' the database to see what was stored.
''' </summary>
Module DataWindowTests
    Public Sub TestDataWindowOpensFilledInOrderOnViewOne()
        SaveDraws("2009041 01 02 03 04 05 06 07")
        Dim d As data = DataWindow()
        ' The grid holds the same 116 draws the adapter test counts, ordered by snid from 2009039
        ' to 2009154.
        Same(116, d.TbDataGridView.Rows.Count, "grid rows")
        Same("2009039", d.TbDataGridView.Rows(0).Cells(0).Value, "first row")
        Same("2009154", d.TbDataGridView.Rows(115).Cells(0).Value, "last row")
        ' Row 2 is 2009041, two places after 2009039, and it shows the draw saved before the
        ' window opened.
        Same("01 02 03 04 05 06", d.TbDataGridView.Rows(2).Cells(1).Value, "saved draw")
        Check(Not d.Btn_kredblue.Enabled And d.btn_nosame.Enabled And d.Lb_d_kred.Visible And d.TbDataGridView.Columns(3).Visible And Not d.TbDataGridView.Columns(15).Visible, "view 1")
    End Sub

    Public Sub TestSevenViewsShowTheirColumnsAndPaintTheirPictures()
        SaveDraws("2009041 01 02 03 04 05 06 07", "2009042 08 11 17 22 28 33 16")
        Dim d As data = DataWindow()
        Dim buttons As Button() = {d.Btn_kredblue, d.btn_nosame, d.btn_cmred, d.btn_weikuago, d.Btn_zshired, d.Btn_zshiblue, d.Btn_zshiccui}
        Dim firstColumn As Integer() = {3, 15, 26, 32, 52, 85, 101}
        Dim labels As Label() = {d.Lb_d_kred, d.Lb_d_nosame12, d.Lb_d_cfirst, d.Lb_h0, d.Lb_zshired, d.lb_b01, d.Lb_ccui_j}
        ' Views are visited from 7 down to 1, so view 1, the opening view, is clicked last, after
        ' other clicks have enabled its button again; each click must disable only its own button.
        For v As Integer = 6 To 0 Step -1
            buttons(v).PerformClick()
            d.TbDataGridView.Refresh()
            Pump(100)
            Check(Not buttons(v).Enabled And buttons.Count(Function(b) b.Enabled) = 6, "view " & (v + 1) & " button")
            ' Every view but the first hides column 3, the first column of view 1, and view 1
            ' hides column 15, the first column of view 2.
            Check(d.TbDataGridView.Columns(firstColumn(v)).Visible And Not d.TbDataGridView.Columns(If(v = 0, 15, 3)).Visible And labels(v).Visible, "view " & (v + 1) & " columns and labels")
        Next
        Dim row As DataRow = d.KssqDataSet.tb.FindBysnid("2009042")
        ' 8+11+17+22+28+33 = 119 ends in 9, 8+33 = 41 ends in 1; blue 16: even (cell 101), big (104), composite (105), remainder 1 (108).
        Check(Not IsDBNull(row("h9")) And IsDBNull(row("h8")) And Not IsDBNull(row("sw1")) And IsDBNull(row("sw2")), "sum tail pictures")
        Check(Not IsDBNull(row("dr8")) And Not IsDBNull(row("dr33")) And Not IsDBNull(row("db16")), "trend and miss pictures")
        Check(Not IsDBNull(row("b_j")) And IsDBNull(row("b_r")) And Not IsDBNull(row("b_x")) And Not IsDBNull(row("b_z")) And Not IsDBNull(row("b_y1")) And IsDBNull(row("b_y0")), "trait pictures")
    End Sub
End Module

Module DataEntryTests
    Private Sub Type(ByVal d As data, ByVal draw As String)
        ' Splits on single spaces and needs at least seven fields; a trailing space gives an empty
        ' seventh field, which leaves the blue box blank.
        Dim n As String() = draw.Split(" "c)
        Dim boxes As TextBox() = {d.Tbx_d_r1, d.Tbx_d_r2, d.Tbx_d_r3, d.Tbx_d_r4, d.Tbx_d_r5, d.Tbx_d_r6, d.Tbx_d_blue}
        For k As Integer = 0 To 6
            boxes(k).Text = n(k)
        Next
    End Sub

    Public Sub TestChoosingANumberOpensTheBoxesAndFullBoxesMoveOn()
        Dim d As data = DataWindow()
        Check(Not d.Tbx_d_r1.Enabled, "boxes locked at first")
        d.Cbx_d_qnum.SelectedIndex = d.Cbx_d_qnum.FindStringExact("2009045")
        Pump(50)
        Check(d.Tbx_d_r1.Enabled And d.Tbx_d_blue.Enabled And d.Tbx_d_r1.BackColor = Color.White And d.Tbx_d_r1.Focused, "boxes open, caret in the first")
        ' Two characters fill a box and move the focus on; save stays off until all seven boxes
        ' are full.
        d.Tbx_d_r1.Text = "03"
        Check(d.Tbx_d_r2.Focused And d.Btn_d_cln.Enabled And Not d.Btn_d_sv.Enabled, "r1 full")
        d.Tbx_d_r2.Text = "07"
        Check(d.Tbx_d_r3.Focused, "r2 full")
        d.Tbx_d_r3.Text = "12"
        Check(d.Tbx_d_r4.Focused, "r3 full")
        Type(d, "03 07 12 19 25 33 05")
        Check(d.Btn_d_sv.Focused And d.Btn_d_sv.Enabled, "all full")
        d.Btn_d_cln.PerformClick()
        Check(d.Cbx_d_qnum.Text = "" And d.Tbx_d_r1.Text = "" And Not d.Tbx_d_r1.Enabled And Not d.Btn_d_cln.Enabled And Not d.Btn_d_sv.Enabled, "cleared and locked")
    End Sub

    Public Sub TestSavingADrawStopsOnEachInvalidInput()
        Dim d As data = DataWindow()
        d.s_d_inputfocus()
        Messages("数据确认...")
        d.Cbx_d_qnum.SelectedIndex = d.Cbx_d_qnum.FindStringExact("2009045")
        Dim cases As String()() = {
            New String() {"03 07 12 19 25 33 ", "数据不能为空!"},
            New String() {"03 07 12 19 25 3x 05", "号码应为数字!"},
            New String() {"29 30 31 32 33 34 05", "红球太大或太小"},
            New String() {"03 07 07 19 25 33 05", "红球号码不会相等!"},
            New String() {"03 12 07 19 25 33 05", "请按由小到大顺序录入红球数据!"},
            New String() {"03 07 12 19 25 33 17", "蓝球太大或者太小!"}}
        ' Each case first clears the recorded messages, so exactly one entry is expected: the
        ' confirmation title and the specific error, joined by a bar. The cases are an empty blue,
        ' a non-digit, a red of 34, a repeated red, a red out of order and a blue of 17.
        For Each c As String() In cases
            Shown.Clear()
            Type(d, c(0))
            d.s_d_inputfocus()
            Same("数据确认...|" & c(1), String.Join(" / ", Shown.ToArray()), "message for " & c(0))
        Next
        Check(IsDBNull(Stored("2009045")(1)), "nothing saved")
    End Sub

    Public Sub TestSavingADrawKeepsItAndAsksBeforeOverwriting()
        Dim d As data = DataWindow()
        d.Cbx_d_qnum.SelectedIndex = d.Cbx_d_qnum.FindStringExact("2009045")
        ' Single digits are saved padded to two, giving 03 07 12 19 25 33 and blue 05.
        Type(d, "3 7 12 19 25 33 5")
        d.Btn_d_sv.PerformClick()
        Messages()
        Same("03 07 12 19 25 33|05", Stored("2009045")(1) & "|" & Stored("2009045")(2), "saved draw")
        Check(d.Cbx_d_qnum.Text = "" And Not d.Tbx_d_r1.Enabled, "boxes locked after saving")
        d.Cbx_d_qnum.SelectedIndex = d.Cbx_d_qnum.FindStringExact("2009045")
        Type(d, "01 02 03 04 05 06 07")
        ' Only this attempt queues Cancel for the overwrite question; the later attempt queues
        ' nothing and the row is replaced.
        Answers.Enqueue(DialogResult.Cancel)
        d.Btn_d_sv.PerformClick()
        Messages("谨慎操作...")
        Same("03 07 12 19 25 33", Stored("2009045")(1), "kept on Cancel")
        d.Cbx_d_qnum.SelectedIndex = d.Cbx_d_qnum.FindStringExact("2009045")
        Type(d, "01 02 03 04 05 06 07")
        d.Btn_d_sv.PerformClick()
        Messages("谨慎操作...")
        Same("01 02 03 04 05 06|07", Stored("2009045")(1) & "|" & Stored("2009045")(2), "overwritten on OK")
    End Sub

    Public Sub TestPredictionFromMainWindowIsScoredOnceItsDrawIsEntered()
        Dim f As Fm1 = MainWindow()
        Calculate(f, "2009050", "03 04 05 16 20 30 02 08 15 16 22 28 03 13 10")
        f.Tool_data.PerformClick()
        Pump(100)
        Dim d As data = CType(Application.OpenForms("data"), data)
        Dim row As DataRow = d.KssqDataSet.tb.FindBysnid("2009050")
        Same("?|", row(4) & "|" & row(6), "mark waiting for the draw, none without a prediction")
        Dim pair As String() = f.lb_sv_kdingw34.Text.Split(" "c)
        Dim come As String() = f.lb_sv_come13.Text.Split(" "c)
        ' The draw puts the saved 3/4 pair in positions 3 and 4 and uses lb_w7 as the blue, the
        ' values the calculation stored in columns 17 and 3, so the marks of both come out ×.
        Dim draw As String = "01 02 " & pair(0) & " " & pair(1) & " 30 31 " & f.lb_w7.Text
        ' come(7), come(9) and come(11) are the A group stored in column 26. The first 17
        ' characters of the draw are its six reds, and hits counts how many of those three appear
        ' among them.
        Dim hits As Integer = {come(7), come(9), come(11)}.Count(Function(c) draw.Substring(0, 17).Split(" "c).Contains(c))
        d.Cbx_d_qnum.SelectedIndex = d.Cbx_d_qnum.FindStringExact("2009050")
        Type(d, draw)
        d.Btn_d_sv.PerformClick()
        row = Stored("2009050")
        Same("×|×|" & hits & "|" & If(hits = 0, "×", "√") & "|", row(4) & "|" & row(18) & "|" & row(27) & "|" & row(28) & "|" & row(6), "marks after the draw")
    End Sub

    Public Sub TestScoringRulesMarkHitsMissesAndCounts()
        Dim d As data = DataWindow()
        Dim tb As kssqDataSet.tbDataTable = d.KssqDataSet.tb
        ' snid: draw, blue, then the predictions by column.
        Dim rows As Object()() = {
            New Object() {"2009040", "01 08 13 22 27 33", "05", New Object() {3, "02 05 09", 5, "01 10 20 30", 7, "01", 9, "32", 11, "4", 13, "4", 15, "01 08", 21, "01 32", 23, "1 3 7", 26, "01 08 13 22 02 03 04 05 06 07 09 10", 29, "01 08 13 02 03 04 05"}},
            New Object() {"2009041", "01 08 13 22 27 33", "06", New Object() {3, "02 05 09", 5, "01 08 20 30", 7, "02", 9, "33", 11, "5", 13, "5", 15, "08 01", 21, "01 33", 23, "4 5 6", 26, "02 03 04 05 06 07 09 10 11 12 14 15", 29, "01 08 02 03 04 05 06"}},
            New Object() {"2009042", "", "", New Object() {3, "02 05 09", 23, "1 2 3"}}}
        For Each r As Object() In rows
            Dim row As DataRow = tb.FindBysnid(r(0))
            row(1) = r(1) : row(2) = r(2)
            Dim p As Object() = r(3)
            For k As Integer = 0 To p.Length - 1 Step 2
                row(CInt(p(k))) = p(k + 1)
            Next
        Next
        ' Scores the rows from the draws and predictions edited in memory.
        d.S_allyn_update()
        ' The mark and count columns, read back from kssq.mdb.
        Dim marks As Func(Of String, String) = Function(s)
                                                   Dim row As DataRow = Stored(s)
                                                   Return String.Join(",", {4, 6, 8, 10, 12, 14, 16, 18, 20, 22, 24, 25, 27, 28, 30, 31}.Select(Function(c) row(c).ToString()))
                                               End Function
        ' 2009040 and 2009041 share one draw, so only the predictions differ. Its reds sum to 104,
        ' tail 4, so the tail 4 given in column 11 is marked × and the 5 is marked √. Its tails 1
        ' 8 3 2 7 3 contain all of 1 3 7 (count 3, ★) and none of 4 5 6 (0, ×).
        Same("×,√,×,√,×,×,×,,,√,3,★,4,★,3,★", marks("2009040"), "hits and misses of 2009040")
        ' Column 29 holds three drawn reds for 2009040 (★) and two for 2009041 (√). Column 26
        ' holds 01 08 13 22 for 2009040 (4, ★) and no drawn red for 2009041 (0, ×).
        Same("√,×,√,×,√,√,√,,,×,0,×,0,×,2,√", marks("2009041"), "hits and misses of 2009041")
        ' With no draw, only columns 3 and 23, the ones given a prediction, get question marks in
        ' their mark columns; the rest stay empty.
        Same("?,,,,,,,,,,?,?,,,,", marks("2009042"), "waiting for the draw")
    End Sub
End Module
