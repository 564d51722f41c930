' Moves or edits the selected cell of the two-row, ten-column LoopOrderBf1 grid, then copies the
' grid into the selected preset's SysEx bytes and the hex views. OrderChange saves the grid in
' LoopOrderBf2 and applies one edit at the cursor in SelectAddress (row, column). The edit is
' chosen by bf0 and the BfType, BfNumber and BfSpill values. If ErrorCode ends nonzero, the saved
' grid is restored. SelectCursor then draws the cursor image for the cell at SelectAddress.
Partial Public Class Form1

    ''' <summary>
    ''' bf0 picks the edit: 0 moves the cell one column left and 1 moves it one column right. 2
    ''' flips the 16 bit of a row-0 value, and 3 adds or removes 96 on a row-0 value while setting
    ''' row 1 to 11 or 15. Any other value edits nothing but still refreshes the views.
    ''' </summary>
    Sub OrderChange(ByVal bf0 As Integer)

        Dim Buffer1 As Integer
        Dim i, j As Integer
        Dim Bf0Data As Integer

        ' Nothing is edited or refreshed while SelectBit is zero.
        If SelectBit = 0 Then
            MessageBox.Show("         Select a loop !!!", "ERROR")
            Exit Sub
        End If

        ErrorCode = 0

        ' The whole grid is saved here and restored below whenever ErrorCode is nonzero.
        For i = 0 To 1
            For j = 0 To 9
                LoopOrderBf2(i, j) = LoopOrderBf1(i, j)
            Next
        Next

        Call RowLineCheck(8)
        ' RowLineEnd keeps the RowLine values read right after RowLineCheck(8), and case 1 treats
        ' them as the furthest position the cursor may move right to.
        RowLineEnd(0) = RowLine(0)
        RowLineEnd(1) = RowLine(1)

        ' BfCheck runs on the selected column before any of the BfType, BfNumber or BfSpill tests
        ' below.
        Call BfCheck(SelectAddress(1))

        Buffer1 = LoopOrderBf1(SelectAddress(0), SelectAddress(1))

        Select Case bf0
            Case 0
                ' In row 0, columns 0 and 1 cannot move further left, while row 1 can move from
                ' any column.
                If SelectAddress(0) <> 0 Or SelectAddress(1) >= 2 Then
                    If SelectAddress(0) = 0 And BfType(2) = 0 Then
                        If BfType(0) = 0 Then
                            ' This is a plain swap with the left neighbour. With the cursor at
                            ' (0,3), column 2's value goes to column 3, the selected value goes to
                            ' column 2, and the cursor follows it to (0,2).
                            Bf0Data = LoopOrderBf1(0, SelectAddress(1) - 1)
                            LoopOrderBf1(0, SelectAddress(1) - 1) = Buffer1
                            LoopOrderBf1(0, SelectAddress(1)) = Bf0Data
                            SelectAddress(1) = SelectAddress(1) - 1
                        ElseIf BfNumber(2) = 6 Or BfNumber(2) = 7 Or BfSpill(2) = 1 Then
                            ErrorCode = 3
                        ElseIf BfNumber(1) <= 7 Then
                            ErrorCode = 2
                        ElseIf BfNumber(1) = 11 Then
                            ' The selected value moves into row 1 one column left, BfFillDec is
                            ' called on the old column, and the cursor moves to that row-1 cell.
                            ' If none of these tests match, nothing changes and no error is
                            ' raised.
                            LoopOrderBf1(1, SelectAddress(1) - 1) = Buffer1
                            Call BfFillDec(SelectAddress(1))
                            SelectAddress(0) = 1
                            SelectAddress(1) = SelectAddress(1) - 1
                        End If
                    ElseIf SelectAddress(0) = 1 Then
                        ' Leaving row 1, BfFillInc is called on the current column, which then
                        ' gets BfNumber(3) in row 0 and 15 in row 1. The next column is rewritten
                        ' according to BfType(3), and the cursor returns to row 0 in the same
                        ' column.
                        Call BfFillInc(SelectAddress(1))
                        LoopOrderBf1(0, SelectAddress(1)) = BfNumber(3)
                        LoopOrderBf1(1, SelectAddress(1)) = 15
                        If BfType(3) = 0 Then
                            LoopOrderBf1(0, SelectAddress(1) + 1) = BfNumber(2)
                            LoopOrderBf1(1, SelectAddress(1) + 1) = 15
                        ElseIf BfType(3) = 1 Then
                            LoopOrderBf1(1, SelectAddress(1) + 1) = 11
                        End If
                        SelectAddress(0) = 0
                    End If
                End If

            Case 1
                ' This mirrors case 0 and is blocked only when the cursor sits exactly at
                ' RowLineEnd.
                If SelectAddress(0) <> RowLineEnd(0) Or SelectAddress(1) <> RowLineEnd(1) Then
                    If SelectAddress(0) = 0 And BfType(2) = 0 Then
                        If BfType(4) = 0 Then
                            Bf0Data = LoopOrderBf1(0, SelectAddress(1) + 1)
                            LoopOrderBf1(0, SelectAddress(1) + 1) = Buffer1
                            LoopOrderBf1(0, SelectAddress(1)) = Bf0Data
                            SelectAddress(1) = SelectAddress(1) + 1
                        ElseIf BfNumber(2) = 6 Or BfNumber(2) = 7 Or BfSpill(2) = 1 Then
                            ErrorCode = 3
                        ElseIf BfNumber(5) <= 7 Then
                            ErrorCode = 2
                        ElseIf BfNumber(5) = 11 Then
                            ' Unlike case 0, the cursor column stays the same while its row
                            ' becomes 1.
                            LoopOrderBf1(1, SelectAddress(1) + 1) = Buffer1
                            Call BfFillDec(SelectAddress(1))
                            SelectAddress(0) = 1
                            SelectAddress(1) = SelectAddress(1)
                        End If
                    ElseIf SelectAddress(0) = 1 Then
                        ' BfFillInc and the writes target the next column, and the cursor ends in
                        ' row 0 one column to the right.
                        Call BfFillInc(SelectAddress(1) + 1)
                        LoopOrderBf1(0, SelectAddress(1) + 1) = BfNumber(3)
                        LoopOrderBf1(1, SelectAddress(1) + 1) = 15
                        If BfType(3) = 0 Then
                            LoopOrderBf1(0, SelectAddress(1)) = BfNumber(2)
                            LoopOrderBf1(1, SelectAddress(1)) = 15
                        ElseIf BfType(3) = 1 Then
                            LoopOrderBf1(1, SelectAddress(1)) = 11
                        End If
                        SelectAddress(0) = 0
                        SelectAddress(1) = SelectAddress(1) + 1
                    End If
                End If

            Case 2
                If SelectAddress(0) = 0 And BfType(2) = 0 Then
                    If BfNumber(2) = 6 Or BfNumber(2) = 7 Then
                        ErrorCode = 3
                    Else
                        ' This flips the 16 bit and keeps the low four bits that SelectCursor uses
                        ' to pick the image. 3 becomes 19 when BitTestRetuen is 0, and 19 becomes
                        ' 3 when it is 1.
                        Call BitTest(Buffer1, 4)
                        If BitTestRetuen = 1 Then
                            Buffer1 = Buffer1 - 16
                        Else
                            Buffer1 = Buffer1 + 16
                        End If
                        LoopOrderBf1(SelectAddress(0), SelectAddress(1)) = Buffer1
                    End If
                Else
                    ErrorCode = 3
                End If

            Case 3
                If SelectAddress(0) = 0 Then
                    If BfNumber(2) = 6 Or BfNumber(2) = 7 Or BfSpill(2) = 1 Then
                        ErrorCode = 3
                    Else
                        ' A BfNumber(3) of 15 adds 96 (5 becomes 101) and sets row 1 to 11. A
                        ' value of 11 undoes this, and any other value leaves the cell unchanged.
                        If BfNumber(3) = 15 Then
                            LoopOrderBf1(0, SelectAddress(1)) = LoopOrderBf1(0, SelectAddress(1)) + 96
                            LoopOrderBf1(1, SelectAddress(1)) = 11
                        ElseIf BfNumber(3) = 11 Then
                            LoopOrderBf1(0, SelectAddress(1)) = LoopOrderBf1(0, SelectAddress(1)) - 96
                            LoopOrderBf1(1, SelectAddress(1)) = 15
                        End If
                    End If
                Else
                    ErrorCode = 2
                End If

        End Select

        ' The grid checks run only after a successful edit. ErrorCode is tested again afterwards,
        ' so any nonzero code left after them also restores the saved grid.
        If ErrorCode = 0 Then
            Call LoopOrderCheck()
            Call LoopOrderLineCheck()
        End If

        If ErrorCode <> 0 Then
            ' Codes 1 and 2 and any other nonzero code each get their own message.
            If ErrorCode = 1 Then
                MessageBox.Show("         No more mixers !!!", "ERROR")
            ElseIf ErrorCode = 2 Then
                MessageBox.Show("        No more mixer inputs !!!", "ERROR")
            Else
                MessageBox.Show("       This Loop can't be mixed !!!", "ERROR")
            End If
            For i = 0 To 1
                For j = 0 To 9
                    LoopOrderBf1(i, j) = LoopOrderBf2(i, j)
                Next
            Next
        End If

        ' ErrorCode is cleared so a failed edit does not carry its code into the next call. The
        ' line check, display and cursor refresh run in both outcomes.
        ErrorCode = 0
        Call LoopOrderLineCheck()
        Call DisplayLoopOrder()
        Call SelectCursor()

        ' Only columns 1 to 8 are stored: row 0 goes to SysEx bytes 8 to 15 and row 1 to bytes 20
        ' to 27 of the selected preset.
        For i = 0 To 7
            SysExBuffer(List_Preset.SelectedIndex, i + 8) = LoopOrderBf1(0, i + 1)
        Next
        For i = 0 To 7
            SysExBuffer(List_Preset.SelectedIndex, i + 20) = LoopOrderBf1(1, i + 1)
        Next

        Buffer1 = LoopOrderBf1(SelectAddress(0), SelectAddress(1))
        Dim hex1, hex2, hex3, hex4 As String
        hex1 = "" : hex2 = "" : hex3 = "" : hex4 = ""

        For i = 8 To 15
            ' Each byte is shown as two hex digits followed by three spaces, and one-digit values
            ' get a leading zero, so 10 appears as 0A.
            If Len(Hex(SysExBuffer(List_Preset.SelectedIndex, i))) = 1 Then
                hex1 = hex1 & "0" & Hex(SysExBuffer(List_Preset.SelectedIndex, i)) & "   "
            Else
                hex1 = hex1 & Hex(SysExBuffer(List_Preset.SelectedIndex, i)) & "   "
            End If
        Next

        RichTextBox3.Text = hex1

        For i = 20 To 27
            If Len(Hex(SysExBuffer(List_Preset.SelectedIndex, i))) = 1 Then
                hex2 = hex2 & "0" & Hex(SysExBuffer(List_Preset.SelectedIndex, i)) & "   "
            Else
                hex2 = hex2 & Hex(SysExBuffer(List_Preset.SelectedIndex, i)) & "   "
            End If
        Next
        RichTextBox2.Text = hex2

        For i = 0 To 9
            If Len(Hex(LoopOrderBf1(0, i))) = 1 Then
                hex3 = hex3 & "0" & Hex(LoopOrderBf1(0, i)) & "   "
            Else
                hex3 = hex3 & Hex(LoopOrderBf1(0, i)) & "   "
            End If
        Next
        For i = 0 To 9
            If Len(Hex(LoopOrderBf1(1, i))) = 1 Then
                hex4 = hex4 & "0" & Hex(LoopOrderBf1(1, i)) & "   "
            Else
                hex4 = hex4 & Hex(LoopOrderBf1(1, i)) & "   "
            End If
        Next

    End Sub

    Sub SelectCursor()

        ' The low four bits pick the image index, and in row 0 bit 4 chooses between the two image
        ' sets.
        Dim LoopData As Integer = LoopOrderBf1(SelectAddress(0), SelectAddress(1))
        Dim LoopNumber As Integer = LoopData And 15

        If SelectAddress(0) = 0 Then
            Call BitTest(LoopData, 4)

            If BitTestRetuen = 0 Then
                ' Row 0 column c uses picture box c - 1, so columns 1 to 8 map to boxes 0 to 7.
                SelectLp_PicBox(SelectAddress(1) - 1).Image = SelectLpS_Image(LoopNumber)
            Else
                SelectLp_PicBox(SelectAddress(1) - 1).Image = SelectLpSD_Image(LoopNumber)
            End If
        Else

            ' Row 1 column c uses box c + 8, so column 2 maps to box 10.
            SelectLp_PicBox(SelectAddress(1) + 8).Image = SelectLpS_Image(LoopNumber)
        End If

    End Sub

End Class
