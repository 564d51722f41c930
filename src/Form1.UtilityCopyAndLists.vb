' Event handlers for the form's Option, Utility, Song, Copy, Preset and Set tabs copy UI choices
' into SysExBuffer and rebuild list labels from it. SysExBuffer is a two-dimensional array whose
' rows hold presets 0 to 360, songs from row 361, sets from row 460, option row 510 and utility
' row 511. List clicks record the current preset, song or set, and later handlers use those
' selections as row and slot indices. Titles are stored as 12 single-byte codes in fixed columns.
' Each title edit re-encodes the text box and relabels every list entry that shows that item, so
' the lists stay in step with the buffer. Numbers that can exceed 127 are stored as a
' multiple-of-128 part and a remainder below 128.
Partial Public Class Form1

    '----Option tab----
    Private Sub MidiOutThru_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles MidiOutThru_CmbBox.SelectedIndexChanged
        ' The chosen index is kept both in the field and at column 121 of option row 510, beside
        ' the other option bytes.
        MidiOutThru = MidiOutThru_CmbBox.SelectedIndex
        SysExBuffer(510, 121) = MidiOutThru
    End Sub
    '----Utility tab----
    Private Sub UtilOpMode_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilOpMode_CmbBox.SelectedIndexChanged
        ' Each Utility handler passes a fixed position from 0 to 18. That number selects both the
        ' combo in SelectUtilMenu_CmbBox and the slot in Utility and row 511, so the combo order
        ' must match these numbers.
        UtilityChanged(0)
    End Sub
    Private Sub UtilClickless_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilClickless_CmbBox.SelectedIndexChanged
        UtilityChanged(1)
    End Sub
    Private Sub UtilHoldBankDown_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilHoldBankDown_CmbBox.SelectedIndexChanged
        UtilityChanged(2)
    End Sub
    Private Sub UtilMutePosition_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilMutePosition_CmbBox.SelectedIndexChanged
        UtilityChanged(3)
    End Sub
    Private Sub UtilMaxBankNum_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilMaxBankNum_CmbBox.SelectedIndexChanged
        UtilityChanged(4)
    End Sub
    Private Sub UtilDupPcSend_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilDupPcSend_CmbBox.SelectedIndexChanged
        UtilityChanged(5)
    End Sub
    Private Sub UtilTempoSyncWith_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilTempoSyncWith_CmbBox.SelectedIndexChanged
        UtilityChanged(6)
    End Sub
    Private Sub UtilTempoSyncTime_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilTempoSyncTime_CmbBox.SelectedIndexChanged
        UtilityChanged(7)
    End Sub
    Private Sub UtilXpdlRate_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilXpdlRate_CmbBox.SelectedIndexChanged
        UtilityChanged(8)
    End Sub
    Private Sub UtilFs1_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilFs1_CmbBox.SelectedIndexChanged
        UtilityChanged(9)
    End Sub
    Private Sub UtilFs2_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilFs2_CmbBox.SelectedIndexChanged
        UtilityChanged(10)
    End Sub
    Private Sub UtilIsoOutSource_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilIsoOutSource_CmbBox.SelectedIndexChanged
        UtilityChanged(11)
    End Sub
    Private Sub UtilLp8Return_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilLp8Return_CmbBox.SelectedIndexChanged
        UtilityChanged(12)
    End Sub
    Private Sub UtilLp9Return_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilLp9Return_CmbBox.SelectedIndexChanged
        UtilityChanged(13)
    End Sub
    Private Sub UtilLp9SendSprit_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilLp9SendSprit_CmbBox.SelectedIndexChanged
        UtilityChanged(14)
    End Sub
    Private Sub UtilGlobalPreset_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilGlobalPreset_CmbBox.SelectedIndexChanged
        UtilityChanged(15)
    End Sub
    Private Sub UtilLpOnMute_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilLpOnMute_CmbBox.SelectedIndexChanged
        UtilityChanged(16)
    End Sub
    Private Sub UtilDisplayBpm_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilDisplayBpm_CmbBox.SelectedIndexChanged
        UtilityChanged(17)
    End Sub
    Private Sub UtilGroupSelect_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UtilGroupSelect_CmbBox.SelectedIndexChanged
        UtilityChanged(18)
    End Sub
    ''' <summary>
    ''' Rebuilds all 19 utility values. Only slot ire0 takes the new combo index; the others keep
    ''' their stored Utility values. The full set is then copied into Utility, into row 511 and, for
    ''' slots 12 to 14, into LpStereo1.
    ''' </summary>
    Sub UtilityChanged(ByVal ire0 As Integer)
        ' utl has 20 entries, but only 0 to 18 are filled and read.
        Dim utl(19) As Integer
        Dim ir As Integer
        For ir = 0 To 18
            If ir = ire0 Then
                utl(ir) = SelectUtilMenu_CmbBox(ir).SelectedIndex
            Else
                utl(ir) = Utility(ir)
            End If
        Next
        For ir = 0 To 18
            Utility(ir) = utl(ir)
        Next
        For ir = 0 To 18
            SysExBuffer(511, ir) = utl(ir)
        Next
        ' Slots 12, 13 and 14 map to LpStereo1(0), (1) and (2); for example, slot 13 lands in
        ' LpStereo1(1).
        For ir = 12 To 14
            LpStereo1(ir - 12) = utl(ir)
        Next
        ' Only slots 12 and 13 rerun the loop-order check and redraw. The cursor is redrawn only
        ' while SelectBit is 1, and List_Preset_MouseClick clears it.
        If ire0 = 12 Or ire0 = 13 Then
            LoopOrderLineCheck()
            DisplayLoopOrder()
            If SelectBit = 1 Then
                SelectCursor()
            End If
        End If

    End Sub
    '----SONG tab----
    Private Sub BpmSBpm_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BpmSBpm_CmbBox.SelectedIndexChanged
        ' The value is written into the song row selected in List_Song, at the song slot selected
        ' in List_PresetInSong; each slot spans eight columns starting at ic1 * 8.
        Dim ic0 As Integer = List_Song.SelectedIndex
        Dim ic1 As Integer = List_PresetInSong.SelectedIndex
        Dim ic2 As Integer = BpmSBpm_CmbBox.SelectedIndex
        ' The combo index is offset by 40, so item 0 means 40.
        ic2 = ic2 + 40
        ' The value is split so both stored bytes stay below 128. For example, index 100 gives
        ' 140, stored as 1 and 12, while index 50 gives 90, stored as 0 and 90. A single high bit
        ' covers values only up to 255.
        If ic2 >= 128 Then
            SysExBuffer(ic0 + 361, ic1 * 8 + 2) = 1
            SysExBuffer(ic0 + 361, ic1 * 8 + 3) = ic2 - 128
        Else
            SysExBuffer(ic0 + 361, ic1 * 8 + 2) = 0
            SysExBuffer(ic0 + 361, ic1 * 8 + 3) = ic2
        End If

    End Sub
    '----COPY tab----
    'Preset copy
    Private Sub PresetCopy_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles PresetCopy_CmbBox.SelectedIndexChanged
        ' The destination row is recorded here, and PresetCopy_Btn_Click uses it later, so the
        ' combo must be set before the button is pressed.
        PresetCopy = PresetCopy_CmbBox.SelectedIndex
    End Sub
    Private Sub PresetCopy_Btn_Click(sender As System.Object, e As System.EventArgs) Handles PresetCopy_Btn.Click

        Dim ic0 As Integer = 0
        Dim ic1 As Integer = List_Preset.SelectedIndex
        Dim iStyle = vbYesNo
        Dim iResponse = 0
        ' MsgBox returns vbYes or vbNo; subtracting vbYes turns Yes into 0 and No into 1, and ic0
        ' = 0 means go ahead with the copy.
        iResponse = MsgBox("           Do you really want to copy?", iStyle, "WARNING") - vbYes
        Select Case iResponse
            Case 0
                ic0 = 0
            Case 1
                ic0 = 1
        End Select

        If ic0 = 0 Then

            ' Targets 0 to 360 are single preset rows. Any higher combo index instead spreads part
            ' of the source preset across every preset.
            If PresetCopy <= 360 Then

                ' All 128 columns are copied, including the title bytes at 104 to 115. The new
                ' label therefore uses the title box, which List_Preset_MouseClick filled with the
                ' selected preset's title.
                For i = 0 To 127
                    SysExBuffer(PresetCopy, i) = SysExBuffer(ic1, i)
                Next
                ' The bank is index \ 5 + 1 and the preset is index Mod 5 + 1. Indices up to 44
                ' give banks 1 to 9, which get a leading zero; for example, 12 yields " BK03 PRST3
                ' : ".
                If PresetCopy <= 44 Then
                    List_Preset.Items(PresetCopy) = " BK0" & PresetCopy \ 5 + 1 & " PRST" & PresetCopy Mod 5 + 1 & " : " & TxtPresetTitle.Text
                    List_AvPreset.Items(PresetCopy) = " BK0" & PresetCopy \ 5 + 1 & " PRST" & PresetCopy Mod 5 + 1 & " : " & TxtPresetTitle.Text
                ElseIf PresetCopy >= 45 And PresetCopy < 360 Then
                    List_Preset.Items(PresetCopy) = " BK" & PresetCopy \ 5 + 1 & " PRST" & PresetCopy Mod 5 + 1 & " : " & TxtPresetTitle.Text
                    List_AvPreset.Items(PresetCopy) = " BK" & PresetCopy \ 5 + 1 & " PRST" & PresetCopy Mod 5 + 1 & " : " & TxtPresetTitle.Text
                Else
                    ' Row 360 is labelled as the global preset, and only List_Preset is relabelled
                    ' for it.
                    List_Preset.Items(PresetCopy) = " GLOB PRST  : " & TxtPresetTitle.Text
                End If
                ' Any of the five song slots that holds the target preset gets its label refreshed
                ' with the copied title.
                For i = 0 To 4
                    If PresetInSong(i) = PresetCopy Then
                        List_PresetInSong.Items(i) = " PRST" & i + 1 & " : " & TxtPresetTitle.Text
                    End If
                Next
            Else
                ' Only columns 8 to 31 of the source are written, into every preset row from 0 to
                ' 360, including the source row itself. Titles and all other columns are left as
                ' they were.
                For i = 0 To 360
                    For II = 8 To 31
                        SysExBuffer(i, II) = SysExBuffer(ic1, II)
                    Next
                Next
            End If
        End If

    End Sub
    'Song copy
    Private Sub SongCopy_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles SongCopy_CmbBox.SelectedIndexChanged
        ' SongCopy holds the destination song index used by SongCopy_Btn_Click.
        SongCopy = SongCopy_CmbBox.SelectedIndex
    End Sub
    Private Sub SongCopy_Btn_Click(sender As System.Object, e As System.EventArgs) Handles SongCopy_Btn.Click

        Dim ic0 As Integer = 0
        Dim ic1 As Integer = List_Song.SelectedIndex
        Dim iStyle = vbYesNo
        Dim iResponse = 0

        ' Yes maps to 0 and No to 1, as in the preset copy.
        iResponse = MsgBox("           Do you really want to copy?", iStyle, "WARNING") - vbYes

        Select Case iResponse
            Case 0
                ic0 = 0
            Case 1
                ic0 = 1
        End Select

        If ic0 = 0 Then
            ' Song n lives in row n + 361, and the whole 128-column row, title included, is
            ' copied.
            For i = 0 To 127
                SysExBuffer(SongCopy + 361, i) = SysExBuffer(ic1 + 361, i)
            Next
            ' Indices below 9 get a leading zero so labels read SONG 01 to SONG 09; for example,
            ' index 8 shows " SONG 09".
            If SongCopy < 9 Then
                List_Song.Items(SongCopy) = " SONG 0" & SongCopy + 1 & " : " & TxtSongTitle.Text
                List_AvSong.Items(SongCopy) = " SONG 0" & SongCopy + 1 & " : " & TxtSongTitle.Text
            Else
                List_Song.Items(SongCopy) = " SONG " & SongCopy + 1 & " : " & TxtSongTitle.Text
                List_AvSong.Items(SongCopy) = " SONG " & SongCopy + 1 & " : " & TxtSongTitle.Text
            End If
            ' Each of the 40 set slots holding the target song is relabelled. The number shown is
            ' the slot position i + 1, not the song number.
            For i = 0 To 39
                If SongInSet(i) = SongCopy Then
                    If i < 9 Then
                        List_SongInSet.Items(i) = " SONG 0" & i + 1 & " : " & TxtSongTitle.Text
                    Else
                        List_SongInSet.Items(i) = " SONG " & i + 1 & " : " & TxtSongTitle.Text
                    End If
                End If
            Next
        End If

    End Sub
    'Set copy
    Private Sub SetCopy_CmbBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles SetCopy_CmbBox.SelectedIndexChanged
        ' SetCopy holds the destination set index used by SetCopy_Btn_Click.
        SetCopy = SetCopy_CmbBox.SelectedIndex
    End Sub
    Private Sub SetCopy_Btn_Click(sender As System.Object, e As System.EventArgs) Handles SetCopy_Btn.Click

        Dim ic0 As Integer = 0
        Dim ic1 As Integer = List_Set.SelectedIndex
        Dim iStyle = vbYesNo
        Dim iResponse = 0

        iResponse = MsgBox("           Do you really want to copy?", iStyle, "WARNING") - vbYes
        Select Case iResponse
            Case 0
                ic0 = 0
            Case 1
                ic0 = 1
        End Select

        If ic0 = 0 Then
            For i = 0 To 127
                ' Set n lives in row n + 460. No list labels are rebuilt after a set copy.
                SysExBuffer(SetCopy + 460, i) = SysExBuffer(ic1 + 460, i)
            Next
        End If

    End Sub

    '===PRESET tab===
    Private Sub List_Preset_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Preset.MouseClick
        Dim ic0 As Integer
        'get parmeters
        ic0 = List_Preset.SelectedIndex
        ' PresetNumber records the clicked preset before the display routines that follow are
        ' called.
        PresetNumber = ic0
        'Display preset parameters
        Display_Combination()
        Display_PresetPc()
        Display_PresetCc()
        Display_PresetXpdl()
        Display_PresetBpm()
        ' PresetTitleChange appends to the box, so the box is emptied first; otherwise the
        ' previous title would stay in front.
        TxtPresetTitle.Text = ""
        PresetTitleChange(ic0)
        ' SelectBit is cleared for the newly chosen preset, so UtilityChanged skips SelectCursor
        ' until something sets it to 1 again.
        SelectBit = 0
        LoopOrderRead()
        LoopOrderLineCheck()
        DisplayLoopOrder()

    End Sub

    ''' <summary>
    ''' Reads the 12 title bytes at columns 104 to 115 of row i_index. Codes 32 to 125 become
    ''' characters and any other code becomes a space, then trailing spaces are trimmed.
    ''' </summary>
    Sub PresetTitleChange(ByVal i_index As Integer)

        Dim ss As String = ""
        Dim sk As String = ""
        Dim ir As Integer = 0
        Dim ic1 As Integer

        For ir = 0 To 11
            ic1 = SysExBuffer(i_index, 104 + ir)
            If ic1 > 31 And ic1 < 126 Then
                sk = Chr(ic1)
            Else
                sk = " "
            End If
            ss = ss + sk
        Next
        ' Because this appends rather than assigns, callers must clear TxtPresetTitle first, as
        ' List_Preset_MouseClick does.
        TxtPresetTitle.Text += RTrim(ss)
        TitleNumber.Text = Len(TxtPresetTitle.Text) & " / 12 "

    End Sub

    Private Sub TxtPresetTitle_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtPresetTitle.TextChanged

    End Sub

    Private Sub TxtPresetTitle_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtPresetTitle.KeyUp

        ' Text beyond 12 characters is cut because the buffer holds 12 title bytes. The counter
        ' and the buffer are then refreshed on every key release.
        If Len(TxtPresetTitle.Text) > 12 Then
            TxtPresetTitle.Text = Mid(TxtPresetTitle.Text, 1, 12)
        End If
        TitleNumber.Text = Len(TxtPresetTitle.Text) & " / 12 "
        WritePresetTitle()

    End Sub

    Private Sub TxtPresetTitle_GotFocus(sender As Object, e As System.EventArgs) Handles TxtPresetTitle.GotFocus

        ' Puts the caret after the last character when the box gains focus.
        TxtPresetTitle.SelectionStart = Len(TxtPresetTitle.Text)

    End Sub


    ''' <summary>
    ''' Encodes the title box into columns 104 to 115 of the selected preset row, then relabels
    ''' every list entry that shows that preset.
    ''' </summary>
    Sub WritePresetTitle()

        Dim ic0 As Integer
        Dim ir As Integer
        Dim ic1 As Integer = 0
        Dim ic2 As String

        ic0 = List_Preset.SelectedIndex
        ic2 = RTrim(TxtPresetTitle.Text)
        ' Padding with spaces lets Mid return a character for all 12 positions, even for a short
        ' or empty title; Asc on an empty string would throw.
        ic2 = ic2 & "                "
        PresetNumber = List_Preset.SelectedIndex

        For ir = 1 To 12
            ic1 = Asc(Mid(ic2, ir, 1))
            ' Codes outside 32 to 125 are stored as a space, the same range PresetTitleChange
            ' accepts when reading a title back.
            If ic1 < 32 Or ic1 > 125 Then
                ic1 = 32
            End If

            SysExBuffer(ic0, 104 + ir - 1) = ic1
        Next

        ' Labels follow the same bank, preset and global rules as PresetCopy_Btn_Click. The global
        ' row updates only List_Preset.
        If List_Preset.SelectedIndex <= 44 Then
            List_Preset.Items(List_Preset.SelectedIndex) = " BK0" & ic0 \ 5 + 1 & " PRST" & ic0 Mod 5 + 1 & " : " & TxtPresetTitle.Text
            List_AvPreset.Items(List_Preset.SelectedIndex) = " BK0" & ic0 \ 5 + 1 & " PRST" & ic0 Mod 5 + 1 & " : " & TxtPresetTitle.Text
        ElseIf List_Preset.SelectedIndex >= 45 And List_Preset.SelectedIndex < 360 Then
            List_Preset.Items(List_Preset.SelectedIndex) = " BK" & ic0 \ 5 + 1 & " PRST" & ic0 Mod 5 + 1 & " : " & TxtPresetTitle.Text
            List_AvPreset.Items(List_Preset.SelectedIndex) = " BK" & ic0 \ 5 + 1 & " PRST" & ic0 Mod 5 + 1 & " : " & TxtPresetTitle.Text
        Else
            List_Preset.Items(List_Preset.SelectedIndex) = " GLOB PRST  : " & TxtPresetTitle.Text
        End If
        For ir = 0 To 4
            If PresetInSong(ir) = List_Preset.SelectedIndex Then
                List_PresetInSong.Items(ir) = " PRST" & ir + 1 & " : " & TxtPresetTitle.Text
            End If
        Next

    End Sub

    '===SONG tab======================================================================================================
    Private Sub List_Song_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Song.MouseClick
        Dim ic0 As Integer
        ic0 = List_Song.SelectedIndex
        ' SongNumber records the clicked song before its title and preset slots are shown.
        SongNumber = ic0
        ' SongTitleChange appends, so the box is emptied first, as with presets.
        TxtSongTitle.Text = ""
        SongTitleChange(ic0)
        List_PresetInSong.Items.Clear()
        Display_PresetInSong()

    End Sub

    ''' <summary>
    ''' Song titles are the 12 bytes at columns 48 to 59 of row i_index + 361. They are decoded with
    ''' the same 32 to 125 rule and trimmed before being appended.
    ''' </summary>
    Sub SongTitleChange(ByVal i_index As Integer)

        Dim ss As String = ""
        Dim sk As String = ""
        Dim ir As Integer = 0
        Dim ic1 As Integer

        For ir = 0 To 11
            ic1 = SysExBuffer(i_index + 361, 48 + ir)
            If ic1 > 31 And ic1 < 126 Then
                sk = Chr(ic1)
            Else
                sk = " "
            End If
            ss += sk
        Next
        TxtSongTitle.Text += RTrim(ss)
        SongTitleNumber.Text = Len(TxtSongTitle.Text) & " / 12 "

    End Sub
    Private Sub TxtSongTitle_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtSongTitle.TextChanged

    End Sub

    Private Sub TxtSongTitle_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtSongTitle.KeyUp

        ' The 12-character cut matches the 12 song title bytes; the counter and buffer are
        ' refreshed on every key release.
        If Len(TxtSongTitle.Text) > 12 Then
            TxtSongTitle.Text = Mid(TxtSongTitle.Text, 1, 12)
        End If
        SongTitleNumber.Text = Len(TxtSongTitle.Text) & " / 12 "
        WriteSongTitle()

    End Sub

    Private Sub TxtSongTitle_GotFocus(sender As Object, e As System.EventArgs) Handles TxtSongTitle.GotFocus

        ' Puts the caret after the last character when the box gains focus.
        TxtSongTitle.SelectionStart = Len(TxtSongTitle.Text)

    End Sub
    ''' <summary>
    ''' Encodes the box into columns 48 to 59 of the song row, with the same padding and space
    ''' substitution as WritePresetTitle. It then relabels List_Song, List_AvSong and any set slots
    ''' that hold this song.
    ''' </summary>
    Sub WriteSongTitle()

        Dim ic0 As Integer
        Dim ir As Integer
        Dim ic1 As Integer = 0
        Dim ic2 As String

        ic0 = List_Song.SelectedIndex
        ic2 = RTrim(TxtSongTitle.Text)
        ic2 = ic2 & "                "
        SongNumber = List_Song.SelectedIndex
        For ir = 1 To 12
            ic1 = Asc(Mid(ic2, ir, 1))
            If ic1 < 32 Or ic1 > 125 Then
                ic1 = 32
            End If
            SysExBuffer(ic0 + 361, 48 + ir - 1) = ic1
        Next

        If List_Song.SelectedIndex < 9 Then
            List_Song.Items(List_Song.SelectedIndex) = " SONG 0" & ic0 + 1 & " : " & TxtSongTitle.Text
            List_AvSong.Items(List_Song.SelectedIndex) = " SONG 0" & ic0 + 1 & " : " & TxtSongTitle.Text
        Else
            List_Song.Items(List_Song.SelectedIndex) = " SONG " & ic0 + 1 & " : " & TxtSongTitle.Text
            List_AvSong.Items(List_Song.SelectedIndex) = " SONG " & ic0 + 1 & " : " & TxtSongTitle.Text
        End If

        ' Set slot labels show the slot position, with a leading zero for positions 1 to 9.
        For ir = 0 To 39
            If SongInSet(ir) = List_Song.SelectedIndex Then
                If ir < 9 Then
                    List_SongInSet.Items(ir) = " SONG 0" & ir + 1 & " : " & TxtSongTitle.Text
                Else
                    List_SongInSet.Items(ir) = " SONG " & ir + 1 & " : " & TxtSongTitle.Text
                End If
            End If
        Next

    End Sub

    Private Sub List_PresetInSong_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_PresetInSong.MouseClick

        Dim ic0 As Integer = List_Song.SelectedIndex
        Dim ic1 As Integer = List_PresetInSong.SelectedIndex
        Dim ic2 As Integer
        Dim ic3 As Integer
        ' Highlights, in List_AvPreset, the preset held by the clicked slot.
        List_AvPreset.SelectedIndex = PresetInSong(ic1)

        ic2 = SysExBuffer(ic0 + 361, ic1 * 8 + 2)
        ic3 = SysExBuffer(ic0 + 361, ic1 * 8 + 3)
        ' The BPM is rebuilt as high * 128 + low, reversing the split in
        ' BpmSBpm_CmbBox_SelectedIndexChanged. For example, 1 and 12 give 140, so combo item 100
        ' is shown. Stored values must lie between 40 and 40 plus the last item index, or Items
        ' throws.
        SongBpm = ic2 * 128 + ic3
        BpmSBpm_CmbBox.Text = BpmSBpm_CmbBox.Items(SongBpm - 40)


    End Sub
    ''' <summary>
    ''' Assigns the double-clicked preset to the selected slot of the selected song, both in the
    ''' buffer and in PresetInSong, and relabels that slot.
    ''' </summary>
    Private Sub List_AvPreset_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_AvPreset.MouseDoubleClick
        Dim ic1 As Integer = List_Song.SelectedIndex
        Dim ic2 As Integer = List_PresetInSong.SelectedIndex
        Dim ic3 As Integer = List_AvPreset.SelectedIndex
        Dim ic4 As Integer = 0
        Dim ic5 As String = ""
        Dim sk As String = ""
        Dim ic7 As Integer
        Dim ic8 As Integer

        ' Preset numbers reach 360, so they are split into a multiple of 128 and a remainder,
        ' stored at ic2 * 8 and ic2 * 8 + 1. For example, preset 300 gives 2 and 44.
        ic7 = ic3 \ 128
        ic8 = ic3 Mod 128
        SysExBuffer(ic1 + 361, ic2 * 8) = ic7
        SysExBuffer(ic1 + 361, ic2 * 8 + 1) = ic8
        PresetInSong(ic2) = ic3

        ' The title is read straight from the preset row with the same character rule but is not
        ' trimmed, so the label keeps any trailing spaces.
        For ir = 0 To 11
            ic4 = SysExBuffer(ic3, 104 + ir)
            If ic4 > 31 And ic4 < 126 Then
                sk = Chr(ic4)
            Else
                sk = " "
            End If
            ic5 = ic5 + sk
        Next

        List_PresetInSong.Items(ic2) = " PRST" & ic2 + 1 & " : " & ic5
        ic5 = ""
        sk = ""

    End Sub

    '===SET tab=======================================================================================================
    Private Sub List_Set_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Set.MouseClick
        Dim ic0 As Integer
        ic0 = List_Set.SelectedIndex

        ' SetNumber records the clicked set before its song slots are listed.
        SetNumber = ic0
        List_SongInSet.Items.Clear()
        Display_SongInSet()

    End Sub

    Private Sub List_SongInSet_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_SongInSet.MouseClick

        Dim ic0 As Integer = List_SongInSet.SelectedIndex
        ' Highlights, in List_AvSong, the song held by the clicked set slot.
        List_AvSong.SelectedIndex = SongInSet(ic0)

    End Sub

    Private Sub List_AvSong_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_AvSong.MouseDoubleClick

        Dim ic1 As Integer = List_Set.SelectedIndex
        Dim ic2 As Integer = List_SongInSet.SelectedIndex
        Dim ic3 As Integer = List_AvSong.SelectedIndex
        Dim ic4 As Integer = 0
        Dim ic5 As String = ""
        Dim sk As String = ""

        ' The song index is stored as one byte in column ic2 of the set row. Song rows run from
        ' 361 to 459, below the set rows that start at 460, so the index stays under 128 and needs
        ' no split.
        SysExBuffer(ic1 + 460, ic2) = ic3
        SongInSet(ic2) = ic3

        ' The song title is read from columns 48 to 59 of the song row without trimming.
        For ir = 0 To 11
            ic4 = SysExBuffer(ic3 + 361, 48 + ir)
            If ic4 > 31 And ic4 < 126 Then
                sk = Chr(ic4)
            Else
                sk = " "
            End If
            ic5 = ic5 + sk
        Next

        ' Slot labels get a leading zero for positions 1 to 9, matching the other song labels.
        If ic2 < 9 Then
            List_SongInSet.Items(ic2) = " SONG 0" & ic2 + 1 & " : " & ic5
        Else
            List_SongInSet.Items(ic2) = " SONG " & ic2 + 1 & " : " & ic5
        End If
        ic5 = ""
        sk = ""

    End Sub


    '=================================================================================================================
End Class
