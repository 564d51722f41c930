' Builds the default contents of the shared 512-row table FileBufferTest and decodes and checks
' the loop-order bytes held in the two rows of LoopOrderBf1. LoopOrderConvert splits one byte into
' the shared fields RtnBf1, RtnBf2 and SpillOver, and each caller reads those fields right after
' the call, before the next call overwrites them. RowLineCheck walks LoopOrderBf1 in a fixed
' zigzag order and leaves the position of the n-th usable entry in RowLine. LoopOrderCheck uses
' RowLineCheck and LpStereo2 to count suspicious layouts and sets ErrorCode to 1 at three or more.
' LoopOrderAddressCheck uses the same walk to fill LoopOrderaddress with flat indexes.
Partial Public Class Form1

    ''' <summary>
    ''' Fills rows 0 to 511 and columns 0 to 137 of FileBufferTest. Every row gets the same seven
    ''' header bytes, its own row number in columns 7 and 8, and &amp;HF7 in column 137. The body in
    ''' columns 9 to 136 depends on which range the row falls in.
    ''' </summary>
    Public Sub InitialLoad()
        Dim i, j, k As Integer
        Dim DaltaroSysEx() As Integer = {&HF0, &H0, &H21, &H6, &H0, &H6, &H7F}
        Dim AuthorizedSysEx() As Integer = {&H0, &H33, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H1, &H2, &H3, &H7, &H6, &H4, &H5, &H0, &H0, &H0, &H0, &HF, &HF, &HF, &HF, &HF, &HF, &HF, &HF, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H1, &H30, &H0, &H0, &H7F, &H0, &H2, &H78}
        Dim PushSW() As Integer = {&H20, &H20, &H42, &H4B, &H20, &H20, &H20, &H50, &H52, &H53, &H54, &H20}
        Dim [GLOBAL]() As Integer = {&H20, &H47, &H4C, &H4F, &H42, &H41, &H4C, &H20, &H50, &H52, &H53, &H54}
        Dim SONG() As Integer = {&H20, &H20, &H20, &H20, &H20, &H20, &H53, &H4F, &H4E, &H47, &H20, &H20}
        Dim EnvelopeNormal() As Integer = {&H0, &H0, &H1, &H53, &H0, &H0, &H0, &H0}
        Dim EnvelopeRelease() As Integer = {&H0, &H1, &H1, &H1, &H47, &H1, &H1, &H0, &H9, &H0, &H0, &H1, &H0, &H0, &H0, &H1}
        Dim DSPInitNRPN() As Integer = {&H10, &H0, &H7F, &H0, &H10, &H0, &H7F, &H0}
        Dim OffsetValue As Integer
        ' The branches split the rows as 0–360, 361–459, 460–499, 500–509, 510, and the Else
        ' branch, which only row 511 reaches.
        For i = 0 To 511
            For j = 0 To 6
                FileBufferTest(i, j) = DaltaroSysEx(j)
            Next
            ' The row number is split into two values below &H80. For example, row 300 gives 300 \
            ' 128 = 2 and 300 Mod 128 = 44.
            FileBufferTest(i, 7) = i \ &H80
            FileBufferTest(i, 8) = i Mod &H80
            'Normal
            If i <= 360 Then
                For j = 9 To 56
                    FileBufferTest(i, j) = AuthorizedSysEx(j - 9)
                Next
                ' Rows up to &H7F get &H60 in column 57 and &H71–&H77 in columns 58–64. Higher
                ' rows get &H70–&H77 across all of columns 57–64.
                For j = 57 To 64
                    If i <= &H7F Then
                        If j = 57 Then
                            FileBufferTest(i, j) = j - 57 + &H60
                        Else
                            FileBufferTest(i, j) = j - 57 + &H70
                        End If
                    Else
                        FileBufferTest(i, j) = (j - 57) + &H70
                    End If
                Next
                ' Column 65 holds the row number for rows 0 to &H7F, where i Mod &H80 equals i.
                ' For every other row it is zero.
                For j = 65 To 72
                    If j = 65 And i <= &H7F Then
                        FileBufferTest(i, j) = i Mod &H80
                    Else
                        FileBufferTest(i, j) = &H0
                    End If
                Next
                For j = 73 To 88
                    FileBufferTest(i, j) = &H0
                Next
                For j = 89 To 96
                    FileBufferTest(i, j) = &H10
                Next
                For j = 97 To 112
                    FileBufferTest(i, j) = &H0
                Next
                ' Rows 0 to 359 copy PushSW and then write a number over columns 117, 118 and 124.
                ' Those writes come after the copy in the same pass, so the digits win even when j
                ' reaches 117, 118 or 124. Row 360 gets the GLOBAL bytes instead.
                For j = 113 To 124
                    If i <= 359 Then
                        FileBufferTest(i, j) = PushSW(j - 113)
                        ' Adding 48 maps 0–9 onto the character codes '0'–'9'. For example, row 37
                        ' gives OffsetValue 37\5+1 = 8, which writes '0' and '8' into columns 117
                        ' and 118. Column 124 gets 37 Mod 5 + &H31 = &H33. Because the highest row
                        ' here is 359, OffsetValue is at most 72, so two digits are enough.
                        OffsetValue = (i \ 5) + 1
                        FileBufferTest(i, 117) = (OffsetValue \ 10) + 48
                        FileBufferTest(i, 118) = (OffsetValue Mod 10) + 48
                        FileBufferTest(i, 124) = (i Mod 5) + &H31
                    Else
                        FileBufferTest(i, j) = [GLOBAL](j - 113)
                    End If
                Next
                For j = 125 To 136
                    FileBufferTest(i, j) = &H0
                Next
                FileBufferTest(i, 137) = &HF7
                'LOOP1,2,3
            ElseIf i >= 361 And i <= 459 Then
                ' The four loops below plus this one write EnvelopeNormal five times in a row into
                ' columns 9 to 48. Columns 49 to 56 are then zeroed.
                For j = 0 To 7
                    FileBufferTest(i, j + 9) = EnvelopeNormal(j)
                Next
                For j = 8 To 15
                    FileBufferTest(i, j + 9) = EnvelopeNormal(j - 8)
                Next
                For j = 16 To 23
                    FileBufferTest(i, j + 9) = EnvelopeNormal(j - 16)
                Next
                For j = 24 To 31
                    FileBufferTest(i, j + 9) = EnvelopeNormal(j - 24)
                Next
                For j = 32 To 39
                    FileBufferTest(i, j + 9) = EnvelopeNormal(j - 32)
                Next
                For j = 40 To 47
                    FileBufferTest(i, j + 9) = &H0
                Next
                For j = 57 To 68
                    FileBufferTest(i, j) = SONG(j - 57)
                Next
                ' Rows 361 to 459 become 1 to 99, which overwrite the last two SONG bytes with two
                ' digits. For example, row 375 gives 15, which writes '1' and '5'.
                OffsetValue = i - 360
                FileBufferTest(i, 67) = (OffsetValue \ 10) + 48
                FileBufferTest(i, 68) = (OffsetValue Mod 10) + 48
                For j = 69 To 136
                    FileBufferTest(i, j) = &H0
                Next
                FileBufferTest(i, 137) = &HF7
            ElseIf i >= 460 And i <= 499 Then
                ' Rows 460 to 499 get a ramp where column 9 holds 0 and column 136 holds 127.
                For j = 9 To 136
                    FileBufferTest(i, j) = j - 9
                Next
                FileBufferTest(i, 137) = &HF7

            ElseIf i >= 500 And i <= 509 Then
                For j = 9 To 136
                    FileBufferTest(i, j) = &H0
                Next
                FileBufferTest(i, 137) = &HF7
            ElseIf i = 510 Then '510
                ' Ten copies of the eight DSPInitNRPN bytes fill columns 9 to 88 (10 × 8 = 80
                ' columns). The loop after this clears the rest.
                For j = 0 To 9
                    For k = 0 To 7
                        FileBufferTest(i, (j * 8) + k + 9) = DSPInitNRPN(k)
                    Next
                Next
                For j = 89 To 136
                    FileBufferTest(i, j) = &H0
                Next
                FileBufferTest(i, 137) = &HF7

            Else
                ' Only row 511 gets here. It holds the sixteen EnvelopeRelease bytes in columns 9
                ' to 24, followed by zeros.
                For j = 9 To 24
                    FileBufferTest(i, j) = EnvelopeRelease(j - 9)
                Next
                For j = 25 To 136
                    FileBufferTest(i, j) = &H0
                Next
                FileBufferTest(i, 137) = &HF7
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Results go into shared fields, not a return value. RtnBf1 is 1 for values of &amp;H20 and
    ''' up, RtnBf2 is the low nibble, and SpillOver is 1 only for &amp;H10–&amp;H1F. For example,
    ''' &amp;H65 gives 1, 5, 0 and &amp;H14 gives 0, 4, 1.
    ''' </summary>
    Public Sub LoopOrderConvert(ByVal bf0 As Integer)
        ' SpillOver is only ever set to 1 below, so it has to be cleared here on every call.
        SpillOver = 0
        If bf0 >= &H20 Then
            RtnBf1 = 1
        Else
            RtnBf1 = 0
        End If
        RtnBf2 = bf0 And &HF
        If bf0 >= &H10 And bf0 <= &H1F Then
            SpillOver = 1
        End If
    End Sub
    ''' <summary>
    ''' Finds the bf1-th entry whose low nibble is at most 7 and stores its row (0 or 1) and column
    ''' in RowLine. Entries with a higher nibble are skipped and not counted. The loop leaves only
    ''' through Exit Do, so LoopOrderBf1 must hold at least bf1 such entries.
    ''' </summary>
    Public Sub RowLineCheck(ByVal bf1 As Integer)
        Dim m, n, seikei As Integer
        Dim Range As Integer
        n = 0
        m = 0
        seikei = 1
        Range = 0
        Do While n <> 10
            If Range = 0 Then
                ' The walk reads row 0 at column seikei first. A value below &H20 moves straight
                ' on to the next column. A flagged value sends the walk to row 1 of the same
                ' column.
                LoopOrderConvert(LoopOrderBf1(0, seikei))
                If RtnBf1 = 0 Then
                    If RtnBf2 <= 7 Then
                        If m + 1 = bf1 Then
                            RowLine(0) = Range
                            RowLine(1) = seikei
                            Exit Do
                        Else
                            m = m + 1
                        End If
                    End If
                    seikei = seikei + 1
                Else
                    If RtnBf2 <= 7 Then
                        If m + 1 = bf1 Then
                            RowLine(0) = Range
                            RowLine(1) = seikei
                            Exit Do
                        Else
                            m = m + 1
                        End If
                    End If
                    ' The column is not advanced here, so the next pass reads row 1 at the same
                    ' seikei.
                    Range = 1
                End If
            Else
                ' After the row 1 entry, the walk returns to row 0 at the next column. So a column
                ' flagged in row 0 adds two entries to the order.
                LoopOrderConvert(LoopOrderBf1(1, seikei))
                If RtnBf2 <= 7 Then
                    If m + 1 = bf1 Then
                        RowLine(0) = Range
                        RowLine(1) = seikei
                        Exit Do
                    Else
                        m = m + 1
                    End If
                End If
                Range = 0
                seikei = seikei + 1
            End If
        Loop
    End Sub
    Public Sub LoopOrderCheck()
        Dim Loop1(2), Loop2(2), Loop3(2), Pattern, TimeB, OffSet1, OffSet2 As Integer
        Dim MatchCounter As Integer
        Dim NumOfStereoOut As Integer
        Dim N1, N2 As Integer
        Dim Loop1St, Loop2St, Loop1Ed, Loop2Ed, Loop12Ed As Integer
        Dim A, B, C, D, E As Boolean
        N1 = 0 : N2 = 0 'N1はポジションを示す（1なら第70行、2なら第71行、3なら第70/71行）
        MatchCounter = 0
        ' RtnBf1 = 1 or SpillOver = 1 holds exactly when the byte is &H10 or more. This loop
        ' therefore counts such entries in row 0, columns 1 to 8, before any layout check starts.
        For TimeB = 1 To 8
            Pattern = LoopOrderBf1(N1, TimeB)
            Call LoopOrderConvert(Pattern)
            If (RtnBf1 = 1) Or (SpillOver = 1) Then MatchCounter = MatchCounter + 1
        Next
        ' LpStereo2 (1,0) selects mode 0 with start values 4 and &H64, and (0,1) selects mode 1
        ' with 5 and &H65. (0,0) selects mode 3, which skips every later check and resets
        ' LineStatus. Any other pair selects stereo mode 2.
        If LpStereo2(0) = 1 And LpStereo2(1) = 0 Then
            NumOfStereoOut = 0
            Loop1St = &H4 : Loop2St = &H64
        ElseIf LpStereo2(0) = 0 And LpStereo2(1) = 1 Then
            NumOfStereoOut = 1
            Loop1St = &H5 : Loop2St = &H65
        ElseIf LpStereo2(0) = 0 And LpStereo2(1) = 0 Then
            NumOfStereoOut = 3
            LineStatus = 0
        Else
            NumOfStereoOut = 2

        End If
        If NumOfStereoOut <= 2 Then
            'Loop1,2,3アザインＯＣＣＵＲＩＮＧ
            Call RowLineCheck(6)
            ' RowLine is overwritten by each RowLineCheck call, so each position is copied out at
            ' once. OffSet1, OffSet2 and Pattern keep the full bytes of the 6th, 7th and 8th
            ' usable entries, and the …Ed variables keep only their low nibbles.
            Loop1(0) = RowLine(0) : Loop1(1) = RowLine(1) : OffSet1 = LoopOrderBf1(Loop1(0), Loop1(1))
            Loop1Ed = OffSet1 And &HF
            Call RowLineCheck(7)
            Loop2(0) = RowLine(0) : Loop2(1) = RowLine(1) : OffSet2 = LoopOrderBf1(Loop2(0), Loop2(1))
            Loop2Ed = OffSet2 And &HF

            Call RowLineCheck(8)
            Loop3(0) = RowLine(0) : Loop3(1) = RowLine(1) : Pattern = LoopOrderBf1(Loop3(0), Loop3(1))

            Loop12Ed = Pattern And &HF
            If NumOfStereoOut <= 1 Then
                'Loop12 Monoral setting
                A = Loop12Ed = Loop1St
                If A = True Then
                    ' Loop2St - &H50 is the &H1x form of the same nibble: &H64 becomes &H14 and
                    ' &H65 becomes &H15. So both flagged and &H1x bytes match.
                    B = (Loop3(0) = 0) And ((Pattern = Loop2St) Or (Pattern = Loop2St - &H50))
                    If B = True Then
                        MatchCounter = MatchCounter + 1
                    Else
                        B = Loop3(0) = 1
                        If B = True Then
                            MatchCounter = MatchCounter + 1

                        End If
                    End If
                Else
                    B = Loop2Ed = Loop1St
                    If B = True Then
                        ' This counts only when the 7th entry is in row 0 with the full Loop2St
                        ' byte and shares its column with the 8th entry.
                        A = (Loop2(0) = 0) And (OffSet2 = Loop2St) And (Loop2(1) = Loop3(1))
                        If A = True Then
                            MatchCounter = MatchCounter + 1
                        End If

                    End If
                End If
            ElseIf NumOfStereoOut = 2 Then
                'Loop12 Stereo setting
                B = ((Loop12Ed = &H5) And (Loop2Ed = &H4))
                ' This case covers the 8th entry with nibble 5 and the 7th with nibble 4. If the
                ' 8th entry is in row 1 or in the 7th's column, one match is added. Otherwise the
                ' cascade adds 2 when both the 7th and 8th bytes are the &H6x or &H1x forms, and 1
                ' when only one is.
                If B = True Then
                    A = (Loop3(0) = 0) And (Loop2(1) <> Loop3(1))
                    If A = True Then

                        C = ((Loop2(0) = 0) And (OffSet2 = &H4) And ((Pattern = &H65) Or (Pattern = &H15)))
                        If C = True Then
                            MatchCounter = MatchCounter + 1
                        Else
                            C = ((Loop2(0) = 0) And ((OffSet2 = &H64) Or (OffSet2 = &H14)) And (Pattern = &H5))
                            If C = True Then
                                MatchCounter = MatchCounter + 1
                            Else
                                C = ((Loop2(0) = 0) And ((OffSet2 = &H64) Or (OffSet2 = &H14)) And ((Pattern = &H65) Or (Pattern = &H15)))
                                If C = True Then
                                    MatchCounter = MatchCounter + 2
                                Else
                                    C = ((Loop2(0) = 1) And (Pattern = &H5))
                                    If C = True Then
                                        MatchCounter = MatchCounter + 1
                                    Else
                                        C = ((Loop2(0) = 1) And ((Pattern = &H65) Or (Pattern = &H15)))
                                        If C = True Then
                                            MatchCounter = MatchCounter + 2
                                        End If
                                    End If
                                End If
                            End If
                        End If

                    Else
                        MatchCounter = MatchCounter + 1
                    End If
                Else
                    ' With nibble 5 last and the 7th entry's nibble not 4, the row 1 cases below
                    ' also look at OffSet1 (the 6th entry) being &H64.
                    C = (Loop12Ed = &H5) And (Loop2Ed <> &H4)
                    If C = True Then
                        A = (Loop3(0) = 0) And (Loop2(1) <> Loop3(1))
                        If A = True Then
                            B = ((Loop2(0) = 0) And ((Pattern = &H65) Or (Pattern = &H15)))
                            If B = True Then
                                MatchCounter = MatchCounter + 1
                            Else
                                C = ((Loop2(0) = 1) And (OffSet1 = &H64) And (Pattern = &H5))
                                If C = True Then
                                    MatchCounter = MatchCounter + 1
                                Else
                                    C = ((Loop2(0) = 1) And (OffSet1 = &H64) And ((Pattern = &H65) Or (Pattern = &H15)))
                                    If C = True Then
                                        MatchCounter = MatchCounter + 2
                                    End If
                                End If
                            End If
                        Else
                            MatchCounter = MatchCounter + 1
                        End If
                    Else
                        ' With nibble 4 last, a separate column adds one match at once. Sharing a
                        ' column needs the 8th byte to be &H64 or &H14 with the 7th entry in row
                        ' 0.
                        C = (Loop12Ed = &H4)
                        If C = True Then
                            A = (Loop3(0) = 0) And (Loop2(1) <> Loop3(1))
                            If A = True Then
                                B = ((Loop2(0) = 0) And ((Pattern = &H64) Or (Pattern = &H14)))
                                If B = True Then
                                    MatchCounter = MatchCounter + 1
                                End If
                            Else
                                MatchCounter = MatchCounter + 1
                            End If
                        Else
                            ' The last two tests both need the 7th and 8th entries in the same
                            ' column. One needs OffSet2 &H64 with a last nibble other than 5, and
                            ' the other needs OffSet2 &H65 with a last nibble other than 4.
                            D = (OffSet2 = &H64) And (Loop12Ed <> &H5) And (Loop3(1) = Loop2(1))
                            If D = True Then
                                MatchCounter = MatchCounter + 1
                            Else
                                E = (OffSet2 = &H65) And (Loop12Ed <> &H4) And (Loop3(1) = Loop2(1))
                                If E = True Then
                                    MatchCounter = MatchCounter + 1
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' The count from the first loop is added to here. For example, two high row-0 entries plus
        ' one layout match give 3. ErrorCode is only set here, never cleared.
        If MatchCounter >= 3 Then
            ErrorCode = 1
        End If
    End Sub
    ''' <summary>
    ''' Gives each usable loop-order entry a flat index in LoopOrderaddress, using the same zigzag
    ''' walk as RowLineCheck. Row 0 at column c maps to c - 1 and row 1 maps to c + 7. Entries are
    ''' stored in order from index 0.
    ''' </summary>
    Public Sub LoopOrderAddressCheck()
        Dim Chk1, Chk2 As Integer
        Dim N1, N2 As Integer
        Dim JJ As Integer
        JJ = 0
        N1 = 0 : N2 = 1 'N1はポジションを示す（1なら第70行、2なら第71行、3なら第70/71行）
        Chk1 = 1 : Chk2 = 0
        Do While JJ <> 10
            ' Only row 0 is tested for the end marker, so the walk ends only when a row 0 entry
            ' has low nibble &HC.
            Call LoopOrderConvert(LoopOrderBf1(N1, Chk1))
            If RtnBf2 = &HC Then   'ADDRESSなしはチェック終了
                Exit Sub
            End If
            If RtnBf1 = 0 Then   'とりあえず第70行の条件のみでチェックする
                LoopOrderaddress(Chk2) = Chk1 - 1
                Chk2 = Chk2 + 1
                Chk1 = Chk1 + 1
            Else
                ' A flagged row 0 entry is always recorded, whatever its nibble. Its row 1 partner
                ' is recorded only when that nibble is at most 7.
                LoopOrderaddress(Chk2) = Chk1 - 1
                Chk2 = Chk2 + 1
                Call LoopOrderConvert(LoopOrderBf1(N2, Chk1))
                If RtnBf2 <= 7 Then
                    ' For example, a flagged column 3 whose row 1 byte is &H05 records 2 and then
                    ' 10. Row 0 indexes cover 0–7 and row 1 indexes cover 8–15 for columns 1–8.
                    LoopOrderaddress(Chk2) = Chk1 + 7
                    Chk2 = Chk2 + 1
                    Chk1 = Chk1 + 1
                Else
                    Chk1 = Chk1 + 1
                End If
            End If
        Loop
    End Sub
End Class
