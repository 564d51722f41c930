Imports System.IO
Imports System.Text
Imports ElviNix

''' <summary>Jobs 1-6 and 17: start, New, Open, Save, Save As, Exit and About.</summary>
Public Class FileMenuTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test writes its files into its own new
    ''' folder under the temporary path.
    ''' </summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    ''' <summary>Types a preset title into the title box, as the user does.</summary>
    Friend Shared Sub TypeTitle(ByVal main As Form1, ByVal title As String)
        ' The text is set first and KeyUp is raised after it, the order a typed key gives; the
        ' tests use different letter keys, so the title comes from the box's text.
        main.TxtPresetTitle.Text = title
        Ui.Raise(main.TxtPresetTitle, "OnKeyUp", New KeyEventArgs(Keys.A))
    End Sub

    Private Shared Function TitleAt(ByVal image As Byte(), ByVal record As Integer) As String
        ' Each record in a file is 138 bytes, with the 9-byte header F0 00 21 06 00 06 7F hi lo
        ' before its data, so title byte 104 of record r is at r * 138 + 113; record 359 gives
        ' 49655.
        Return Encoding.ASCII.GetString(image, record * 138 + 9 + 104, 12)
    End Function

    ''' <summary>The factory image, with preset 0's title replaced.</summary>
    Friend Shared Function FactoryImage(ByVal main As Form1, ByVal title As String) As Byte()
        ' NewTool resets the data, and MakeOutputFile then builds the whole file image in
        ' OutBuffer.
        main.NewTool()
        main.MakeOutputFile()
        ' The array is cloned so a later build of OutBuffer leaves the returned image as it is.
        Dim image As Byte() = CType(MdlGlobalConstant.OutBuffer.Clone(), Byte())
        ' Offset 113 is the title of record 0, padded to twelve characters as the editor stores
        ' it.
        Encoding.ASCII.GetBytes(title.PadRight(12)).CopyTo(image, 9 + 104)
        Return image
    End Function

    <Fact>
    Public Sub StartShowsTheFactoryData()
        Ui.Run(Sub()
                   ' restart:=True gives a new editor, so the start-up state is checked and not a
                   ' state left by other tests.
                   Dim main As Form1 = Ui.Editor(restart:=True)
                   Assert.True(main.MenuStrip1.Visible)
                   Assert.False(main.ProgressBar4.Visible)
                   Assert.Equal(3, main.TabControl1.TabPages.Count)
                   Assert.Equal(361, main.List_Preset.Items.Count)
                   Assert.Equal(" BK01 PRST1 :   BK01 PRST1", main.List_Preset.Items(0))
                   Assert.Equal(" SONG 01 :       SONG01", main.List_Song.Items(0))
                   ' Each device list starts with None, followed by the installed device names.
                   Assert.Equal({"None", "Stand-in MIDI In"}, main.MINComboBox.Items.Cast(Of String))
                   Assert.Equal({"None", "Stand-in MIDI Out"}, main.MOUTComboBox.Items.Cast(Of String))
               End Sub)
    End Sub

    <Fact>
    Public Sub NewAsksToSaveAndUndoesTheEdits()
        Ui.Run(Sub()
                   Dim main As Form1 = Ui.Editor()
                   main.NewTool()
                   TypeTitle(main, "EDITED")
                   ' Yes, then Cancel in the save dialog, keeps the edit.
                   Ui.Answers.Enqueue("Yes")
                   main.NewToolStripMenuItem.PerformClick()
                   Assert.Equal("EDITED", main.TxtPresetTitle.Text)
                   ' Shown is cleared so that only the prompt of the second New is checked.
                   Ui.Shown.Clear()
                   Ui.Answers.Enqueue("No")
                   main.NewToolStripMenuItem.PerformClick()
                   Assert.Equal({"WARNING: Do you want to save?"}, Ui.Shown)
                   ' After No, the edits are dropped and the factory title is back.
                   Assert.Equal("  BK01 PRST1", main.TxtPresetTitle.Text)
                   Assert.Equal(" BK01 PRST1 :   BK01 PRST1", main.List_Preset.Items(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenShowsAValidFileAndRefusesOthers()
        Ui.Run(Sub()
                   Dim main As Form1 = Ui.Editor()
                   Dim file As String = Path.Combine(Folder, "image.syx")
                   IO.File.WriteAllBytes(file, FactoryImage(main, "OPENED"))
                   ' The queued path answers the open dialog.
                   Ui.Answers.Enqueue(file)
                   main.OpenToolStripMenuItem.PerformClick()
                   Assert.Equal(" BK01 PRST1 : OPENED      ", main.List_Preset.Items(0))
                   Assert.True(main.SaveToolStripMenuItem.Enabled)

                   Dim good As Byte() = IO.File.ReadAllBytes(file)
                   Dim shorter As String = Path.Combine(Folder, "short.syx")
                   ' 70655 bytes is one short of the 70656 that 512 records make.
                   IO.File.WriteAllBytes(shorter, good.Take(70655).ToArray())
                   Dim badRecord As String = Path.Combine(Folder, "bad.syx")
                   ' Byte 8 of record 300 is the low part of the record number in its header, and
                   ' 45 makes it disagree with the record's place in the file.
                   good(300 * 138 + 8) = 45
                   IO.File.WriteAllBytes(badRecord, good)
                   For Each refused As String In {shorter, badRecord}
                       Ui.Answers.Enqueue(refused)
                       ' Each refused file takes its path for the dialog and then OK for the error
                       ' box.
                       Ui.Answers.Enqueue("OK")
                       main.OpenToolStripMenuItem.PerformClick()
                   Next
                   ' Only the error messages are compared, since other messages are shown as well.
                   Assert.Equal({"ERROR: Invalid Data !!!", "ERROR: Invalid Data !!!"}, Ui.Shown.Where(Function(s) s.StartsWith("ERROR")))
                   Assert.Equal(" BK01 PRST1 : OPENED      ", main.List_Preset.Items(0))

                   ' Save still writes over the file the data came from, not a refused one.
                   TypeTitle(main, "EDITED")
                   ' No answer is queued, so Save has to write to the opened file without a
                   ' dialog.
                   main.SaveToolStripMenuItem.PerformClick()
                   ' Yes, then Cancel in the save dialog, opens nothing.
                   Ui.Shown.Clear()
                   Ui.Answers.Enqueue("Yes")
                   main.OpenToolStripMenuItem.PerformClick()
                   Assert.Equal({"WARNING: Do you want to save?", "Save As SysEx File: "}, Ui.Shown)
                   Assert.Equal("EDITED      ", TitleAt(IO.File.ReadAllBytes(file), 0))
                   ' The file with the bad record still holds the bytes written before, so neither
                   ' Save nor the refused Open wrote to it.
                   Assert.Equal(good, IO.File.ReadAllBytes(badRecord))
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsAndSaveWriteTheCurrentData()
        Ui.Run(Sub()
                   Dim main As Form1 = Ui.Editor()
                   main.NewTool()
                   TypeTitle(main, "SAVED AS")
                   Dim file As String = Path.Combine(Folder, "saved.syx")
                   Ui.Answers.Enqueue(file)
                   main.SaveAsToolStripMenuItem.PerformClick()
                   Dim written As Byte() = IO.File.ReadAllBytes(file)
                   ' 512 records * 138 bytes = 70656.
                   Assert.Equal(70656, written.Length)
                   Assert.Equal("SAVED AS    ", TitleAt(written, 0))
                   Assert.Equal("  BK72 PRST5", TitleAt(written, 359))

                   ' The first answer goes to the save prompt that Open shows here, and the second
                   ' to its file dialog.
                   Ui.Answers.Enqueue("No")
                   Ui.Answers.Enqueue(file)
                   main.OpenToolStripMenuItem.PerformClick()
                   TypeTitle(main, "SAVED")
                   main.SaveToolStripMenuItem.PerformClick()
                   Assert.Equal("SAVED       ", TitleAt(IO.File.ReadAllBytes(file), 0))
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksToSaveAChange()
        Ui.Run(Sub()
                   Dim main As Form1 = Ui.Editor()
                   main.NewTool()
                   TypeTitle(main, "UNSAVED")
                   ' Yes, then Cancel in the save dialog, keeps the window open.
                   Ui.Answers.Enqueue("Yes")
                   main.ExitToolStripMenuItem.PerformClick()
                   Assert.False(main.IsDisposed)
                   Ui.Shown.Clear()
                   ' Cancel at the prompt also keeps the window, and only No lets Exit dispose it.
                   Ui.Answers.Enqueue("Cancel")
                   main.ExitToolStripMenuItem.PerformClick()
                   Assert.False(main.IsDisposed)
                   Ui.Answers.Enqueue("No")
                   main.ExitToolStripMenuItem.PerformClick()
                   Assert.Equal({"WARNING: Do you want to save?", "WARNING: Do you want to save?"}, Ui.Shown)
                   Assert.True(main.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutOpensAndClosesTheAboutBox()
        Ui.Run(Sub()
                   Dim main As Form1 = Ui.Editor()
                   main.AboutToolStripMenuItem1.PerformClick()
                   ' Form2 is reached through its My.Forms default instance, the one the menu
                   ' opens.
                   Dim about As Form2 = Global.ElviNix.My.MyProject.Forms.Form2
                   Assert.True(about.Visible)
                   ' While the About box is open the main tab control is disabled, and Button1
                   ' closing the box enables the tab control and menu again.
                   Assert.False(main.TabControl1.Enabled)
                   about.Button1.PerformClick()
                   Assert.True(about.IsDisposed)
                   Assert.True(main.TabControl1.Enabled)
                   Assert.True(main.MenuStrip1.Enabled)
               End Sub)
    End Sub
End Class
