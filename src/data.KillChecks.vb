' Marks each row of the "tb" table in KssqDataSet by comparing cells as text slices and writing a
' verdict into a result column. Multi-value cells are read as two-character slots at positions 1,
' 4, 7, 10, 13 and 16, three characters apart, taken with Mid. Every method uses the same four-way
' scheme per row. An empty condition cell gives an empty result, a condition without a source
' value gives "?", a hit gives "×" and a miss gives "√". The methods share only the dataset and no
' method writes a column that another one reads, so they can run in any order and each can be
' rerun alone.
Partial Public Class data
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes column 4 from columns 2 and 3. The result is "×" when the whole text of column 2
    ''' equals any of the eight slots of column 3 (positions 1 to 22), "√" when it equals none, and
    ''' "?" when column 2 is empty but column 3 is not.
    ''' </summary>
    Sub s_yn_kblue()
        Dim i As Integer
        For i = 0 To Me.KssqDataSet.Tables("tb").Rows.Count - 1
            ' The four conditions cover every empty/non-empty combination of the two cells and
            ' exclude each other, so exactly one branch sets the result per row. DBNull cells
            ' count as empty because their ToString is an empty string.
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(2).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(3).ToString = "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(4) = ""
            End If
            ' A filled column 3 with a blank column 2 gives "?", the only outcome that is neither
            ' blank nor a verdict.
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(2).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(3).ToString <> "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(4) = "?"
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(2).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(3).ToString = "" Then '有无
                Me.KssqDataSet.Tables("tb").Rows(i).Item(4) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(2).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(3).ToString <> "" Then '有
                ' Column 2 is compared as a whole, so it can only match when it is exactly two
                ' characters; for example "07" matches the second slot of "03 07 11" and gives
                ' "×". Slots past the end of column 3 come back from Mid as empty strings, which
                ' never equal the non-empty column 2.
                If Me.KssqDataSet.Tables("tb").Rows(i).Item(2).ToString = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(3).ToString, 1, 2) Or _
                   Me.KssqDataSet.Tables("tb").Rows(i).Item(2).ToString = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(3).ToString, 4, 2) Or _
                   Me.KssqDataSet.Tables("tb").Rows(i).Item(2).ToString = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(3).ToString, 7, 2) Or _
                   Me.KssqDataSet.Tables("tb").Rows(i).Item(2).ToString = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(3).ToString, 10, 2) Or _
                   Me.KssqDataSet.Tables("tb").Rows(i).Item(2).ToString = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(3).ToString, 13, 2) Or _
                   Me.KssqDataSet.Tables("tb").Rows(i).Item(2).ToString = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(3).ToString, 16, 2) Or _
                   Me.KssqDataSet.Tables("tb").Rows(i).Item(2).ToString = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(3).ToString, 19, 2) Or _
                   Me.KssqDataSet.Tables("tb").Rows(i).Item(2).ToString = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(3).ToString, 22, 2) Then
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(4) = "×"
                Else
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(4) = "√"
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes column 6 by counting how many of the four slots in column 5 occur among the six slots
    ''' of column 1. Two or more hits give "×", while zero or one give "√".
    ''' </summary>
    Sub s_yn_kred()
        Dim i As Integer
        For i = 0 To Me.KssqDataSet.Tables("tb").Rows.Count - 1
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(5).ToString = "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(6) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(5).ToString <> "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(6) = "?"
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(5).ToString = "" Then '有无
                Me.KssqDataSet.Tables("tb").Rows(i).Item(6) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(5).ToString <> "" Then '有

                ' ab holds the six column 1 slots and cd the first four column 5 slots, each
                ' sliced once per row before the nested comparison.
                Dim ab(5) As String
                Dim cd(4) As String
                Dim sm, js, zd As Integer

                ab(0) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 1, 2)
                ab(1) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 4, 2)
                ab(2) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 7, 2)
                ab(3) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 10, 2)
                ab(4) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 13, 2)
                ab(5) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 16, 2)

                ' If either string is shorter than its slots need, Mid returns empty entries, and
                ' an empty cd entry equals every empty ab entry, so each such pair adds to the
                ' count.
                cd(0) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(5).ToString, 1, 2)
                cd(1) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(5).ToString, 4, 2)
                cd(2) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(5).ToString, 7, 2)
                cd(3) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(5).ToString, 10, 2)

                ' Every pair is compared, so a repeated slot in column 5 counts once per
                ' occurrence. Example: column 1 "01 05 09 12 20 30" and column 5 "05 12 22 33"
                ' match on 05 and 12, giving js = 2 and "×"; with "05 14 22 33", js = 1 and the
                ' result is "√".
                js = 0
                For sm = 0 To 3
                    For zd = 0 To 5
                        If cd(sm) = ab(zd) Then
                            js = js + 1
                        End If
                    Next
                Next

                ' The threshold of 1 tolerates a single shared slot, so only a second hit turns
                ' the verdict to "×".
                If js > 1 Then
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(6) = "×"
                Else
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(6) = "√"
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes column 8: "×" when the whole of column 7 equals the first slot of column 1 (positions
    ''' 1 and 2), otherwise "√". Column 7 is compared as text, so "7" does not match a slot "07".
    ''' </summary>
    Sub s_yn_kfirst()
        Dim i As Integer
        For i = 0 To Me.KssqDataSet.Tables("tb").Rows.Count - 1
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(7).ToString = "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(8) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(7).ToString <> "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(8) = "?"
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(7).ToString = "" Then '有无
                Me.KssqDataSet.Tables("tb").Rows(i).Item(8) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(7).ToString <> "" Then '有
                If Me.KssqDataSet.Tables("tb").Rows(i).Item(7).ToString = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 1, 2) Then
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(8) = "×"
                Else
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(8) = "√"
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes column 10 with the same rule as s_yn_kfirst, but against the sixth slot (position 16)
    ''' of column 1.
    ''' </summary>
    Sub s_yn_kend()
        Dim i As Integer
        For i = 0 To Me.KssqDataSet.Tables("tb").Rows.Count - 1
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(9).ToString = "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(10) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(9).ToString <> "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(10) = "?"
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(9).ToString = "" Then '有无
                Me.KssqDataSet.Tables("tb").Rows(i).Item(10) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(9).ToString <> "" Then '有
                ' If column 1 holds fewer than six slots, Mid returns an empty string, which
                ' cannot equal the non-empty column 9, so the row gets "√".
                If Me.KssqDataSet.Tables("tb").Rows(i).Item(9).ToString = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 16, 2) Then
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(10) = "×"
                Else
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(10) = "√"
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes column 12 by comparing the units digit of the sum of all six column 1 slots with the
    ''' number in column 11.
    ''' </summary>
    Sub s_yn_khewei()
        Dim i, suc As Integer
        For i = 0 To Me.KssqDataSet.Tables("tb").Rows.Count - 1
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(11).ToString = "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(12) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(11).ToString <> "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(12) = "?"
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(11).ToString = "" Then '有无
                Me.KssqDataSet.Tables("tb").Rows(i).Item(12) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(11).ToString <> "" Then
                ' sum - Int(sum / 10) * 10 keeps the units digit of the non-negative sum. Val
                ' turns each slot into a number, so "07" gives 7 and a non-numeric or empty slot
                ' gives 0. Example: 01+05+09+12+20+30 = 77, and 77 - 7*10 = 7.
                suc = Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 1, 2)) + Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 4, 2)) + Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 7, 2)) + Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 10, 2)) + Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 13, 2)) + Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 16, 2)) - Int((Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 1, 2)) + Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 4, 2)) + Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 7, 2)) + Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 10, 2)) + Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 13, 2)) + Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 16, 2))) / 10) * 10
                ' This comparison is numeric, unlike the text matches elsewhere, so a column 11 of
                ' "7" or "07" equals 7 and gives "×". A non-numeric column 11 reads as 0.
                If suc = Val(Me.KssqDataSet.Tables("tb").Rows(i).Item(11)) Then
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(12) = "×"
                Else
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(12) = "√"
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes column 14 from the units digit of the first slot plus the sixth slot of column 1,
    ''' checked numerically against column 13.
    ''' </summary>
    Sub s_yn_ksouweihe()
        Dim i, suc As Integer
        For i = 0 To Me.KssqDataSet.Tables("tb").Rows.Count - 1
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(13).ToString = "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(14) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(13).ToString <> "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(14) = "?"
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(13).ToString = "" Then '有无
                Me.KssqDataSet.Tables("tb").Rows(i).Item(14) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(13).ToString <> "" Then
                ' Example: slots 01 and 30 sum to 31, and 31 - 3*10 = 1, so a column 13 of 1 gives
                ' "×" and any other digit gives "√".
                suc = Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 1, 2)) + Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 16, 2)) - Int((Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 1, 2)) + Val(Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 16, 2))) / 10) * 10
                If suc = Val(Me.KssqDataSet.Tables("tb").Rows(i).Item(13)) Then
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(14) = "×"
                ElseIf suc <> Val(Me.KssqDataSet.Tables("tb").Rows(i).Item(13)) Then
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(14) = "√"
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes column 16: "×" only when the first two slots of column 15 equal the first and second
    ''' slots of column 1 in the same order. Matching just one of them gives "√".
    ''' </summary>
    Sub s_yn_nosame12()
        Dim i As Integer
        For i = 0 To Me.KssqDataSet.Tables("tb").Rows.Count - 1
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(15).ToString = "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(16) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(15).ToString <> "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(16) = "?"
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(15).ToString = "" Then '有无
                Me.KssqDataSet.Tables("tb").Rows(i).Item(16) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(15).ToString <> "" Then
                ' Both slot pairs must match because the tests are joined by And, and they are
                ' compared as text, so "5" and "05" differ. Example: column 1 "03 08 ..." with
                ' column 15 "03 08" gives "×", but "08 03" gives "√".
                If Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 1, 2) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(15).ToString, 1, 2) And Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 4, 2) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(15).ToString, 4, 2) Then
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(16) = "×"
                Else
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(16) = "√"
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Applies the same rule to column 18, pairing the third and fourth slots of column 1
    ''' (positions 7 and 10) with the two slots of column 17.
    ''' </summary>
    Sub s_yn_nosame34()
        Dim i As Integer
        For i = 0 To Me.KssqDataSet.Tables("tb").Rows.Count - 1
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(17).ToString = "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(18) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(17).ToString <> "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(18) = "?"
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(17).ToString = "" Then '有无
                Me.KssqDataSet.Tables("tb").Rows(i).Item(18) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(17).ToString <> "" Then
                ' Column 17 is read only at positions 1 and 4, so any slots after its second are
                ' ignored.
                If Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 7, 2) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(17).ToString, 1, 2) And Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 10, 2) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(17).ToString, 4, 2) Then
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(18) = "×"
                Else
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(18) = "√"
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Applies the same rule to column 20, pairing the fifth and sixth slots of column 1 (positions
    ''' 13 and 16) with the two slots of column 19.
    ''' </summary>
    Sub s_yn_nosame56()
        Dim i As Integer
        For i = 0 To Me.KssqDataSet.Tables("tb").Rows.Count - 1
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(19).ToString = "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(20) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(19).ToString <> "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(20) = "?"
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(19).ToString = "" Then '有无
                Me.KssqDataSet.Tables("tb").Rows(i).Item(20) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(19).ToString <> "" Then
                ' A slot missing on either side reads as an empty string, so two short strings can
                ' still count as equal on that slot.
                If Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 13, 2) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(19).ToString, 1, 2) And Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 16, 2) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(19).ToString, 4, 2) Then
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(20) = "×"
                Else
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(20) = "√"
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Applies the same rule to column 22, pairing the first and last slots of column 1 (positions
    ''' 1 and 16) with the two slots of column 21. These two slots are not adjacent in column 1.
    ''' </summary>
    Sub s_yn_nosame16()
        Dim i As Integer
        For i = 0 To Me.KssqDataSet.Tables("tb").Rows.Count - 1
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(21).ToString = "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(22) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString = "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(21).ToString <> "" Then
                Me.KssqDataSet.Tables("tb").Rows(i).Item(22) = "?"
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(21).ToString = "" Then '有无
                Me.KssqDataSet.Tables("tb").Rows(i).Item(22) = ""
            End If
            If Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString <> "" And Me.KssqDataSet.Tables("tb").Rows(i).Item(21).ToString <> "" Then
                ' Example: column 1 "02 11 15 19 24 31" with column 21 "02 31" gives "×", while
                ' "02 24" gives "√" because 24 sits in the fifth slot, not the sixth.
                If Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 1, 2) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(21).ToString, 1, 2) And Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(1).ToString, 16, 2) = Mid(Me.KssqDataSet.Tables("tb").Rows(i).Item(21).ToString, 4, 2) Then
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(22) = "×"
                Else
                    Me.KssqDataSet.Tables("tb").Rows(i).Item(22) = "√"
                End If
            End If
        Next
    End Sub
End Class
