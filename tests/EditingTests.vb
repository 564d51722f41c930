Imports ElviNix
Imports ElviNix.MdlGlobalConstant

''' <summary>Jobs 7-12: presets, loop order, copies, global settings, songs and setlists.</summary>
Public Class EditingTests

    ''' <summary>
    ''' Returns count bytes of one record of SysExBuffer, starting at byte first, as Integers so
    ''' they compare with the Integer array literals below; for example, Bytes(7, 104, 12) yields
    ''' bytes 104 to 115 of record 7, which hold that preset's title.
    ''' </summary>
    Private Shared Function Bytes(ByVal record As Integer, ByVal first As Integer, ByVal count As Integer) As Integer()
        Return Enumerable.Range(first, count).Select(Function(i) CInt(SysExBuffer(record, i))).ToArray()
    End Function

    Private Shared Function Fresh() As Form1
        ' NewTool puts the factory data back, so a test does not see edits left on the editor that
        ' Ui.Editor hands out by a test run before it.
        Dim main As Form1 = Ui.Editor()
        main.NewTool()
        main.TabControl1.SelectedTab = main.TabPage1
        Return main
    End Function

    <Fact>
    Public Sub EditingAPresetLandsInItsRecord()
        Ui.Run(Sub()
                   Dim main As Form1 = Fresh()
                   ' Item 7 is bank 2, preset 3, since five presets make a bank (7 = 1 * 5 + 2);
                   ' the asserts that follow check its factory values before any edit.
                   Ui.Pick(main.List_Preset, 7)
                   Assert.Equal("8", main.Pc1Num_CmbBox.Text)
                   Assert.Equal("OFF", main.Cc1Num_CmbBox.Text)
                   Assert.Equal("OFF", main.XpdlPNum_CmbBox.Text)
                   Assert.Equal("120", main.BpmPBpm_CmbBox.Text)
                   Assert.True(main.OLChkBox.Checked)

                   FileMenuTests.TypeTitle(main, "MY TONE")
                   ' Raising OnClick runs the box's click handling, which setting Checked alone
                   ' would not.
                   Ui.Raise(main.L1ChkBox, "OnClick", EventArgs.Empty)
                   main.Pc2Num_CmbBox.SelectedIndex = 9
                   main.Cc1Num_CmbBox.SelectedIndex = 20
                   main.Cc1Val_CmbBox.SelectedIndex = 100
                   main.XpdlPNum_CmbBox.SelectedIndex = 5
                   main.BpmPBpm_CmbBox.SelectedIndex = 160
                   ' The title fills bytes 104 to 115 of the record and is padded with spaces to
                   ' twelve characters.
                   Assert.Equal("MY TONE     ", New String(Bytes(7, 104, 12).Select(Function(b) ChrW(b)).ToArray()))
                   Assert.Equal({1, &H33, 0}, Bytes(7, 0, 3))
                   ' The PC2 channel byte sits at 49 and its number at 57, eight apart, as PC4
                   ' uses 51 and 59 in the flag test; index 9 is stored as 9.
                   Assert.Equal({&H61, 9}, {SysExBuffer(7, 49), SysExBuffer(7, 57)})
                   ' CC1 uses bytes 80, 88 and 96 for channel, number and value, and each combo
                   ' index is stored as it is.
                   Assert.Equal({0, 20, 100}, {SysExBuffer(7, 80), SysExBuffer(7, 88), SysExBuffer(7, 96)})
                   Assert.Equal({1, &H20, 5, 0, &H7F, 0}, Bytes(7, 40, 6))
                   ' Tempo index 160 stands for 200 (index + 40), split as 128 + 72: the 72 goes
                   ' to byte 47 and the carry to bit 0 of byte 46. With BpmPSel at index 0, the
                   ' flag test finds only that carry in byte 46, so the extra 2 here comes from
                   ' the select setting.
                   Assert.Equal({3, 72}, Bytes(7, 46, 2))
                   ' Entries read " BKnn PRSTn : " followed by the twelve-character title.
                   Assert.Equal(" BK02 PRST3 : MY TONE", main.List_Preset.Items(7))
               End Sub)
    End Sub

    <Fact>
    Public Sub LoopOrderMovesAndRollsBackARefusedEdit()
        Ui.Run(Sub()
                   Dim main As Form1 = Fresh()
                   Ui.Pick(main.List_Preset, 0)
                   ' No loop is picked yet, so this shift is refused and gives the first message
                   ' checked at the end.
                   main.RightShiftBtn.PerformClick()
                   ' This picture picks the loop in column 2; the next shift swaps it with column
                   ' 3, turning the factory order 0,1,2,3,7,6,4,5 into 0,2,1,3,7,6,4,5.
                   Ui.Raise(main.Order0100_PB, "OnClick", EventArgs.Empty)
                   main.RightShiftBtn.PerformClick()
                   Assert.Equal({0, 2, 1, 3, 7, 6, 4, 5}, Bytes(0, 8, 8))
                   main.LeftShiftBtn.PerformClick()
                   Assert.Equal({0, 1, 2, 3, 7, 6, 4, 5}, Bytes(0, 8, 8))
                   ' Spill-over adds &H10 to the picked loop's byte, so 1 becomes &H11.
                   main.SpillOverBtn.PerformClick()
                   Assert.Equal({0, &H11, 2, 3, 7, 6, 4, 5}, Bytes(0, 8, 8))
                   ' Mix refuses a loop with spill-over set, and both the order bytes and the
                   ' mixer bytes 20 to 27, still 15 in every slot, must stay as they were.
                   main.MixBtn.PerformClick()
                   Assert.Equal({0, &H11, 2, 3, 7, 6, 4, 5}, Bytes(0, 8, 8))
                   Assert.Equal(Enumerable.Repeat(15, 8), Bytes(0, 20, 8))
                   Assert.Equal({"ERROR: Select a loop !!!", "ERROR: This Loop can't be mixed !!!"}, Ui.Shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyButtonsCopyTheNamedRecords()
        Ui.Run(Sub()
                   Dim main As Form1 = Fresh()
                   Ui.Pick(main.List_Preset, 2)
                   main.PresetCopy_CmbBox.SelectedIndex = 10
                   Ui.Pick(main.List_Song, 0)
                   main.SongCopy_CmbBox.SelectedIndex = 5
                   Ui.Pick(main.List_Set, 1)
                   main.SetCopy_CmbBox.SelectedIndex = 3
                   ' Sets start at record 460, so this is set 1; changing its first byte lets the
                   ' set copy be told apart from an unchanged target.
                   SysExBuffer(461, 0) = 9
                   Ui.Answers.Enqueue("Yes")
                   ' Each copy asks for confirmation, and the queued Yes answers it; the whole
                   ' 128-byte data area of record 2 then lands in record 10.
                   main.PresetCopy_Btn.PerformClick()
                   Assert.Equal(Bytes(2, 0, 128), Bytes(10, 0, 128))
                   PickLoop(2)
                   main.RightShiftBtn.PerformClick()
                   ' Index 361 targets record 300 and copies only bytes 8 to 31: record 300 keeps
                   ' its own title but now holds the order just shifted, 0,2,1,3.
                   main.PresetCopy_CmbBox.SelectedIndex = 361
                   Ui.Answers.Enqueue("Yes")
                   main.PresetCopy_Btn.PerformClick()
                   Assert.Equal(Bytes(2, 8, 24), Bytes(300, 8, 24))
                   Assert.Equal({0, 2, 1, 3}, Bytes(300, 8, 4))
                   Assert.Equal(" BK61 PRST1 :   BK61 PRST1", main.List_Preset.Items(300))
                   main.TabControl1.SelectedTab = main.TabPage3
                   For Each copy As Button In {main.SongCopy_Btn, main.SetCopy_Btn}
                       ' Songs start at record 361, so song 0 goes to 366 (index 5), and set 1 at
                       ' record 461 goes to 463 (index 3).
                       Ui.Answers.Enqueue("Yes")
                       copy.PerformClick()
                   Next
                   Assert.Equal(" BK03 PRST1 :   BK01 PRST3", main.List_Preset.Items(10))
                   Assert.Equal(Bytes(361, 0, 128), Bytes(366, 0, 128))
                   Assert.Equal(" SONG 06 :       SONG01", main.List_Song.Items(5))
                   Assert.Equal(Bytes(461, 0, 128), Bytes(463, 0, 128))
               End Sub)
    End Sub

    <Fact>
    Public Sub GlobalSettingsLandInRecords510And511()
        Ui.Run(Sub()
                   Dim main As Form1 = Fresh()
                   ' Global settings do not depend on the preset shown and land in records 510 and
                   ' 511.
                   main.CcL1Num_CmbBox.SelectedIndex = 10
                   ' Index 128 is the OFF entry: its value byte holds 0, and the first byte of the
                   ' group carries a flag instead, &H50 here.
                   main.CcMTVOff_CmbBox.SelectedIndex = 128
                   main.MidiInCh_CmbBox.SelectedIndex = 3
                   main.MidiOutThru_CmbBox.SelectedIndex = 1
                   main.UtilFs1_CmbBox.SelectedIndex = 2
                   Assert.Equal({0, 10, &H7F, 0}, Bytes(510, 0, 4))
                   Assert.Equal({&H50, 0, &H7F, 0}, Bytes(510, 76, 4))
                   Assert.Equal({3, 1}, Bytes(510, 120, 2))
                   Assert.Equal(2, SysExBuffer(511, 9))
               End Sub)
    End Sub

    <Fact>
    Public Sub SongTitlePresetAndTempoAreStored()
        Ui.Run(Sub()
                   Dim main As Form1 = Fresh()
                   Ui.Pick(main.List_Song, 2)
                   main.TxtSongTitle.Text = "MY SONG"
                   ' KeyUp is raised after the text is set, as TypeTitle does for presets; the
                   ' song title sits at bytes 48 to 59 of record 363, song 2.
                   Ui.Raise(main.TxtSongTitle, "OnKeyUp", New KeyEventArgs(Keys.G))
                   Ui.Pick(main.List_PresetInSong, 1)
                   Ui.Pick(main.List_AvPreset, 300, clicks:=2)
                   main.BpmSBpm_CmbBox.SelectedIndex = 100
                   Assert.Equal("MY SONG     ", New String(Bytes(363, 48, 12).Select(Function(b) ChrW(b)).ToArray()))
                   ' Preset 300 is split as 2 * 128 + 44, and tempo index 100 becomes 140 = 1 *
                   ' 128 + 12, by the same index + 40 rule as the preset tempo.
                   Assert.Equal({2, 44, 1, 12}, Bytes(363, 8, 4))
                   Assert.Equal(" PRST2 :   BK61 PRST1", main.List_PresetInSong.Items(1))
                   Assert.Equal(" SONG 03 : MY SONG", main.List_Song.Items(2))
               End Sub)
    End Sub

    <Fact>
    Public Sub SetlistTakesADoubleClickedSong()
        Ui.Run(Sub()
                   Dim main As Form1 = Fresh()
                   Ui.Pick(main.List_Set, 4)
                   Ui.Pick(main.List_SongInSet, 7)
                   Ui.Pick(main.List_AvSong, 50, clicks:=2)
                   ' Set 4 is record 464, and the double-clicked song 50 goes as a plain index
                   ' into byte 7, the picked slot.
                   Assert.Equal(50, SysExBuffer(464, 7))
                   Assert.Equal(" SONG 08 :       SONG51", main.List_SongInSet.Items(7))
               End Sub)
    End Sub

    <Fact>
    Public Sub FlagBitsFoldIntoTheChannelByteAndBack()
        Ui.Run(Sub()
                   Dim main As Form1 = Fresh()
                   Ui.Pick(main.List_Preset, 4)
                   main.Pc4Ch_CmbBox.SelectedIndex = 2
                   main.Pc4Num_CmbBox.SelectedIndex = 128
                   main.Pc4Msb_CmbBox.SelectedIndex = 5
                   main.Pc4Lsb_CmbBox.SelectedIndex = 128
                   main.Cc3Num_CmbBox.SelectedIndex = 7
                   main.Cc3Ch_CmbBox.SelectedIndex = 9
                   main.XpdlPBeg_CmbBox.SelectedIndex = 129
                   main.BpmPSel_CmbBox.SelectedIndex = 0
                   main.BpmPBpm_CmbBox.SelectedIndex = 170
                   main.CcB1VOn_CmbBox.SelectedIndex = 128
                   main.CcB1Num_CmbBox.SelectedIndex = 3
                   ' The PC4 channel byte holds channel index 2 plus 16 and 64 for the two OFF
                   ' fields, whose own bytes hold 0, while the MSB keeps its 5.
                   Assert.Equal({2 + 16 + 64, 0, 5, 0}, {SysExBuffer(4, 51), SysExBuffer(4, 59), SysExBuffer(4, 67), SysExBuffer(4, 75)})
                   Assert.Equal({9, 7}, {SysExBuffer(4, 82), SysExBuffer(4, 90)})
                   Assert.Equal({1, &H30, 0, 1}, Bytes(4, 40, 4))
                   Assert.Equal({1, 210 - 128}, Bytes(4, 46, 2))
                   Assert.Equal({32, 3, 0, 0}, Bytes(510, 44, 4))

                   ' Leaving preset 4 and coming back refills the controls from the buffer, and
                   ' Display_GlobalCc does the same for the global CC controls, so the text checks
                   ' test the decoding and not the values just picked.
                   Ui.Pick(main.List_Preset, 0)
                   Ui.Pick(main.List_Preset, 4)
                   main.Display_GlobalCc()
                   ' Channels show one more than their index: index 2 shows 3, and index 9 shows
                   ' 10.
                   Assert.Equal({"3", "OFF", "5", "OFF"}, {main.Pc4Ch_CmbBox.Text, main.Pc4Num_CmbBox.Text, main.Pc4Msb_CmbBox.Text, main.Pc4Lsb_CmbBox.Text})
                   Assert.Equal({"10", "7"}, {main.Cc3Ch_CmbBox.Text, main.Cc3Num_CmbBox.Text})
                   Assert.Equal({"OFF", "PDL"}, {main.XpdlPNum_CmbBox.Text, main.XpdlPBeg_CmbBox.Text})
                   Assert.Equal({"PST", "OFF"}, {main.BpmPSel_CmbBox.Text, main.BpmPBpm_CmbBox.Text})
                   Assert.Equal({"1", "3", "OFF", "0"}, {main.CcB1Ch_CmbBox.Text, main.CcB1Num_CmbBox.Text, main.CcB1VOn_CmbBox.Text, main.CcB1VOff_CmbBox.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub TitlesKeepTwelvePrintableCharacters()
        Ui.Run(Sub()
                   Dim main As Form1 = Fresh()
                   Ui.Pick(main.List_Preset, 3)
                   FileMenuTests.TypeTitle(main, "ABCDEFGHIJKLMN")
                   ' Characters past the twelfth are dropped, so the last title byte, 115, holds
                   ' L.
                   Assert.Equal("ABCDEFGHIJKL", main.TxtPresetTitle.Text)
                   Assert.Equal(AscW("L"), SysExBuffer(3, 115))
                   FileMenuTests.TypeTitle(main, "A~" & ChrW(233) & "B" & vbTab)
                   ' ~, the accented letter and the tab each become a space, and the rest is
                   ' padded with spaces.
                   Assert.Equal({65, 32, 32, 66, 32, 32}, Bytes(3, 104, 6))

                   ' Bytes are written straight into record 6 to test the way back: &H7F and &H1F
                   ' show as spaces, } stays, and the rest of the factory title "  BK02 PRST2"
                   ' shows through.
                   SysExBuffer(6, 104) = &H7F
                   SysExBuffer(6, 105) = &H1F
                   SysExBuffer(6, 106) = AscW("}")
                   Ui.Pick(main.List_Preset, 6)
                   Assert.Equal("  }K02 PRST2", main.TxtPresetTitle.Text)
               End Sub)
    End Sub

    ''' <summary>Picks the loop in column 1 to 8 of the order's top row, as a click on its picture does.</summary>
    Private Shared Sub PickLoop(ByVal column As Integer)
        ' Column 1 is index 0 of SelectLp_PicBox.
        Ui.Raise(SelectLp_PicBox(column - 1), "OnClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub MixersAndTheirInputsAreLimited()
        Ui.Run(Sub()
                   Dim main As Form1 = Fresh()
                   Ui.Pick(main.List_Preset, 0)
                   PickLoop(2)
                   ' Mixing column 2 adds &H60 to its loop byte, so 1 becomes &H61.
                   main.MixBtn.PerformClick()
                   PickLoop(3)
                   ' Shifting column 3 left into the mixed column makes loop 2 a mixer input: it
                   ' leaves the row, which closes up and ends in &HC, and byte 21 takes 2.
                   main.LeftShiftBtn.PerformClick()
                   Assert.Equal({0, &H61, 3, 7, 6, 4, 5, &HC}, Bytes(0, 8, 8))
                   Assert.Equal({15, 2, 15, 15, 15, 15, 15, 15}, Bytes(0, 20, 8))
                   PickLoop(3)
                   ' A further input is refused with "No more mixer inputs"; column 3 then gets
                   ' its own mixer (&H63), column 4 with loop 7 is refused as unmixable, and
                   ' column 6 is refused once two mixers are in use.
                   main.LeftShiftBtn.PerformClick()
                   main.MixBtn.PerformClick()
                   PickLoop(4)
                   main.MixBtn.PerformClick()
                   PickLoop(6)
                   main.MixBtn.PerformClick()
                   Assert.Equal({0, &H61, &H63, 7, 6, 4, 5, &HC}, Bytes(0, 8, 8))
                   Assert.Equal({15, 2, 11, 15, 15, 15, 15, 15}, Bytes(0, 20, 8))
                   Assert.Equal({"ERROR: No more mixer inputs !!!", "ERROR: This Loop can't be mixed !!!", "ERROR: No more mixers !!!"}, Ui.Shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub AStereoReturnTakesAMixer()
        Ui.Run(Sub()
                   Dim main As Form1 = Fresh()
                   Ui.Pick(main.List_Preset, 0)
                   ' Return index 1 sets LineStatus to 2, and the mix on column 8 then takes the
                   ' only mixer left, so column 2 is refused; once the return is back at index 0,
                   ' the still-picked column 2 is mixed.
                   main.UtilLp8Return_CmbBox.SelectedIndex = 1
                   PickLoop(7)
                   ' Swapping columns 7 and 8 puts loop 4 last before it is mixed to &H64.
                   main.RightShiftBtn.PerformClick()
                   main.MixBtn.PerformClick()
                   Assert.Equal(2, LineStatus)
                   PickLoop(2)
                   main.MixBtn.PerformClick()
                   Assert.Equal({0, 1, 2, 3, 7, 6, 5, &H64}, Bytes(0, 8, 8))
                   Assert.Equal({"ERROR: No more mixers !!!"}, Ui.Shown)
                   main.UtilLp8Return_CmbBox.SelectedIndex = 0
                   Assert.Equal(0, LineStatus)
                   main.MixBtn.PerformClick()
                   Assert.Equal({0, &H61, 2, 3, 7, 6, 5, &H64}, Bytes(0, 8, 8))
               End Sub)
    End Sub

    <Fact>
    Public Sub TestModeCheckSkipsARowNumberThatIsNoRecord()
        Ui.Run(Sub()
                   Dim main As Form1 = Fresh()
                   ' Records run from 0 to 511, since 512 records of 138 bytes make the 70656-byte
                   ' file, so the empty row and row 513 must pass without failing before row 7 is
                   ' shown.
                   For Each row As String In {"", "513", "7"}
                       main.TextBox1.Text = row
                       Ui.Raise(main.Button1, "OnClick", EventArgs.Empty)
                   Next
                   Assert.StartsWith("000:", main.RichTextBox1.Text)
               End Sub)
    End Sub
End Class
