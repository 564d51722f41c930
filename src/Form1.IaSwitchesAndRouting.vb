' Loads and displays the per-row byte tables (SysExBuffer, FirmwareBuffer) and edits part of them
' from the form's controls. The checkbox handlers pack groups of six checkboxes into bytes 0, 1
' and 2 of the row picked in List_Preset. ComboBox_Ini fills the combo boxes with their choices.
' ChangeLpImg redraws the loop-order picture boxes from LoopOrderBf1 and records the picked cell
' in SelectAddress, using BitTest, which hands its answer back through the shared BitTestRetuen.
' SysExChange sets ChangeCheck by comparing SysExBuffer with SysExBufferOld, and the timer and
' menu handlers switch which parts of the window are shown or enabled.
Partial Public Class Form1

    ''' <summary>
    ''' Shows the row typed in TextBox1 four ways: all 128 SysExBuffer bytes with their indexes, two
    ''' slices of it, and 50 FirmwareBuffer bytes.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Dim Resualt_Array As String = ""
        Dim Resualt_Array2 As String = ""
        Dim Resualt_Array3 As String = ""
        Dim Resualt_Array4 As String = ""
        Dim LoopX As Integer
        Dim LoopZ As Integer
        Dim SysExIndex As Integer
        Dim SelectIndex As Integer
        ' A row number that is no record, 0 to 511, shows nothing.
        If Not Integer.TryParse(TextBox1.Text, SelectIndex) OrElse SelectIndex < 0 OrElse SelectIndex > 511 Then Exit Sub
        ' The outer loop runs LoopX 0 to 7 and the inner loop runs LoopZ 0 to 15, so SysExIndex
        ' covers 0 to 127 once each, in order.
        LoopX = 0
        Do
            LoopZ = 0
            Do
                SysExIndex = LoopX * 16 + LoopZ
                ' The index is zero-padded to three digits and the hex value to two, so index 5
                ' holding 10 gives "005:0A   " and index 42 holding 255 gives "042:FF   ".
                If SysExIndex < 10 Then
                    If Len(Hex(SysExBuffer(SelectIndex, SysExIndex))) = 1 Then
                        Resualt_Array = Resualt_Array & "00" & SysExIndex & ":0" & Hex(SysExBuffer(SelectIndex, SysExIndex)) & "   "
                    Else
                        Resualt_Array = Resualt_Array & "00" & SysExIndex & ":" & Hex(SysExBuffer(SelectIndex, SysExIndex)) & "   "
                    End If
                ElseIf SysExIndex >= 10 And SysExIndex <= 99 Then
                    If Len(Hex(SysExBuffer(SelectIndex, SysExIndex))) = 1 Then
                        Resualt_Array = Resualt_Array & "0" & SysExIndex & ":0" & Hex(SysExBuffer(SelectIndex, SysExIndex)) & "   "
                    Else
                        Resualt_Array = Resualt_Array & "0" & SysExIndex & ":" & Hex(SysExBuffer(SelectIndex, SysExIndex)) & "   "
                    End If
                Else
                    If Len(Hex(SysExBuffer(SelectIndex, SysExIndex))) = 1 Then
                        Resualt_Array = Resualt_Array & SysExIndex & ":0" & Hex(SysExBuffer(SelectIndex, SysExIndex)) & "   "
                    Else
                        Resualt_Array = Resualt_Array & SysExIndex & ":" & Hex(SysExBuffer(SelectIndex, SysExIndex)) & "   "
                    End If
                End If
                LoopZ = LoopZ + 1
            Loop Until LoopZ > 15
            LoopX = LoopX + 1
        Loop Until LoopX > 7
        RichTextBox1.Text = Resualt_Array
        ' Bytes 8 to 18 (11 values) go to RichTextBox3 as bare two-digit hex, with no index, so
        ' they overlap the full dump above.
        SysExIndex = 8
        Do
            If Len(Hex(SysExBuffer(SelectIndex, SysExIndex))) = 1 Then
                Resualt_Array2 = Resualt_Array2 + "0" + Hex(SysExBuffer(SelectIndex, SysExIndex)) + "   "
            Else
                Resualt_Array2 = Resualt_Array2 + Hex(SysExBuffer(SelectIndex, SysExIndex)) + "   "
            End If
            SysExIndex = SysExIndex + 1
        Loop Until SysExIndex > 18
        RichTextBox3.Text = Resualt_Array2
        ' Bytes 20 to 30 (11 values) go to RichTextBox2; byte 19 appears in neither slice.
        SysExIndex = 20
        Do
            If Len(Hex(SysExBuffer(SelectIndex, SysExIndex))) = 1 Then
                Resualt_Array3 = Resualt_Array3 + "0" + Hex(SysExBuffer(SelectIndex, SysExIndex)) + "   "
            Else
                Resualt_Array3 = Resualt_Array3 + Hex(SysExBuffer(SelectIndex, SysExIndex)) + "   "
            End If
            SysExIndex = SysExIndex + 1
        Loop Until SysExIndex > 30
        RichTextBox2.Text = Resualt_Array3

        ' FirmwareBuffer bytes 0 to 49 (50 values) for the same row go to RichTextBox4, separated
        ' by two spaces rather than three.
        SysExIndex = 0
        Do
            If Len(Hex(FirmwareBuffer(SelectIndex, SysExIndex))) = 1 Then
                Resualt_Array4 = Resualt_Array4 + "0" + Hex(FirmwareBuffer(SelectIndex, SysExIndex)) + "  "
            Else
                Resualt_Array4 = Resualt_Array4 + Hex(FirmwareBuffer(SelectIndex, SysExIndex)) + "  "
            End If
            SysExIndex = SysExIndex + 1
        Loop Until SysExIndex > 49
        RichTextBox4.Text = Resualt_Array4

        ' FirmwareLine is shown as is, while FirmwareRow is read for the selected row.
        Label146.Text = "LINE=" & FirmwareLine
        Label147.Text = "ROW=" & FirmwareRow(SelectIndex)
    End Sub


    ''' <summary>
    ''' Handles all six checkboxes of the first group, so a click on any of them rebuilds the whole
    ''' byte from every box's current state, and the order of clicks doesn't matter.
    ''' </summary>
    Private Sub L1ChkBox_Click(sender As System.Object, e As System.EventArgs) Handles L5ChkBox.Click, L6ChkBox.Click, L4ChkBox.Click, L3ChkBox.Click, L2ChkBox.Click, L1ChkBox.Click
        ' Seven slots are declared but only 0 to 5 are used, one per checkbox.
        Dim iab(6) As Integer
        Dim iac As Integer
        iac = 0
        Do
            If SelectIa_ChkBox(iac).Checked = True Then
                iab(iac) = 1
            Else
                iab(iac) = 0
            End If
            iac = iac + 1
        Loop Until iac > 5
        ' Checkbox n sets bit n; with boxes 0 and 2 checked the byte is 1 + 4 = 5, and all six
        ' checked gives 63. The row comes from List_Preset.SelectedIndex, so a preset must be
        ' selected.
        SysExBuffer(List_Preset.SelectedIndex, 0) = iab(0) * 1 + iab(1) * 2 + iab(2) * 4 + iab(3) * 8 + iab(4) * 16 + iab(5) * 32

    End Sub
    ''' <summary>
    ''' Same packing as the first group, but reads SelectIa_ChkBox 6 to 11 and writes byte 1.
    ''' </summary>
    Private Sub OLCkBox_Click(sender As System.Object, e As System.EventArgs) Handles F1ChkBox.Click, F2ChkBox.Click, OLChkBox.Click, ORChkBox.Click, B1ChkBox.Click, B2ChkBox.Click
        Dim iab(6) As Integer
        Dim iac As Integer
        iac = 0
        Do
            If SelectIa_ChkBox(iac + 6).Checked = True Then
                iab(iac) = 1
            Else
                iab(iac) = 0
            End If
            iac = iac + 1
        Loop Until iac > 5
        SysExBuffer(List_Preset.SelectedIndex, 1) = iab(0) * 1 + iab(1) * 2 + iab(2) * 4 + iab(3) * 8 + iab(4) * 16 + iab(5) * 32
    End Sub
    ''' <summary>
    ''' Same packing again, reading SelectIa_ChkBox 12 to 17 and writing byte 2.
    ''' </summary>
    Private Sub C1CkBox_Click(sender As System.Object, e As System.EventArgs) Handles C2ChkBox.Click, C3ChkBox.Click, C4ChkBox.Click, C5ChkBox.Click, VLChkBox.Click, C1ChkBox.Click
        Dim iab(6) As Integer
        Dim iac As Integer
        iac = 0
        Do
            If SelectIa_ChkBox(iac + 12).Checked = True Then
                iab(iac) = 1
            Else
                iab(iac) = 0
            End If
            iac = iac + 1
        Loop Until iac > 5
        SysExBuffer(List_Preset.SelectedIndex, 2) = iab(0) * 1 + iab(1) * 2 + iab(2) * 4 + iab(3) * 8 + iab(4) * 16 + iab(5) * 32
    End Sub

    ''' <summary>
    ''' Items are only ever added, so a second call would duplicate every list. The Select… combo
    ''' box arrays must already be filled. Items go in ascending order, so a numeric entry's list
    ''' position follows from its value.
    ''' </summary>
    Sub ComboBox_Ini()
        Dim Cbx_I As Integer

        '宣告程式中要用p.46 的機能,此機能都顯示在Midi Bank中Ctrl From Pdl上.
        '用p.46的機能,純粹目的是可以方便用戶掌控哪些項目上可以被連結,而不用去看outo 1/2上或GCC 1/2上的值,
        '這樣下指令給Midi Bank時可以直接送讀取值.

        '0808製作給新的EFX開發的函式
        BpmPSel_CmbBox.Items.Add("PST")      'MsLb
        BpmPSel_CmbBox.Items.Add("GLB")      'MsLb
        XpdlPSel_CmbBox.Items.Add("PST")     'Range
        XpdlPSel_CmbBox.Items.Add("GLB")     'Range

        'MsLb與XpdlP共用
        For Cbx_I = 0 To 127  '宣告p.57
            For cbx_j = 0 To 7
                SelectPcMsb_CmbBox(cbx_j).Items.Add(Cbx_I)       'MsLb
                SelectPcLsb_CmbBox(cbx_j).Items.Add(Cbx_I)       'MsLb
                ' Positions 0 to 127 show 1 to 128 here, while the MSB, LSB and CC lists show 0 to
                ' 127 at the same positions.
                SelectPcNum_CmbBox(cbx_j).Items.Add(Cbx_I + 1)       'Range
                SelectCcNum_CmbBox(cbx_j).Items.Add(Cbx_I) 'CCNum
                SelectCcVal_CmbBox(cbx_j).Items.Add(Cbx_I) 'CCVal
            Next

            'XpdDP特有
            For cbx_j = 0 To 3
                ' Only SelectXpdlP_CmbBox 2 to 5 get 0 to 127; box 1 gets channels 1 to 16 further
                ' down.
                SelectXpdlP_CmbBox(cbx_j + 2).Items.Add(Cbx_I)
            Next
        Next

        '宣告有OFF項的按鈕
        For Cbx_I = 0 To 7   'LsMs&Range&CC&GCC單獨設定
            ' Added after the numbers, so "OFF" sits at position 128 in each of these four lists.
            SelectPcMsb_CmbBox(Cbx_I).Items.Add("OFF")       'PCMsb
            SelectPcLsb_CmbBox(Cbx_I).Items.Add("OFF")       'PCLsb
            SelectPcNum_CmbBox(Cbx_I).Items.Add("OFF")       'PCNum
            SelectCcNum_CmbBox(Cbx_I).Items.Add("OFF")       'CCNum
        Next

        ' These lists were given no numbers above, so "OFF" is position 0, and in XpdlPBeg "PDL"
        ' is position 1.
        XpdlPNum_CmbBox.Items.Add("OFF")
        XpdlPBeg_CmbBox.Items.Add("OFF")
        XpdlPBeg_CmbBox.Items.Add("PDL")

        '宣告Range項與CC項
        For Cbx_I = 1 To 16  '宣告p.57
            For cbx_j = 0 To 7
                SelectPcCh_CmbBox(cbx_j).Items.Add(Cbx_I)  'Range
                SelectCcCh_CmbBox(cbx_j).Items.Add(Cbx_I)  'CCNum
            Next
            SelectXpdlP_CmbBox(1).Items.Add(Cbx_I)    'Range
        Next

        '宣告Range的特殊設定
        For Cbx_I = 40 To 209  '宣告p.57    'Range的BPM
            ' 40 to 209 is 170 entries, at positions 0 to 169, so a BPM b sits at position b − 40
            ' and the "OFF" added next lands at position 170.
            BpmPBpm_Cmbbox.Items.Add(Cbx_I)
        Next

        BpmPBpm_Cmbbox.Items.Add("OFF")

        'GCC
        For Cbx_I = 0 To 127     '宣告p.46
            For cbx_j = 0 To 19
                SelectGCcNum_CmbBox(cbx_j).Items.Add(Cbx_I)
                SelectGCcVOn_CmbBox(cbx_j).Items.Add(Cbx_I)
                SelectGCcVOff_CmbBox(cbx_j).Items.Add(Cbx_I)
            Next
        Next

        ' Boxes 0 to 17 and 19 get "OFF" on all three lists. Box 18 gets it only on its number
        ' list below, so its value-on and value-off lists end at 127.
        For cbx_j = 0 To 17   '宣告SELECT小於18與大於等於18,這種[After FS1 or MIDI IN]
            SelectGCcNum_CmbBox(cbx_j).Items.Add("OFF")
            SelectGCcVOn_CmbBox(cbx_j).Items.Add("OFF")
            SelectGCcVOff_CmbBox(cbx_j).Items.Add("OFF")
        Next

        SelectGCcNum_CmbBox(19).Items.Add("OFF")
        SelectGCcVOn_CmbBox(19).Items.Add("OFF")
        SelectGCcVOff_CmbBox(19).Items.Add("OFF")
        SelectGCcNum_CmbBox(18).Items.Add("OFF") '給SELECT 18 

        For Cbx_I = 1 To 16   '宣告GCC項 P.65
            For cbx_j = 0 To 19
                SelectGCcCh_CmbBox(cbx_j).Items.Add(Cbx_I)
            Next
            ' Channels 1 to 16 take positions 0 to 15, so the "--" added next is position 16.
            MidiInCh_CmbBox.Items.Add(Cbx_I)
        Next

        MidiInCh_CmbBox.Items.Add("--")

        MidiOutThru_CmbBox.Items.Add("OUT")
        MidiOutThru_CmbBox.Items.Add("THRU")

        UtilOpMode_CmbBox.Items.Add("PRESET")
        UtilOpMode_CmbBox.Items.Add("SONG")
        ' After PRESET (0) and SONG (1), "SET n" lands at position n + 1, so SET 40 is position
        ' 41.
        For Cbx_I = 1 To 40    '宣告P.72
            UtilOpMode_CmbBox.Items.Add("SET " & Cbx_I)
        Next

        UtilClickless_CmbBox.Items.Add("OFF")
        UtilClickless_CmbBox.Items.Add("BI CHANGE")
        UtilClickless_CmbBox.Items.Add("ALWAYS ON")

        UtilHoldBankDown_CmbBox.Items.Add("MUTE")
        UtilHoldBankDown_CmbBox.Items.Add("BANK DOWN")

        UtilMutePosition_CmbBox.Items.Add("VL.SEND")
        UtilMutePosition_CmbBox.Items.Add("OUT.L/R")
        UtilMutePosition_CmbBox.Items.Add("NO ASSIGN")

        For Cbx_I = 1 To 72   '宣告P.73 p.74
            UtilMaxBankNum_CmbBox.Items.Add(Cbx_I)
        Next

        UtilDupPcSend_CmbBox.Items.Add("NO SEND")
        UtilDupPcSend_CmbBox.Items.Add("SEND")

        UtilTempoSyncWith_CmbBox.Items.Add("OFF")
        UtilTempoSyncWith_CmbBox.Items.Add("MTC")
        UtilTempoSyncWith_CmbBox.Items.Add("F1")
        UtilTempoSyncWith_CmbBox.Items.Add("MTC+F1")

        UtilTempoSyncTime_CmbBox.Items.Add("1 BAR")
        UtilTempoSyncTime_CmbBox.Items.Add("2 BARS")
        UtilTempoSyncTime_CmbBox.Items.Add("CONTINUE")

        For Cbx_I = 1 To 50
            UtilXpdlRate_CmbBox.Items.Add(Cbx_I & " ms")
        Next

        UtilFs1_CmbBox.Items.Add("LATCHED")
        UtilFs1_CmbBox.Items.Add("MOMENTARY")
        UtilFs1_CmbBox.Items.Add("REV LATCH")

        UtilFs2_CmbBox.Items.Add("LATCHED")
        UtilFs2_CmbBox.Items.Add("MOMENTARY")
        UtilFs2_CmbBox.Items.Add("REV LATCH")

        UtilIsoOutSource_CmbBox.Items.Add("VL.SEND")
        UtilIsoOutSource_CmbBox.Items.Add("OUT.L")
        UtilIsoOutSource_CmbBox.Items.Add("OUT.R")
        UtilIsoOutSource_CmbBox.Items.Add("POST.VL")

        UtilLp8Return_CmbBox.Items.Add("MONO")
        UtilLp8Return_CmbBox.Items.Add("STEREO")

        UtilLp9Return_CmbBox.Items.Add("MONO")
        UtilLp9Return_CmbBox.Items.Add("STEREO")

        UtilLp9SendSprit_CmbBox.Items.Add("OFF") 'APR2
        UtilLp9SendSprit_CmbBox.Items.Add("ON")  'APR2

        UtilGlobalPreset_CmbBox.Items.Add("DISABLE")
        UtilGlobalPreset_CmbBox.Items.Add("ENABLE")

        UtilLpOnMute_CmbBox.Items.Add("NO ASSIGN") 'APR2 P.75
        UtilLpOnMute_CmbBox.Items.Add("LOOP1") 'APR2
        UtilLpOnMute_CmbBox.Items.Add("LOOP2") 'APR2
        UtilLpOnMute_CmbBox.Items.Add("LOOP3") 'APR2
        UtilLpOnMute_CmbBox.Items.Add("LOOP4") 'APR2
        UtilLpOnMute_CmbBox.Items.Add("LOOP5") 'APR2
        UtilLpOnMute_CmbBox.Items.Add("LOOP6") 'APR2

        UtilDisplayBpm_CmbBox.Items.Add("OFF")
        UtilDisplayBpm_CmbBox.Items.Add("ON")

        UtilGroupSelect_CmbBox.Items.Add("NO ASSIGN")     'APR2 P.75
        UtilGroupSelect_CmbBox.Items.Add("C1 TO C2") 'APR2
        UtilGroupSelect_CmbBox.Items.Add("C1 TO C3") 'APR2
        UtilGroupSelect_CmbBox.Items.Add("C1 TO C4") 'APR2
        UtilGroupSelect_CmbBox.Items.Add("C1 TO C5") 'APR2

        ' 72 banks times 5 presets gives 360 entries; bank 3, preset 2 reads " BK03 PRST2" at
        ' position (3 − 1) × 5 + (2 − 1) = 11.
        For Cbx_I = 1 To 72  '第一行 1-5
            For cbx_j = 1 To 5
                If Cbx_I < 10 Then
                    PresetCopy_CmbBox.Items.Add(" BK0" & Cbx_I & " PRST" & cbx_j)    'Preset Copy from SW1:
                Else
                    PresetCopy_CmbBox.Items.Add(" BK" & Cbx_I & " PRST" & cbx_j)    'Preset Copy from SW1:
                End If
            Next
        Next

        ' The two extra entries follow the 360 bank entries, at positions 360 and 361.
        PresetCopy_CmbBox.Items.Add(" GLOB PRST") '第六行 [   GLOBAL   ] [PRESET & ROUTING]
        PresetCopy_CmbBox.Items.Add(" All PRST (ROUTING)") '多一項ALL (ROUTING)

        ' Song and set numbers below 10 get a leading zero, so the labels stay the same width, as
        ' in " SONG 07".
        For Cbx_I = 1 To 99    '宣告p.77
            If Cbx_I < 10 Then
                SongCopy_CmbBox.Items.Add(" SONG 0" & Cbx_I) 'Song Copy
            Else
                SongCopy_CmbBox.Items.Add(" SONG " & Cbx_I) 'Song Copy
            End If
        Next

        For Cbx_I = 1 To 40
            If Cbx_I < 10 Then
                SetCopy_CmbBox.Items.Add(" SET 0" & Cbx_I)   'Set Copy
            Else
                SetCopy_CmbBox.Items.Add(" SET " & Cbx_I)   'Set Copy
            End If
        Next

        ' Same 40 to 209 range as BpmPBpm_Cmbbox, but followed by "PST" at position 170 and "GLB"
        ' at 171 instead of "OFF".
        For Cbx_I = 40 To 209  '宣告p.60 temp.
            BpmSBpm_Cmbbox.Items.Add(Cbx_I)
        Next

        BpmSBpm_Cmbbox.Items.Add("PST")
        BpmSBpm_Cmbbox.Items.Add("GLB")

    End Sub

    ''' <summary>
    ''' Boxes 0 to 3 show images 0 to 3 in order, while boxes 4 to 7 take images 7, 6, 4 and 5, so
    ''' box and image numbers match only for the first four.
    ''' </summary>
    Sub Display_Routing()
        Dim LoopC As Integer

        For LoopC = 0 To 3
            SelectLp_PicBox(LoopC).Image = SelectLp_Image(LoopC)
        Next LoopC

        SelectLp_PicBox(4).Image = SelectLp_Image(7) 'VL
        SelectLp_PicBox(5).Image = SelectLp_Image(6) 'OUTR 
        SelectLp_PicBox(6).Image = SelectLp_Image(4) 'OUTL
        SelectLp_PicBox(7).Image = SelectLp_Image(5) 'FBK

    End Sub


    ''' <summary>
    ''' Each Order picture box passes its own fixed number. Row 0 boxes pass 0 to 8 and row 1 boxes
    ''' pass 9 to 17.
    ''' </summary>
    Private Sub Order0000_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0000_PB.Click
        Call ChangeLpImg(0)
    End Sub
    Private Sub Order0100_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0100_PB.Click
        Call ChangeLpImg(1)
    End Sub
    Private Sub Order0200_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0200_PB.Click
        Call ChangeLpImg(2)
    End Sub
    Private Sub Order0300_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0300_PB.Click
        Call ChangeLpImg(3)
    End Sub
    Private Sub Order0400_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0400_PB.Click
        Call ChangeLpImg(4)
    End Sub
    Private Sub Order0500_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0500_PB.Click
        Call ChangeLpImg(5)
    End Sub
    Private Sub Order0600_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0600_PB.Click
        Call ChangeLpImg(6)
    End Sub
    Private Sub Order0700_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0700_PB.Click
        Call ChangeLpImg(7)
    End Sub
    ''' <summary>
    ''' ChangeLpImg acts only for 0 to 7 and 9 to 16, so 8 (and 17 below) fall outside both ranges
    ''' and the call changes nothing.
    ''' </summary>
    Private Sub Order0800_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0800_PB.Click
        Call ChangeLpImg(8)
    End Sub
    Private Sub Order0001_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0001_PB.Click
        Call ChangeLpImg(9)
    End Sub
    Private Sub Order0101_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0101_PB.Click
        Call ChangeLpImg(10)
    End Sub
    Private Sub Order0201_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0201_PB.Click
        Call ChangeLpImg(11)
    End Sub
    Private Sub Order0301_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0301_PB.Click
        Call ChangeLpImg(12)
    End Sub
    Private Sub Order0401_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0401_PB.Click
        Call ChangeLpImg(13)
    End Sub
    Private Sub Order0501_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0501_PB.Click
        Call ChangeLpImg(14)
    End Sub
    Private Sub Order0601_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0601_PB.Click
        Call ChangeLpImg(15)
    End Sub
    Private Sub Order0701_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0701_PB.Click
        Call ChangeLpImg(16)
    End Sub
    Private Sub Order0801_PB_Click(sender As System.Object, e As System.EventArgs) Handles Order0801_PB.Click
        Call ChangeLpImg(17)
    End Sub
    ''' <summary>
    ''' Redraws both rows of loop boxes, then highlights box ire0 and stores its row and column in
    ''' SelectAddress. It acts only if that cell's low four bits are 7 or less, so cells above 7
    ''' can't be selected.
    ''' </summary>
    Sub ChangeLpImg(ire0 As Integer)
        Dim Select_IO As Integer
        Select_IO = 0
        ' Box 0 to 7 reads row 0, column ire0 + 1, and box 9 to 16 reads row 1, column ire0 − 8,
        ' so column 0 of each row is never drawn here.
        If ire0 <= 7 Then
            If (LoopOrderBf1(0, ire0 + 1) And 15) <= 7 Then
                Select_IO = 1
            End If
        ElseIf ire0 >= 9 And ire0 <= 16 Then
            If (LoopOrderBf1(1, ire0 - 8) And 15) <= 7 Then
                Select_IO = 1
            End If
        End If



        If Select_IO = 1 Then
            ' The low nibble picks one of eight images; in row 0, bit 4 switches to the D set. For
            ' the value 19 the nibble is 3 and bit 4 is set, so the box gets SelectLpD_Image(3).
            For i = 0 To 7
                If (LoopOrderBf1(0, i + 1) And 15) <= 7 Then
                    Call BitTest(LoopOrderBf1(0, i + 1), 4)
                    If BitTestRetuen = 0 Then
                        SelectLp_PicBox(i).Image = SelectLp_Image(LoopOrderBf1(0, i + 1) And 15)
                    Else
                        SelectLp_PicBox(i).Image = SelectLpD_Image(LoopOrderBf1(0, i + 1) And 15)
                    End If
                End If
            Next

            ' Row 1 boxes sit at picture box indexes 9 to 16 and don't test bit 4, so they always
            ' use the plain set.
            For i = 0 To 7
                If (LoopOrderBf1(1, i + 1) And 15) <= 7 Then
                    SelectLp_PicBox(i + 9).Image = SelectLp_Image(LoopOrderBf1(1, i + 1) And 15)
                End If
            Next

            ' Runs after the full redraw, so only the picked box keeps the S or SD image and any
            ' earlier highlight is cleared.
            If ire0 <= 7 Then
                If (LoopOrderBf1(0, ire0 + 1) And 15) <= 7 Then
                    Call BitTest(LoopOrderBf1(0, ire0 + 1), 4)
                    If BitTestRetuen = 0 Then
                        SelectLp_PicBox(ire0).Image = SelectLpS_Image(LoopOrderBf1(0, ire0 + 1) And 15)
                    Else
                        SelectLp_PicBox(ire0).Image = SelectLpSD_Image(LoopOrderBf1(0, ire0 + 1) And 15)
                    End If
                End If
            ElseIf ire0 >= 9 And ire0 <= 16 Then
                If (LoopOrderBf1(1, ire0 - 8) And 15) <= 7 Then
                    SelectLp_PicBox(ire0).Image = SelectLpS_Image(LoopOrderBf1(1, ire0 - 8) And 15)
                End If
            End If

            ' SelectAddress(0) is the row (0 or 1) and SelectAddress(1) the column, using the same
            ' mapping as the reads above.
            SelectBit = 1
            If ire0 <= 7 Then
                SelectAddress(0) = 0
                SelectAddress(1) = ire0 + 1
            Else
                SelectAddress(0) = 1
                SelectAddress(1) = ire0 - 8
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the shared BitTestRetuen to 1 when bit ire1 of ire0 is set, else 0. The answer must be
    ''' read before the next call, and ire1 must be 0 to 7 to index checkbit.
    ''' </summary>
    Sub BitTest(ByVal ire0 As Integer, ByVal ire1 As Integer)
        Dim checkbit(7) As Integer

        checkbit(0) = 1
        checkbit(1) = 2
        checkbit(2) = 4
        checkbit(3) = 8
        checkbit(4) = 16
        checkbit(5) = 32
        checkbit(6) = 64
        checkbit(7) = 128

        ' For ire0 = 19 and ire1 = 4: 19 And 16 = 16, so BitTestRetuen becomes 1. For ire0 = 3 the
        ' result is 0.
        If (ire0 And checkbit(ire1)) = checkbit(ire1) Then
            BitTestRetuen = 1
        Else
            BitTestRetuen = 0
        End If

    End Sub

    ''' <summary>
    ''' Scans all 512 rows × 128 bytes against SysExBufferOld. ChangeCheck ends at 1 if any byte
    ''' differs and at 0 only if every byte matches.
    ''' </summary>
    Sub SysExChange()
        Dim SelectIndex As Integer
        Dim LoopX As Integer

        ' Cleared first so the flag reflects only this scan and not an earlier one.
        ChangeCheck = 0

        SelectIndex = 0
        Do
            LoopX = 0
            Do
                ' The scan doesn't stop at the first difference, so every call visits all 65,536
                ' pairs.
                If SysExBuffer(SelectIndex, LoopX) <> SysExBufferOld(SelectIndex, LoopX) Then
                    ChangeCheck = 1
                End If
                LoopX = LoopX + 1
            Loop While LoopX <= 127
            SelectIndex = SelectIndex + 1
        Loop While SelectIndex <= 511

    End Sub


    ''' <summary>
    ''' Each tick moves ProgressBar4 by 10 and counts one tick in IniDisplay. ProgressBar.Increment
    ''' stops at the bar's Maximum.
    ''' </summary>
    Private Sub Timer9_Tick(sender As System.Object, e As System.EventArgs) Handles Timer9.Tick

        ProgressBar4.Increment(10)
        IniDisplay = IniDisplay + 1

        ' Once the count reaches 15 the timer stops, the splash picture and progress bar hide, and
        ' the main controls appear. Later ticks can't fire, so this runs once.
        If IniDisplay >= 15 Then

            Timer9.Stop()

            PictureBox2.Visible = False
            ProgressBar4.Visible = False
            PictureBox1.Visible = True
            MenuStrip1.Visible = True
            Label137.Visible = True
            Label138.Visible = True
            MINComboBox.Visible = True
            MOUTComboBox.Visible = True
            TabControl1.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Shows Form2 on top and disables the tab control and menu; this handler never turns them back
    ''' on.
    ''' </summary>
    Private Sub AboutToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        Form2.Show()
        Form2.TopMost = True
        TabControl1.Enabled = False
        MenuStrip1.Enabled = False
    End Sub

End Class
