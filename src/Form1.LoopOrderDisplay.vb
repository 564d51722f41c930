' Builds a two-row loop order from preset bytes and draws it as three strips of nine picture
' boxes. LoopOrderRead fills LoopOrderOrigin from SysExBuffer. Whenever SelectBit is 0,
' LoopOrderLineCheck and DisplayLoopOrder each copy it into columns 1 to 8 of the working buffer
' LoopOrderBf1. LoopOrderLineCheck sets LineStatus, adjusts the LpStereo2 flags and loads the
' matching SelectLine_Image set; DisplayLoopOrder paints with that set and those flags, so its
' line images follow the last check. BfCheck reads three neighbouring columns of LoopOrderBf1,
' BfFillDec and BfFillInc shift its columns left or right around a position, and the four buttons
' forward codes to OrderChange.
Partial Public Class Form1

    ''' <summary>
    ''' Derives LineStatus from three flag bytes in SysExBuffer and from the entries at the
    ''' positions RowLineCheck reports for arguments 6, 7 and 8. It clears the LpStereo2 flags that
    ''' the layout rules out, then loads the SelectLine_Image set for the resulting LineStatus.
    ''' </summary>
    Public Sub LoopOrderLineCheck()
        Dim Bf01(2) As Integer
        Dim Bf02(2) As Integer
        Dim Bf03(2) As Integer

        ' With SelectBit 0 the working buffer is refreshed from LoopOrderOrigin into columns 1 to
        ' 8; columns 0 and 9 are left for the markers DisplayLoopOrder writes.
        If SelectBit = 0 Then
            For i = 0 To 1
                For j = 0 To 7
                    LoopOrderBf1(i, j + 1) = LoopOrderOrigin(i, j)
                Next
            Next
        End If

        ' Fixed row 511 of SysExBuffer, not the selected preset, supplies the flags. LpStereo2
        ' starts as a copy of the first two with its third flag cleared, and later branches only
        ' set or clear single flags.
        LpStereo1(0) = SysExBuffer(511, 12)
        LpStereo1(1) = SysExBuffer(511, 13)
        LpStereo1(2) = SysExBuffer(511, 14)
        LpStereo2(0) = LpStereo1(0)
        LpStereo2(1) = LpStereo1(1)
        LpStereo2(2) = 0

        '--- Pre-Select Line Check ------
        Dim LpMlSt01 As Integer = 0
        Dim PuTmNo As Integer
        Dim DryTmNo As Integer
        ' Only the first two flags pick the case: (1,0) gives case 0, looking for 4 and 100 below;
        ' (0,1) gives case 1 with 5 and 101; (0,0) gives case 3, which skips the position checks
        ' with LineStatus 0; any other pair gives case 2.
        If LpStereo1(0) = 1 And LpStereo1(1) = 0 Then
            LpMlSt01 = 0
            PuTmNo = 4
            DryTmNo = 100
        ElseIf LpStereo1(0) = 0 And LpStereo1(1) = 1 Then
            LpMlSt01 = 1
            PuTmNo = 5
            DryTmNo = 101
        ElseIf LpStereo1(0) = 0 And LpStereo1(1) = 0 Then
            LpMlSt01 = 3
            LineStatus = &H0
        Else
            LpMlSt01 = 2
        End If

        If LpMlSt01 <= 2 Then
            ' RowLineCheck leaves a row in RowLine(0) and a column in RowLine(1), and each pair
            ' indexes LoopOrderBf1 to fetch the entry found for that argument.
            RowLineCheck(6) '0=Pickup 1
            Bf01(0) = RowLine(0)
            Bf01(1) = RowLine(1)
            Dim LpNo01 As Integer = LoopOrderBf1(Bf01(0), Bf01(1))

            RowLineCheck(7) '0=Control Room 1
            Bf02(0) = RowLine(0)
            Bf02(1) = RowLine(1)
            Dim LpNo02 As Integer = LoopOrderBf1(Bf02(0), Bf02(1))
            ' Only the low four bits are compared, so 4, 20 (&H14) and 100 (&H64) all give 4, and
            ' 5, 21 (&H15) and 101 (&H65) all give 5; full values are checked wherever 100 or 101
            ' must be told apart.
            Dim TmLp02 As Integer = LpNo02 And &HF

            RowLineCheck(8) '0=Cabinet 1
            Bf03(0) = RowLine(0)
            Bf03(1) = RowLine(1)
            Dim LpNo03 As Integer = LoopOrderBf1(Bf03(0), Bf03(1))
            Dim TmLp03 As Integer = LpNo03 And &HF

            ' Cases 0 and 1 test the argument 8 entry first, then argument 7, and a miss clears
            ' the active side's flag through LpStereo2(LpMlSt01). Example: case 0 with LpNo03 =
            ' 100 in row 0 has TmLp03 = 4, equal to PuTmNo, and LpNo03 equals DryTmNo, giving
            ' LineStatus 2.
            If LpMlSt01 <= 1 Then
                If TmLp03 = PuTmNo Then '=PuTmNo
                    If Bf03(0) = 0 Then
                        If LpNo03 = DryTmNo Then
                            LineStatus = &H2
                        Else
                            LineStatus = &H0
                        End If
                    ElseIf Bf03(0) = 1 Then
                        LineStatus = &H3
                    Else
                        LineStatus = &H0
                        LpStereo2(LpMlSt01) = 0
                    End If
                ElseIf TmLp02 = PuTmNo Then '=PuTmNo
                    ' The argument 7 entry must be exactly DryTmNo in row 0 and share its column
                    ' with the argument 8 entry.
                    If Bf02(0) = 0 And LpNo02 = DryTmNo And Bf02(1) = Bf03(1) Then
                        LineStatus = &H2
                    Else
                        LineStatus = &H0
                        LpStereo2(LpMlSt01) = 0
                    End If
                Else
                    LineStatus = &H0
                    LpStereo2(LpMlSt01) = 0
                End If
            ElseIf LpMlSt01 = 2 Then
                If TmLp03 = 5 And TmLp02 = 4 Then
                    ' The argument 8 entry must sit in row 0 and in a different column from the
                    ' argument 7 entry; otherwise LineStatus is 1 with no flag change.
                    If Bf03(0) = 0 And Bf03(1) <> Bf02(1) Then
                        If Bf02(0) = 0 And (LpNo02 = 4 Or LpNo02 = 20) And (LpNo03 = 5 Or LpNo03 = 21) Then
                            LineStatus = &H0
                            LpStereo2(2) = 1
                        ElseIf Bf02(0) = 0 And LpNo02 = 4 And LpNo03 = 101 Then
                            LineStatus = &H4
                            LpStereo2(2) = 1
                        ElseIf Bf02(0) = 0 And LpNo02 = 100 And LpNo03 = 5 Then
                            LineStatus = &H2
                            LpStereo2(2) = 1
                        ElseIf Bf02(0) = 1 And LpNo03 = 5 Then
                            LineStatus = &H3
                            LpStereo2(2) = 1
                        Else
                            LineStatus = &H0
                            LpStereo2(0) = 0
                            LpStereo2(1) = 0
                        End If
                    Else
                        LineStatus = &H1
                    End If
                ElseIf TmLp03 = 5 And TmLp02 <> 4 Then
                    If Bf03(0) = 0 And Bf03(1) <> Bf02(1) Then
                        If Bf02(0) = 0 And LpNo03 = 101 Then
                            LineStatus = &H2
                            LpStereo2(0) = 0
                        ElseIf Bf02(0) = 0 And LpNo03 = 5 Then
                            LineStatus = &H0
                            LpStereo2(0) = 0
                        ElseIf Bf02(0) = 1 And LpNo01 = 100 Then
                            LineStatus = &H2
                            LpStereo2(2) = 1
                        Else
                            LineStatus = &H0
                            LpStereo2(0) = 0
                            LpStereo2(1) = 0
                        End If
                    Else
                        LineStatus = &H3
                        LpStereo2(0) = 0
                    End If
                ElseIf TmLp03 = 4 Then
                    If Bf03(0) = 0 And Bf03(1) <> Bf02(1) Then
                        If Bf02(0) = 0 And (LpNo03 = 4 Or LpNo03 = 20) Then
                            LineStatus = &H0
                            LpStereo2(1) = 0
                        ElseIf Bf02(0) = 0 And LpNo03 = 100 Then
                            LineStatus = &H2
                            LpStereo2(1) = 0
                        Else
                            LineStatus = &H0
                            LpStereo2(0) = 0
                            LpStereo2(1) = 0
                        End If
                    Else
                        If TmLp02 = 5 Then
                            LineStatus = &H1
                            LpStereo2(2) = 0
                        Else
                            LineStatus = &H3
                            LpStereo2(1) = 0
                            LpStereo2(2) = 0
                        End If
                    End If
                ElseIf LpNo02 = 100 And TmLp03 <> 5 And Bf02(1) = Bf03(1) Then
                    LineStatus = &H2
                    LpStereo2(1) = 0
                ElseIf LpNo02 = 101 And TmLp03 <> 4 And Bf02(1) = Bf03(1) Then
                    LineStatus = &H2
                    LpStereo2(0) = 0
                Else
                    LineStatus = &H0
                    LpStereo2(0) = 0
                    LpStereo2(1) = 0
                End If
            End If
        Else
            LineStatus = &H0
        End If

        'Stereo and Mono select mode --------------------------
        Dim LplcCount As Integer = 0
        Dim LpLc1 As Integer
        ' Counts row 0 entries of 16 or more in columns 1 to 9, stopping at the first 12 (&HC
        ' marker). Two or more force LineStatus 0 whatever the checks above found.
        For n = 1 To 9
            LpLc1 = LoopOrderBf1(0, n)
            If LpLc1 = 12 Then Exit For
            If LpLc1 >= 16 Then LplcCount += 1
        Next
        If LplcCount >= 2 Then
            LineStatus = &H0

            Dim LpLc2 As Integer
            Dim LpLc3 As Integer
            For j = 1 To 9
                LpLc1 = LoopOrderBf1(0, j)
                LpLc2 = LoopOrderBf1(1, j)
                LpLc3 = LpLc2 And &HF
                If LpLc1 = 12 Then Exit For
                ' An entry of 20 or 100, or a row 1 nibble of 4, clears LpStereo2(0); 21, 101 or
                ' nibble 5 clears LpStereo2(1). Either one also clears the third flag.
                If LpLc1 = 20 Or LpLc1 = 100 Or LpLc3 = 4 Then
                    LpStereo2(0) = 0
                    LpStereo2(2) = 0
                End If
                If LpLc1 = 21 Or LpLc1 = 101 Or LpLc3 = 5 Then
                    LpStereo2(1) = 0
                    LpStereo2(2) = 0
                End If
            Next
        End If

        '---------- Line Select Order ------------------
        If LineStatus = 0 Then
            ' DisplayLoopOrder indexes the set chosen here. The set for 0 holds 14 images (indexes
            ' 0 to 13) and the others hold 10 (0 to 9); any LineStatus above 3 takes the last set.
            SelectLine_Image = New Image() {My.Resources.MIX00, My.Resources.MIX01, My.Resources.MIX02, My.Resources.MIX03,
                                            My.Resources.MIX04, My.Resources.MIX05, My.Resources.MIX06, My.Resources.MIX07,
                                            My.Resources.MIX08, My.Resources.MIX09, My.Resources.MIX0A, My.Resources.MIX0B,
                                            My.Resources.MIX0C, My.Resources.MIX0D}
        ElseIf LineStatus = 1 Then
            SelectLine_Image = New Image() {My.Resources.MIX10, My.Resources.MIX11, My.Resources.MIX12, My.Resources.MIX13,
                                            My.Resources.MIX14, My.Resources.MIX15, My.Resources.MIX16, My.Resources.MIX17,
                                            My.Resources.MIX18, My.Resources.MIX19}
        ElseIf LineStatus = 2 Then
            SelectLine_Image = New Image() {My.Resources.MIX20, My.Resources.MIX21, My.Resources.MIX22, My.Resources.MIX23,
                                            My.Resources.MIX24, My.Resources.MIX25, My.Resources.MIX26, My.Resources.MIX27,
                                            My.Resources.MIX28, My.Resources.MIX29}
        ElseIf LineStatus = 3 Then
            SelectLine_Image = New Image() {My.Resources.MIX30, My.Resources.MIX31, My.Resources.MIX32, My.Resources.MIX33,
                                            My.Resources.MIX34, My.Resources.MIX35, My.Resources.MIX36, My.Resources.MIX37,
                                            My.Resources.MIX38, My.Resources.MIX39}
        Else
            SelectLine_Image = New Image() {My.Resources.MIX40, My.Resources.MIX41, My.Resources.MIX42, My.Resources.MIX43,
                                            My.Resources.MIX44, My.Resources.MIX45, My.Resources.MIX46, My.Resources.MIX47,
                                            My.Resources.MIX48, My.Resources.MIX49}
        End If

    End Sub 'Ok

    ''' <summary>
    ''' Copies bytes 8 to 15 of the selected preset's SysExBuffer row into LoopOrderOrigin row 0 and
    ''' bytes 20 to 27 into row 1. List_Preset needs a selection, since SelectedIndex is the row
    ''' subscript.
    ''' </summary>
    Public Sub LoopOrderRead()
        Dim n As Integer
        For n = 0 To 7
            LoopOrderOrigin(0, n) = SysExBuffer(List_Preset.SelectedIndex, n + 8)
        Next
        For n = 0 To 7
            LoopOrderOrigin(1, n) = SysExBuffer(List_Preset.SelectedIndex, n + 20)
        Next
    End Sub 'Ok

    ''' <summary>
    ''' Walks LoopOrderBf1 column by column and paints two 27-box arrays laid out as three strips of
    ''' 9 (offsets 0, 9 and 18). SelectLp_PicBox shows each entry, and SelectSg_PicBox shows a line
    ''' image chosen from the types on either side.
    ''' </summary>
    Public Sub DisplayLoopOrder()

        Dim ia As Integer = 0
        ' Every box is blanked first, so boxes past the end marker keep nothing from an earlier
        ' drawing.
        For i = 0 To 26
            SelectLp_PicBox(i).Image = My.Resources.LpBlank1
        Next

        For i = 0 To 26
            SelectSg_PicBox(i).Image = My.Resources.SignalBlank
        Next

        '<Step 01> Set Lp-Lc Origin Order to LoopOrderBf1(0-1, 1-8)
        If SelectBit = 0 Then
            For i = 0 To 1
                For j = 0 To 7
                    LoopOrderBf1(i, j + 1) = LoopOrderOrigin(i, j)
                Next
            Next
        End If

        ' Marker columns: column 0 gives the walk a left neighbour at column 1, and the row 0
        ' value 12 can end it.
        LoopOrderBf1(0, 0) = &HC
        LoopOrderBf1(0, 9) = &HC
        LoopOrderBf1(1, 0) = &HF
        LoopOrderBf1(1, 9) = &HF

        Dim LcIn1 As Integer = 0
        Dim LcKind As Integer = 0
        Dim n As Integer = 1
        ' ia is never changed, so the loop ends only through the Exit Sub taken at number 12.
        ' LcKind 0 handles row 0 at column n; a nonzero type there sends LcIn1 down one strip so
        ' LcKind 1 can handle row 1 at the same n.
        Do Until ia = 10
            Dim LcType1, LcType2, LcType3, LpNo3 As Integer
            If LcKind = 0 Then
                'LcLp(1,n) first Check
                LoopOrderConvert(LoopOrderBf1(1, n - 1))
                LcType1 = RtnBf1

                LoopOrderConvert(LoopOrderBf1(0, n - 1))
                LcType2 = RtnBf1

                LoopOrderConvert(LoopOrderBf1(0, n))
                LcType3 = RtnBf1
                LpNo3 = RtnBf2
                ' Type 0 in row 0: the signal image depends on the row 0 type to the left. A left
                ' type of 1 also looks at the row 1 type to the left and may fill the lower
                ' strips.
                If LcType3 = 0 Then
                    'PickUP check
                    If LcType2 = 0 Then 'left>pickup
                        ' Number 5 with LpStereo2(2) set shows stereo. At the marker the raw left
                        ' value decides: 4 or 20 is stereo only with LpStereo2(0) set, and 5 or 21
                        ' only with LpStereo2(1) set.
                        If LpNo3 = 5 And LpStereo2(2) = 1 Then
                            SelectSg_PicBox(LcIn1).Image = My.Resources.Stereo0
                        Else
                            If LpNo3 = 12 Then
                                'Pickup L or R
                                Dim ccc As Integer = LoopOrderBf1(0, n - 1)
                                If (ccc = 4 Or ccc = 20) And LpStereo2(0) = 1 Then
                                    SelectSg_PicBox(LcIn1).Image = My.Resources.Stereo0
                                ElseIf (ccc = 5 Or ccc = 21) And LpStereo2(1) = 1 Then
                                    SelectSg_PicBox(LcIn1).Image = My.Resources.Stereo0
                                Else
                                    SelectSg_PicBox(LcIn1).Image = My.Resources.Mono0
                                End If
                            Else
                                SelectSg_PicBox(LcIn1).Image = My.Resources.Mono0
                            End If
                        End If
                    ElseIf LcType2 = 1 Then 'left>control room
                        If LpNo3 = 12 Then
                            If LcType1 = 0 Then 'Cabinet No.1 /No.2
                                SelectSg_PicBox(LcIn1).Image = SelectLine_Image(5)
                                SelectSg_PicBox(LcIn1 + 9).Image = SelectLine_Image(4)
                            Else
                                SelectSg_PicBox(LcIn1).Image = SelectLine_Image(5)
                                SelectSg_PicBox(LcIn1 + 9).Image = SelectLine_Image(3)
                                SelectSg_PicBox(LcIn1 + 18).Image = SelectLine_Image(9)
                            End If
                        Else
                            SelectSg_PicBox(LcIn1).Image = SelectLine_Image(5)
                            If LcType1 = 0 Then 'Cabinet No.1 /No.2
                                SelectSg_PicBox(LcIn1 + 9).Image = SelectLine_Image(4)
                            Else
                                SelectSg_PicBox(LcIn1 + 9).Image = SelectLine_Image(3)
                                SelectSg_PicBox(LcIn1 + 18).Image = SelectLine_Image(9)
                            End If
                        End If
                    End If

                    ' The marker ends the drawing after its signal image is set. Otherwise the
                    ' loop image comes from SelectLpD_Image when SpillOver is 1, and both counters
                    ' step one column right.
                    If LpNo3 = 12 Then
                        Exit Sub
                    ElseIf SpillOver = 1 Then
                        SelectLp_PicBox(LcIn1).Image = SelectLpD_Image(LpNo3)
                    Else
                        SelectLp_PicBox(LcIn1).Image = SelectLp_Image(LpNo3)
                    End If
                    n += 1
                    LcIn1 += 1
                Else
                    ' Nonzero type in row 0: draw it, move LcIn1 nine boxes down and switch to row
                    ' 1 without advancing n. Example: LcIn1 3 becomes 12.
                    If LcType2 = 0 Then
                        SelectSg_PicBox(LcIn1).Image = SelectLine_Image(0)
                    Else
                        SelectSg_PicBox(LcIn1).Image = SelectLine_Image(10)
                    End If

                    SelectLp_PicBox(LcIn1).Image = SelectLp_Image(LpNo3)
                    LcIn1 += 9
                    LcKind = 1
                End If
            Else
                'LcLp(0,n) first Check
                LoopOrderConvert(LoopOrderBf1(0, n - 1))
                LcType1 = RtnBf1

                LoopOrderConvert(LoopOrderBf1(1, n - 1))
                LcType2 = RtnBf1

                LoopOrderConvert(LoopOrderBf1(1, n))
                LcType3 = RtnBf1
                LpNo3 = RtnBf2

                LoopOrderConvert(LoopOrderBf1(0, n))
                Dim LcLpTypeLp As Integer = RtnBf2

                If LcType1 = 0 Then 'left>pickup
                    ' Number &HB (11) is drawn with DryS or DryM instead of SelectLp_Image; DryS
                    ' needs row 0 number 5 and LpStereo2(2) set.
                    If LpNo3 = &HB Then 'cabinet(2)
                        SelectSg_PicBox(LcIn1).Image = SelectLine_Image(1)
                        If LcLpTypeLp = 5 And LpStereo2(2) = 1 Then
                            SelectLp_PicBox(LcIn1).Image = My.Resources.DryS
                        Else
                            SelectLp_PicBox(LcIn1).Image = My.Resources.DryM
                        End If
                    Else
                        ' A type 1 entry at n in row 1 also fills the box nine further down with
                        ' line image 8 and DryM.
                        If LcType3 = 1 Then 'rIGHT>cONTROL ROOM
                            SelectSg_PicBox(LcIn1).Image = SelectLine_Image(2)
                            SelectLp_PicBox(LcIn1).Image = SelectLp_Image(LpNo3)
                            SelectSg_PicBox(LcIn1 + 9).Image = SelectLine_Image(8)
                            SelectLp_PicBox(LcIn1 + 9).Image = My.Resources.DryM
                        Else
                            SelectSg_PicBox(LcIn1).Image = SelectLine_Image(1)
                            SelectLp_PicBox(LcIn1).Image = SelectLp_Image(LpNo3)
                        End If
                    End If
                Else
                    If LcType2 = 0 Then
                        If LcType3 = 0 Then
                            If LpNo3 = &HB Then
                                SelectSg_PicBox(LcIn1).Image = SelectLine_Image(6)
                                SelectLp_PicBox(LcIn1).Image = My.Resources.DryM
                            Else
                                SelectSg_PicBox(LcIn1).Image = SelectLine_Image(6)
                                SelectLp_PicBox(LcIn1).Image = SelectLp_Image(LpNo3)
                            End If
                        Else
                            SelectSg_PicBox(LcIn1).Image = SelectLine_Image(13)
                            SelectLp_PicBox(LcIn1).Image = SelectLp_Image(LpNo3)
                            SelectSg_PicBox(LcIn1 + 9).Image = SelectLine_Image(8)
                            SelectLp_PicBox(LcIn1 + 9).Image = My.Resources.DryM
                        End If
                    Else
                        If LcType3 = 0 Then
                            If LpNo3 = &HB Then
                                SelectSg_PicBox(LcIn1).Image = SelectLine_Image(12)
                                SelectLp_PicBox(LcIn1).Image = My.Resources.DryM
                                SelectSg_PicBox(LcIn1 + 9).Image = SelectLine_Image(9)
                            Else
                                SelectSg_PicBox(LcIn1).Image = SelectLine_Image(12)
                                SelectLp_PicBox(LcIn1).Image = SelectLp_Image(LpNo3)
                                SelectSg_PicBox(LcIn1 + 9).Image = SelectLine_Image(9)
                            End If
                        Else
                            SelectSg_PicBox(LcIn1).Image = SelectLine_Image(7)
                            SelectLp_PicBox(LcIn1).Image = SelectLp_Image(LpNo3)
                            SelectSg_PicBox(LcIn1 + 9).Image = SelectLine_Image(6)
                            SelectLp_PicBox(LcIn1 + 9).Image = My.Resources.DryM
                        End If
                    End If
                End If

                ' Back to the top strip one column right, minus 9 plus 1. Example: at n = 4, LcIn1
                ' goes 3, 12, then 4, and n becomes 5.
                LcIn1 = LcIn1 - 8
                LcKind = 0
                n += 1

            End If
        Loop
    End Sub 'Ok

    ''' <summary>
    ''' The four buttons differ only in the code, 0 to 3, that they pass to OrderChange.
    ''' </summary>
    Private Sub LeftShiftBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LeftShiftBtn.Click
        OrderChange(0)
    End Sub 'Ok

    Private Sub RightShiftBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RightShiftBtn.Click
        OrderChange(1)
    End Sub 'Ok

    Private Sub SpillOverBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpillOverBtn.Click
        OrderChange(2)
    End Sub 'Ok

    Private Sub MixBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MixBtn.Click
        OrderChange(3)
    End Sub 'Ok

    ''' <summary>
    ''' Converts three neighbouring columns starting at bf0 - 1, both rows each, into index column
    ''' offset times 2 plus row. Example: bf0 = 3 reads columns 2, 3 and 4, so index 3 holds row 1
    ''' of column 3. BfSpill takes SpillOver as it stands after each conversion.
    ''' </summary>
    Public Sub BfCheck(ByVal bf0 As Integer)
        Dim bfN As Integer = bf0 - 1
        For c = 0 To 2
            Dim nn2 As Integer = c * 2
            For n = 0 To 1
                LoopOrderConvert(LoopOrderBf1(n, bfN))
                BfType(nn2 + n) = RtnBf1
                BfNumber(nn2 + n) = RtnBf2
                BfSpill(nn2 + n) = SpillOver
            Next
            bfN += 1
        Next
    End Sub 'ok

    ''' <summary>
    ''' Closes a gap at column bf0 by moving each entry one column left through RowLineEnd(1) + 1,
    ''' then writes the &amp;HC/&amp;HF pair there. The ascending order reads each n + 1 before it
    ''' is overwritten. Example: bf0 = 3 and RowLineEnd(1) = 5 copy columns 4 to 7 into 3 to 6, then
    ''' mark column 6.
    ''' </summary>
    Public Sub BfFillDec(ByVal bf0 As Integer)
        Dim bf As Integer = bf0
        Dim bfEndNext As Integer = RowLineEnd(1) + 1
        For c = 0 To 1
            For n = bf To bfEndNext
                LoopOrderBf1(c, n) = LoopOrderBf1(c, n + 1)
            Next
        Next
        LoopOrderBf1(0, bfEndNext) = &HC
        LoopOrderBf1(1, bfEndNext) = &HF
    End Sub 'Ok

    ''' <summary>
    ''' Opens a gap at column bf0 by moving columns bf0 through RowLineEnd(1) + 1 one place right.
    ''' Step -1 copies the highest column first, since an ascending loop would spread column bf0
    ''' over all of them. Column bf0 keeps its entry, so it matches bf0 + 1 afterwards. Example: bf0
    ''' = 2 and RowLineEnd(1) = 4 move columns 5 down to 2 into 6 down to 3.
    ''' </summary>
    Public Sub BfFillInc(ByVal bf0 As Integer)
        Dim bf As Integer = bf0
        Dim bfEndNext As Integer = RowLineEnd(1) + 1
        For c = 0 To 1
            For n = bfEndNext To bf Step -1
                LoopOrderBf1(c, n + 1) = LoopOrderBf1(c, n)
            Next
        Next
    End Sub 'Ok

End Class
