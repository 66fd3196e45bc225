''' <summary>
''' Draws one blue number from 1 to 16 at random and shows its picture, skipping seven numbers
''' copied from labels on Fm1. The draw can also be limited by optional filters on the radio
''' buttons: parity, size and remainder by three. On load the form clears every filter and copies
''' the seven numbers into lb_w1..lb_w7, and any later filter change or button press clears the
''' number and picture already shown. take_blue reads which filters are checked and calls one rads_
''' method. Each rads_ method loops on rnd_blue, which already rejects the seven numbers, until the
''' value also passes its own filter, then calls playimg to show the matching bitmap. The
''' combination methods first use rnd_k7_yn to see whether every number meeting their filters is
''' among the seven, and call msg_worry instead of drawing; tbx_rnd_blue carries the current number
''' as text between rnd_blue, the filter tests and playimg.
''' </summary>
Public Class fm_award

    ''' <summary>
    ''' Runs once when the form loads: double buffering with user painting reduces flicker. The
    ''' filters are cleared and the seven numbers copied in before anything can be drawn, so the
    ''' form opens with no filter and no number shown.
    ''' </summary>
    Private Sub fm_awards_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.DoubleBuffer, True) : Me.SetStyle(ControlStyles.UserPaint, True) : Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Icon = My.Resources.ssq
        rad_unsel_all()
        ' This must run before any draw, because rnd_blue and rnd_k7_yn compare only against
        ' lb_w1..lb_w7, which it fills from Fm1.
        s_killblue_txt()
        tbx_rnd_blue.Text = ""
    End Sub


    ''' <summary>
    ''' Every filter handler only resets the display: a change to any filter makes the number and
    ''' picture already drawn stale, so rad_selected clears them. No handler draws a new number.
    ''' </summary>
    Private Sub Rad_d_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_d.CheckedChanged
        rad_selected()
    End Sub


    Private Sub Rad_x_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_x.CheckedChanged
        rad_selected()
    End Sub

    Private Sub Rad_j_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_j.CheckedChanged
        rad_selected()
    End Sub

    Private Sub Rad_r_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_r.CheckedChanged
        rad_selected()
    End Sub

    Private Sub Rad_y0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_y0.CheckedChanged
        rad_selected()
    End Sub

    Private Sub Rad_y1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_y1.CheckedChanged
        rad_selected()
    End Sub

    Private Sub Rad_y2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_y2.CheckedChanged
        rad_selected()
    End Sub

    ''' <summary>
    ''' Unchecks all seven filters and returns the buttons to the nothing-selected state, with
    ''' select-all enabled and clear disabled.
    ''' </summary>
    Public Sub rad_unsel_all()
        ' Slots 0 and 8 of the array stay empty; only 1 to 7 hold the filter buttons, matching the
        ' loop below.
        Dim rad_asel(8) As RadioButton
        rad_asel(1) = Rad_j
        rad_asel(2) = Rad_r
        rad_asel(3) = Rad_d
        rad_asel(4) = Rad_x
        rad_asel(5) = Rad_y0
        rad_asel(6) = Rad_y1
        rad_asel(7) = Rad_y2

        ' Unchecking a checked button raises its CheckedChanged, whose handler runs rad_selected
        ' and enables btn_clean_all. The button states are therefore set after this loop so that
        ' the final state wins.
        For i = 1 To 7
            rad_asel(i).Checked = False
        Next

        Btn_select_all.Enabled = True
        btn_clean_all.Enabled = False
        tbx_rnd_blue.Text = ""
        Pbx_w_blue.Image = Nothing
    End Sub

    ''' <summary>
    ''' Checks one filter from each set, j, d and y0 (even, 1 to 8, remainder by three not 0).
    ''' take_blue then routes to rads_d_j_y0, whose candidates are 2, 4 and 8.
    ''' </summary>
    Public Sub rad_selec_all()

        ' Each assignment raises CheckedChanged and runs rad_selected, which clears the display
        ' and enables clear. The lines after repeat the clearing and then fix both button states.
        Rad_j.Checked = True
        Rad_d.Checked = True
        Rad_y0.Checked = True

        Btn_select_all.Enabled = False
        btn_clean_all.Enabled = True
        Pbx_w_blue.Image = Nothing
        tbx_rnd_blue.Text = ""
    End Sub

    ''' <summary>
    ''' Shared by every filter handler, for both checking and unchecking. It clears the drawn number
    ''' and its picture and enables the clear button.
    ''' </summary>
    Public Sub rad_selected()

        tbx_rnd_blue.Text = ""
        Pbx_w_blue.Image = Nothing
        btn_clean_all.Enabled = True
    End Sub

    Private Sub But_selall(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_select_all.Click
        rad_selec_all()
    End Sub


    Private Sub But_cln(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clean_all.Click
        rad_unsel_all()

    End Sub

    ''' <summary>
    ''' The simulation button draws nothing: it clears the display and shows an information box.
    ''' Style 0 + 64 + 0 means OK button only with the information icon, and take_blue is not called
    ''' from here.
    ''' </summary>
    Private Sub btn_simulation_b(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_simulation_blue.Click
        tbx_rnd_blue.Text = ""
        Pbx_w_blue.Image = Nothing
        MsgBox("注册版功能!", 0 + 64 + 0, "抱歉...")

    End Sub
    ''' <summary>
    ''' Picks a value from 1 to 16 that equals none of lb_w1..lb_w7 and writes it to tbx_rnd_blue as
    ''' two digits. Every rads_ method relies on this rejection and adds only its own filter.
    ''' </summary>
    Public Sub rnd_blue()
        tbx_rnd_blue.Text = "" : Dim v As Integer
' Rnd returns a value in [0, 1), so 16 * Rnd() + 1 lies in [1, 17) and Int cuts it to 1..16; for
' example, Rnd() = 0.5 gives 9. Randomize reseeds from the system timer on every pass.
L0:     Randomize() : v = CInt(Int(16 * Rnd() + 1))
        ' A value equal to any of the seven labels jumps back to L0 for a fresh draw. Otherwise it
        ' is stored with format "#00", so 5 becomes "05", which Val later reads back as 5. Seven
        ' labels can shut out at most seven of the sixteen values, so at least nine can pass.
        If v <> Val(lb_w1.Text) And v <> Val(lb_w2.Text) And v <> Val(lb_w3.Text) And v <> Val(lb_w4.Text) And v <> Val(lb_w5.Text) And v <> Val(lb_w6.Text) And v <> Val(lb_w7.Text) Then tbx_rnd_blue.Text = v.ToString("#00") Else GoTo L0
    End Sub
    ''' <summary>
    ''' Maps the number in tbx_rnd_blue to resource b1..b16 and shows it. Slot 0 of the array is
    ''' never filled, so the text must hold 1 to 16, as rnd_blue leaves it.
    ''' </summary>
    Public Sub playimg()
        Dim bmp(16) As Bitmap
        bmp(1) = My.Resources.b1
        bmp(2) = My.Resources.b2
        bmp(3) = My.Resources.b3
        bmp(4) = My.Resources.b4
        bmp(5) = My.Resources.b5
        bmp(6) = My.Resources.b6
        bmp(7) = My.Resources.b7
        bmp(8) = My.Resources.b8
        bmp(9) = My.Resources.b9
        bmp(10) = My.Resources.b10
        bmp(11) = My.Resources.b11
        bmp(12) = My.Resources.b12
        bmp(13) = My.Resources.b13
        bmp(14) = My.Resources.b14
        bmp(15) = My.Resources.b15
        bmp(16) = My.Resources.b16
        ' For example, text "07" gives Val 7, so bmp(7), the resource b7, goes into the picture
        ' box.
        Pbx_w_blue.Image = bmp(CInt(Val(tbx_rnd_blue.Text)))
    End Sub

    ''' <summary>
    ''' Even only: each odd draw goes back to rnd_blue until an even number outside the seven comes
    ''' up. Unlike the combination methods, no candidate check comes before this loop.
    ''' </summary>
    Public Sub rads_j()
L0:     rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 1 Then GoTo L0 Else playimg()
    End Sub
    ''' <summary>
    ''' Odd only: even draws are redrawn, so the shown value is one of 1, 3, ..., 15 outside the
    ''' seven.
    ''' </summary>
    Public Sub rads_r()
L0:     rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 0 Then GoTo L0 Else playimg()
    End Sub
    ''' <summary>
    ''' Small only: values above 8 are redrawn, leaving 1 to 8.
    ''' </summary>
    Public Sub rads_d()
L0:     rnd_blue() : If Val(tbx_rnd_blue.Text) > 8 Then GoTo L0 Else playimg()
    End Sub
    ''' <summary>
    ''' Big only: values below 9 are redrawn, leaving 9 to 16.
    ''' </summary>
    Public Sub rads_x()
L0:     rnd_blue() : If Val(tbx_rnd_blue.Text) < 9 Then GoTo L0 Else playimg()
    End Sub
    ''' <summary>
    ''' Rejects multiples of three (3, 6, 9, 12, 15), leaving the eleven values 1, 2, 4, 5, 7, 8,
    ''' 10, 11, 13, 14 and 16.
    ''' </summary>
    Public Sub rads_y0()
L0:     rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 3 = 0 Then GoTo L0 Else playimg()
    End Sub
    ''' <summary>
    ''' Rejects remainder 1 by three (1, 4, 7, 10, 13, 16), leaving remainders 0 and 2.
    ''' </summary>
    Public Sub rads_y1()
L0:     rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 3 = 1 Then GoTo L0 Else playimg()
    End Sub
    ''' <summary>
    ''' Rejects remainder 2 by three (2, 5, 8, 11, 14), leaving remainders 0 and 1.
    ''' </summary>
    Public Sub rads_y2()
L0:     rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 3 = 2 Then GoTo L0 Else playimg()
    End Sub


    ''' <summary>
    ''' Even and 1 to 8: a(1..4) lists every candidate, 2, 4, 6 and 8, and x(i) records whether a(i)
    ''' is one of the seven excluded numbers.
    ''' </summary>
    Public Sub rads_j_d()
        Dim a(5), i As Integer
        Dim x(5) As String
        a(1) = 2 : a(2) = 4 : a(3) = 6 : a(4) = 8
        ' rnd_k7_yn gives "y" when a candidate equals a label value. All "y" means no draw could
        ' ever pass the filter, which is the case msg_worry reports.
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4))
        ' The loop repeats the whole draw once per candidate. Each pass overwrites the text and
        ' picture, so only the last draw stays shown. Exit For after msg_worry keeps the message
        ' from appearing once per pass.
        For i = 1 To 4
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Then
' Example: with 2 and 4 among the seven, rnd_blue may still return 6, 8 or any allowed odd or big
' value. Anything odd or above 8 jumps back to L0, so only 6 or 8 is shown.
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 0 And Val(tbx_rnd_blue.Text) < 9 Then playimg() Else GoTo L0
            End If
        Next
    End Sub
    ''' <summary>
    ''' Even and 9 to 16: candidates 10, 12, 14 and 16, with the same all-excluded guard and redraw
    ''' loop as rads_j_d.
    ''' </summary>
    Public Sub rads_j_x()
        Dim a(5), i As Integer
        Dim x(5) As String
        a(1) = 10 : a(2) = 12 : a(3) = 14 : a(4) = 16
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4))
        For i = 1 To 4
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 0 And Val(tbx_rnd_blue.Text) > 8 Then playimg() Else GoTo L0
            End If
        Next
    End Sub
    ''' <summary>
    ''' Even with remainder 1 or 2 by three: 6 and 12 drop as multiples of three, leaving six
    ''' candidates. The loop therefore runs six passes.
    ''' </summary>
    Public Sub rads_j_y0()
        Dim a(7), i As Integer
        Dim x(7) As String
        a(1) = 2 : a(2) = 4 : a(3) = 8 : a(4) = 10 : a(5) = 14 : a(6) = 16
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4)) : x(5) = rnd_k7_yn(a(5)) : x(6) = rnd_k7_yn(a(6))
        For i = 1 To 6
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" And x(5) = "y" And x(6) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Or x(5) = "n" Or x(6) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 0 And (Val(tbx_rnd_blue.Text) Mod 3 = 1 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub
    ''' <summary>
    ''' Even with remainder 0 or 2: the candidates are 2, 6, 8, 12 and 14, since 4, 10 and 16 leave
    ''' remainder 1.
    ''' </summary>
    Public Sub rads_j_y1()
        Dim a(6), i As Integer
        Dim x(6) As String
        a(1) = 2 : a(2) = 6 : a(3) = 8 : a(4) = 12 : a(5) = 14
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4)) : x(5) = rnd_k7_yn(a(5))
        For i = 1 To 5
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" And x(5) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Or x(5) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 0 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub
    ''' <summary>
    ''' Even with remainder 0 or 1: the candidates are 4, 6, 10, 12 and 16, since 2, 8 and 14 leave
    ''' remainder 2.
    ''' </summary>
    Public Sub rads_j_y2()
        Dim a(6), i As Integer
        Dim x(6) As String
        a(1) = 4 : a(2) = 6 : a(3) = 10 : a(4) = 12 : a(5) = 16
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4)) : x(5) = rnd_k7_yn(a(5))
        For i = 1 To 5
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" And x(5) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Or x(5) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 0 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 1) Then playimg() Else GoTo L0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Odd and 1 to 8: candidates 1, 3, 5 and 7, tested against the seven before any draw.
    ''' </summary>
    Public Sub rads_r_d()
        Dim a(5), i As Integer
        Dim x(5) As String
        a(1) = 1 : a(2) = 3 : a(3) = 5 : a(4) = 7
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4))
        For i = 1 To 4
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 1 And Val(tbx_rnd_blue.Text) < 9 Then playimg() Else GoTo L0
            End If
        Next
    End Sub
    ''' <summary>
    ''' Odd and 9 to 16: candidates 9, 11, 13 and 15.
    ''' </summary>
    Public Sub rads_r_x()
        Dim a(5), i As Integer
        Dim x(5) As String
        a(1) = 9 : a(2) = 11 : a(3) = 13 : a(4) = 15
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4))
        For i = 1 To 4
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 1 And Val(tbx_rnd_blue.Text) > 8 Then playimg() Else GoTo L0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Odd with remainder 1 or 2: 3, 9 and 15 drop as multiples of three, leaving 1, 5, 7, 11 and
    ''' 13.
    ''' </summary>
    Public Sub rads_r_y0()
        Dim a(6), i As Integer
        Dim x(6) As String
        a(1) = 1 : a(2) = 5 : a(3) = 7 : a(4) = 11 : a(5) = 13
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4)) : x(5) = rnd_k7_yn(a(5))
        For i = 1 To 5
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" And x(5) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Or x(5) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 1 And (Val(tbx_rnd_blue.Text) Mod 3 = 1 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub
    ''' <summary>
    ''' Odd with remainder 0 or 2: the candidates are 3, 5, 9, 11 and 15; for example, 5 leaves 2
    ''' and 9 leaves 0.
    ''' </summary>
    Public Sub rads_r_y1()
        Dim a(6), i As Integer
        Dim x(6) As String
        a(1) = 3 : a(2) = 5 : a(3) = 9 : a(4) = 11 : a(5) = 15
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4)) : x(5) = rnd_k7_yn(a(5))
        For i = 1 To 5
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" And x(5) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Or x(5) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 1 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub
    ''' <summary>
    ''' Odd with remainder 0 or 1: 5 and 11 drop, leaving six candidates and six passes.
    ''' </summary>
    Public Sub rads_r_y2()
        Dim a(7), i As Integer
        Dim x(7) As String
        a(1) = 1 : a(2) = 3 : a(3) = 7 : a(4) = 9 : a(5) = 13 : a(6) = 15
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4)) : x(5) = rnd_k7_yn(a(5)) : x(6) = rnd_k7_yn(a(6))
        For i = 1 To 6
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" And x(5) = "y" And x(6) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Or x(5) = "n" Or x(6) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 1 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 1) Then playimg() Else GoTo L0
            End If
        Next
    End Sub

    ''' <summary>
    ''' 1 to 8 and not a multiple of three: 3 and 6 drop, leaving 1, 2, 4, 5, 7 and 8.
    ''' </summary>
    Public Sub rads_d_y0()
        Dim a(7), i As Integer
        Dim x(7) As String
        a(1) = 1 : a(2) = 2 : a(3) = 4 : a(4) = 5 : a(5) = 7 : a(6) = 8
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4)) : x(5) = rnd_k7_yn(a(5)) : x(6) = rnd_k7_yn(a(6))
        For i = 1 To 6
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" And x(5) = "y" And x(6) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Or x(5) = "n" Or x(6) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) < 9 And (Val(tbx_rnd_blue.Text) Mod 3 = 1 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub

    ''' <summary>
    ''' 1 to 8 with remainder 0 or 2: the candidates are 2, 3, 5, 6 and 8.
    ''' </summary>
    Public Sub rads_d_y1()
        Dim a(6), i As Integer
        Dim x(6) As String
        a(1) = 2 : a(2) = 3 : a(3) = 5 : a(4) = 6 : a(5) = 8
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4)) : x(5) = rnd_k7_yn(a(5))
        For i = 1 To 5
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" And x(5) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Or x(5) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) < 9 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub
    ''' <summary>
    ''' 1 to 8 with remainder 0 or 1: the candidates are 1, 3, 4, 6 and 7.
    ''' </summary>
    Public Sub rads_d_y2()
        Dim a(6), i As Integer
        Dim x(6) As String
        a(1) = 1 : a(2) = 3 : a(3) = 4 : a(4) = 6 : a(5) = 7
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4)) : x(5) = rnd_k7_yn(a(5))
        For i = 1 To 5
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" And x(5) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Or x(5) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) < 9 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 1) Then playimg() Else GoTo L0
            End If
        Next
    End Sub

    ''' <summary>
    ''' 9 to 16 with remainder 1 or 2: 9, 12 and 15 drop, leaving 10, 11, 13, 14 and 16.
    ''' </summary>
    Public Sub rads_x_y0()
        Dim a(6), i As Integer
        Dim x(6) As String
        a(1) = 10 : a(2) = 11 : a(3) = 13 : a(4) = 14 : a(5) = 16
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4)) : x(5) = rnd_k7_yn(a(5))
        For i = 1 To 5
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" And x(5) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Or x(5) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) > 8 And (Val(tbx_rnd_blue.Text) Mod 3 = 1 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub

    ''' <summary>
    ''' 9 to 16 with remainder 0 or 2: the candidates are 9, 11, 12, 14 and 15.
    ''' </summary>
    Public Sub rads_x_y1()
        Dim a(6), i As Integer
        Dim x(6) As String
        a(1) = 9 : a(2) = 11 : a(3) = 12 : a(4) = 14 : a(5) = 15
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4)) : x(5) = rnd_k7_yn(a(5))
        For i = 1 To 5
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" And x(5) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Or x(5) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) > 8 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub
    ''' <summary>
    ''' 9 to 16 with remainder 0 or 1: the six candidates are 9, 10, 12, 13, 15 and 16. Only slots 1
    ''' to 6 of a and x are used.
    ''' </summary>
    Public Sub rads_x_y2()
        Dim a(7), i As Integer
        Dim x(6) As String
        a(1) = 9 : a(2) = 10 : a(3) = 12 : a(4) = 13 : a(5) = 15 : a(6) = 16
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3)) : x(4) = rnd_k7_yn(a(4)) : x(5) = rnd_k7_yn(a(5)) : x(6) = rnd_k7_yn(a(6))
        For i = 1 To 6
            If x(1) = "y" And x(2) = "y" And x(3) = "y" And x(4) = "y" And x(5) = "y" And x(6) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Or x(4) = "n" Or x(5) = "n" Or x(6) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) > 8 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 1) Then playimg() Else GoTo L0
            End If
        Next
    End Sub


    ''' <summary>
    ''' Even, 1 to 8, remainder 1 or 2: only 2, 4 and 8 meet all three filters, so three passes.
    ''' </summary>
    Public Sub rads_d_j_y0()
        Dim a(4), i As Integer
        Dim x(4) As String
        a(1) = 2 : a(2) = 4 : a(3) = 8
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3))
        For i = 1 To 3
            If x(1) = "y" And x(2) = "y" And x(3) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 0 And Val(tbx_rnd_blue.Text) < 9 And (Val(tbx_rnd_blue.Text) Mod 3 = 1 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Even, 1 to 8, remainder 0 or 2: the candidates are 2, 6 and 8.
    ''' </summary>
    Public Sub rads_d_j_y1()
        Dim a(4), i As Integer
        Dim x(4) As String
        a(1) = 2 : a(2) = 6 : a(3) = 8
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3))
        For i = 1 To 3
            If x(1) = "y" And x(2) = "y" And x(3) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 0 And Val(tbx_rnd_blue.Text) < 9 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Even, 1 to 8, remainder 0 or 1: only 4 and 6 qualify. If both are among the seven, msg_worry
    ''' runs and nothing is drawn.
    ''' </summary>
    Public Sub rads_d_j_y2()
        Dim a(3), i As Integer
        Dim x(3) As String
        a(1) = 4 : a(2) = 6
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2))
        For i = 1 To 2
            If x(1) = "y" And x(2) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 0 And Val(tbx_rnd_blue.Text) < 9 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 1) Then playimg() Else GoTo L0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Odd, 1 to 8, remainder 1 or 2: the candidates are 1, 5 and 7.
    ''' </summary>
    Public Sub rads_d_r_y0()
        Dim a(4), i As Integer
        Dim x(4) As String
        a(1) = 1 : a(2) = 5 : a(3) = 7
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3))
        For i = 1 To 3
            If x(1) = "y" And x(2) = "y" And x(3) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 1 And Val(tbx_rnd_blue.Text) < 9 And (Val(tbx_rnd_blue.Text) Mod 3 = 1 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Odd, 1 to 8, remainder 0 or 2: only 3 and 5 qualify.
    ''' </summary>
    Public Sub rads_d_r_y1()
        Dim a(3), i As Integer
        Dim x(3) As String
        a(1) = 3 : a(2) = 5
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2))
        For i = 1 To 2
            If x(1) = "y" And x(2) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 1 And Val(tbx_rnd_blue.Text) < 9 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub
    ''' <summary>
    ''' Odd, 1 to 8, remainder 0 or 1: the candidates are 1, 3 and 7.
    ''' </summary>
    Public Sub rads_d_r_y2()
        Dim a(4), i As Integer
        Dim x(4) As String
        a(1) = 1 : a(2) = 3 : a(3) = 7
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3))
        For i = 1 To 3
            If x(1) = "y" And x(2) = "y" And x(3) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 1 And Val(tbx_rnd_blue.Text) < 9 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 1) Then playimg() Else GoTo L0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Even, 9 to 16, remainder 1 or 2: the candidates are 10, 14 and 16, since 12 is a multiple of
    ''' three.
    ''' </summary>
    Public Sub rads_x_j_y0()
        Dim a(4), i As Integer
        Dim x(4) As String
        a(1) = 10 : a(2) = 14 : a(3) = 16
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3))
        For i = 1 To 3
            If x(1) = "y" And x(2) = "y" And x(3) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 0 And Val(tbx_rnd_blue.Text) > 8 And (Val(tbx_rnd_blue.Text) Mod 3 = 1 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Even, big and remainder 0 or 2 leaves 12 and 14. The numbers 10 and 16 have remainder 1.
    ''' </summary>
    Public Sub rads_x_j_y1()
        Dim a(3), i As Integer
        Dim x(3) As String
        a(1) = 12 : a(2) = 14
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2))
        For i = 1 To 2
            If x(1) = "y" And x(2) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Then
' Example: if 12 is among the seven, every pass keeps drawing until 14 comes up.
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 0 And Val(tbx_rnd_blue.Text) > 8 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub
    ''' <summary>
    ''' Even, 9 to 16, remainder 0 or 1: the candidates are 10, 12 and 16, since 14 leaves remainder
    ''' 2.
    ''' </summary>
    Public Sub rads_x_j_y2()
        Dim a(4), i As Integer
        Dim x(4) As String
        a(1) = 10 : a(2) = 12 : a(3) = 16
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3))
        For i = 1 To 3
            If x(1) = "y" And x(2) = "y" And x(3) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 0 And Val(tbx_rnd_blue.Text) > 8 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 1) Then playimg() Else GoTo L0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Odd, 9 to 16, remainder 1 or 2: only 11 and 13 qualify.
    ''' </summary>
    Public Sub rads_x_r_y0()
        Dim a(3), i As Integer
        Dim x(3) As String
        a(1) = 11 : a(2) = 13
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2))
        For i = 1 To 2
            If x(1) = "y" And x(2) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 1 And Val(tbx_rnd_blue.Text) > 8 And (Val(tbx_rnd_blue.Text) Mod 3 = 1 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub
    ''' <summary>
    ''' Odd, 9 to 16, remainder 0 or 2: the candidates are 9, 11 and 15.
    ''' </summary>
    Public Sub rads_x_r_y1()
        Dim a(4), i As Integer
        Dim x(4) As String
        a(1) = 9 : a(2) = 11 : a(3) = 15
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3))
        For i = 1 To 3
            If x(1) = "y" And x(2) = "y" And x(3) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 1 And Val(tbx_rnd_blue.Text) > 8 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 2) Then playimg() Else GoTo L0
            End If
        Next
    End Sub
    ''' <summary>
    ''' Odd, 9 to 16, remainder 0 or 1: the candidates are 9, 13 and 15. Their order in a does not
    ''' matter, since every slot is tested the same way.
    ''' </summary>
    Public Sub rads_x_r_y2()
        Dim a(3), i As Integer
        Dim x(3) As String
        a(1) = 9 : a(2) = 15 : a(3) = 13
        x(1) = rnd_k7_yn(a(1)) : x(2) = rnd_k7_yn(a(2)) : x(3) = rnd_k7_yn(a(3))
        For i = 1 To 3
            If x(1) = "y" And x(2) = "y" And x(3) = "y" Then msg_worry() : Exit For
            If x(1) = "n" Or x(2) = "n" Or x(3) = "n" Then
L0:             rnd_blue() : If Val(tbx_rnd_blue.Text) Mod 2 = 1 And Val(tbx_rnd_blue.Text) > 8 And (Val(tbx_rnd_blue.Text) Mod 3 = 0 Or Val(tbx_rnd_blue.Text) Mod 3 = 1) Then playimg() Else GoTo L0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Chooses the draw method from the checked filters. Branches are tried top to bottom and each
    ''' tests only some buttons, so the first match wins; for example, j and r with nothing else
    ''' reaches rads_j, because that branch does not test r.
    ''' </summary>
    Public Sub take_blue()
        ' With no filter checked, any number outside the seven is drawn and shown directly.
        If Rad_j.Checked = False And Rad_r.Checked = False And Rad_d.Checked = False And Rad_x.Checked = False And Rad_y0.Checked = False And Rad_y1.Checked = False And Rad_y2.Checked = False Then
            rnd_blue() : playimg()
        ElseIf Rad_j.Checked = True And Rad_d.Checked = False And Rad_x.Checked = False And Rad_y0.Checked = False And Rad_y1.Checked = False And Rad_y2.Checked = False Then
            rads_j()
        ElseIf Rad_r.Checked = True And Rad_d.Checked = False And Rad_x.Checked = False And Rad_y0.Checked = False And Rad_y1.Checked = False And Rad_y2.Checked = False Then
            rads_r()
        ElseIf Rad_d.Checked = True And Rad_j.Checked = False And Rad_r.Checked = False And Rad_y0.Checked = False And Rad_y1.Checked = False And Rad_y2.Checked = False Then
            rads_d()
        ElseIf Rad_x.Checked = True And Rad_j.Checked = False And Rad_r.Checked = False And Rad_y0.Checked = False And Rad_y1.Checked = False And Rad_y2.Checked = False Then
            rads_x()
        ElseIf Rad_y0.Checked = True And Rad_j.Checked = False And Rad_r.Checked = False And Rad_d.Checked = False And Rad_x.Checked = False Then
            rads_y0()
        ElseIf Rad_y1.Checked = True And Rad_j.Checked = False And Rad_r.Checked = False And Rad_d.Checked = False And Rad_x.Checked = False Then
            rads_y1()
        ElseIf Rad_y2.Checked = True And Rad_j.Checked = False And Rad_r.Checked = False And Rad_d.Checked = False And Rad_x.Checked = False Then
            rads_y2()
        ElseIf Rad_j.Checked = True And Rad_d.Checked = True And Rad_y0.Checked = False And Rad_y1.Checked = False And Rad_y2.Checked = False Then
            rads_j_d()
        ElseIf Rad_j.Checked = True And Rad_x.Checked = True And Rad_y0.Checked = False And Rad_y1.Checked = False And Rad_y2.Checked = False Then
            rads_j_x()
        ElseIf Rad_j.Checked = True And Rad_y0.Checked = True And Rad_d.Checked = False And Rad_x.Checked = False Then
            rads_j_y0()
        ElseIf Rad_j.Checked = True And Rad_y1.Checked = True And Rad_d.Checked = False And Rad_x.Checked = False Then
            rads_j_y1()
        ElseIf Rad_j.Checked = True And Rad_y2.Checked = True And Rad_d.Checked = False And Rad_x.Checked = False Then
            rads_j_y2()
        ElseIf Rad_r.Checked = True And Rad_d.Checked = True And Rad_y0.Checked = False And Rad_y1.Checked = False And Rad_y2.Checked = False Then
            rads_r_d()
        ElseIf Rad_r.Checked = True And Rad_x.Checked = True And Rad_y0.Checked = False And Rad_y1.Checked = False And Rad_y2.Checked = False Then
            rads_r_x()
        ElseIf Rad_r.Checked = True And Rad_y0.Checked = True And Rad_d.Checked = False And Rad_x.Checked = False Then
            rads_r_y0()
        ElseIf Rad_r.Checked = True And Rad_y1.Checked = True And Rad_d.Checked = False And Rad_x.Checked = False Then
            rads_r_y1()
        ElseIf Rad_r.Checked = True And Rad_y2.Checked = True And Rad_d.Checked = False And Rad_x.Checked = False Then
            rads_r_y2()
        ElseIf Rad_d.Checked = True And Rad_y0.Checked = True And Rad_j.Checked = False And Rad_r.Checked = False Then
            rads_d_y0()
        ElseIf Rad_d.Checked = True And Rad_y1.Checked = True And Rad_j.Checked = False And Rad_r.Checked = False Then
            rads_d_y1()
        ElseIf Rad_d.Checked = True And Rad_y2.Checked = True And Rad_j.Checked = False And Rad_r.Checked = False Then
            rads_d_y2()
        ElseIf Rad_x.Checked = True And Rad_y0.Checked = True And Rad_j.Checked = False And Rad_r.Checked = False Then
            rads_x_y0()
        ElseIf Rad_x.Checked = True And Rad_y1.Checked = True And Rad_j.Checked = False And Rad_r.Checked = False Then
            rads_x_y1()
        ElseIf Rad_x.Checked = True And Rad_y2.Checked = True And Rad_j.Checked = False And Rad_r.Checked = False Then
            rads_x_y2()

        ElseIf Rad_d.Checked = True And Rad_j.Checked = True And Rad_y0.Checked = True Then
            rads_d_j_y0()
        ElseIf Rad_d.Checked = True And Rad_j.Checked = True And Rad_y1.Checked = True Then
            rads_d_j_y1()
        ElseIf Rad_d.Checked = True And Rad_j.Checked = True And Rad_y2.Checked = True Then
            rads_d_j_y2()

        ElseIf Rad_d.Checked = True And Rad_r.Checked = True And Rad_y0.Checked = True Then
            rads_d_r_y0()
        ElseIf Rad_d.Checked = True And Rad_r.Checked = True And Rad_y1.Checked = True Then
            rads_d_r_y1()
        ElseIf Rad_d.Checked = True And Rad_r.Checked = True And Rad_y2.Checked = True Then
            rads_d_r_y2()

        ElseIf Rad_x.Checked = True And Rad_j.Checked = True And Rad_y0.Checked = True Then
            rads_x_j_y0()
        ElseIf Rad_x.Checked = True And Rad_j.Checked = True And Rad_y1.Checked = True Then
            rads_x_j_y1()
        ElseIf Rad_x.Checked = True And Rad_j.Checked = True And Rad_y2.Checked = True Then
            rads_x_j_y2()

        ElseIf Rad_x.Checked = True And Rad_r.Checked = True And Rad_y0.Checked = True Then
            rads_x_r_y0()
        ElseIf Rad_x.Checked = True And Rad_r.Checked = True And Rad_y1.Checked = True Then
            rads_x_r_y1()
        ElseIf Rad_x.Checked = True And Rad_r.Checked = True And Rad_y2.Checked = True Then
            rads_x_r_y2()
        Else
            msg_worry() : Me.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows an information box with an OK button. It tells the user that after the exclusions no
    ''' blue number meets the chosen filters, and asks them to change the filters.
    ''' </summary>
    Public Sub msg_worry()
        MsgBox("抱歉:" & vbCrLf & vbCrLf _
               & "排除程序已杀蓝号B组后," & vbCrLf _
               & "再找不到符合您所选条件的蓝球!" & vbCrLf & vbCrLf _
               & "请修改出号条件后再试!", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "条件更改...")
    End Sub


    ''' <summary>
    ''' Returns "y" if rndb equals the numeric value of any of lb_w1..lb_w7, otherwise "n". For
    ''' example, with lb_w3 showing "06", rnd_k7_yn(6) is "y", because Val reads "06" as 6.
    ''' </summary>
    Public Function rnd_k7_yn(ByVal rndb As Integer) As String
        If rndb = Val(lb_w1.Text) Or rndb = Val(lb_w2.Text) Or rndb = Val(lb_w3.Text) Or rndb = Val(lb_w4.Text) Or rndb = Val(lb_w5.Text) Or rndb = Val(lb_w6.Text) Or rndb = Val(lb_w7.Text) Then rnd_k7_yn = "y" Else rnd_k7_yn = "n"
    End Function
    ''' <summary>
    ''' Copies the seven excluded numbers from the labels of the Fm1 default instance into this
    ''' form. rnd_blue and rnd_k7_yn read only these copies, so later changes on Fm1 are not seen
    ''' until this runs again.
    ''' </summary>
    Public Sub s_killblue_txt()
        lb_w1.Text = My.Forms.Fm1.Lb_wb1.Text
        lb_w2.Text = My.Forms.Fm1.Lb_wb2.Text
        lb_w3.Text = My.Forms.Fm1.Lb_wb3.Text
        lb_w4.Text = My.Forms.Fm1.Lb_wb4.Text
        lb_w5.Text = My.Forms.Fm1.Lb_wb5.Text
        lb_w6.Text = My.Forms.Fm1.Lb_wb6.Text
        lb_w7.Text = My.Forms.Fm1.Lb_wb7.Text
    End Sub

End Class
