Imports System.IO
Imports ElviNix

''' <summary>
''' Jobs 13-16, through the MIDI stand-in of stubs/Midi, whose unit keeps its memory in
''' MIDI_STANDIN_DIR.
''' </summary>
Public Class MidiTests
    ''' <summary>
    ''' Each instance of the test class gets its own new, empty folder under the temp path, so the
    ''' unit's files (unit.syx, firmware.syx) start out absent.
    ''' </summary>
    Private ReadOnly Unit As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Public Sub New()
        ' This is set in the constructor, before any test body opens a device, so the unit keeps
        ' its memory in this instance's folder.
        Environment.SetEnvironmentVariable("MIDI_STANDIN_DIR", Unit)
    End Sub

    ''' <summary>The main window with the stand-in's devices chosen in the MIDI IN and OUT lists.</summary>
    Private Shared Function Connected() As Form1
        ' Index 1 picks the device entry. The lists are set only while enabled, because choosing a
        ' device disables them (as MidiJobsNeedTheirDevices checks), so a window kept from an
        ' earlier test keeps its connection.
        Dim main As Form1 = Ui.Editor()
        If main.MINComboBox.Enabled Then main.MINComboBox.SelectedIndex = 1
        If main.MOUTComboBox.Enabled Then main.MOUTComboBox.SelectedIndex = 1
        main.NewTool()
        Return main
    End Function

    Private Shared Sub WaitUntilEnabled(ByVal main As Form1)
        ' A job disables the tabs and the menu while it runs. Both being enabled again marks the
        ' job as finished, and And evaluates both on each poll.
        Ui.WaitFor(Function() main.TabControl1.Enabled And main.MenuStrip1.Enabled)
    End Sub

    <Fact>
    Public Sub MidiJobsNeedTheirDevices()
        Ui.Run(Sub()
                   ' restart:=True gives a window with no devices chosen, so each of the three job
                   ' clicks must fail with its device error, recorded in click order.
                   Dim main As Form1 = Ui.Editor(restart:=True)
                   main.ToEFXLEToolStripMenuItem.PerformClick()
                   main.FromEFXLEToolStripMenuItem.PerformClick()
                   main.UpdateFirmwareToolStripMenuItem.PerformClick()
                   Assert.Equal({"ERROR: Select a MIDI OUT device !!!", "ERROR: Select a MIDI IN / OUT device !!!", "ERROR: Select a MIDI OUT device !!!"}, Ui.Shown)
                   Assert.True(main.MINComboBox.Enabled And main.MOUTComboBox.Enabled)
                   main.MINComboBox.SelectedIndex = 1
                   main.MOUTComboBox.SelectedIndex = 1
                   ' Choosing both devices disables both lists, so a connection is made only once
                   ' per window.
                   Assert.False(main.MINComboBox.Enabled Or main.MOUTComboBox.Enabled)
                   Assert.Equal("Stand-in MIDI In", mdlMidi.MidiGetDeviceNameInput())
                   Assert.Equal("Stand-in MIDI Out", mdlMidi.MidiGetDeviceNameOutput())
               End Sub)
    End Sub

    <Fact>
    Public Sub DumpSendsWhatSaveAsWrites()
        Ui.Run(Sub()
                   Dim main As Form1 = Connected()
                   FileMenuTests.TypeTitle(main, "DUMPED")
                   Dim saved As String = Path.Combine(Unit, "saved.syx")
                   ' The path is queued before the click so the Save As file dialog takes it; the
                   ' "Yes" queued below answers the dump's confirmation box.
                   Ui.Answers.Enqueue(saved)
                   main.SaveAsToolStripMenuItem.PerformClick()
                   Ui.Answers.Enqueue("Yes")
                   main.ToEFXLEToolStripMenuItem.PerformClick()
                   WaitUntilEnabled(main)
                   ' After the dump, the unit's memory file must match the saved file byte for
                   ' byte.
                   Assert.Equal(File.ReadAllBytes(saved), File.ReadAllBytes(Path.Combine(Unit, "unit.syx")))
               End Sub)
    End Sub

    <Fact>
    Public Sub DumpCancelStopsAfterTheCurrentRecord()
        Ui.Run(Sub()
                   Dim main As Form1 = Connected()
                   Dim unitFile As String = Path.Combine(Unit, "unit.syx")
                   Dim cancel As New Windows.Forms.Timer With {.Interval = 20}
                   AddHandler cancel.Tick, Sub()
                                               ' The timer polls every 20 ms and presses Cancel
                                               ' once the unit holds at least three 138-byte
                                               ' records (414 bytes). It stops first so Cancel is
                                               ' clicked only once.
                                               If File.Exists(unitFile) AndAlso New FileInfo(unitFile).Length >= 3 * 138 Then
                                                   cancel.Stop()
                                                   Global.ElviNix.My.MyProject.Forms.Form4.DumpCancel_Btn.PerformClick()
                                               End If
                                           End Sub
                   cancel.Start()
                   Ui.Answers.Enqueue("Yes")
                   main.ToEFXLEToolStripMenuItem.PerformClick()
                   WaitUntilEnabled(main)
                   Dim sent As Long = New FileInfo(unitFile).Length
                   ' The dump may finish the record in progress and a few more before Cancel takes
                   ' effect, so 3 to 10 records (414 to 1380 bytes) pass, but a partial record
                   ' never does.
                   Assert.InRange(sent, 3 * 138, 10 * 138)
                   Assert.Equal(0, sent Mod 138)
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadShowsTheUnitsDataAndRefusesBadOrPartialData()
        Ui.Run(Sub()
                   Dim main As Form1 = Connected()
                   ' Cancel while the unit sends nothing ends the read: what the unit sends later
                   ' is not taken in.
                   Ui.Answers.Enqueue("Yes")
                   main.FromEFXLEToolStripMenuItem.PerformClick()
                   Dim waiting As Form5 = Global.ElviNix.My.MyProject.Forms.Form5
                   ' Timer2 running marks the waiting form as listening, and Cancel is pressed
                   ' while nothing has arrived yet.
                   Ui.WaitFor(Function() waiting.Timer2.Enabled)
                   waiting.LoadCancel_Btn.PerformClick()
                   WaitUntilEnabled(main)
                   Dim image As Byte() = FileMenuTests.FactoryImage(main, "FROM UNIT")
                   Dim unitFile As String = Path.Combine(Unit, "unit.syx")
                   File.WriteAllBytes(unitFile, image)
                   ' A message written after the cancelled read must get no result back, showing
                   ' the earlier read is not still taking data in.
                   mdlMidi.MidiWriteEx({&HF0, 0, &H21, 6, 0, 6, &H10, &HF7})
                   Assert.Equal(0, mdlMidi.MidiReadExGetResultSize())

                   ' The text goes at byte 361*138+9+48 = 49875, and the byte at 511*138+9+9 =
                   ' 70536 becomes 2; the song list and the FS1 box are expected to show them
                   ' after the load.
                   Text.Encoding.ASCII.GetBytes("UNIT SONG   ").CopyTo(image, 361 * 138 + 9 + 48)
                   image(511 * 138 + 9 + 9) = 2
                   File.WriteAllBytes(unitFile, image)
                   Ui.Answers.Enqueue("Yes")
                   main.FromEFXLEToolStripMenuItem.PerformClick()
                   WaitUntilEnabled(main)
                   Assert.Equal(" BK01 PRST1 : FROM UNIT   ", main.List_Preset.Items(0))
                   Assert.Equal(" SONG 01 : UNIT SONG   ", main.List_Song.Items(0))
                   Assert.Equal("REV LATCH", main.UtilFs1_CmbBox.Text)

                   ' Two bad loads follow: first a changed first byte, then only the first 100
                   ' records (13800 bytes). Each must fail with its own error, answered OK, and
                   ' leave the lists as they were.
                   image(0) = &HF1
                   File.WriteAllBytes(unitFile, image)
                   Ui.Answers.Enqueue("Yes")
                   Ui.Answers.Enqueue("OK")
                   main.FromEFXLEToolStripMenuItem.PerformClick()
                   WaitUntilEnabled(main)
                   File.WriteAllBytes(unitFile, image.Take(100 * 138).ToArray())
                   Ui.Answers.Enqueue("Yes")
                   Ui.Answers.Enqueue("OK")
                   main.FromEFXLEToolStripMenuItem.PerformClick()
                   WaitUntilEnabled(main)
                   ' Only ERROR entries are compared, since the Yes confirmations are recorded in
                   ' Shown as well.
                   Assert.Equal({"ERROR: Invalid Data !!!", "ERROR: No more incoming MIDI messages !!!"}, Ui.Shown.Where(Function(s) s.StartsWith("ERROR")))
                   Assert.Equal(" BK01 PRST1 : FROM UNIT   ", main.List_Preset.Items(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub FirmwareRowsAreSentUpToTheLastRow()
        Ui.Run(Sub()
                   Dim main As Form1 = Connected()
                   Dim rows As New List(Of Byte())
                   For row As Integer = 0 To 4
                       ' Five 20-byte rows, each framed by &HF0 and &HF7, with the other bytes set
                       ' to (row*7+i) Mod 128; for example, row 2 byte 5 is 19.
                       Dim bytes As Byte() = Enumerable.Range(0, 20).Select(Function(i) CByte((row * 7 + i) Mod 128)).ToArray()
                       bytes(0) = &HF0
                       bytes(19) = &HF7
                       ' Only row 3 carries 48 and 49 at positions 13 and 14. The assertion
                       ' expects rows 0 to 3 sent and row 4 not, so that row is taken as the last.
                       bytes(13) = If(row = 3, 48, 0)
                       bytes(14) = If(row = 3, 49, 0)
                       rows.Add(bytes)
                   Next
                   Dim firmware As String = Path.Combine(Unit, "update.syx")
                   File.WriteAllBytes(firmware, rows.SelectMany(Function(r) r).ToArray())
                   Ui.Answers.Enqueue(firmware)
                   main.UpdateFirmwareToolStripMenuItem.PerformClick()
                   ' A second UPDATE click during the transfer starts no second transfer.
                   Dim update As Form3 = Global.ElviNix.My.MyProject.Forms.Form3
                   ' About 20 ms after the first UPDATE click, while the transfer runs, this timer
                   ' clicks UPDATE again; the file must still hold rows 0 to 3 exactly once.
                   Dim again As New Windows.Forms.Timer With {.Interval = 20}
                   AddHandler again.Tick, Sub()
                                              again.Stop()
                                              update.UpdateDump_Btn.PerformClick()
                                          End Sub
                   again.Start()
                   update.UpdateDump_Btn.PerformClick()
                   WaitUntilEnabled(main)
                   Assert.Equal(rows.Take(4).SelectMany(Function(r) r), File.ReadAllBytes(Path.Combine(Unit, "firmware.syx")))
               End Sub)
    End Sub
End Class
