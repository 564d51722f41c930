Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.IO

Partial Public Class Form1

    ''' <summary>
    ''' Builds the MIDI device lists, control arrays and initial data; the editor panels stay hidden
    ''' here and the loading image and Timer9 are started.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PictureBox2.Image = My.Resources.loading_img
        PictureBox2.Top = 100
        PictureBox2.Left = 175
        Timer9.Start()

        ProgressBar4.Top = 490
        ProgressBar4.Left = 325
        ProgressBar4.Value = 0
        ProgressBar4.BringToFront()

        PictureBox1.Visible = False
        MenuStrip1.Visible = False
        Label137.Visible = False
        Label138.Visible = False
        MINComboBox.Visible = False
        MOUTComboBox.Visible = False
        TabControl1.Visible = False

        Dim i As Integer = 0

        ' Every slot of both name arrays is blanked, but only slots 0 to 10 are copied into the
        ' lists below.
        For i = 0 To 100
            GB_MIDI_Input(i) = ""
            GB_MIDI_Output(i) = ""
        Next i

        ' MIDI Device
        MINComboBox.Items.Clear()
        MOUTComboBox.Items.Clear()
        MidiInputDeviceComboSet(MINComboBox)
        MidiOutputDeviceComboSet(MINComboBox)

        ' The lists are rebuilt from the name arrays so that "None" is always item 0. Every MIDI
        ' menu handler reads SelectedIndex 0 as "no device".
        MINComboBox.Items.Clear()
        MOUTComboBox.Items.Clear()

        MINComboBox.Items.Add("None")
        MOUTComboBox.Items.Add("None")

        For i = 0 To 10
            If Trim(GB_MIDI_Input(i)) <> "" Then
                MINComboBox.Items.Add(GB_MIDI_Input(i))
            End If
            If Trim(GB_MIDI_Output(i)) <> "" Then
                MOUTComboBox.Items.Add(GB_MIDI_Output(i))
            End If
        Next i

        ' The first real device is index 1. With only an input present, the output name is set to
        ' the "None" item.
        If MINComboBox.Items.Count > 1 And MOUTComboBox.Items.Count > 1 Then
            MidiInDeviceNameSet(MINComboBox.Items.Item(1))
            MidiOutDeviceNameSet(MOUTComboBox.Items.Item(1))

        ElseIf MINComboBox.Items.Count > 1 Then
            MidiInDeviceNameSet(MINComboBox.Items.Item(1))
            MidiOutDeviceNameSet(MOUTComboBox.Items.Item(0))
        Else
        End If

        MOUTComboBox.Text = MidiGetDeviceNameOutput()
        MINComboBox.Text = MidiGetDeviceNameInput()

        MidiInDeviceNameSet(MidiGetDeviceNameInput())
        MidiOutDeviceNameSet(MidiGetDeviceNameOutput())

        ' The lists are then shown as "None", so the user must pick a device before a MIDI
        ' transfer passes the index-0 checks. Setting the texts above ran the handlers, which
        ' lock a list on a real device, so both are unlocked for that pick.
        MINComboBox.Text = "None"
        MOUTComboBox.Text = "None"
        MINComboBox.Enabled = True
        MOUTComboBox.Enabled = True

        PictureBox1.Image = My.Resources.editor

        SaveToolStripMenuItem.Enabled = False
        List_Preset.Enabled = False
        List_Song.Enabled = False
        List_AvPreset.Enabled = False
        List_PresetInSong.Enabled = False
        List_Set.Enabled = False
        List_SongInSet.Enabled = False
        List_AvSong.Enabled = False

        ' There are 27 boxes in three rows of nine, so the index is row * 9 + position. For
        ' example, Order0301_PB is index 12 (9 + 3).
        SelectLp_PicBox = New PictureBox(26) {Order0000_PB, Order0100_PB, Order0200_PB, Order0300_PB, Order0400_PB, Order0500_PB, Order0600_PB, Order0700_PB, Order0800_PB, Order0001_PB, Order0101_PB, Order0201_PB, Order0301_PB, Order0401_PB, Order0501_PB, Order0601_PB, Order0701_PB, Order0801_PB, Order0002_PB, Order0102_PB, Order0202_PB, Order0302_PB, Order0402_PB, Order0502_PB, Order0602_PB, Order0702_PB, Order0802_PB}
        SelectSg_PicBox = New PictureBox(26) {Signal0000_PB, Signal0100_PB, Signal0200_PB, Signal0300_PB, Signal0400_PB, Signal0500_PB, Signal0600_PB, Signal0700_PB, Signal0800_PB, Signal0001_PB, Signal0101_PB, Signal0201_PB, Signal0301_PB, Signal0401_PB, Signal0501_PB, Signal0601_PB, Signal0701_PB, Signal0801_PB, Signal0002_PB, Signal0102_PB, Signal0202_PB, Signal0302_PB, Signal0402_PB, Signal0502_PB, Signal0602_PB, Signal0702_PB, Signal0802_PB}
        ' These 18 boxes put VL last, while the SelectGCc arrays below put it seventh. An index
        ' into one order does not match the other.
        SelectIa_ChkBox = New CheckBox(17) {L1ChkBox, L2ChkBox, L3ChkBox, L4ChkBox, L5ChkBox, L6ChkBox, OLChkBox, ORChkBox, F1ChkBox, F2ChkBox, B1ChkBox, B2ChkBox, C1ChkBox, C2ChkBox, C3ChkBox, C4ChkBox, C5ChkBox, VLChkBox}

        SelectPcCh_CmbBox = New ComboBox(7) {Pc1Ch_CmbBox, Pc2Ch_CmbBox, Pc3Ch_CmbBox, Pc4Ch_CmbBox, Pc5Ch_CmbBox, Pc6Ch_CmbBox, Pc7Ch_CmbBox, Pc8Ch_CmbBox}
        SelectPcMsb_CmbBox = New ComboBox(7) {Pc1Msb_CmbBox, Pc2Msb_CmbBox, Pc3Msb_CmbBox, Pc4Msb_CmbBox, Pc5Msb_CmbBox, Pc6Msb_CmbBox, Pc7Msb_CmbBox, Pc8Msb_CmbBox}
        SelectPcLsb_CmbBox = New ComboBox(7) {Pc1Lsb_CmbBox, Pc2Lsb_CmbBox, Pc3Lsb_CmbBox, Pc4Lsb_CmbBox, Pc5Lsb_CmbBox, Pc6Lsb_CmbBox, Pc7Lsb_CmbBox, Pc8Lsb_CmbBox}
        SelectPcNum_CmbBox = New ComboBox(7) {Pc1Num_CmbBox, Pc2Num_CmbBox, Pc3Num_CmbBox, Pc4Num_CmbBox, Pc5Num_CmbBox, Pc6Num_CmbBox, Pc7Num_CmbBox, Pc8Num_CmbBox}

        SelectCcCh_CmbBox = New ComboBox(7) {Cc1Ch_CmbBox, Cc2Ch_CmbBox, Cc3Ch_CmbBox, Cc4Ch_CmbBox, Cc5Ch_CmbBox, Cc6Ch_CmbBox, Cc7Ch_CmbBox, Cc8Ch_CmbBox}
        SelectCcNum_CmbBox = New ComboBox(7) {Cc1Num_CmbBox, Cc2Num_CmbBox, Cc3Num_CmbBox, Cc4Num_CmbBox, Cc5Num_CmbBox, Cc6Num_CmbBox, Cc7Num_CmbBox, Cc8Num_CmbBox}
        SelectCcVal_CmbBox = New ComboBox(7) {Cc1Val_CmbBox, Cc2Val_CmbBox, Cc3Val_CmbBox, Cc4Val_CmbBox, Cc5Val_CmbBox, Cc6Val_CmbBox, Cc7Val_CmbBox, Cc8Val_CmbBox}

        SelectXpdlP_CmbBox = New ComboBox(5) {XpdlPSel_CmbBox, XpdlPCh_CmbBox, XpdlPNum_CmbBox, XpdlPBeg_CmbBox, XpdlPMax_CmbBox, XpdlPMin_CmbBox}
        SelectBpmP_CmbBox = New ComboBox(1) {BpmPSel_CmbBox, BpmPBpm_CmbBox}

        ' There are 20 entries: the 18 switches plus the expression pedal and MT rows.
        SelectGCcCh_CmbBox = New ComboBox(19) {CcL1Ch_CmbBox, CcL2Ch_CmbBox, CcL3Ch_CmbBox, CcL4Ch_CmbBox, CcL5Ch_CmbBox, CcL6Ch_CmbBox, CcVLCh_CmbBox, CcOLCh_CmbBox, CcORCh_CmbBox, CcF1Ch_CmbBox, CcF2Ch_CmbBox, CcB1Ch_CmbBox, CcB2Ch_CmbBox, CcC1Ch_CmbBox, CcC2Ch_CmbBox, CcC3Ch_CmbBox, CcC4Ch_CmbBox, CcC5Ch_CmbBox, CcXpdlCh_CmbBox, CcMTCh_CmbBox}
        SelectGCcNum_CmbBox = New ComboBox(19) {CcL1Num_CmbBox, CcL2Num_CmbBox, CcL3Num_CmbBox, CcL4Num_CmbBox, CcL5Num_CmbBox, CcL6Num_CmbBox, CcVLNum_CmbBox, CcOLNum_CmbBox, CcORNum_CmbBox, CcF1Num_CmbBox, CcF2Num_CmbBox, CcB1Num_CmbBox, CcB2Num_CmbBox, CcC1Num_CmbBox, CcC2Num_CmbBox, CcC3Num_CmbBox, CcC4Num_CmbBox, CcC5Num_CmbBox, CcXpdlNum_CmbBox, CcMTNum_CmbBox}

        SelectGCcVOn_CmbBox = New ComboBox(19) {CcL1VOn_CmbBox, CcL2VOn_CmbBox, CcL3VOn_CmbBox, CcL4VOn_CmbBox, CcL5VOn_CmbBox, CcL6VOn_CmbBox, CcVLVOn_CmbBox, CcOLVOn_CmbBox, CcORVOn_CmbBox, CcF1VOn_CmbBox, CcF2VOn_CmbBox, CcB1VOn_CmbBox, CcB2VOn_CmbBox, CcC1VOn_CmbBox, CcC2VOn_CmbBox, CcC3VOn_CmbBox, CcC4VOn_CmbBox, CcC5VOn_CmbBox, CcXpdlVOn_CmbBox, CcMTVOn_CmbBox}
        SelectGCcVOff_CmbBox = New ComboBox(19) {CcL1VOff_CmbBox, CcL2VOff_CmbBox, CcL3VOff_CmbBox, CcL4VOff_CmbBox, CcL5VOff_CmbBox, CcL6VOff_CmbBox, CcVLVOff_CmbBox, CcOLVOff_CmbBox, CcORVOff_CmbBox, CcF1VOff_CmbBox, CcF2VOff_CmbBox, CcB1VOff_CmbBox, CcB2VOff_CmbBox, CcC1VOff_CmbBox, CcC2VOff_CmbBox, CcC3VOff_CmbBox, CcC4VOff_CmbBox, CcC5VOff_CmbBox, CcXpdlVOff_CmbBox, CcMTVOff_CmbBox}
        SelectUtilMenu_CmbBox = New ComboBox(18) {UtilOpMode_CmbBox, UtilClickless_CmbBox, UtilHoldBankDown_CmbBox, UtilMutePosition_CmbBox, UtilMaxBankNum_CmbBox, UtilDupPcSend_CmbBox, UtilTempoSyncWith_CmbBox, UtilTempoSyncTime_CmbBox, UtilXpdlRate_CmbBox, UtilFs1_CmbBox, UtilFs2_CmbBox, UtilIsoOutSource_CmbBox, UtilLp8Return_CmbBox, UtilLp9Return_CmbBox, UtilLp9SendSprit_CmbBox, UtilGlobalPreset_CmbBox, UtilLpOnMute_CmbBox, UtilDisplayBpm_CmbBox, UtilGroupSelect_CmbBox}

        ' All four image arrays are parallel. Index n is the same loop in its plain, S, D and SD
        ' forms.
        SelectLp_Image = New Image(7) {My.Resources.L1, My.Resources.L2, My.Resources.L3, My.Resources.L4, My.Resources.L5, My.Resources.L6, My.Resources.VL, My.Resources.BM}
        SelectLpS_Image = New Image(7) {My.Resources.L1S, My.Resources.L2S, My.Resources.L3S, My.Resources.L4S, My.Resources.L5S, My.Resources.L6S, My.Resources.VLS, My.Resources.BMS}
        SelectLpD_Image = New Image(7) {My.Resources.L1D, My.Resources.L2D, My.Resources.L3D, My.Resources.L4D, My.Resources.L5D, My.Resources.L6D, My.Resources.VLD, My.Resources.BMD}
        SelectLpSD_Image = New Image(7) {My.Resources.L1SD, My.Resources.L2SD, My.Resources.L3SD, My.Resources.L4SD, My.Resources.L5SD, My.Resources.L6SD, My.Resources.VLSD, My.Resources.BMSD}

        Guitar_PB.Image = My.Resources.guitar

        Signal0000_PB.Image = My.Resources.Mono0
        Signal0100_PB.Image = My.Resources.Mono0
        Signal0200_PB.Image = My.Resources.Mono0
        Signal0300_PB.Image = My.Resources.Mono0
        Signal0400_PB.Image = My.Resources.Mono0
        Signal0500_PB.Image = My.Resources.Mono0
        Signal0600_PB.Image = My.Resources.Mono0
        Signal0700_PB.Image = My.Resources.Mono0
        Signal0800_PB.Image = My.Resources.Mono0

        ComboBox_Ini()

        InitialLoad()
        ArrangeData()
        InitialDisplay()

        ' TabPage5 exists on the form but is never shown.
        TabControl1.TabPages.Remove(TabPage5)

        ' SysExType is 0 here and after NewTool. The save prompts are skipped only when both it
        ' and ChangeCheck are 0.
        SysExType = 0

    End Sub

    Private Sub MINComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MINComboBox.SelectedIndexChanged

        MidiInDeviceNameSet(MINComboBox.Text)
        ' Once a real device is chosen, the list is locked for the rest of the session. Choosing
        ' "None" keeps it open.
        If MINComboBox.SelectedIndex >= 1 Then
            MINComboBox.Enabled = False
        End If

    End Sub

    Private Sub MOUTComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MOUTComboBox.SelectedIndexChanged

        MidiOutDeviceNameSet(MOUTComboBox.Text)
        If MOUTComboBox.SelectedIndex >= 1 Then
            MOUTComboBox.Enabled = False
        End If

    End Sub

    Sub SendMidiMessageLong(ByVal hMidi As Integer, ByVal bArr() As Byte)

    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewToolStripMenuItem.Click

        Dim YNCancelMsgResult As Integer

        ' ChangeCheck is read right after this call, so it must run first.
        SysExChange()

        If (ChangeCheck = 0 And SysExType = 0) Then
            YNCancelMsgResult = 0
        Else
            YNCancelMsgResult = MsgBox("                       Do you want to save?", MsgBoxStyle.YesNoCancel, "WARNING")
        End If

        ' The MsgBox result is mapped to 1, 2 or 3 so that 0 keeps its meaning of "nothing to
        ' save, no prompt shown".
        If (YNCancelMsgResult = vbYes) Then
            YNCancelMsgResult = 1
        ElseIf (YNCancelMsgResult = vbNo) Then
            YNCancelMsgResult = 2
        ElseIf (YNCancelMsgResult = vbCancel) Then
            YNCancelMsgResult = 3
        End If

        If (YNCancelMsgResult = 0 Or YNCancelMsgResult = 2) Then
            NewTool()
        ElseIf (YNCancelMsgResult = 1) Then
            If SaveAsTool() Then NewTool()
        Else
            Exit Sub
        End If

    End Sub

    Sub NewTool()

        InitialLoad()
        ArrangeData()
        InitialDisplay()
        SysExType = 0

    End Sub


    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveToolStripMenuItem.Click

        MakeOutputFile()
        ' Writes over the last file opened or saved, with no dialog. The menu item starts
        ' disabled.
        File.WriteAllBytes(OpenFileName, OutBuffer)

    End Sub

    Private Sub ToEFXLEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToEFXLEToolStripMenuItem.Click

        If (MOUTComboBox.SelectedIndex = 0) Then
            MessageBox.Show("    Select a MIDI OUT device !!!", "ERROR")
            Exit Sub
        End If

        If MsgBox("The SELVONEX-LE must be in SETUP->UTILITY->MIDI SYSEX DATA." + Chr(13) + Chr(10) + "The SELVONEX-LE data will be changed. Do you want to continue?", MsgBoxStyle.YesNo, "WARNING") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' OutBuffer must be rebuilt from the current edit before Form4 opens.
        MakeOutputFile()

        Form4.Show()
        Form4.TopMost = True
        ' The tab pages and menu are disabled so the edit cannot change while Form4 is open.
        TabControl1.Enabled = False
        MenuStrip1.Enabled = False

    End Sub

    Private Sub FromEFXLEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FromEFXLEToolStripMenuItem.Click

        If (MOUTComboBox.SelectedIndex = 0 Or MINComboBox.SelectedIndex = 0) Then
            MessageBox.Show("     Select a MIDI IN / OUT device !!!", "ERROR")
            Exit Sub
        End If

        SysExChange()

        ' Both branches make the same call; only the warning text differs.
        If (ChangeCheck = 1) Then
            If MsgBox("The SELVONEX-LE must be in SETUP->UTILITY->MIDI SYSEX DATA." + Chr(13) + Chr(10) + "The current edit will be changed. Do you want to continue?", MsgBoxStyle.YesNo, "WARNING") = MsgBoxResult.No Then
                Exit Sub
            End If
            FromLE_MIDI()
        Else
            If MsgBox("The SELVONEX-LE must be in SETUP->UTILITY->MIDI SYSEX DATA." + Chr(13) + Chr(10) + "Do you want to continue?", MsgBoxStyle.YesNo, "WARNING") = MsgBoxResult.No Then
                Exit Sub
            End If
            FromLE_MIDI()
        End If

    End Sub

    Sub FromLE_MIDI()

        Form5.Show()
        Form5.TopMost = True
        TabControl1.Enabled = False
        MenuStrip1.Enabled = False

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click

        Dim YNCancelMsgResult As Integer

        SysExChange()

        If (ChangeCheck = 0 And SysExType = 0) Then
            YNCancelMsgResult = 0
        Else
            YNCancelMsgResult = MsgBox("                       Do you want to save?", MsgBoxStyle.YesNoCancel, "WARNING")
        End If

        If (YNCancelMsgResult = vbYes) Then
            YNCancelMsgResult = 1
        ElseIf (YNCancelMsgResult = vbNo) Then
            YNCancelMsgResult = 2
        ElseIf (YNCancelMsgResult = vbCancel) Then
            YNCancelMsgResult = 3
        End If

        If (YNCancelMsgResult = 0 Or YNCancelMsgResult = 2) Then
            ExitTool()
        ElseIf (YNCancelMsgResult = 1) Then
            If SaveAsTool() Then ExitTool()
        Else
            Exit Sub
        End If

    End Sub

    Sub ExitTool()

        Me.Close()

    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveAsToolStripMenuItem.Click

        SaveAsTool()

    End Sub

    ''' <summary>Returns True once the data is written, False when the dialog is cancelled.</summary>
    Function SaveAsTool() As Boolean

        MakeOutputFile()
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Filter = "Syx Files|*.syx"
        SaveFileDialog1.Title = "Save As SysEx File"
        SaveFileDialog1.RestoreDirectory = True
        SaveFileDialog1.DefaultExt = "syx"

        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            ' OpenFile creates or truncates the chosen file. The stream is closed before
            ' WriteAllBytes writes the same path, because the open stream would hold the file.
            Dim fs As Stream = SaveFileDialog1.OpenFile()
            If (fs IsNot Nothing) Then
                OpenFileName = SaveFileDialog1.FileName
                fs.Close()
                File.WriteAllBytes(OpenFileName, OutBuffer)
                Return True
            End If
        End If
        Return False

    End Function

    ''' <summary>
    ''' Builds 512 records of 138 bytes, 70656 bytes in all. Bytes 0-6 and 137 come from FileBuffer,
    ''' bytes 7-8 hold the record index, and bytes 9-136 hold the 128 data bytes of SysExBuffer.
    ''' </summary>
    Sub MakeOutputFile()

        Dim c As Integer = 0
        Dim a1 As Integer = 0
        Dim a2 As Integer = 0

        ReDim OutBuffer(70655)

        For c = 0 To 70655
            If (a2 <= 6) Then
                OutBuffer(c) = FileBuffer(a1, a2)
            ElseIf (a2 = 7) Then
                ' The record index is split into two 7-bit values so that each byte stays below
                ' 128. For record 300, byte 7 is 2 and byte 8 is 44. The largest index, 511, gives
                ' 3 and 127.
                OutBuffer(c) = a1 \ 128
            ElseIf (a2 = 8) Then
                OutBuffer(c) = a1 Mod 128
            ElseIf (a2 >= 9) And (a2 <= 136) Then
                OutBuffer(c) = SysExBuffer(a1, a2 - 9)
            Else
                ' Only a2 = 137, the last byte of each record, reaches this branch.
                OutBuffer(c) = FileBuffer(a1, a2)
            End If
            a2 = a2 + 1
            If (a2 >= 138) Then
                a2 = 0
                a1 = a1 + 1
            End If

        Next c

    End Sub

    Private Sub UpdateFirmwareToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateFirmwareToolStripMenuItem.Click

        Dim OpenFileDialog9 As New OpenFileDialog

        If (MOUTComboBox.SelectedIndex = 0) Then
            MessageBox.Show("    Select a MIDI OUT device !!!", "ERROR")
            Exit Sub
        End If

        OpenFileDialog9.InitialDirectory = My.Application.Info.DirectoryPath

        OpenFileDialog9.Filter = "Syx Files|*.syx"

        OpenFileDialog9.Title = "Open SysEx File"

        OpenFileDialog9.RestoreDirectory = True

        If (OpenFileDialog9.ShowDialog() = DialogResult.OK) Then
            OpenFirmwareFileName = OpenFileDialog9.FileName
            ' The firmware buffers must be filled before Form3 is shown.
            ArrangeFirmware(OpenFirmwareFileName)
            Form3.Show()
            Form3.TopMost = True
            TabControl1.Enabled = False
            MenuStrip1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Splits a firmware .syx file into one row per SysEx message. Each row ends at the 247 (F7)
    ''' end-of-exclusive byte.
    ''' </summary>
    Sub ArrangeFirmware(ByVal S_FirmwareFileName As String)

        Dim c As Integer = 0
        Dim a1 As Integer = 0
        Dim a2 As Integer = 0
        Dim EOF_on As Integer = 0

        FileOpen(1, S_FirmwareFileName, OpenMode.Binary)

        ' The file is closed even when a read passes its end.
        Try
            For c = 0 To 1000000

                Dim _Data As Byte

                ' In Binary mode, each FileGet into a Byte reads exactly one byte.
                FileGet(1, _Data)

                FirmwareBuffer(a1, a2) = _Data

                If (_Data = 247) Then
                    ' A row whose bytes 13 and 14 are 48 and 49 is the last row read. Bytes after it
                    ' are ignored.
                    If FirmwareBuffer(a1, 13) = 48 And FirmwareBuffer(a1, 14) = 49 Then
                        EOF_on = 1
                    End If
                    ' Stores the position of the 247 byte, which is the row length minus one. A
                    ' 20-byte message stores 19.
                    FirmwareRow(a1) = a2 ' syx each line
                    a1 = a1 + 1
                    a2 = 0
                Else
                    a2 = a2 + 1
                End If

                If (EOF_on = 1) Then
                    Exit For
                End If

            Next c
        Finally
            FileClose(1)
        End Try

        ' a1 was already advanced past the final row, so this is the index of that row.
        FirmwareLine = a1 - 1

    End Sub


End Class
