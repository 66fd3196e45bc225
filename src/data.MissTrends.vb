' Fills image cells of TbDataGridView from the rows of KssqDataSet.tb, writing grid row i for
' table row i. s_zoushi_ccui reads the leading two-digit number of column 2, sorts it four ways,
' and for each way shows one image in its cell group between 101 and 109 while clearing the other
' cells of that group. s_yilou keeps running miss counts, either for the values 1-33 read from
' column 1 or for the values 1-16 matched against column 2's leading number. A count resets when
' its value appears in a row, and otherwise it is shown as an image. Both methods walk rows in
' table order, so the grid needs a row for every table row, and s_yilou's counts carry from row to
' row, so what it shows depends on that order.
Partial Public Class data
    Inherits System.Windows.Forms.Form

    Sub s_zoushi_ccui()
        Dim codelen As Integer
        Dim i, j, k, a, b, c, d, t As Integer
        ' Index 0 is never assigned; images 1-2, 3-4, 5-6 and 7-9 serve the cell groups 101-102,
        ' 103-104, 105-106 and 107-109.
        Dim image(9) As Image


        '特殊球
        image(1) = My.Resources.rou
        image(2) = My.Resources.ji
        '类型
        image(3) = My.Resources.small
        image(4) = My.Resources.big
        image(5) = My.Resources.he
        image(6) = My.Resources.zi
        '组合数
        image(7) = My.Resources.zushir0
        image(8) = My.Resources.zushir1
        image(9) = My.Resources.zushir2

        k = 0

        ' Last row index; on an empty table this is -1 and the loop body never runs.
        codelen = KssqDataSet.tb.Rows.Count - 1

        ' Grid row i is written for table row i, so TbDataGridView must hold at least as many rows
        ' as the table.
        For i = k To codelen

            '特殊球

            a = Val(Mid(KssqDataSet.tb.Rows(i).Item(2).ToString, 1, 2))
            ' a is the value of the first two characters of column 2, and Val yields 0 when they
            ' are not numeric; b is 0 for even a and 1 for odd a.
            b = a Mod 2

            ' t is the remainder by 3 and picks one of the three cells 107-109.
            t = a Mod 3
            ' c is 1 only for the seven listed values, so a=9 gives c=0 and a=13 gives c=1.
            If (a = 1 Or a = 2 Or a = 3 Or a = 5 Or a = 7 Or a = 11 Or a = 13) Then
                c = 1
            Else
                c = 0
            End If


            ' d splits at 8: values 9 and above give 1, values 8 and below give 0.
            If a > 8 Then
                d = 1
            Else
                d = 0
            End If

            ' Rows with an empty column 2 keep whatever their cells already held.
            If KssqDataSet.tb.Rows(i).Item(2).ToString <> "" Then
                ' Cell 101+b gets image(b+1) and its partner is cleared; a=9 gives b=1, so cell
                ' 102 shows image(2) and cell 101 is emptied.
                For j = 101 To 102
                    If j - 101 = b Then
                        Me.TbDataGridView.Rows(i).Cells(j).Value = image(b + 1)
                    Else
                        Me.TbDataGridView.Rows(i).Cells(j).Value = Nothing
                    End If
                Next

                ' Same pattern with d: a=9 fills cell 104 with image(4) and clears 103.
                For j = 103 To 104
                    If j - 103 = d Then
                        Me.TbDataGridView.Rows(i).Cells(j).Value = image(d + 3)
                    Else
                        Me.TbDataGridView.Rows(i).Cells(j).Value = Nothing
                    End If
                Next

                ' Same pattern with c: a=9 fills cell 105 with image(5), while a=13 fills cell 106
                ' with image(6).
                For j = 105 To 106
                    If j - 105 = c Then
                        Me.TbDataGridView.Rows(i).Cells(j).Value = image(c + 5)
                    Else
                        Me.TbDataGridView.Rows(i).Cells(j).Value = Nothing
                    End If
                Next

                ' Three cells for t: a=9 gives t=0, so cell 107 shows image(7) and cells 108 and
                ' 109 are cleared; a=10 gives t=1 and image(8) in cell 108.
                For j = 107 To 109
                    If j - 107 = t Then
                        Me.TbDataGridView.Rows(i).Cells(j).Value = image(t + 7)
                    Else
                        Me.TbDataGridView.Rows(i).Cells(j).Value = Nothing
                    End If
                Next

            End If

        Next
    End Sub

    ''' <summary>
    ''' Mode s=1 writes cells 52-84 from column 1 and s=2 writes cells 85-100 from column 2; any
    ''' other s walks the rows but writes nothing. Each call restarts its counts from the seeded
    ''' values below, so repeated calls give the same grid.
    ''' </summary>
    Sub s_yilou(ByVal s As Integer)
        '参数 s 选择显示任选二或是前三直选走势 s=1为任二，s=2为前三
        Dim i_img(101) As Image  '声明遗漏走势图片数组，范围从0-101
        Dim k_img(33) As Image '声明号码走势图片数组，范围从0-33
        Dim z_img(16) As Image '声明任选二、前三直选遗漏
        Dim countl() As Integer
        Dim k_count_le() As Integer '前三直选遗漏数组，对应16种组合
        Dim i, j, a, k, l As Integer

        ' i_img(n) shows a miss count of n, and index 101 serves every count above 100. Index 0 is
        ' left empty, and counts are always raised before this array is read, so it is never
        ' picked.
        i_img(1) = My.Resources.k1
        i_img(2) = My.Resources.k2
        i_img(3) = My.Resources.k3
        i_img(4) = My.Resources.k4
        i_img(5) = My.Resources.k5
        i_img(6) = My.Resources.k6
        i_img(7) = My.Resources.k7
        i_img(8) = My.Resources.k8
        i_img(9) = My.Resources.k9
        i_img(10) = My.Resources.k10
        i_img(11) = My.Resources.k11
        i_img(12) = My.Resources.k12
        i_img(13) = My.Resources.k13
        i_img(14) = My.Resources.k14
        i_img(15) = My.Resources.k15
        i_img(16) = My.Resources.k16
        i_img(17) = My.Resources.k17
        i_img(18) = My.Resources.k18
        i_img(19) = My.Resources.k19
        i_img(20) = My.Resources.k20
        i_img(21) = My.Resources.k21
        i_img(22) = My.Resources.k22
        i_img(23) = My.Resources.k23
        i_img(24) = My.Resources.k24
        i_img(25) = My.Resources.k25
        i_img(26) = My.Resources.k26
        i_img(27) = My.Resources.k27
        i_img(28) = My.Resources.k28
        i_img(29) = My.Resources.k29
        i_img(30) = My.Resources.k30
        i_img(31) = My.Resources.k31
        i_img(32) = My.Resources.k32
        i_img(33) = My.Resources.k33
        i_img(34) = My.Resources.k34
        i_img(35) = My.Resources.k35
        i_img(36) = My.Resources.k36
        i_img(37) = My.Resources.k37
        i_img(38) = My.Resources.k38
        i_img(39) = My.Resources.k39
        i_img(40) = My.Resources.k40
        i_img(41) = My.Resources.k41
        i_img(42) = My.Resources.k42
        i_img(43) = My.Resources.k43
        i_img(44) = My.Resources.k44
        i_img(45) = My.Resources.k45
        i_img(46) = My.Resources.k46
        i_img(47) = My.Resources.k47
        i_img(48) = My.Resources.k48
        i_img(49) = My.Resources.k49
        i_img(50) = My.Resources.k50
        i_img(51) = My.Resources.k51
        i_img(52) = My.Resources.k52
        i_img(53) = My.Resources.k53
        i_img(54) = My.Resources.k54
        i_img(55) = My.Resources.k55
        i_img(56) = My.Resources.k56
        i_img(57) = My.Resources.k57
        i_img(58) = My.Resources.k58
        i_img(59) = My.Resources.k59
        i_img(60) = My.Resources.k60
        i_img(61) = My.Resources.k61
        i_img(62) = My.Resources.k62
        i_img(63) = My.Resources.k63
        i_img(64) = My.Resources.k64
        i_img(65) = My.Resources.k65
        i_img(66) = My.Resources.k66
        i_img(67) = My.Resources.k67
        i_img(68) = My.Resources.k68
        i_img(69) = My.Resources.k69
        i_img(70) = My.Resources.k70
        i_img(71) = My.Resources.k71
        i_img(72) = My.Resources.k72
        i_img(73) = My.Resources.k73
        i_img(74) = My.Resources.k74
        i_img(75) = My.Resources.k75
        i_img(76) = My.Resources.k76
        i_img(77) = My.Resources.k77
        i_img(78) = My.Resources.k78
        i_img(79) = My.Resources.k79
        i_img(80) = My.Resources.k80
        i_img(81) = My.Resources.k81
        i_img(82) = My.Resources.k82
        i_img(83) = My.Resources.k83
        i_img(84) = My.Resources.k84
        i_img(85) = My.Resources.k85
        i_img(86) = My.Resources.k86
        i_img(87) = My.Resources.k87
        i_img(88) = My.Resources.k88
        i_img(89) = My.Resources.k89
        i_img(90) = My.Resources.K90
        i_img(91) = My.Resources.k91
        i_img(92) = My.Resources.k92
        i_img(93) = My.Resources.k93
        i_img(94) = My.Resources.k94
        i_img(95) = My.Resources.k95
        i_img(96) = My.Resources.k96
        i_img(97) = My.Resources.k97
        i_img(98) = My.Resources.k98
        i_img(99) = My.Resources.k99
        i_img(100) = My.Resources.k100
        i_img(101) = My.Resources.K101

        ' k_img(n) marks value n in a row where it appears in column 1.
        k_img(1) = My.Resources.disred01
        k_img(2) = My.Resources.disred02
        k_img(3) = My.Resources.disred03
        k_img(4) = My.Resources.disred04
        k_img(5) = My.Resources.disred05
        k_img(6) = My.Resources.disred06
        k_img(7) = My.Resources.disred07
        k_img(8) = My.Resources.disred08
        k_img(9) = My.Resources.disred09
        k_img(10) = My.Resources.disred10
        k_img(11) = My.Resources.disred11
        k_img(12) = My.Resources.disred12
        k_img(13) = My.Resources.disred13
        k_img(14) = My.Resources.disred14
        k_img(15) = My.Resources.disred15
        k_img(16) = My.Resources.disred16
        k_img(17) = My.Resources.disred17
        k_img(18) = My.Resources.disred18
        k_img(19) = My.Resources.disred19
        k_img(20) = My.Resources.disred20
        k_img(21) = My.Resources.disred21
        k_img(22) = My.Resources.disred22
        k_img(23) = My.Resources.disred23
        k_img(24) = My.Resources.disred24
        k_img(25) = My.Resources.disred25
        k_img(26) = My.Resources.disred26
        k_img(27) = My.Resources.disred27
        k_img(28) = My.Resources.disred28
        k_img(29) = My.Resources.disred29
        k_img(30) = My.Resources.disred30
        k_img(31) = My.Resources.disred31
        k_img(32) = My.Resources.disred32
        k_img(33) = My.Resources.disred33

        ' z_img(n) marks column 2's leading value n in a row where it appears.
        z_img(1) = My.Resources.zushib01
        z_img(2) = My.Resources.zushib02
        z_img(3) = My.Resources.zushib03
        z_img(4) = My.Resources.zushib04
        z_img(5) = My.Resources.zushib05
        z_img(6) = My.Resources.zushib06
        z_img(7) = My.Resources.zushib07
        z_img(8) = My.Resources.zushib08
        z_img(9) = My.Resources.zushib09
        z_img(10) = My.Resources.zushib10
        z_img(11) = My.Resources.zushib11
        z_img(12) = My.Resources.zushib12
        z_img(13) = My.Resources.zushib13
        z_img(14) = My.Resources.zushib14
        z_img(15) = My.Resources.zushib15
        z_img(16) = My.Resources.zushib16

        ' Starting counts for values 1-33, with index 0 unused; after the first non-empty row each
        ' count is its seed plus 1, or 0 if the value appeared.
        countl = New Integer(33) {}
        countl(1) = 0
        countl(2) = 2
        countl(3) = 7
        countl(4) = 6
        countl(5) = 5
        countl(6) = 11
        countl(7) = 0
        countl(8) = 2
        countl(9) = 5
        countl(10) = 0
        countl(11) = 0
        countl(12) = 0
        countl(13) = 0
        countl(14) = 2
        countl(15) = 0
        countl(16) = 1
        countl(17) = 9
        countl(18) = 9
        countl(19) = 2
        countl(20) = 10
        countl(21) = 0
        countl(22) = 0
        countl(23) = 3
        countl(24) = 4
        countl(25) = 1
        countl(26) = 0
        countl(27) = 3
        countl(28) = 15
        countl(29) = 0
        countl(30) = 16
        countl(31) = 3
        countl(32) = 3
        countl(33) = 4

        ' Starting counts for values 1-16 in mode 2, used the same way as countl.
        k_count_le = New Integer(16) {}
        k_count_le(1) = 5
        k_count_le(2) = 0
        k_count_le(3) = 0
        k_count_le(4) = 16
        k_count_le(5) = 21
        k_count_le(6) = 2
        k_count_le(7) = 4
        k_count_le(8) = 50
        k_count_le(9) = 10
        k_count_le(10) = 14
        k_count_le(11) = 34
        k_count_le(12) = 15
        k_count_le(13) = 26
        k_count_le(14) = 13
        k_count_le(15) = 1
        k_count_le(16) = 39

        k = 0
        ' k and l are only the row loop bounds; For reads them once, so reusing k as the inner
        ' counter below does not disturb the row loop.
        l = KssqDataSet.tb.Rows.Count - 1

        For i = k To l
            If s = 1 Then
                '双色球遗漏计算
                If KssqDataSet.tb.Rows(i).Item(1).ToString <> "" Then
                    ' Six numbers are taken from column 1 at characters 1, 4, 7, 10, 13 and 16,
                    ' two characters each, so the text must hold two-digit fields one character
                    ' apart; wb(0) is unused.
                    Dim wb(6) As Integer
                    wb(1) = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 1, 2))
                    wb(2) = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 4, 2))
                    wb(3) = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 7, 2))
                    wb(4) = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 10, 2))
                    wb(5) = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 13, 2))
                    wb(6) = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 16, 2))
                    ' Each value 1-33 is checked against all six numbers; a value that appears
                    ' gets count 0 and its own image in cell k+51, so value 1 lands in cell 52 and
                    ' value 33 in cell 84.
                    k = 1
                    Do While k <= 33
                        For j = 1 To 6 '遗漏计算
                            If wb(j) = k Then
                                countl(k) = 0
                                Me.TbDataGridView.Rows(i).Cells(k + 51).Value = k_img(wb(j)) '任选二的过渡中间模块上
                            End If
                        Next

                        ' A value absent from the row has its count raised by one; countl(3)
                        ' starts at 7, so if the first non-empty row lacks 3, cell 54 shows
                        ' i_img(8). A parsed number outside 1-33 matches no k and is ignored.
                        If wb(1) <> k And wb(2) <> k And wb(3) <> k And wb(4) <> k And wb(5) <> k And wb(6) <> k Then
                            countl(k) = countl(k) + 1
                            ' Counts above 100 share i_img(101), while the count itself keeps
                            ' growing.
                            If countl(k) > 100 Then
                                Me.TbDataGridView.Rows(i).Cells(k + 51).Value = i_img(101)
                            Else
                                Me.TbDataGridView.Rows(i).Cells(k + 51).Value = i_img(countl(k))
                            End If
                        End If

                        ' Rows with an empty column 1 are skipped entirely, leaving counts and
                        ' cells unchanged, so misses continue from the last non-empty row.
                        k = k + 1
                    Loop

                End If
            ElseIf s = 2 Then

                '前三直选的遗漏计算

                If KssqDataSet.tb.Rows(i).Item(2).ToString <> "" Then
                    ' Only the leading two characters of column 2 count here, as in s_zoushi_ccui.
                    a = Val(Mid(KssqDataSet.tb.Rows(i).Item(2).ToString, 1, 2))

                    k = 1
                    ' Values 1-16 map to cells 85-100; a match resets the count and shows
                    ' z_img(a), so a=4 resets k_count_le(4) from 16 to 0 and fills cell 88. A
                    ' leading value outside 1-16 matches nothing, so all 16 counts rise.
                    Do While k <= 16
                        If a = k Then
                            k_count_le(k) = 0
                            Me.TbDataGridView.Rows(i).Cells(k + 84).Value = z_img(a)
                        End If

                        If a <> k Then
                            k_count_le(k) = k_count_le(k) + 1
                            ' Same cap as mode 1: counts above 100 show i_img(101).
                            If k_count_le(k) > 100 Then
                                Me.TbDataGridView.Rows(i).Cells(k + 84).Value = i_img(101)
                            Else
                                Me.TbDataGridView.Rows(i).Cells(k + 84).Value = i_img(k_count_le(k))
                            End If
                        End If

                        k = k + 1
                    Loop

                End If
            End If

        Next
    End Sub

End Class
