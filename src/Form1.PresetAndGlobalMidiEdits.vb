' Keeps the form's MIDI setting controls and the in-memory SysEx image in step. Display_Utility
' moves data from buffer row 511 into the utility combo boxes, while the other routines run the
' other way, from a combo box change into SysExBuffer. Apart from MidiInCh_CmbBox, each
' SelectedIndexChanged handler only forwards a fixed slot and field number to one shared writer:
' PcChanged, CcChanged, XpdlChanged, PresetBpmChanged or GlobalCcChanged. That writer merges the
' one new index with the sibling fields cached in PresetPc, PresetCc, PresetXpdl, PresetBpm or
' GlobalCc, saves the result back to the cache, and packs it into buffer bytes. Preset writers
' target the row selected in List_Preset; global CC settings and the MIDI input channel go to the
' fixed row 510.
Partial Public Class Form1

#Region "Sub Display"

    ''' <summary>
    ''' Fills the Utility cache first and only then sets the boxes, because the second loop reads
    ''' Utility rather than the buffer.
    ''' </summary>
    Public Sub Display_Utility()     '---------------------------------------------------------------------------------------

        Dim ibc0 As Integer                 'For loop

        ' Row 511 of SysExBuffer holds the utility settings, one byte per column 0..18, and each
        ' column pairs with the box of the same index in SelectUtilMenu_CmbBox.
        For ibc0 = 0 To 18
            Utility(ibc0) = SysExBuffer(511, ibc0)
        Next

        For ibc0 = 0 To 18
            ' Each cached byte is used as an item index, so a byte at or beyond a box's item count
            ' makes Items() throw ArgumentOutOfRangeException. Example: a stored 2 shows the third
            ' item's string as the box text.
            SelectUtilMenu_CmbBox(ibc0).Text = CStr(SelectUtilMenu_CmbBox(ibc0).Items(Utility(ibc0)))
        Next

    End Sub

#End Region

#Region "Parameters Changed"

#Region "Preset PC"

    ''' <summary>
    ''' The handlers in this region map slot 1..8 to index 0..7 and the box role to a field number:
    ''' Ch 0, Num 1, Msb 2, Lsb 3. They hold no logic of their own, so a new box only needs a
    ''' handler that passes its own slot and field.
    ''' </summary>
    Private Sub Pc1Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc1Ch_CmbBox.SelectedIndexChanged

        PcChanged(0, 0)

    End Sub

    Private Sub Pc1Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc1Num_CmbBox.SelectedIndexChanged

        PcChanged(0, 1)

    End Sub

    Private Sub Pc1Msb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc1Msb_CmbBox.SelectedIndexChanged

        PcChanged(0, 2)

    End Sub

    Private Sub Pc1Lsb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc1Lsb_CmbBox.SelectedIndexChanged

        PcChanged(0, 3)

    End Sub

    Private Sub Pc2Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc2Ch_CmbBox.SelectedIndexChanged

        PcChanged(1, 0)

    End Sub

    Private Sub Pc2Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc2Num_CmbBox.SelectedIndexChanged

        PcChanged(1, 1)

    End Sub

    Private Sub Pc2Msb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc2Msb_CmbBox.SelectedIndexChanged

        PcChanged(1, 2)

    End Sub

    Private Sub Pc2Lsb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc2Lsb_CmbBox.SelectedIndexChanged

        PcChanged(1, 3)

    End Sub

    Private Sub Pc3Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc3Ch_CmbBox.SelectedIndexChanged

        PcChanged(2, 0)

    End Sub

    Private Sub Pc3Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc3Num_CmbBox.SelectedIndexChanged

        PcChanged(2, 1)

    End Sub

    Private Sub Pc3Msb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc3Msb_CmbBox.SelectedIndexChanged

        PcChanged(2, 2)

    End Sub

    Private Sub Pc3Lsb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc3Lsb_CmbBox.SelectedIndexChanged

        PcChanged(2, 3)

    End Sub

    Private Sub Pc4Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc4Ch_CmbBox.SelectedIndexChanged

        PcChanged(3, 0)

    End Sub

    Private Sub Pc4Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc4Num_CmbBox.SelectedIndexChanged

        PcChanged(3, 1)

    End Sub

    Private Sub Pc4Msb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc4Msb_CmbBox.SelectedIndexChanged

        PcChanged(3, 2)

    End Sub

    Private Sub Pc4Lsb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc4Lsb_CmbBox.SelectedIndexChanged

        PcChanged(3, 3)

    End Sub

    Private Sub Pc5Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc5Ch_CmbBox.SelectedIndexChanged

        PcChanged(4, 0)

    End Sub

    Private Sub Pc5Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc5Num_CmbBox.SelectedIndexChanged

        PcChanged(4, 1)

    End Sub

    Private Sub Pc5Msb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc5Msb_CmbBox.SelectedIndexChanged

        PcChanged(4, 2)

    End Sub

    Private Sub Pc5Lsb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc5Lsb_CmbBox.SelectedIndexChanged

        PcChanged(4, 3)

    End Sub

    Private Sub Pc6Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc6Ch_CmbBox.SelectedIndexChanged

        PcChanged(5, 0)

    End Sub

    Private Sub Pc6Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc6Num_CmbBox.SelectedIndexChanged

        PcChanged(5, 1)

    End Sub

    Private Sub Pc6Msb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc6Msb_CmbBox.SelectedIndexChanged

        PcChanged(5, 2)

    End Sub

    Private Sub Pc6Lsb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc6Lsb_CmbBox.SelectedIndexChanged

        PcChanged(5, 3)

    End Sub

    Private Sub Pc7Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc7Ch_CmbBox.SelectedIndexChanged

        PcChanged(6, 0)

    End Sub

    Private Sub Pc7Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc7Num_CmbBox.SelectedIndexChanged

        PcChanged(6, 1)

    End Sub

    Private Sub Pc7Msb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc7Msb_CmbBox.SelectedIndexChanged

        PcChanged(6, 2)

    End Sub

    Private Sub Pc7Lsb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc7Lsb_CmbBox.SelectedIndexChanged

        PcChanged(6, 3)

    End Sub

    ''' <summary>
    ''' Slot 8 is index 7, the last slot, so its bytes land in preset columns 55, 63, 71 and 79.
    ''' </summary>
    Private Sub Pc8Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc8Ch_CmbBox.SelectedIndexChanged

        PcChanged(7, 0)

    End Sub

    Private Sub Pc8Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc8Num_CmbBox.SelectedIndexChanged

        PcChanged(7, 1)

    End Sub

    Private Sub Pc8Msb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc8Msb_CmbBox.SelectedIndexChanged

        PcChanged(7, 2)

    End Sub

    Private Sub Pc8Lsb_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pc8Lsb_CmbBox.SelectedIndexChanged

        PcChanged(7, 3)

    End Sub

    ''' <summary>
    ''' Rebuilds the whole program change entry of one slot from a single edited box. ire0 is the
    ''' slot 0..7 and ire1 is the field (0 channel, 1 number, 2 MSB, 3 LSB). Only the edited box is
    ''' read; the other three fields come from PresetPc. That cache must therefore already match the
    ''' boxes, or an edit writes stale neighbouring values into the buffer.
    ''' </summary>
    Public Sub PcChanged(ByVal ire0 As Integer, ByVal ire1 As Integer)     '-----------------------------------------------------------------

        Dim ilc0, ilc1, ilc2, ilc3 As Integer
        Dim itmp0, itmp1, itmp2, itmp3 As Integer                     'Temporary variables

        ' Any ire1 other than 0, 1 or 2 falls through to the LSB branch.
        If ire1 = 0 Then
            ilc0 = SelectPcCh_CmbBox(ire0).SelectedIndex
            ilc1 = PresetPc(ire0, 1)
            ilc2 = PresetPc(ire0, 2)
            ilc3 = PresetPc(ire0, 3)
        ElseIf ire1 = 1 Then
            ilc0 = PresetPc(ire0, 0)
            ilc1 = SelectPcNum_CmbBox(ire0).SelectedIndex
            ilc2 = PresetPc(ire0, 2)
            ilc3 = PresetPc(ire0, 3)
        ElseIf ire1 = 2 Then
            ilc0 = PresetPc(ire0, 0)
            ilc1 = PresetPc(ire0, 1)
            ilc2 = SelectPcMsb_CmbBox(ire0).SelectedIndex
            ilc3 = PresetPc(ire0, 3)
        Else
            ilc0 = PresetPc(ire0, 0)
            ilc1 = PresetPc(ire0, 1)
            ilc2 = PresetPc(ire0, 2)
            ilc3 = SelectPcLsb_CmbBox(ire0).SelectedIndex
        End If

        ' Writing all four fields back keeps PresetPc equal to what is encoded below, so the next
        ' edit to another field of this slot starts from these values.
        PresetPc(ire0, 0) = ilc0
        PresetPc(ire0, 1) = ilc1
        PresetPc(ire0, 2) = ilc2
        PresetPc(ire0, 3) = ilc3

        ' The encoding works on copies, so the cache keeps the unsplit indices while the buffer
        ' gets the split form.
        itmp0 = ilc0
        itmp1 = ilc1
        itmp2 = ilc2
        itmp3 = ilc3

        ' Each of number, MSB and LSB that is 128 or more is stored minus 128, and its high bit
        ' moves into the channel byte as 16, 32 or 64. Example: channel 2, number 130, MSB 0 and
        ' LSB 200 give bytes 2+16+64=82, 2, 0 and 72. The flags sit above the low four bits, so
        ' the channel index is expected to be 0..15.
        If ilc1 >= 128 Then
            itmp0 = itmp0 + 16      'ch 
            itmp1 = ilc1 - 128      'number
        End If

        If ilc2 >= 128 Then
            itmp0 = itmp0 + 32      'ch 
            itmp2 = ilc2 - 128      'msb
        End If

        If ilc3 >= 128 Then
            itmp0 = itmp0 + 64      'ch 
            itmp3 = ilc3 - 128      'lsb
        End If

        ' The slot's bytes are spread across the preset row in blocks of eight: channel and flags
        ' at 48+slot, number at 56+slot, MSB at 64+slot and LSB at 72+slot, so slot 0 uses columns
        ' 48, 56, 64 and 72. With nothing selected in List_Preset the row index is -1 and the
        ' array access fails. CByte raises OverflowException for any value outside 0..255, such as
        ' -1 from a box with no selection.
        SysExBuffer(List_Preset.SelectedIndex, 48 + ire0) = CByte(itmp0)
        SysExBuffer(List_Preset.SelectedIndex, 56 + ire0) = CByte(itmp1)
        SysExBuffer(List_Preset.SelectedIndex, 64 + ire0) = CByte(itmp2)
        SysExBuffer(List_Preset.SelectedIndex, 72 + ire0) = CByte(itmp3)

    End Sub

#End Region

#Region "Preset CC"

    ''' <summary>
    ''' Same forwarding pattern as the program change slots, but with three fields per slot: Ch 0,
    ''' Num 1, Val 2.
    ''' </summary>
    Private Sub Cc1Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc1Ch_CmbBox.SelectedIndexChanged

        CcChanged(0, 0)

    End Sub

    Private Sub Cc1Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc1Num_CmbBox.SelectedIndexChanged

        CcChanged(0, 1)

    End Sub

    Private Sub Cc1Val_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc1Val_CmbBox.SelectedIndexChanged

        CcChanged(0, 2)

    End Sub

    Private Sub Cc2Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc2Ch_CmbBox.SelectedIndexChanged

        CcChanged(1, 0)

    End Sub

    Private Sub Cc2Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc2Num_CmbBox.SelectedIndexChanged

        CcChanged(1, 1)

    End Sub

    Private Sub Cc2Val_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc2Val_CmbBox.SelectedIndexChanged

        CcChanged(1, 2)

    End Sub

    Private Sub Cc3Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc3Ch_CmbBox.SelectedIndexChanged

        CcChanged(2, 0)

    End Sub

    Private Sub Cc3Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc3Num_CmbBox.SelectedIndexChanged

        CcChanged(2, 1)

    End Sub

    Private Sub Cc3Val_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc3Val_CmbBox.SelectedIndexChanged

        CcChanged(2, 2)

    End Sub

    Private Sub Cc4Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc4Ch_CmbBox.SelectedIndexChanged

        CcChanged(3, 0)

    End Sub

    Private Sub Cc4Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc4Num_CmbBox.SelectedIndexChanged

        CcChanged(3, 1)

    End Sub

    Private Sub Cc4Val_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc4Val_CmbBox.SelectedIndexChanged

        CcChanged(3, 2)

    End Sub

    Private Sub Cc5Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc5Ch_CmbBox.SelectedIndexChanged

        CcChanged(4, 0)

    End Sub

    Private Sub Cc5Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc5Num_CmbBox.SelectedIndexChanged

        CcChanged(4, 1)

    End Sub

    Private Sub Cc5Val_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc5Val_CmbBox.SelectedIndexChanged

        CcChanged(4, 2)

    End Sub

    Private Sub Cc6Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc6Ch_CmbBox.SelectedIndexChanged

        CcChanged(5, 0)

    End Sub

    Private Sub Cc6Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc6Num_CmbBox.SelectedIndexChanged

        CcChanged(5, 1)

    End Sub

    Private Sub Cc6Val_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc6Val_CmbBox.SelectedIndexChanged

        CcChanged(5, 2)

    End Sub

    Private Sub Cc7Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc7Ch_CmbBox.SelectedIndexChanged

        CcChanged(6, 0)

    End Sub

    Private Sub Cc7Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc7Num_CmbBox.SelectedIndexChanged

        CcChanged(6, 1)

    End Sub

    Private Sub Cc7Val_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc7Val_CmbBox.SelectedIndexChanged

        CcChanged(6, 2)

    End Sub

    ''' <summary>
    ''' Slot 8 is index 7, so its bytes go to preset columns 87, 95 and 103.
    ''' </summary>
    Private Sub Cc8Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc8Ch_CmbBox.SelectedIndexChanged

        CcChanged(7, 0)

    End Sub

    Private Sub Cc8Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc8Num_CmbBox.SelectedIndexChanged

        CcChanged(7, 1)

    End Sub

    Private Sub Cc8Val_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cc8Val_CmbBox.SelectedIndexChanged

        CcChanged(7, 2)

    End Sub

    ''' <summary>
    ''' Control change counterpart of PcChanged for slot ire0 0..7, with fields 0 channel, 1 number
    ''' and 2 value. The edited box is read, the other two fields come from PresetCc, and then all
    ''' three are written back to that cache.
    ''' </summary>
    Public Sub CcChanged(ByVal ire0 As Integer, ByVal ire1 As Integer)     '-----------------------------------------------------------------

        Dim ilc0, ilc1, ilc2 As Integer
        Dim itmp0, itmp1, itmp2 As Integer                     'Temporary variables

        ' Any ire1 above 1 takes the value branch.
        If ire1 = 0 Then
            ilc0 = SelectCcCh_CmbBox(ire0).SelectedIndex
            ilc1 = PresetCc(ire0, 1)
            ilc2 = PresetCc(ire0, 2)
        ElseIf ire1 = 1 Then
            ilc0 = PresetCc(ire0, 0)
            ilc1 = SelectCcNum_CmbBox(ire0).SelectedIndex
            ilc2 = PresetCc(ire0, 2)
        Else
            ilc0 = PresetCc(ire0, 0)
            ilc1 = PresetCc(ire0, 1)
            ilc2 = SelectCcVal_CmbBox(ire0).SelectedIndex
        End If

        PresetCc(ire0, 0) = ilc0
        PresetCc(ire0, 1) = ilc1
        PresetCc(ire0, 2) = ilc2

        itmp0 = ilc0
        itmp1 = ilc1
        itmp2 = ilc2

        ' Only the controller number is split. For example, number index 150 on channel 5 becomes
        ' channel byte 21 and number byte 22. The value is written unchanged, so it gets no flag
        ' bit and only has to fit CByte's 0..255.
        If ilc1 >= 128 Then
            itmp0 = itmp0 + 16      'ch 
            itmp1 = ilc1 - 128      'number
        End If


        ' Blocks of eight again: channel and flag at 80+slot, number at 88+slot and value at
        ' 96+slot. This block starts right after the program change block, which ends at column
        ' 79.
        SysExBuffer(List_Preset.SelectedIndex, 80 + ire0) = CByte(itmp0)
        SysExBuffer(List_Preset.SelectedIndex, 88 + ire0) = CByte(itmp1)
        SysExBuffer(List_Preset.SelectedIndex, 96 + ire0) = CByte(itmp2)

    End Sub

#End Region

#Region "Preset XPDL"

    ''' <summary>
    ''' The number each handler passes is the index XpdlChanged uses into both SelectXpdlP_CmbBox
    ''' and PresetXpdl, so it must match the box's position in that array: 0 Sel, 1 Ch, 2 Num, 3
    ''' Beg, 4 Max, 5 Min.
    ''' </summary>
    Private Sub XpdlPSel_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XpdlPSel_CmbBox.SelectedIndexChanged

        XpdlChanged(0)

    End Sub

    Private Sub XpdlPCh_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XpdlPCh_CmbBox.SelectedIndexChanged

        XpdlChanged(1)

    End Sub

    Private Sub XpdlPNum_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XpdlPNum_CmbBox.SelectedIndexChanged

        XpdlChanged(2)

    End Sub

    Private Sub XpdlPBeg_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XpdlPBeg_CmbBox.SelectedIndexChanged

        XpdlChanged(3)

    End Sub

    Private Sub XpdlPMax_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XpdlPMax_CmbBox.SelectedIndexChanged

        XpdlChanged(4)

    End Sub

    Private Sub XpdlPMin_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XpdlPMin_CmbBox.SelectedIndexChanged

        XpdlChanged(5)

    End Sub

    ''' <summary>
    ''' There is a single XPDL entry per preset, so ire0 names only the field. The first loop takes
    ''' the edited field from its box and the other five from PresetXpdl.
    ''' </summary>
    Public Sub XpdlChanged(ByVal ire0 As Integer)     '--------------------------------------------------------------------

        Dim ilc0, ilc1 As Integer                                               'Variables For Loop
        Dim ilc(0 To 6), itmp(0 To 6) As Integer                                'Temporary arrays

        For ilc0 = 0 To 5
            If ilc0 = ire0 Then
                ilc(ilc0) = SelectXpdlP_CmbBox(ilc0).SelectedIndex
            Else
                ilc(ilc0) = PresetXpdl(ilc0)
            End If
        Next

        ' One pass fills both the encoding array and the cache with the merged fields.
        For ilc1 = 0 To 5
            itmp(ilc1) = ilc(ilc1)
            PresetXpdl(ilc1) = ilc(ilc1)
        Next

        ' Here the channel field itmp(1) carries the flags: +16 when Num is 128 or more, and +32
        ' when Beg is. Example: channel 0, Num 140 and Beg 130 give channel byte 48, Num byte 12
        ' and Beg byte 2. Sel, Max and Min are written as they are.
        If ilc(2) >= 128 Then   'Number
            itmp(1) = itmp(1) + 16
            itmp(2) = ilc(2) - 128
        End If

        If ilc(3) >= 128 Then   'Beg
            itmp(1) = itmp(1) + 32
            itmp(3) = ilc(3) - 128
        End If

        ' The six bytes occupy consecutive columns 40..45 of the selected preset row, in field
        ' order.
        For ilc1 = 0 To 5
            SysExBuffer(List_Preset.SelectedIndex, 40 + ilc1) = CByte(itmp(ilc1))
        Next

    End Sub

#End Region

#Region "Preset BPM"

    ''' <summary>
    ''' Field 0 is the select box and field 1 the tempo box; PresetBpmChanged reads
    ''' SelectBpmP_CmbBox at the same index.
    ''' </summary>
    Private Sub BpmPSel_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BpmPSel_CmbBox.SelectedIndexChanged

        PresetBpmChanged(0)

    End Sub

    Private Sub BpmPBpm_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BpmPBpm_CmbBox.SelectedIndexChanged

        PresetBpmChanged(1)

    End Sub

    ''' <summary>
    ''' Merges the edited tempo setting with the cached other one in PresetBpm and packs both into
    ''' two bytes of the selected preset row.
    ''' </summary>
    Public Sub PresetBpmChanged(ByVal ire0 As Integer)     '--------------------------------------------------------------------

        Dim ilc0 As Integer                                                     'Variables For Loop
        Dim ilc(0 To 2), itmp(0 To 2) As Integer                                'Temporary arrays

        If ire0 = 0 Then
            ilc(0) = SelectBpmP_CmbBox(0).SelectedIndex
            ilc(1) = PresetBpm(1)
        Else
            ilc(0) = PresetBpm(0)
            ' The tempo box's first item stands for 40, so index 0 is cached as 40 and index 100
            ' as 140. PresetBpm(1) holds this offset value, which is why the select branch reads
            ' it back without adding 40.
            ilc(1) = SelectBpmP_CmbBox(1).SelectedIndex + 40
        End If
        PresetBpm(0) = ilc(0)
        PresetBpm(1) = ilc(1)

        ' The first byte is a flag byte: it gets 2 when the select index is exactly 1, and 1 when
        ' the tempo is 128 or more. Any other select index, including 0, adds nothing.
        itmp(0) = 0

        If ilc(0) = 1 Then
            itmp(0) = 2
        End If

        ' Example: select index 1 with tempo index 100 gives tempo 140, so the bytes are 2+1=3 and
        ' 12. Tempo 120 with select 0 gives 0 and 120.
        If ilc(1) >= 128 Then
            itmp(0) = itmp(0) + 1
            itmp(1) = ilc(1) - 128
        Else
            itmp(1) = ilc(1)
        End If


        ' The flag byte goes to column 46 and the tempo byte to column 47, just after the XPDL
        ' block at 40..45.
        For ilc0 = 0 To 1
            SysExBuffer(List_Preset.SelectedIndex, 46 + ilc0) = CByte(itmp(ilc0))
        Next

    End Sub

#End Region
#Region "Global Cc Expression"

    ''' <summary>
    ''' There are twenty global control change rows, indexed 0..19: L1..L6 are 0..5, VL 6, OL 7, OR
    ''' 8, F1 9, F2 10, B1 11, B2 12, C1..C5 13..17, Xpdl 18 and MT 19. Each row has the fields Ch
    ''' 0, Num 1, VOn 2 and VOff 3.
    ''' </summary>
    Private Sub CcL1Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL1Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(0, 0)

    End Sub

    Private Sub CcL1Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL1Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(0, 1)

    End Sub

    Private Sub CcL1VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL1VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(0, 2)

    End Sub

    Private Sub CcL1VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL1VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(0, 3)

    End Sub

    Private Sub CcL2Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL2Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(1, 0)

    End Sub

    Private Sub CcL2Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL2Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(1, 1)

    End Sub

    Private Sub CcL2VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL2VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(1, 2)

    End Sub

    Private Sub CcL2VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL2VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(1, 3)

    End Sub

    Private Sub CcL3Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL3Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(2, 0)

    End Sub

    Private Sub CcL3Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL3Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(2, 1)

    End Sub

    Private Sub CcL3VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL3VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(2, 2)

    End Sub

    Private Sub CcL3VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL3VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(2, 3)

    End Sub

    Private Sub CcL4Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL4Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(3, 0)

    End Sub

    Private Sub CcL4Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL4Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(3, 1)

    End Sub

    Private Sub CcL4VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL4VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(3, 2)

    End Sub

    Private Sub CcL4VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL4VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(3, 3)

    End Sub

    Private Sub CcL5Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL5Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(4, 0)

    End Sub

    Private Sub CcL5Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL5Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(4, 1)

    End Sub

    Private Sub CcL5VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL5VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(4, 2)

    End Sub

    Private Sub CcL5VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL5VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(4, 3)

    End Sub

    Private Sub CcL6Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL6Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(5, 0)

    End Sub

    Private Sub CcL6Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL6Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(5, 1)

    End Sub

    Private Sub CcL6VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL6VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(5, 2)

    End Sub

    Private Sub CcL6VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcL6VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(5, 3)

    End Sub

    ''' <summary>
    ''' Index 6 follows the six L rows, so its bytes go to row 510, columns 24..27.
    ''' </summary>
    Private Sub CcVLCh_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcVLCh_CmbBox.SelectedIndexChanged

        GlobalCcChanged(6, 0)

    End Sub

    Private Sub CcVLNum_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcVLNum_CmbBox.SelectedIndexChanged

        GlobalCcChanged(6, 1)

    End Sub

    Private Sub CcVLVOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcVLVOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(6, 2)

    End Sub

    Private Sub CcVLVOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcVLVOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(6, 3)

    End Sub

    Private Sub CcOLCh_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcOLCh_CmbBox.SelectedIndexChanged

        GlobalCcChanged(7, 0)

    End Sub

    Private Sub CcOLNum_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcOLNum_CmbBox.SelectedIndexChanged

        GlobalCcChanged(7, 1)

    End Sub

    Private Sub CcOLVOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcOLVOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(7, 2)

    End Sub

    Private Sub CcOLVOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcOLVOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(7, 3)

    End Sub

    Private Sub CcORCh_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcORCh_CmbBox.SelectedIndexChanged

        GlobalCcChanged(8, 0)

    End Sub

    Private Sub CcORNum_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcORNum_CmbBox.SelectedIndexChanged

        GlobalCcChanged(8, 1)

    End Sub

    Private Sub CcORVOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcORVOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(8, 2)

    End Sub

    Private Sub CcORVOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcORVOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(8, 3)

    End Sub

    Private Sub CcF1Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcF1Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(9, 0)

    End Sub

    Private Sub CcF1Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcF1Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(9, 1)

    End Sub

    Private Sub CcF1VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcF1VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(9, 2)

    End Sub

    Private Sub CcF1VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcF1VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(9, 3)

    End Sub

    Private Sub CcF2Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcF2Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(10, 0)

    End Sub

    Private Sub CcF2Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcF2Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(10, 1)

    End Sub

    Private Sub CcF2VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcF2VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(10, 2)

    End Sub

    Private Sub CcF2VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcF2VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(10, 3)

    End Sub

    Private Sub CcB1Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcB1Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(11, 0)

    End Sub

    Private Sub CcB1Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcB1Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(11, 1)

    End Sub

    Private Sub CcB1VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcB1VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(11, 2)

    End Sub

    Private Sub CcB1VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcB1VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(11, 3)

    End Sub

    Private Sub CcB2Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcB2Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(12, 0)

    End Sub

    Private Sub CcB2Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcB2Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(12, 1)

    End Sub

    Private Sub CcB2VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcB2VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(12, 2)

    End Sub

    Private Sub CcB2VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcB2VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(12, 3)

    End Sub

    Private Sub CcC1Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC1Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(13, 0)

    End Sub

    Private Sub CcC1Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC1Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(13, 1)

    End Sub

    Private Sub CcC1VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC1VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(13, 2)

    End Sub

    Private Sub CcC1VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC1VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(13, 3)

    End Sub

    Private Sub CcC2Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC2Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(14, 0)

    End Sub

    Private Sub CcC2Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC2Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(14, 1)

    End Sub

    Private Sub CcC2VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC2VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(14, 2)

    End Sub

    Private Sub CcC2VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC2VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(14, 3)

    End Sub

    Private Sub CcC3Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC3Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(15, 0)

    End Sub

    Private Sub CcC3Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC3Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(15, 1)

    End Sub

    Private Sub CcC3VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC3VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(15, 2)

    End Sub

    Private Sub CcC3VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC3VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(15, 3)

    End Sub

    Private Sub CcC4Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC4Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(16, 0)

    End Sub

    Private Sub CcC4Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC4Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(16, 1)

    End Sub

    Private Sub CcC4VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC4VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(16, 2)

    End Sub

    Private Sub CcC4VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC4VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(16, 3)

    End Sub

    Private Sub CcC5Ch_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC5Ch_CmbBox.SelectedIndexChanged

        GlobalCcChanged(17, 0)

    End Sub

    Private Sub CcC5Num_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC5Num_CmbBox.SelectedIndexChanged

        GlobalCcChanged(17, 1)

    End Sub

    Private Sub CcC5VOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC5VOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(17, 2)

    End Sub

    Private Sub CcC5VOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcC5VOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(17, 3)

    End Sub

    Private Sub CcXpdlCh_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcXpdlCh_CmbBox.SelectedIndexChanged

        GlobalCcChanged(18, 0)

    End Sub

    Private Sub CcXpdlNum_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcXpdlNum_CmbBox.SelectedIndexChanged

        GlobalCcChanged(18, 1)

    End Sub

    Private Sub CcXpdlVOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcXpdlVOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(18, 2)

    End Sub

    Private Sub CcXpdlVOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcXpdlVOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(18, 3)

    End Sub

    ''' <summary>
    ''' Index 19 is the last global row, and its bytes fill row 510, columns 76..79.
    ''' </summary>
    Private Sub CcMTCh_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcMTCh_CmbBox.SelectedIndexChanged

        GlobalCcChanged(19, 0)

    End Sub

    Private Sub CcMTNum_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcMTNum_CmbBox.SelectedIndexChanged

        GlobalCcChanged(19, 1)

    End Sub

    Private Sub CcMTVOn_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcMTVOn_CmbBox.SelectedIndexChanged

        GlobalCcChanged(19, 2)

    End Sub

    Private Sub CcMTVOff_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcMTVOff_CmbBox.SelectedIndexChanged

        GlobalCcChanged(19, 3)

    End Sub

    ''' <summary>
    ''' Same merge and split as PcChanged, but the cache is GlobalCc and the destination is the
    ''' fixed row 510. These edits therefore do not depend on which preset is selected in
    ''' List_Preset.
    ''' </summary>
    Public Sub GlobalCcChanged(ByVal ire0 As Integer, ByVal ire1 As Integer)     '-----------------------------------------------------------------

        Dim ilc0, ilc1, ilc2, ilc3 As Integer
        Dim itmp0, itmp1, itmp2, itmp3 As Integer                     'Temporary variables

        ' Any ire1 above 2 goes to the off-value branch.
        If ire1 = 0 Then
            ilc0 = SelectGCcCh_CmbBox(ire0).SelectedIndex
            ilc1 = GlobalCc(ire0, 1)
            ilc2 = GlobalCc(ire0, 2)
            ilc3 = GlobalCc(ire0, 3)
        ElseIf ire1 = 1 Then
            ilc0 = GlobalCc(ire0, 0)
            ilc1 = SelectGCcNum_CmbBox(ire0).SelectedIndex
            ilc2 = GlobalCc(ire0, 2)
            ilc3 = GlobalCc(ire0, 3)
        ElseIf ire1 = 2 Then
            ilc0 = GlobalCc(ire0, 0)
            ilc1 = GlobalCc(ire0, 1)
            ilc2 = SelectGCcVOn_CmbBox(ire0).SelectedIndex
            ilc3 = GlobalCc(ire0, 3)
        Else
            ilc0 = GlobalCc(ire0, 0)
            ilc1 = GlobalCc(ire0, 1)
            ilc2 = GlobalCc(ire0, 2)
            ilc3 = SelectGCcVOff_CmbBox(ire0).SelectedIndex
        End If

        GlobalCc(ire0, 0) = ilc0
        GlobalCc(ire0, 1) = ilc1
        GlobalCc(ire0, 2) = ilc2
        GlobalCc(ire0, 3) = ilc3

        itmp0 = ilc0
        itmp1 = ilc1
        itmp2 = ilc2
        itmp3 = ilc3

        ' Unlike the preset CC value, value on and value off are split here too. Example: channel
        ' 1, number 7, on 255 and off 0 give bytes 1+32=33, 7, 127 and 0.
        If ilc1 >= 128 Then
            itmp0 = itmp0 + 16      'ch 
            itmp1 = ilc1 - 128      'number
        End If

        If ilc2 >= 128 Then
            itmp0 = itmp0 + 32      'ch 
            itmp2 = ilc2 - 128      'value on
        End If

        ' The off value uses flag 64, the highest of the three, so all three flags together add
        ' 112 to the channel byte.
        If ilc3 >= 128 Then
            itmp0 = itmp0 + 64      'ch 
            itmp3 = ilc3 - 128      'value off
        End If

        ' Each global row takes four consecutive columns starting at ire0*4, so row 7 writes
        ' columns 28..31 and the twenty rows fill columns 0..79.
        SysExBuffer(510, ire0 * 4) = CByte(itmp0)
        SysExBuffer(510, ire0 * 4 + 1) = CByte(itmp1)
        SysExBuffer(510, ire0 * 4 + 2) = CByte(itmp2)
        SysExBuffer(510, ire0 * 4 + 3) = CByte(itmp3)

    End Sub

#End Region
#Region "MidiInCh"

    ''' <summary>
    ''' This handler does not use a shared writer. The index is kept in the MidiInCh field and
    ''' stored directly in column 120 of row 510, beyond the global CC block. No flag split is
    ''' applied, so CByte only needs the index within 0..255.
    ''' </summary>
    Private Sub MidiInCh_CmbBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MidiInCh_CmbBox.SelectedIndexChanged

        MidiInCh = MidiInCh_CmbBox.SelectedIndex
        SysExBuffer(510, 120) = CByte(MidiInCh)

    End Sub

#End Region

#End Region

End Class
