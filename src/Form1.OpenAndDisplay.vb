Partial Public Class Form1

    '------ File Menu : Open Algorism ------
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        ' 0 means no prompt was needed, 1 Yes, 2 No, 3 Cancel.
        Dim MsgReturn As Integer         ' Variable to hold DialogBox's result of open

        SysExChange()                     ' Check for Change

        ' The prompt is skipped only when both ChangeCheck and SysExType are 0.
        If ChangeCheck = 0 And SysExType = 0 Then        ' When no value changes
            MsgReturn = 0               ' Set Don't need to pop-up dialog 

        Else
            Select Case MsgBox("                       Do you want to save?", MsgBoxStyle.YesNoCancel, "WARNING")
                Case MsgBoxResult.Yes
                    MsgReturn = 1
                Case MsgBoxResult.No
                    MsgReturn = 2
                Case MsgBoxResult.Cancel
                    MsgReturn = 3
            End Select
        End If

        ' Cancel (3) matches neither branch, so nothing is opened. Yes saves first and then opens,
        ' unless the save dialog is cancelled.
        If MsgReturn = 0 Or MsgReturn = 2 Then   '  Open function
            OpenTool() 'Open Sub
        ElseIf MsgReturn = 1 Then                ' Save and open function
            If SaveAsTool() Then OpenTool() 'Open Sub 
        End If

    End Sub

    ' Open
    Sub OpenTool()
        ' Variable
        Dim Dialog_open As New OpenFileDialog ' Dialog box
        Dim DialogResult As DialogResult   ' Dialog box's result of open


        Dialog_open.InitialDirectory = My.Application.Info.DirectoryPath
        Dialog_open.Filter = "Syx Files|*.syx"
        Dialog_open.Title = "Open SysEx File"
        Dialog_open.RestoreDirectory = True

        DialogResult = Dialog_open.ShowDialog()         ' Open the dialog box

        If (DialogResult = Windows.Forms.DialogResult.OK) Then          ' When push OK
            ' Settings and Setup Dump
            MakeInBuffer(Dialog_open.FileName)          ' Open file

            ' On rejection only InBuffer and FileBufferTest have been written, so the data and
            ' display from the previous open stay as they were. ErrorCheck is reset so the next
            ' open starts at 0.
            If ErrorCheck = 1 Then
                ErrorCheck = 0
                MessageBox.Show("       Invalid Data !!!", "ERROR") ' Pop up error message
                Exit Sub
            End If

            CheckInput()

            ' CheckInput does not clear ErrorCheck itself, so this reset is what lets a later open
            ' pass.
            If ErrorCheck = 1 Then
                ErrorCheck = 0
                MessageBox.Show("       Invalid Data !!!", "ERROR") ' Pop up error message
                Exit Sub
            End If
            OpenFileName = Dialog_open.FileName                         ' Get open file path name 
            ArrangeData()

            ' set initial value to each berekets-----------
            InitialDisplay()

            ' Save becomes available only once a file has passed both checks.
            SaveToolStripMenuItem.Enabled = True
            SysExType = 0

        End If


    End Sub

    '----- Open File : Make File Data to InBuffer ------
    Sub MakeInBuffer(ByVal S_filename As String)
        Dim Index As Integer    ' For Loop variable
        Dim OpenData As Byte    ' Open data

        ErrorCheck = 0

        ' File number 1 is fixed. FileClose below runs on both the accepted and the rejected path,
        ' so the number is free again for the next open.
        FileOpen(1, S_filename, OpenMode.Binary)        ' Open file 

        ' 70656 is 512 records of 138 bytes each. A file of any other size is rejected before a
        ' single byte is read.
        If FileLen(S_filename) = 70656 Then    ' When open file's size is 70656Byte

            For Index = 0 To 70655
                FileGet(1, OpenData)    ' Get the value from file to Open Data 
                InBuffer(Index) = OpenData ' From Data to InBuffer
            Next

        Else
            ErrorCheck = 1
        End If

        FileClose(1)

    End Sub

    '------ Open File : Check Input Data ------
    Sub CheckInput()
        Dim PresetNum As Integer
        Dim DataNum As Integer
        Dim PointerNum As Integer

        PresetNum = 0
        DataNum = 0
        PointerNum = 0

        ' division Bulk data to channel  

        For PresetNum = 0 To 511
            For DataNum = 0 To 137

                ' Records are stored back to back, 138 bytes each. For example, record 2, byte 9
                ' is at file offset 2 * 138 + 9 = 285.
                PointerNum = PresetNum * 138 + DataNum

                FileBufferTest(PresetNum, DataNum) = InBuffer(PointerNum)
            Next
        Next

        ' change character data
        ' preset
        For PresetNum = 0 To 360
            For DataNum = 104 To 115
                ' The offset DataNum + 9 skips the 9 header bytes, so file bytes 113..124 are
                ' payload title bytes 104..115. Bytes of 0x7E and up, or 0x1F and down, become
                ' spaces. This runs before the error check and changes only FileBufferTest.
                If FileBufferTest(PresetNum, DataNum + 9) >= &H7E Or FileBufferTest(PresetNum, DataNum + 9) <= &H1F Then
                    FileBufferTest(PresetNum, DataNum + 9) = &H20
                End If
            Next
        Next

        ' set
        For PresetNum = 361 To 459
            ' Song records 361..459 keep their 12-character title at payload 48..59.
            For DataNum = 48 To 59
                If FileBufferTest(PresetNum, DataNum + 9) >= &H7E Or FileBufferTest(PresetNum, DataNum + 9) <= &H1F Then
                    FileBufferTest(PresetNum, DataNum + 9) = &H20
                End If
            Next
        Next

        ' Error check
        For PresetNum = 0 To 511

            ' F0 and F7 are the MIDI system-exclusive start and end bytes. A single mismatch in
            ' any record rejects the whole file.
            If FileBufferTest(PresetNum, 0) <> &HF0 Or _
               FileBufferTest(PresetNum, 1) <> &H0 Or _
               FileBufferTest(PresetNum, 2) <> &H21 Or _
               FileBufferTest(PresetNum, 3) <> &H6 Then
                ErrorCheck = 1
            End If

            If FileBufferTest(PresetNum, 4) <> &H0 Or _
               FileBufferTest(PresetNum, 5) <> &H6 Or _
               FileBufferTest(PresetNum, 6) <> &H7F Or _
               FileBufferTest(PresetNum, 137) <> &HF7 Then

                ErrorCheck = 1
            End If

            ' Bytes 7 and 8 hold the record's own number as two 7-bit halves. For example, record
            ' 300 must hold 02 2C, since 2 * 128 + 44 = 300.
            If PresetNum <> FileBufferTest(PresetNum, 7) * 128 + FileBufferTest(PresetNum, 8) Then
                ErrorCheck = 1
                Exit For
            End If

            ' The loop stops at the first bad record. ErrorCheck is never cleared here, so it must
            ' be 0 on entry. MakeInBuffer leaves it 0 whenever CheckInput is reached.
            If ErrorCheck = 1 Then Exit For
        Next

    End Sub

    '------ Open File : Arrange Data
    Sub ArrangeData()
        Dim SourcePointer As Integer
        Dim DestPointer As Integer

        SourcePointer = 0
        DestPointer = 0

        For DestPointer = 0 To 511
            For SourcePointer = 0 To 137
                FileBuffer(DestPointer, SourcePointer) = FileBufferTest(DestPointer, SourcePointer)
                ' Bytes 9..136 are the 128-byte payload, so a SysExBuffer index is the file offset
                ' minus 9. FileBuffer keeps the full record, header included.
                If SourcePointer >= 9 And SourcePointer <= 136 Then
                    SysExBuffer(DestPointer, SourcePointer - 9) = FileBufferTest(DestPointer, SourcePointer)
                    ' Both buffers start identical after every successful open.
                    SysExBufferOld(DestPointer, SourcePointer - 9) = FileBufferTest(DestPointer, SourcePointer)
                End If
            Next
        Next
    End Sub

    '------ Open File : Initial Display ------
    Sub InitialDisplay()

        TxtPresetTitle.Text = ""
        TxtSongTitle.Text = ""

        ' Eraise list box
        ListBox_Clear()

        ' each berekets
        ' ----------------------------------------------------------------
        Display_Preset_Title()
        ' This and the preset routines below read List_Preset.SelectedIndex, which
        ' Display_Preset_Title has just set to 0.
        Display_Combination()
        Display_PresetPc()
        Display_PresetCc()
        Display_PresetXpdl()
        Display_PresetBpm()
        ' initialize variable
        SelectBit = 0
        LoopOrderRead()
        LoopOrderLineCheck()
        DisplayLoopOrder()
        Display_GlobalCc()
        Display_Utility()
        ' Display_PresetInSong reads List_Song.SelectedIndex and selects in List_AvPreset. It must
        ' therefore follow Display_Song_Title and Display_Preset_Title.
        Display_Song_Title()
        Display_PresetInSong()
        ' Display_SongInSet reads List_Set.SelectedIndex and selects in List_AvSong. It must
        ' therefore follow Display_Set and Display_Song_Title.
        Display_Set()
        Display_SongInSet()
        Display_Routing()
        List_Preset.Enabled = True
        List_AvPreset.Enabled = True
        List_Song.Enabled = True
        List_PresetInSong.Enabled = True
        List_AvSong.Enabled = True
        List_Set.Enabled = True
        List_SongInSet.Enabled = True

    End Sub

    ''' <summary>
    ''' The display routines only add items, so without this a second open would append to the first
    ''' file's lists.
    ''' </summary>
    Sub ListBox_Clear()
        List_Preset.Items.Clear()
        List_Song.Items.Clear()
        List_PresetInSong.Items.Clear()

        List_AvPreset.Items.Clear()
        List_Set.Items.Clear()
        List_SongInSet.Items.Clear()
        List_AvSong.Items.Clear()

    End Sub
    '----------------------------- Display sub routine start ----------------------------------------
    'Display preset titles
    Sub Display_Preset_Title()
        Dim Data As Integer = 0
        Dim Buf As String = ""
        Dim Rslt As String = ""
        Dim j As Integer = 0
        Dim i As Integer = 0

        For j = 0 To 359
            For i = 0 To 11
                Data = SysExBuffer(j, 104 + i)
                If Data > &H1F And Data < &H7E Then
                    Buf = Chr(Data)
                Else
                    Buf = " "
                End If
                Rslt = Rslt + Buf
            Next
            ' Five presets per bank. For example, j = 12 gives " BK03 PRST3". The highest bank is
            ' 359 \ 5 + 1 = 72.
            If (j \ 5) + 1 < 10 Then
                List_Preset.Items.Add(" BK0" & (j \ 5) + 1 & " PRST" & (j Mod 5) + 1 & " : " & Rslt)
                List_AvPreset.Items.Add(" BK0" & (j \ 5) + 1 & " PRST" & (j Mod 5) + 1 & " : " & Rslt)
            Else
                List_Preset.Items.Add(" BK" & (j \ 5) + 1 & " PRST" & (j Mod 5) + 1 & " : " & Rslt)
                List_AvPreset.Items.Add(" BK" & (j \ 5) + 1 & " PRST" & (j Mod 5) + 1 & " : " & Rslt)
            End If
            Buf = ""
            Rslt = ""
        Next

        For i = 0 To 11
            Data = SysExBuffer(360, 104 + i)
            If Data > &H1F And Data < &H7E Then
                Buf = Chr(Data)
            Else
                Buf = " "
            End If
            Rslt = Rslt + Buf
        Next
        ' The global preset is added to List_Preset only. List_AvPreset therefore has 360 entries,
        ' whose index equals the preset record number, while List_Preset has 361.
        List_Preset.Items.Add(" GLOB PRST  : " & Rslt)
        Buf = ""
        Rslt = ""

        List_Preset.SelectedIndex = 0
        PresetTitleChange(0)

    End Sub
    'Display song title
    Sub Display_Song_Title()
        Dim Data As Integer = 0
        Dim Buf As String = ""
        Dim Rslt As String = ""
        Dim j As Integer
        Dim i As Integer

        For j = 361 To 459
            For i = 0 To 11
                Data = SysExBuffer(j, 48 + i)
                If Data > &H1F And Data < &H7E Then
                    Buf = Chr(Data)
                Else
                    Buf = " "
                End If
                Rslt = Rslt + Buf
            Next
            ' j - 360 gives song numbers 1..99. A List_Song index is the record number minus 361.
            If (j - 360) < 10 Then
                List_Song.Items.Add(" SONG 0" & (j - 360) & " : " & Rslt)
                List_AvSong.Items.Add(" SONG 0" & (j - 360) & " : " & Rslt)
            Else
                List_Song.Items.Add(" SONG " & (j - 360) & " : " & Rslt)
                List_AvSong.Items.Add(" SONG " & (j - 360) & " : " & Rslt)
            End If
            Buf = ""
            Rslt = ""
        Next
        List_Song.SelectedIndex = 0
        SongTitleChange(0)

    End Sub
    ' display set
    Sub Display_Set()
        Dim i As Integer
        For i = 0 To 39
            If i < 9 Then
                List_Set.Items.Add(" SET 0" & i + 1)
            Else
                List_Set.Items.Add(" SET " & i + 1)
            End If
        Next
        List_Set.SelectedIndex = 0

    End Sub
    ' display preset title in the song
    Sub Display_PresetInSong()
        Dim Data As Integer = 0
        Dim Buf As String = ""
        Dim Rslt As String = ""
        Dim i As Integer
        Dim j As Integer
        Dim msb As Integer
        Dim lsb As Integer
        Dim selecteds As Integer

        selecteds = List_Song.SelectedIndex

        For j = 0 To 4
            ' Each of the five song slots takes 8 bytes. The slot's first two bytes are the preset
            ' record number as msb/lsb. For example, 02 2C gives preset 300.
            msb = SysExBuffer(selecteds + 361, j * 8)
            lsb = SysExBuffer(selecteds + 361, j * 8 + 1)
            PresetInSong(j) = msb * 128 + lsb
            For i = 0 To 11
                Data = SysExBuffer(PresetInSong(j), 104 + i)
                If Data > &H1F And Data < &H7E Then
                    Buf = Chr(Data)
                Else
                    Buf = " "
                End If
                Rslt = Rslt + Buf
            Next
            List_PresetInSong.Items.Add(" PRST" & j + 1 & " : " & Rslt)
            Buf = ""
            Rslt = ""
        Next

        List_PresetInSong.SelectedIndex = 0
        ' List_AvPreset index equals the preset record number, so the stored number is used
        ' directly.
        List_AvPreset.SelectedIndex = PresetInSong(0)

        ' song bpm
        j = List_PresetInSong.SelectedIndex
        ' j is 0 here, so the song tempo comes from bytes 2 and 3 of the first slot. The tempo
        ' combo starts at 40, so 120 selects item 80.
        msb = SysExBuffer(selecteds + 361, j * 8 + 2)
        lsb = SysExBuffer(selecteds + 361, j * 8 + 3)
        SongBpm = msb * 128 + lsb
        BpmSBpm_CmbBox.Text = CStr(BpmSBpm_CmbBox.Items.Item(SongBpm - 40))

    End Sub

    ' display song in the set
    Sub Display_SongInSet()
        Dim Data As Integer = 0
        Dim Buf As String = ""
        Dim Rslt As String = ""
        Dim i As Integer
        Dim j As Integer
        Dim selected As Integer

        selected = List_Set.SelectedIndex

        For j = 0 To 39
            ' A set record (460 + set index) holds 40 song indexes. Each index is 0-based and
            ' points to song record index + 361.
            Data = SysExBuffer(selected + 460, j)
            SongInSet(j) = Data
            For i = 0 To 11
                Data = SysExBuffer(SongInSet(j) + 361, 48 + i)
                If Data > &H1F And Data < &H7E Then
                    Buf = Chr(Data)
                Else
                    Buf = " "
                End If
                Rslt = Rslt + Buf
            Next
            If j < 9 Then
                List_SongInSet.Items.Add(" SONG 0" & j + 1 & " : " & Rslt)
            Else
                List_SongInSet.Items.Add(" SONG " & j + 1 & " : " & Rslt)
            End If
            Buf = ""
            Rslt = ""
        Next
        List_SongInSet.SelectedIndex = 0
        List_AvSong.SelectedIndex = SongInSet(0)

    End Sub

    ' preset combination initial data
    Sub Display_Combination()
        Dim j As Integer = 0
        Dim PresetCh As Integer
        Dim Pos(5) As Integer


        Pos(0) = &H1
        Pos(1) = &H2
        Pos(2) = &H4
        Pos(3) = &H8
        Pos(4) = &H10
        Pos(5) = &H20

        ' clear all check boxes
        For j = 0 To 17
            ' The loops below only ever check boxes, so all 18 are cleared first.
            SelectIa_ChkBox(j).Checked = False
        Next

        PresetCh = SysExBuffer(List_Preset.SelectedIndex, 0)
        For j = 0 To 5
            ' Bytes 0, 1 and 2 each drive six boxes through bits 0..5. For example, byte 1 = 0x05
            ' checks boxes 6 and 8.
            If (PresetCh And Pos(j)) = Pos(j) Then
                SelectIa_ChkBox(j).Checked = True
            Else

            End If
        Next

        PresetCh = SysExBuffer(List_Preset.SelectedIndex, 1)
        For j = 0 To 5
            If (PresetCh And Pos(j)) = Pos(j) Then
                SelectIa_ChkBox(j + 6).Checked = True
            Else

            End If
        Next

        PresetCh = SysExBuffer(List_Preset.SelectedIndex, 2)
        For j = 0 To 5
            If (PresetCh And Pos(j)) = Pos(j) Then
                SelectIa_ChkBox(j + 12).Checked = True
            Else

            End If
        Next

    End Sub

    ' preset program change initial data
    Sub Display_PresetPc()
        Dim PcPointer As Integer = &H30
        Dim j As Integer = 0
        Dim i As Integer

        ' The 32 bytes from 0x30 are grouped by field, not by slot. 0x30..0x37 hold the channel
        ' for slots 0..7, then the number, msb and lsb follow in blocks of 8.
        For j = 0 To 3
            For i = 0 To 7
                PresetPc(i, j) = SysExBuffer(List_Preset.SelectedIndex, PcPointer)
                PcPointer = PcPointer + 1
            Next
        Next


        For j = 0 To 7
            ' preset program change channel checksum
            ' if channel kind = PC, set PcCh Value = PcCh value + 16
            BitTest(PresetPc(j, 0), 4)
            ' Bits 4, 5 and 6 of the channel byte (worth 16, 32 and 64) are moved onto the number,
            ' msb and lsb as +0x80. For example, channel 0x13 with number 0x05 becomes channel 3
            ' and number 0x85. A value already at 0x80 or above is left as it is, and so is its
            ' bit.
            If BitTestRetuen = 1 And PresetPc(j, 1) < &H80 Then     ' channel kind = PC
                PresetPc(j, 0) = PresetPc(j, 0) - 16
                PresetPc(j, 1) = PresetPc(j, 1) + &H80
            End If

            BitTest(PresetPc(j, 0), 5)
            If BitTestRetuen = 1 And PresetPc(j, 2) < &H80 Then     ' channel kind = PC
                PresetPc(j, 0) = PresetPc(j, 0) - 32
                PresetPc(j, 2) = PresetPc(j, 2) + &H80
            End If

            BitTest(PresetPc(j, 0), 6)
            If BitTestRetuen = 1 And PresetPc(j, 3) < &H80 Then     ' channel kind = PC
                PresetPc(j, 0) = PresetPc(j, 0) - 64
                PresetPc(j, 3) = PresetPc(j, 3) + &H80
            End If

            ' select channel number
            MdlGlobalConstant.SelectPcCh_CmbBox(j).Text = CStr(MdlGlobalConstant.SelectPcCh_CmbBox(j).Items.Item(PresetPc(j, 0)))
            ' select preset program change number
            MdlGlobalConstant.SelectPcNum_CmbBox(j).Text = CStr(SelectPcNum_CmbBox(j).Items.Item(PresetPc(j, 1)))
            ' select preset program change msb
            MdlGlobalConstant.SelectPcMsb_CmbBox(j).Text = CStr(SelectPcMsb_CmbBox(j).Items.Item(PresetPc(j, 2)))
            ' select preset program change lsb
            MdlGlobalConstant.SelectPcLsb_CmbBox(j).Text = CStr(SelectPcLsb_CmbBox(j).Items.Item(PresetPc(j, 3)))

        Next


    End Sub

    ' display preset control change initial value
    Sub Display_PresetCc()

        ' preset cc initial setting
        Dim CcPointer As Integer = &H50
        Dim j As Integer = 0
        Dim i As Integer

        ' The 24 bytes from 0x50 are grouped by field in blocks of 8: channel, then number, then
        ' value.
        For j = 0 To 2
            For i = 0 To 7
                PresetCc(i, j) = SysExBuffer(List_Preset.SelectedIndex, CcPointer)
                CcPointer = CcPointer + 1
            Next
        Next

        For j = 0 To 7
            ' global control change channel checksum
            ' if channel kind = GCC, set CcCh Value = CcCh value + 16
            BitTest(PresetCc(j, 0), 4)
            ' Only bit 4 is moved here, onto the number as +0x80.
            If BitTestRetuen = 1 And PresetCc(j, 1) < &H80 Then     ' channel kind = GCC
                PresetCc(j, 0) = PresetCc(j, 0) - 16
                PresetCc(j, 1) = PresetCc(j, 1) + &H80
            End If

            ' preset control change channel
            MdlGlobalConstant.SelectCcCh_CmbBox(j).Text = CStr(MdlGlobalConstant.SelectCcCh_CmbBox(j).Items.Item(PresetCc(j, 0)))
            ' preset control change number
            MdlGlobalConstant.SelectCcNum_CmbBox(j).Text = CStr(SelectCcNum_CmbBox(j).Items.Item(PresetCc(j, 1)))
            ' preset control change value
            MdlGlobalConstant.SelectCcVal_CmbBox(j).Text = CStr(SelectCcVal_CmbBox(j).Items.Item(PresetCc(j, 2)))
        Next


    End Sub

    ' preset XPDL initial data
    Sub Display_PresetXpdl()
        Dim XpdlPointer As Integer = &H28    ' XPDL pointer
        Dim j As Integer = 0
        Dim i As Integer

        For j = 0 To 5
            PresetXpdl(j) = SysExBuffer(List_Preset.SelectedIndex, XpdlPointer)
            XpdlPointer = XpdlPointer + 1
        Next

        ' xpdl pointer check sum
        If PresetXpdl(0) > 1 Then
            ' Values above 1 are clamped to 1 before they are used as a combo index.
            PresetXpdl(0) = 1       ' FX1 =FS fix
        End If

        ' if channel kind = GCC, set CcCh Value = CcCh value + 16
        BitTest(PresetXpdl(1), 4)
        ' Bit 4 of byte 0x29 moves onto byte 0x2A, and bit 5 onto byte 0x2B, each as +0x80.
        If BitTestRetuen = 1 And PresetXpdl(2) < &H80 Then     ' channel kind = GCC
            PresetXpdl(1) = PresetXpdl(1) - 16
            PresetXpdl(2) = PresetXpdl(2) + &H80
        End If

        ' if channel kind = KEY, set CcCh Value = CcCh value + 32
        BitTest(PresetXpdl(1), 5)
        If BitTestRetuen = 1 And PresetXpdl(3) < &H80 Then     ' channel kind = KEY
            PresetXpdl(1) = PresetXpdl(1) - 32
            PresetXpdl(3) = PresetXpdl(3) + &H80
        End If

        ' preset xpdl select
        For i = 0 To 5
            MdlGlobalConstant.SelectXpdlP_CmbBox(i).Text = CStr(MdlGlobalConstant.SelectXpdlP_CmbBox(i).Items.Item(PresetXpdl(i)))
        Next

    End Sub

    ' preset bpm initial data
    Sub Display_PresetBpm()
        PresetBpm(0) = SysExBuffer(List_Preset.SelectedIndex, 46)
        PresetBpm(1) = SysExBuffer(List_Preset.SelectedIndex, 47)

        ' if channel kind = PC, set PcCh Value = PcCh value + 16
        BitTest(PresetBpm(0), 0)
        ' Bit 0 of byte 46 moves onto the tempo in byte 47 as +0x80.
        If BitTestRetuen = 1 And PresetBpm(1) < &H80 Then     ' channel kind = PC
            PresetBpm(0) = PresetBpm(0) - 1
            PresetBpm(1) = PresetBpm(1) + &H80
        End If

        BitTest(PresetBpm(0), 1)
        ' Only bit 1 survives. The selector becomes 0 or 1 and all other bits of byte 46 are
        ' dropped.
        If BitTestRetuen = 1 Then        ' master --- preset
            PresetBpm(0) = &H1

        Else                           ' master --- preset
            PresetBpm(0) = &H0
        End If


        ' preset select
        BpmPSel_CmbBox.Text = CStr(BpmPSel_CmbBox.Items.Item(PresetBpm(0)))
        ' The tempo combo starts at 40. For example, 120 selects item 80, and a flagged 120 (248)
        ' selects item 208.
        BpmPBpm_CmbBox.Text = CStr(BpmPBpm_CmbBox.Items.Item(PresetBpm(1) - 40))


    End Sub
    ' global control initial data
    Sub Display_GlobalCc()
        Dim GCcPointer As Integer = 0
        Dim j As Integer = 0
        Dim i As Integer

        ' Unlike the preset tables, record 510 is grouped by entry. Entry j is bytes j*4..j*4+3
        ' (channel, number, on, off), covering 0..79.
        For j = 0 To 19
            For i = 0 To 3
                GlobalCc(j, i) = SysExBuffer(510, GCcPointer)
                GCcPointer = GCcPointer + 1
            Next
        Next

        For j = 0 To 19
            ' global control change channel checksum
            ' if channel kind = GCC, set CcCh Value = CcCh value + 16
            BitTest(GlobalCc(j, 0), 4)
            ' The same bit 4/5/6 rule as for presets moves the flags onto the number, on value and
            ' off value.
            If BitTestRetuen = 1 And GlobalCc(j, 1) < &H80 Then     ' channel kind = GCC
                GlobalCc(j, 0) = GlobalCc(j, 0) - 16
                GlobalCc(j, 1) = GlobalCc(j, 1) + &H80
            End If

            BitTest(GlobalCc(j, 0), 5)
            If BitTestRetuen = 1 And GlobalCc(j, 2) < &H80 Then
                GlobalCc(j, 0) = GlobalCc(j, 0) - 32
                GlobalCc(j, 2) = GlobalCc(j, 2) + &H80
            End If

            BitTest(GlobalCc(j, 0), 6)
            If BitTestRetuen = 1 And GlobalCc(j, 3) < &H80 Then
                GlobalCc(j, 0) = GlobalCc(j, 0) - 64
                GlobalCc(j, 3) = GlobalCc(j, 3) + &H80
            End If

            ' global one shot control change channel
            MdlGlobalConstant.SelectGCcCh_CmbBox(j).Text = CStr(MdlGlobalConstant.SelectGCcCh_CmbBox(j).Items.Item(GlobalCc(j, 0)))
            ' global one shot control change number
            MdlGlobalConstant.SelectGCcNum_CmbBox(j).Text = CStr(SelectGCcNum_CmbBox(j).Items.Item(GlobalCc(j, 1)))
            ' global one shot control change value on
            MdlGlobalConstant.SelectGCcVOn_CmbBox(j).Text = CStr(SelectGCcVOn_CmbBox(j).Items.Item(GlobalCc(j, 2)))
            ' global one shot control change value off
            MdlGlobalConstant.SelectGCcVOff_CmbBox(j).Text = CStr(SelectGCcVOff_CmbBox(j).Items.Item(GlobalCc(j, 3)))
        Next

        ' midi in channel
        MdlGlobalConstant.MidiInCh = SysExBuffer(510, &H78)
        ' midi out thru
        MdlGlobalConstant.MidiOutThru = SysExBuffer(510, &H79)

        ' midi in channel
        If MdlGlobalConstant.MidiInCh < 17 Then
            ' An out-of-range value leaves the combo showing whatever it showed before.
            MidiInCh_CmbBox.Text = CStr(MidiInCh_CmbBox.Items.Item(MidiInCh))
        End If
        ' midi out thru
        If MdlGlobalConstant.MidiOutThru < 2 Then
            MidiOutThru_CmbBox.Text = CStr(MidiOutThru_CmbBox.Items.Item(MidiOutThru))
        End If

    End Sub

    '----------------------------- Display sub routine end ----------------------------------------
End Class
