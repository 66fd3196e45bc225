Imports kssq

''' <summary>
''' Drives the blue-ball simulation dialog after a main-window calculation for period 2009050.
''' Dialog() calculates first so that the dialog's kill labels hold values. It then clears the
''' recorded messages, shows the dialog's default instance and pumps events. The tests cover three
''' things: how the select-all and clear buttons enable each other, the registered-version message
''' of the simulation button, and which balls take_blue may draw under each mix of radio filters and
''' kill labels.
''' </summary>
Module BlueSimulationTests
    Private Function Dialog() As fm_award
        Dim f As Fm1 = MainWindow()
        Calculate(f, "2009050", "03 04 05 16 20 30 02 08 15 16 22 28 03 13 10")
        Shown.Clear()
        Dim d As fm_award = kssq.My.MyProject.Forms.fm_award
        d.Show()
        Pump(100)
        Return d
    End Function

    Public Sub TestSimulationDialogRadiosSelectAllClearAndRegisteredButton()
        Dim d As fm_award = Dialog()
        Check(d.Btn_select_all.Enabled And Not d.btn_clean_all.Enabled, "start state")
        d.Rad_x.Checked = True
        Check(d.btn_clean_all.Enabled, "clear enabled by a radio")
        d.btn_clean_all.PerformClick()
        Check(Not d.Rad_x.Checked And Not d.btn_clean_all.Enabled And d.Btn_select_all.Enabled, "cleared")
        d.Btn_select_all.PerformClick()
        Check(d.Rad_j.Checked And d.Rad_d.Checked And d.Rad_y0.Checked And Not d.Btn_select_all.Enabled And d.btn_clean_all.Enabled, "selected")
        d.btn_simulation_blue.PerformClick()
        Same("抱歉...|注册版功能!", String.Join(" / ", Shown.ToArray()), "registered-version message")
        Check(d.tbx_rnd_blue.Text = "" And d.Pbx_w_blue.Image Is Nothing, "no ball drawn")
    End Sub

    Public Sub TestTakeBlueDrawsOnlyAllowedBallsOrWarns()
        Dim d As fm_award = Dialog()
        ' The seven kill labels as numbers; no drawn ball may be one of them.
        Dim killed As Integer() = {d.lb_w1, d.lb_w2, d.lb_w3, d.lb_w4, d.lb_w5, d.lb_w6, d.lb_w7}.Select(Function(l) CInt(l.Text)).ToArray()
        d.Rad_r.Checked = True : d.Rad_x.Checked = True
        For i As Integer = 1 To 30
            d.take_blue()
            Dim v As Integer = CInt(d.tbx_rnd_blue.Text)
            Check(v Mod 2 = 1 And v > 8 And Not killed.Contains(v) And d.Pbx_w_blue.Image IsNot Nothing, "ball " & v)
        Next
        Messages()
        d.rad_unsel_all()
        For Each l As Label In {d.lb_w1, d.lb_w2, d.lb_w3, d.lb_w4, d.lb_w5, d.lb_w6, d.lb_w7}
            l.Text = "10"
        Next
        d.lb_w2.Text = "16"
        ' With every kill label at 10 except one at 16: the big even balls are 10, 12, 14 and 16,
        ' and dropping remainder 1 (10 and 16) leaves only 12 or 14.
        d.Rad_x.Checked = True : d.Rad_j.Checked = True : d.Rad_y1.Checked = True
        d.take_blue()
        Messages()
        Check(d.tbx_rnd_blue.Text = "12" Or d.tbx_rnd_blue.Text = "14", "big even ball of remainder 0 or 2: " & d.tbx_rnd_blue.Text)
        d.rad_unsel_all()
        d.lb_w1.Text = "04" : d.lb_w2.Text = "06"
        ' Among the even balls up to 8, remainder 2 removes 2 and 8, and the kills 04 and 06 take
        ' the rest, so a warning is expected in place of a draw.
        d.Rad_j.Checked = True : d.Rad_d.Checked = True : d.Rad_y2.Checked = True
        d.take_blue()
        Messages("条件更改...")
        Same("", d.tbx_rnd_blue.Text, "nothing drawn")
    End Sub
End Module
