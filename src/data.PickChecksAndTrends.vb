' Fills per-row check columns in KssqDataSet.tb and draws per-row trend pictures into
' TbDataGridView. Each routine walks the table rows by index i and uses the same i for the grid,
' so grid rows must stay in table order. The three check routines split item 1 into six two-digit
' numbers, compare them with another text column, and write a count and a symbol into the next two
' items. The trend routines put one image per number into a block of otherwise empty cells.
' S_allyn_update runs every check routine in a fixed order before S_mdb_update and s_btnstation.
Partial Public Class data
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills items 24 and 25 by comparing the last digits of item 1's six numbers with three single
    ''' digits read from item 23 at positions 1, 3 and 5. The four If blocks are mutually exclusive
    ''' and cover every empty or filled pairing of items 1 and 23.
    ''' </summary>
    Public Sub s_yn_credwei()
        For i As Integer = 0 To KssqDataSet.tb.Rows.Count - 1

            ' When item 1 is empty but item 23 is filled, the row gets "?" in both result items.
            ' When item 23 is empty, both result items are cleared, whether item 1 is filled or
            ' not.
            If KssqDataSet.tb.Rows(i).Item(1).ToString = "" And KssqDataSet.tb.Rows(i).Item(23).ToString = "" Then
                KssqDataSet.tb.Rows(i).Item(24) = ""
                KssqDataSet.tb.Rows(i).Item(25) = ""
            End If

            If KssqDataSet.tb.Rows(i).Item(1).ToString = "" And KssqDataSet.tb.Rows(i).Item(23).ToString <> "" Then
                KssqDataSet.tb.Rows(i).Item(24) = "?"
                KssqDataSet.tb.Rows(i).Item(25) = "?"
            End If

            If KssqDataSet.tb.Rows(i).Item(1).ToString <> "" And KssqDataSet.tb.Rows(i).Item(23).ToString = "" Then
                KssqDataSet.tb.Rows(i).Item(24) = ""
                KssqDataSet.tb.Rows(i).Item(25) = ""
            End If

            If KssqDataSet.tb.Rows(i).Item(1).ToString <> "" And KssqDataSet.tb.Rows(i).Item(23).ToString <> "" Then
                Dim k(5) As Integer
                ' Parses the two characters at each offset (1, 4, 7, …, 16) and keeps the last
                ' digit with x - Int(x/10)*10. For example "27" gives 27 - 2*10 = 7. A missing
                ' piece becomes Val("") = 0.
                k(0) = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 1, 2)) - Int(Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 1, 2)) / 10) * 10
                k(1) = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 4, 2)) - Int(Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 4, 2)) / 10) * 10
                k(2) = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 7, 2)) - Int(Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 7, 2)) / 10) * 10
                k(3) = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 10, 2)) - Int(Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 10, 2)) / 10) * 10
                k(4) = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 13, 2)) - Int(Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 13, 2)) / 10) * 10
                k(5) = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 16, 2)) - Int(Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 16, 2)) / 10) * 10

                Dim s(2) As Integer
                s(0) = Val(Mid(KssqDataSet.tb.Rows(i).Item(23).ToString, 1, 1))
                s(1) = Val(Mid(KssqDataSet.tb.Rows(i).Item(23).ToString, 3, 1))
                s(2) = Val(Mid(KssqDataSet.tb.Rows(i).Item(23).ToString, 5, 1))
                ' t counts each pair where one of the three digits equals an element of
                ' Fm1.F_sort_delditto(k) at indexes 1 through its count. A digit that equals two
                ' such elements counts twice.
                Dim t As Integer = 0
                For m As Integer = 1 To Fm1.F_sort_delditto(k).count
                    For n As Integer = 0 To 2
                        If s(n) = Fm1.F_sort_delditto(k)(m) Then
                            t = t + 1
                        End If
                    Next
                Next
                ' The count is stored as text. The comparison with 0 on the next line relies on
                ' VB's implicit string-to-number conversion. Only the zero case changes the cell's
                ' style here.
                KssqDataSet.tb.Rows(i).Item(24) = t.ToString
                If KssqDataSet.tb.Rows(i).Item(24) = 0 Then
                    TbDataGridView.Rows(i).Cells(24).Style.ForeColor = Color.Black
                End If
                ' A count of 1 or 2 gives "√" and exactly 3 gives "★". Every other value,
                ' including 0, gives "×".
                If (t > 0) And (t < 3) Then
                    KssqDataSet.tb.Rows(i).Item(25) = "√"
                ElseIf t = 3 Then
                    KssqDataSet.tb.Rows(i).Item(25) = "★"
                Else
                    KssqDataSet.tb.Rows(i).Item(25) = "×"
                End If

            End If
        Next

    End Sub

    ''' <summary>
    ''' Same four-case layout as s_yn_credwei, but compares item 1 with item 26 and writes to items
    ''' 27 and 28.
    ''' </summary>
    Public Sub s_yn_cfirstred()
        For i As Integer = 0 To KssqDataSet.tb.Rows.Count - 1

            If KssqDataSet.tb.Rows(i).Item(1).ToString = "" And KssqDataSet.tb.Rows(i).Item(26).ToString = "" Then
                KssqDataSet.tb.Rows(i).Item(27) = ""
                KssqDataSet.tb.Rows(i).Item(28) = ""
            End If

            If KssqDataSet.tb.Rows(i).Item(1).ToString = "" And KssqDataSet.tb.Rows(i).Item(26).ToString <> "" Then
                KssqDataSet.tb.Rows(i).Item(27) = "?"
                KssqDataSet.tb.Rows(i).Item(28) = "?"
            End If

            If KssqDataSet.tb.Rows(i).Item(1).ToString <> "" And KssqDataSet.tb.Rows(i).Item(26).ToString = "" Then
                KssqDataSet.tb.Rows(i).Item(27) = ""
                KssqDataSet.tb.Rows(i).Item(28) = ""
            End If

            If KssqDataSet.tb.Rows(i).Item(1).ToString <> "" And KssqDataSet.tb.Rows(i).Item(26).ToString <> "" Then
                Dim jta(11) As String
                ' Item 26 is read as twelve two-character pieces at offsets 1, 4, …, 34. If the
                ' text is shorter, Mid returns "" for the pieces past its end.
                jta(0) = Mid(KssqDataSet.tb.Rows(i).Item(26).ToString, 1, 2)
                jta(1) = Mid(KssqDataSet.tb.Rows(i).Item(26).ToString, 4, 2)
                jta(2) = Mid(KssqDataSet.tb.Rows(i).Item(26).ToString, 7, 2)
                jta(3) = Mid(KssqDataSet.tb.Rows(i).Item(26).ToString, 10, 2)
                jta(4) = Mid(KssqDataSet.tb.Rows(i).Item(26).ToString, 13, 2)
                jta(5) = Mid(KssqDataSet.tb.Rows(i).Item(26).ToString, 16, 2)
                jta(6) = Mid(KssqDataSet.tb.Rows(i).Item(26).ToString, 19, 2)
                jta(7) = Mid(KssqDataSet.tb.Rows(i).Item(26).ToString, 22, 2)
                jta(8) = Mid(KssqDataSet.tb.Rows(i).Item(26).ToString, 25, 2)
                jta(9) = Mid(KssqDataSet.tb.Rows(i).Item(26).ToString, 28, 2)
                jta(10) = Mid(KssqDataSet.tb.Rows(i).Item(26).ToString, 31, 2)
                jta(11) = Mid(KssqDataSet.tb.Rows(i).Item(26).ToString, 34, 2)

                ' The pieces are compared as strings, not numbers, so both columns must pad
                ' numbers the same way; "05" does not match "5".
                Dim jtb(5) As String
                jtb(0) = Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 1, 2)
                jtb(1) = Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 4, 2)
                jtb(2) = Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 7, 2)
                jtb(3) = Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 10, 2)
                jtb(4) = Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 13, 2)
                jtb(5) = Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 16, 2)

                ' k counts every equal (jtb, jta) pair, so a value repeated in item 26 adds once
                ' per copy. If both texts run short, their "" pieces also compare equal and add to
                ' k. Example: item 1 "01 05 12 20 28 33" and item 26 containing 05, 12, 20 and 33
                ' gives k = 4.
                Dim k As Integer = 0
                For m = 0 To 5
                    For n = 0 To 11
                        If jtb(m) = jta(n) Then
                            k = k + 1
                        End If
                    Next
                Next

                KssqDataSet.tb.Rows(i).Item(27) = k.ToString
                If KssqDataSet.tb.Rows(i).Item(27) = 0 Then
                    TbDataGridView.Rows(i).Cells(27).Style.ForeColor = Color.Black
                End If
                ' With this threshold, 1 to 3 matches give "√" and 4 or more give "★". In the
                ' example above, k = 4 gives "★", and no matches give "×".
                If (k > 0) And (k < 4) Then
                    KssqDataSet.tb.Rows(i).Item(28) = "√"
                ElseIf (k >= 4) Then
                    KssqDataSet.tb.Rows(i).Item(28) = "★"
                Else
                    KssqDataSet.tb.Rows(i).Item(28) = "×"
                End If

            End If
        Next

    End Sub

    ''' <summary>
    ''' Same as s_yn_cfirstred, but compares item 1 with seven pieces of item 29 and writes to items
    ''' 30 and 31.
    ''' </summary>
    Public Sub s_yn_csecondred()
        For i As Integer = 0 To KssqDataSet.tb.Rows.Count - 1

            If KssqDataSet.tb.Rows(i).Item(1).ToString = "" And KssqDataSet.tb.Rows(i).Item(29).ToString = "" Then
                KssqDataSet.tb.Rows(i).Item(30) = ""
                KssqDataSet.tb.Rows(i).Item(31) = ""
            End If

            If KssqDataSet.tb.Rows(i).Item(1).ToString = "" And KssqDataSet.tb.Rows(i).Item(29).ToString <> "" Then
                KssqDataSet.tb.Rows(i).Item(30) = "?"
                KssqDataSet.tb.Rows(i).Item(31) = "?"
            End If

            If KssqDataSet.tb.Rows(i).Item(1).ToString <> "" And KssqDataSet.tb.Rows(i).Item(29).ToString = "" Then
                KssqDataSet.tb.Rows(i).Item(30) = ""
                KssqDataSet.tb.Rows(i).Item(31) = ""
            End If

            If KssqDataSet.tb.Rows(i).Item(1).ToString <> "" And KssqDataSet.tb.Rows(i).Item(29).ToString <> "" Then
                ' Seven pieces at offsets 1, 4, …, 19 are read from item 29.
                Dim jta(6) As String
                jta(0) = Mid(KssqDataSet.tb.Rows(i).Item(29).ToString, 1, 2)
                jta(1) = Mid(KssqDataSet.tb.Rows(i).Item(29).ToString, 4, 2)
                jta(2) = Mid(KssqDataSet.tb.Rows(i).Item(29).ToString, 7, 2)
                jta(3) = Mid(KssqDataSet.tb.Rows(i).Item(29).ToString, 10, 2)
                jta(4) = Mid(KssqDataSet.tb.Rows(i).Item(29).ToString, 13, 2)
                jta(5) = Mid(KssqDataSet.tb.Rows(i).Item(29).ToString, 16, 2)
                jta(6) = Mid(KssqDataSet.tb.Rows(i).Item(29).ToString, 19, 2)

                Dim jtb(5) As String
                jtb(0) = Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 1, 2)
                jtb(1) = Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 4, 2)
                jtb(2) = Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 7, 2)
                jtb(3) = Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 10, 2)
                jtb(4) = Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 13, 2)
                jtb(5) = Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 16, 2)

                ' k counts every equal pair between the six pieces of item 1 and the seven of item
                ' 29. Repeated pieces therefore count more than once.
                Dim k As Integer = 0
                For m = 0 To 5
                    For n = 0 To 6
                        If jtb(m) = jta(n) Then
                            k = k + 1
                        End If
                    Next
                Next
                KssqDataSet.tb.Rows(i).Item(30) = k.ToString
                If KssqDataSet.tb.Rows(i).Item(30) = 0 Then
                    TbDataGridView.Rows(i).Cells(30).Style.ForeColor = Color.Black
                End If
                ' The thresholds here are lower than in s_yn_cfirstred. 1 or 2 matches give "√", 3
                ' or more give "★", and 0 gives "×".
                If (k > 0) And (k < 3) Then
                    KssqDataSet.tb.Rows(i).Item(31) = "√"
                ElseIf k >= 3 Then
                    KssqDataSet.tb.Rows(i).Item(31) = "★"
                Else
                    KssqDataSet.tb.Rows(i).Item(31) = "×"
                End If

            End If
        Next

    End Sub

    ''' <summary>
    ''' The check routines all run before S_mdb_update and s_btnstation, so those two calls see the
    ''' freshly written result items.
    ''' </summary>
    Public Sub S_allyn_update()
        s_yn_kblue()
        s_yn_kred()
        s_yn_kfirst()
        s_yn_kend()
        s_yn_khewei()
        s_yn_ksouweihe()
        s_yn_nosame12()
        s_yn_nosame34()
        s_yn_nosame56()
        s_yn_nosame16()
        s_yn_credwei()
        s_yn_cfirstred()
        s_yn_csecondred()
        S_mdb_update()
        s_btnstation()
    End Sub

    Public Sub s_zoushi_hekua()
        ' disp(d) is the picture shown for digit d. Indexes 0 to 9 line up with the digit values
        ' computed below.
        Dim disp(9) As Image
        disp(0) = My.Resources.dis0
        disp(1) = My.Resources.dis1
        disp(2) = My.Resources.dis2
        disp(3) = My.Resources.dis3
        disp(4) = My.Resources.dis4
        disp(5) = My.Resources.dis5
        disp(6) = My.Resources.dis6
        disp(7) = My.Resources.dis7
        disp(8) = My.Resources.dis8
        disp(9) = My.Resources.dis9

        Dim hewei, qw, i, j, k, l, m, n, p As Integer
        ' The six numbers are parsed before the empty check. An empty item 1 just yields zeros,
        ' and the Else branch below ignores them.
        For i = 0 To KssqDataSet.tb.Rows.Count - 1
            j = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 1, 2))
            k = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 4, 2))
            l = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 7, 2))
            m = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 10, 2))
            n = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 13, 2))
            p = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 16, 2))
            If KssqDataSet.tb.Rows(i).Item(1).ToString <> "" Then
                ' hewei is the last digit of the sum of all six numbers. For 01 05 12 20 28 33 the
                ' sum is 99, so hewei = 9.
                hewei = j + k + l + m + n + p - Int((j + k + l + m + n + p) / 10) * 10
                ' qw is the last digit of the first number plus the last one. For the same row, 1
                ' + 33 = 34, so qw = 4.
                qw = j + p - Int((j + p) / 10) * 10
                ' Cells 32 to 41 form a one-hot strip for hewei. Cell 32 + hewei gets the picture
                ' and every other cell is cleared, so hewei = 9 lights cell 41.
                For ii = 32 To 41
                    If ii - 32 = hewei Then
                        TbDataGridView.Rows(i).Cells(ii).Value = disp(hewei)
                    Else
                        TbDataGridView.Rows(i).Cells(ii).Value = Nothing
                    End If
                Next
                ' Cells 42 to 51 do the same for qw. In the example, qw = 4 lights cell 46.
                For ii = 42 To 51
                    If ii - 42 = qw Then
                        TbDataGridView.Rows(i).Cells(ii).Value = disp(qw)
                    Else
                        TbDataGridView.Rows(i).Cells(ii).Value = Nothing
                    End If
                Next
            ElseIf KssqDataSet.tb.Rows(i).Item(1).ToString = "" Then
                ' A row with an empty item 1 has all twenty cells from 32 to 51 cleared.
                For ii = 32 To 51
                    TbDataGridView.Rows(i).Cells(ii).Value = Nothing
                Next
            End If
        Next

    End Sub

    Public Sub s_zoushi_red()
        ' Only indexes 1 to 33 are filled, and disp(0) stays Nothing. A number n is drawn in cell
        ' 51 + n, so 01 goes to cell 52 and 33 to cell 84.
        Dim disp(33) As Image
        disp(1) = My.Resources.disred01
        disp(2) = My.Resources.disred02
        disp(3) = My.Resources.disred03
        disp(4) = My.Resources.disred04
        disp(5) = My.Resources.disred05
        disp(6) = My.Resources.disred06
        disp(7) = My.Resources.disred07
        disp(8) = My.Resources.disred08
        disp(9) = My.Resources.disred09
        disp(10) = My.Resources.disred10
        disp(11) = My.Resources.disred11
        disp(12) = My.Resources.disred12
        disp(13) = My.Resources.disred13
        disp(14) = My.Resources.disred14
        disp(15) = My.Resources.disred15
        disp(16) = My.Resources.disred16
        disp(17) = My.Resources.disred17
        disp(18) = My.Resources.disred18
        disp(19) = My.Resources.disred19
        disp(20) = My.Resources.disred20
        disp(21) = My.Resources.disred21
        disp(22) = My.Resources.disred22
        disp(23) = My.Resources.disred23
        disp(24) = My.Resources.disred24
        disp(25) = My.Resources.disred25
        disp(26) = My.Resources.disred26
        disp(27) = My.Resources.disred27
        disp(28) = My.Resources.disred28
        disp(29) = My.Resources.disred29
        disp(30) = My.Resources.disred30
        disp(31) = My.Resources.disred31
        disp(32) = My.Resources.disred32
        disp(33) = My.Resources.disred33

        Dim i As Integer
        For i = 0 To KssqDataSet.tb.Rows.Count - 1
            Dim m As Integer = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 1, 2))
            Dim k As Integer = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 4, 2))
            Dim l As Integer = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 7, 2))
            Dim x1 As Integer = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 10, 2))
            Dim y1 As Integer = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 13, 2))
            Dim z1 As Integer = Val(Mid(KssqDataSet.tb.Rows(i).Item(1).ToString, 16, 2))
            If KssqDataSet.tb.Rows(i).Item(1).ToString <> "" Then
                ' Each of cells 52 to 84 checks the six numbers in order and shows the first one
                ' that maps to it. A number outside 1 to 33 lights no cell.
                For ii = 52 To 84
                    If (ii - 51) = m Then
                        TbDataGridView.Rows(i).Cells(ii).Value = disp(m)
                    ElseIf (ii - 51) = k Then
                        TbDataGridView.Rows(i).Cells(ii).Value = disp(k)
                    ElseIf ii - 51 = l Then
                        TbDataGridView.Rows(i).Cells(ii).Value = disp(l)
                    ElseIf ii - 51 = x1 Then
                        TbDataGridView.Rows(i).Cells(ii).Value = disp(x1)
                    ElseIf ii - 51 = y1 Then
                        TbDataGridView.Rows(i).Cells(ii).Value = disp(y1)
                    ElseIf ii - 51 = z1 Then
                        TbDataGridView.Rows(i).Cells(ii).Value = disp(z1)
                    Else
                        TbDataGridView.Rows(i).Cells(ii).Value = Nothing
                    End If
                Next
            ElseIf KssqDataSet.tb.Rows(i).Item(1).ToString = "" Then
                For ii = 52 To 84
                    TbDataGridView.Rows(i).Cells(ii).Value = Nothing
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' Shows the first two characters of item 2 as one picture in cells 85 to 100. Values 1 to 16
    ''' map to cell 84 + value.
    ''' </summary>
    Public Sub s_zoushi_blue()
        Dim disp(16) As Image
        disp(1) = My.Resources.zushib01
        disp(2) = My.Resources.zushib02
        disp(3) = My.Resources.zushib03
        disp(4) = My.Resources.zushib04
        disp(5) = My.Resources.zushib05
        disp(6) = My.Resources.zushib06
        disp(7) = My.Resources.zushib07
        disp(8) = My.Resources.zushib08
        disp(9) = My.Resources.zushib09
        disp(10) = My.Resources.zushib10
        disp(11) = My.Resources.zushib11
        disp(12) = My.Resources.zushib12
        disp(13) = My.Resources.zushib13
        disp(14) = My.Resources.zushib14
        disp(15) = My.Resources.zushib15
        disp(16) = My.Resources.zushib16


        Dim i As Integer
        For i = 0 To KssqDataSet.tb.Rows.Count - 1
            ' Only the leading two characters are read. For example "07" gives k = 7, which lights
            ' cell 91.
            Dim k As Integer = Val(Mid(KssqDataSet.tb.Rows(i).Item(2).ToString, 1, 2))
            If KssqDataSet.tb.Rows(i).Item(2).ToString <> "" Then
                ' Each cell is either set to disp(k) or cleared, so at most one cell in the strip
                ' holds a picture. A k outside 1 to 16 leaves the whole strip empty.
                For ii = 85 To 100
                    If (ii - 84) = k Then
                        TbDataGridView.Rows(i).Cells(ii).Value = disp(k)
                    Else
                        TbDataGridView.Rows(i).Cells(ii).Value = Nothing
                    End If
                Next
            ElseIf KssqDataSet.tb.Rows(i).Item(2).ToString = "" Then
                For ii = 85 To 100
                    TbDataGridView.Rows(i).Cells(ii).Value = Nothing
                Next
            End If
        Next

    End Sub

End Class
