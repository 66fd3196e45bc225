' Works out candidate blue numbers from 1 to 16 using digits typed into text boxes, and resets the
' panel that shows them. S_kill_blue reads T4 to T15 and the value from F_qinum. It folds their
' sums mod 10 into eight values, clamps each to 1 to 16, and passes them through F_Sort_dx,
' F_sort_anynumber and F_remain. It then writes the results to labels and fills 29 blue picture
' boxes. S_dis_Pbxkill and s_dis_Lbper show or hide fixed groups of picture boxes and labels
' according to a mode number. S_dis_cln_all calls both with mode 0, together with other reset
' helpers, so S_kill_blue's output is cleared until it runs again.
Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

    '*********************************************
    Sub S_dis_Pbxkill(ByVal n As Integer)
        ' Index 0 is never assigned and the loop runs from 1 to 80, so every slot from 1 to 80
        ' must hold a control. Slots 1 to 29 list the same boxes, in the same order, as the array
        ' in S_kill_blue.
        Dim pbx_array(80) As PictureBox
        Dim i As Integer
        pbx_array(1) = Pbx_blu1
        pbx_array(2) = Pbx_blu2
        pbx_array(3) = Pbx_blu3
        pbx_array(4) = Pbx_blu4
        pbx_array(5) = Pbx_blu5
        pbx_array(6) = Pbx_blu6
        pbx_array(7) = Pbx_blu7
        pbx_array(8) = Pbx_blue_a1
        pbx_array(9) = Pbx_blue_a2
        pbx_array(10) = Pbx_blue_a3
        pbx_array(11) = Pbx_blue_a4
        pbx_array(12) = Pbx_blue_a5
        pbx_array(13) = Pbx_blue_a6
        pbx_array(14) = Pbx_blue_a7
        pbx_array(15) = pbx_blue_7d1
        pbx_array(16) = pbx_blue_7d2
        pbx_array(17) = pbx_blue_7d3
        pbx_array(18) = pbx_blue_7d4
        pbx_array(19) = pbx_blue_7d5
        pbx_array(20) = pbx_blue_7d6
        pbx_array(21) = pbx_blue_7d7
        pbx_array(22) = pbx_blue_5d1
        pbx_array(23) = pbx_blue_5d2
        pbx_array(24) = pbx_blue_5d3
        pbx_array(25) = pbx_blue_5d4
        pbx_array(26) = pbx_blue_5d5
        pbx_array(27) = pbx_blue_3d1
        pbx_array(28) = pbx_blue_3d2
        pbx_array(29) = pbx_blue_3d3

        pbx_array(30) = Pbx_kred1
        pbx_array(31) = Pbx_kred2
        pbx_array(32) = Pbx_kred3
        pbx_array(33) = Pbx_kred4
        pbx_array(34) = Pbx_kfirst
        pbx_array(35) = Pbx_kend
        pbx_array(36) = Pbx_khewei
        pbx_array(37) = Pbx_kswhe


        pbx_array(38) = Pbx_nosame1
        pbx_array(39) = Pbx_nosame2
        pbx_array(40) = Pbx_nosame3
        pbx_array(41) = Pbx_nosame4
        pbx_array(42) = Pbx_nosame5
        pbx_array(43) = Pbx_nosame6
        pbx_array(44) = Pbx_nosame7
        pbx_array(45) = Pbx_nosame8
        pbx_array(46) = Pbx_comwei1
        pbx_array(47) = Pbx_comwei2
        pbx_array(48) = Pbx_comwei3
        pbx_array(49) = Pbx_fred1
        pbx_array(50) = Pbx_fred2
        pbx_array(51) = Pbx_fred3
        pbx_array(52) = Pbx_fred4
        pbx_array(53) = Pbx_fred5
        pbx_array(54) = Pbx_fred6
        pbx_array(55) = Pbx_fred7
        pbx_array(56) = Pbx_fred8
        pbx_array(57) = Pbx_fred9
        pbx_array(58) = Pbx_fred10
        pbx_array(59) = Pbx_fred11
        pbx_array(60) = Pbx_fred12
        pbx_array(61) = Pbx_sred1
        pbx_array(62) = Pbx_sred2
        pbx_array(63) = Pbx_sred3
        pbx_array(64) = Pbx_sred4
        pbx_array(65) = Pbx_sred5
        pbx_array(66) = Pbx_sred6
        pbx_array(67) = Pbx_sred7
        pbx_array(68) = Pbx_dadi1
        pbx_array(69) = Pbx_dadi2
        pbx_array(70) = Pbx_dadi3
        pbx_array(71) = Pbx_dadi4
        pbx_array(72) = Pbx_dadi5
        pbx_array(73) = Pbx_dadi6
        pbx_array(74) = Pbx_dadi7
        pbx_array(75) = Pbx_dadi8
        pbx_array(76) = Pbx_dadi9
        pbx_array(77) = Pbx_dadi10
        pbx_array(78) = Pbx_dadi11
        pbx_array(79) = Pbx_dadi12
        pbx_array(80) = Pbx_dadi13
        i = 1
        Do While i <= 80
            ' Mode 0 drops the image and hides the box. Mode 1 shows and enables it but keeps any
            ' image it already has. Any other n passes through the loop without changing anything.
            If n = 0 Then
                pbx_array(i).Image = Nothing
                pbx_array(i).Visible = False
            ElseIf n = 1 Then
                pbx_array(i).Visible = True
                pbx_array(i).Enabled = True
            End If
            i = i + 1
        Loop

    End Sub
    '*****************************************************
    Sub s_dis_Lbper(ByVal n As Integer)
        ' Lb_reg1 sits alone at index 0 so that mode 2 can start at index 1 and leave it as it is.
        Dim lb_array(9) As Label
        lb_array(0) = Lb_reg1
        lb_array(1) = Lb_per1
        lb_array(2) = Lb_per2
        lb_array(3) = Lb_per3
        lb_array(4) = Lb_per4
        lb_array(5) = Lb_per5
        lb_array(6) = Lb_per6


        lb_array(7) = Lb_c1
        lb_array(8) = Lb_c2
        lb_array(9) = Lb_c3

        Dim i As Integer
        ' Mode 0 hides all ten labels and mode 1 shows all ten. Mode 2 shows only indices 1 to 9,
        ' leaving Lb_reg1 unchanged. Any other value changes nothing.
        If n = 0 Then
            i = 0
            Do While i <= 9
                lb_array(i).Visible = False
                i = i + 1
            Loop
        ElseIf n = 1 Then
            i = 0
            Do While i <= 9
                lb_array(i).Visible = True
                i = i + 1
            Loop
        ElseIf n = 2 Then
            i = 1
            Do While i <= 9
                lb_array(i).Visible = True
                i = i + 1
            Loop
        End If

    End Sub
    '***********************************************************************



    '************************************************************
    Sub S_dis_cln_all()
        ' The issue labels go back to "?" placeholders, and the action buttons stay disabled until
        ' new input is given.
        Me.Cbx_qnum.Text = Nothing
        Me.Cbx_qnum.Visible = True
        Me.Cbx_qnum.Enabled = True
        Me.lb_qnum_redward2.Text = "A.第 ? 期红球:"
        Me.Lb_qnum_redward1.Text = "B.第 ? 期红球:"
        Me.Lb_qnum_blueward3.Text = "a.第   ?   期:"
        Me.Lb_qnum_blueward2.Text = "b.第   ?   期:"
        Me.Lb_qnum_blueward1.Text = "c.第   ?   期:"
        Me.Lb_save_sn.Text = ""
        Me.Btn_ok.Enabled = False
        Me.Btn_rec.Enabled = False
        Me.Btn_reddadi.Enabled = False
        Me.s_dis_Pbxinput(0)
        Me.S_dis_Tbxinput(1)
        ' Mode 0 blanks the images as well as hiding the boxes, so a later mode 1 call will not
        ' bring back old results from S_kill_blue.
        Me.S_dis_Pbxkill(0)
        Me.s_dis_Lbper(0)
        Me.s_rad_sel_cln()
        My.Forms.data.Close()
        ' Focus returns to the issue combo box last, after every other control has been reset.
        Me.Cbx_qnum.Select()

    End Sub
    Sub S_kill_blue()
        Dim i, j, k, k1, k2 As Integer
        Dim p(17) As Bitmap
        ' Bitmaps are indexed 1 to 16 so that a blue value n maps straight to p(n). Slot 17 holds
        ' the que placeholder.
        p(1) = My.Resources.b1
        p(2) = My.Resources.b2
        p(3) = My.Resources.b3
        p(4) = My.Resources.b4
        p(5) = My.Resources.b5

        p(6) = My.Resources.b6
        p(7) = My.Resources.b7
        p(8) = My.Resources.b8
        p(9) = My.Resources.b9
        p(10) = My.Resources.b10
        p(11) = My.Resources.b11
        p(12) = My.Resources.b12
        p(13) = My.Resources.b13
        p(14) = My.Resources.b14
        p(15) = My.Resources.b15
        p(16) = My.Resources.b16
        p(17) = My.Resources.que

        Dim p1(17) As Bitmap
        p1(1) = My.Resources.zushib01
        p1(2) = My.Resources.zushib02
        p1(3) = My.Resources.zushib03
        p1(4) = My.Resources.zushib04
        p1(5) = My.Resources.zushib05
        p1(6) = My.Resources.zushib06
        p1(7) = My.Resources.zushib07
        p1(8) = My.Resources.zushib08
        p1(9) = My.Resources.zushib09
        p1(10) = My.Resources.zushib10
        p1(11) = My.Resources.zushib11
        p1(12) = My.Resources.zushib12
        p1(13) = My.Resources.zushib13
        p1(14) = My.Resources.zushib14
        p1(15) = My.Resources.zushib15
        p1(16) = My.Resources.zushib16
        p1(17) = My.Resources.que

        '红球杀胆%%%%%7,8,9\0,1,2,\8,9,0\9,0,1\...6,7,8

        Dim pbx_array(29) As PictureBox
        pbx_array(1) = Pbx_blu1
        pbx_array(2) = Pbx_blu2
        pbx_array(3) = Pbx_blu3
        pbx_array(4) = Pbx_blu4
        pbx_array(5) = Pbx_blu5
        pbx_array(6) = Pbx_blu6
        pbx_array(7) = Pbx_blu7
        pbx_array(8) = Pbx_blue_a1
        pbx_array(9) = Pbx_blue_a2
        pbx_array(10) = Pbx_blue_a3
        pbx_array(11) = Pbx_blue_a4
        pbx_array(12) = Pbx_blue_a5
        pbx_array(13) = Pbx_blue_a6
        pbx_array(14) = Pbx_blue_a7
        pbx_array(15) = pbx_blue_7d1
        pbx_array(16) = pbx_blue_7d2
        pbx_array(17) = pbx_blue_7d3
        pbx_array(18) = pbx_blue_7d4
        pbx_array(19) = pbx_blue_7d5
        pbx_array(20) = pbx_blue_7d6
        pbx_array(21) = pbx_blue_7d7
        pbx_array(22) = pbx_blue_5d1
        pbx_array(23) = pbx_blue_5d2
        pbx_array(24) = pbx_blue_5d3
        pbx_array(25) = pbx_blue_5d4
        pbx_array(26) = pbx_blue_5d5
        pbx_array(27) = pbx_blue_3d1
        pbx_array(28) = pbx_blue_3d2
        pbx_array(29) = pbx_blue_3d3
        Dim a As Integer
        ' The value a feeds red4 and red5 and picks one of the a Mod 3 branches further down.
        a = F_qinum()
        Dim red1, red2, red3, red4, red5, red6, red7, red8 As Integer
        Dim h As Integer
        Select Case a
            Case 0
                h = 9
                i = 8
                j = 7
            Case 1
                h = 0
                i = 9
                j = 8
            Case 2
                h = 1
                i = 0
                j = 9
            Case 3 To 9
                h = a - 1
                i = a - 2
                j = a - 3
            Case Else
        End Select
        ' The expression x - Int(x / 10) * 10 gives x mod 10 in the range 0 to 9. Int rounds down,
        ' so a negative sum also lands in range, for example -3 gives 7. Val returns 0 for empty
        ' or non-numeric text. For example, T7=3 and T8=4 give 12, so red1 is 2. T7=2 and T8=3
        ' give 10, which leaves 0, so red1 becomes 1.
        If Val(T7.Text) + Val(T8.Text) + 5 - Int((Val(T7.Text) + Val(T8.Text) + 5) / 10) * 10 = 0 Then
            red1 = 1
        Else
            red1 = Val(T7.Text) + Val(T8.Text) + 5 - Int((Val(T7.Text) + Val(T8.Text) + 5) / 10) * 10
        End If
        ' The same fold with an offset of 9, and a zero is replaced by 2, so red2 falls between 1
        ' and 9.
        If Val(T9.Text) + Val(T10.Text) + Val(T11.Text) + 9 - Int((Val(T9.Text) + Val(T10.Text) + Val(T11.Text) + 9) / 10) * 10 = 0 Then
            red2 = 2
        Else
            red2 = Val(T9.Text) + Val(T10.Text) + Val(T11.Text) + 9 - Int((Val(T9.Text) + Val(T10.Text) + Val(T11.Text) + 9) / 10) * 10
        End If
        'ok
        red3 = Val(T4.Text) + Val(T10.Text) - Int((Val(T4.Text) + Val(T10.Text)) / 10) * 10 + 3


        ' The fold includes a itself, and a zero becomes 3. Just above, red3 is the unguarded
        ' (T4+T10) mod 10 plus 3, which gives 3 to 12.
        If a + Val(T6.Text) + 7 - Int((a + Val(T6.Text) + 7) / 10) * 10 = 0 Then
            red4 = 3
        Else
            red4 = a + Val(T6.Text) + 7 - Int((a + Val(T6.Text) + 7) / 10) * 10
        End If
        ' red5 is not reduced mod 10, so only the clamp below holds it inside 1 to 16. For
        ' example, a=12 gives 17, which the clamp turns into 13.
        red5 = a + 5
        'ok
        If Val(T13.Text) + Val(T14.Text) - Int((Val(T13.Text) + Val(T14.Text)) / 10) * 10 < 6 Then
            ' With m = (T13+T14) mod 10, an m below 6 gives m+9 (9 to 14) and any other m gives
            ' m+6 (12 to 15). For example, 4 and 9 give m=3, so red6 is 12.
            red6 = Val(T13.Text) + Val(T14.Text) - Int((Val(T13.Text) + Val(T14.Text)) / 10) * 10 + 9
        Else
            red6 = Val(T13.Text) + Val(T14.Text) - Int((Val(T13.Text) + Val(T14.Text)) / 10) * 10 + 6
        End If
        '明
        If Val(T6.Text) + Val(T12.Text) - Int((Val(T6.Text) + Val(T12.Text)) / 10) * 10 < 7 Then
            ' With m = (T6+T12) mod 10, an m below 7 gives m+5 (5 to 11) and any other m gives m+7
            ' (14 to 16).
            red7 = Val(T6.Text) + Val(T12.Text) - Int((Val(T6.Text) + Val(T12.Text)) / 10) * 10 + 5
        Else
            red7 = Val(T6.Text) + Val(T12.Text) - Int((Val(T6.Text) + Val(T12.Text)) / 10) * 10 + 7
        End If
        'ok
        If Val(T13.Text) + Val(T14.Text) + Val(T15.Text) - Int((Val(T13.Text) + Val(T14.Text) + Val(T15.Text)) / 10) * 10 = 0 Then
            ' A zero fold gives 10, and any other m gives m+6, so red8 falls between 7 and 15.
            red8 = 10
        Else
            red8 = Val(T13.Text) + Val(T14.Text) + Val(T15.Text) - Int((Val(T13.Text) + Val(T14.Text) + Val(T15.Text)) / 10) * 10 + 6
        End If
        Dim krange(7) As Integer
        krange(0) = red1
        krange(1) = red2
        krange(2) = red3
        krange(3) = red4
        krange(4) = red5


        krange(5) = red6
        krange(6) = red7
        krange(7) = red8
        For k = 0 To 7
            ' Any value outside 1 to 16 is replaced by 13. This keeps p(krange(6)) further down a
            ' valid bitmap index between 1 and 16.
            If krange(k) < 1 Or krange(k) > 16 Then
                krange(k) = 13
            End If
        Next
        ' The labels below read krange after this call, so any reordering F_Sort_dx does to the
        ' array shows up in them.
        F_Sort_dx(krange)

        ' Only the first seven of the eight values are displayed. "#00" pads to two digits, so 5
        ' shows as "05".
        lb_sv_killblue.Text = krange(0).ToString("#00") & " " & krange(1).ToString("#00") & " " & krange(2).ToString("#00") & " " & krange(3).ToString("#00") _
        & " " & krange(4).ToString("#00") & " " & krange(5).ToString("#00") & " " & krange(6).ToString("#00")
        lb_w1.Text = krange(0).ToString("#00")
        lb_w2.Text = krange(1).ToString("#00")
        lb_w3.Text = krange(2).ToString("#00")
        lb_w4.Text = krange(3).ToString("#00")
        lb_w5.Text = krange(4).ToString("#00")
        lb_w6.Text = krange(5).ToString("#00")
        lb_w7.Text = krange(6).ToString("#00")
        Dim none(0) As Integer
        none(0) = 0
        Dim righttwo(6) As Integer

        For h = 0 To 6
            ' F_sort_anynumber is called again on each pass with the same arguments, and only
            ' element h of its result is kept, for h from 0 to 6.
            righttwo(h) = F_sort_anynumber(none, 16, krange, 7)(h)
        Next
        Lb_wb1.Text = righttwo(0).ToString("#00")
        Lb_wb2.Text = righttwo(1).ToString("#00")
        Lb_wb3.Text = righttwo(2).ToString("#00")
        Lb_wb4.Text = righttwo(3).ToString("#00")
        Lb_wb5.Text = righttwo(4).ToString("#00")
        Lb_wb6.Text = righttwo(5).ToString("#00")
        Lb_wb7.Text = righttwo(6).ToString("#00")
        ' orige holds the full range 1 to 16 and is handed to F_remain together with the seven
        ' values in righttwo.
        Dim orige(15) As Integer
        orige(0) = 1
        orige(1) = 2
        orige(2) = 3
        orige(3) = 4
        orige(4) = 5
        orige(5) = 6
        orige(6) = 7
        orige(7) = 8
        orige(8) = 9
        orige(9) = 10
        orige(10) = 11
        orige(11) = 12
        orige(12) = 13
        orige(13) = 14
        orige(14) = 15
        orige(15) = 16

        Dim remain12coll As New Collection
        ' Collection is 1-based, so items 1 to 9 hold elements 0 to 8 of F_remain's result. That
        ' result must have at least nine elements.
        For i = 1 To 9
            remain12coll.Add((F_remain(righttwo, orige))(i - 1))
        Next

        Dim right_10bcoll As New Collection
        Dim left_5bcoll As New Collection
        Dim killcoll As New Collection
        ' VB's Mod keeps the sign of a, so a negative a matches none of the three branches and all
        ' three collections stay empty.
        If a Mod 3 = 0 Then
            For k1 = 1 To 7
                right_10bcoll.Add(remain12coll(k1 + 1))
            Next
            ' For a Mod 3 = 0, right_10bcoll holds remain items 2 to 8. This branch then takes
            ' remain items 2, 4, 5, 7 and 8 into left_5bcoll and items 4, 5 and 7 into killcoll.
            left_5bcoll.Add(right_10bcoll(1))
            left_5bcoll.Add(right_10bcoll(3))
            left_5bcoll.Add(right_10bcoll(4))
            left_5bcoll.Add(right_10bcoll(6))
            left_5bcoll.Add(right_10bcoll(7))

            killcoll.Add(right_10bcoll(3))
            killcoll.Add(right_10bcoll(4))
            killcoll.Add(right_10bcoll(6))
        ElseIf a Mod 3 = 1 Then
            ' For a Mod 3 = 1, remain item 4 is skipped. left_5bcoll takes remain items 3 to 7,
            ' and killcoll takes remain items 2, 5 and 7.
            right_10bcoll.Add(remain12coll(2))
            right_10bcoll.Add(remain12coll(3))
            right_10bcoll.Add(remain12coll(5))
            right_10bcoll.Add(remain12coll(6))
            right_10bcoll.Add(remain12coll(7))
            right_10bcoll.Add(remain12coll(8))
            right_10bcoll.Add(remain12coll(9))
            For k2 = 3 To 7
                left_5bcoll.Add(remain12coll(k2))
            Next

            killcoll.Add(right_10bcoll(1))
            killcoll.Add(right_10bcoll(3))
            killcoll.Add(right_10bcoll(5))


        ElseIf a Mod 3 = 2 Then
            ' For a Mod 3 = 2, remain item 2 is skipped. left_5bcoll takes remain items 1 to 5,
            ' and killcoll takes remain items 3, 7 and 9.
            right_10bcoll.Add(remain12coll(1))
            right_10bcoll.Add(remain12coll(3))
            right_10bcoll.Add(remain12coll(4))
            right_10bcoll.Add(remain12coll(6))
            right_10bcoll.Add(remain12coll(7))
            right_10bcoll.Add(remain12coll(8))
            right_10bcoll.Add(remain12coll(9))
            For k1 = 1 To 5
                left_5bcoll.Add(remain12coll(k1))
            Next

            killcoll.Add(right_10bcoll(2))
            killcoll.Add(right_10bcoll(5))
            killcoll.Add(right_10bcoll(7))

        End If
        lb_dadi10blue.Text = ""
        ' The nine values are joined with single spaces and no space after the last one. Val turns
        ' each Object item back into a number so that "#00" can pad it.
        For k = 1 To 9
            If k <> 9 Then
                lb_dadi10blue.Text = lb_dadi10blue.Text & Val(remain12coll(k)).ToString("#00") & " "

            Else
                lb_dadi10blue.Text = lb_dadi10blue.Text & Val(remain12coll(k)).ToString("#00")
            End If

        Next
        ' Mode 1 shows all ten labels, including Lb_reg1.
        s_dis_Lbper(1)

        pbx_array(7).Visible = True
        ' The seventh value of krange picks one of bitmaps b1 to b16, and the clamp above keeps it
        ' off the placeholder.
        pbx_array(7).Image = p(krange(6))
        ' Every other blue box is made visible with the que placeholder bitmap p(17).
        For i = 1 To 6
            pbx_array(i).Visible = True
            pbx_array(i).Image = p(17)
        Next
        For j = 8 To 29
            pbx_array(j).Visible = True
            pbx_array(j).Image = p(17)
        Next
    End Sub
End Class
