''' <summary>
''' Requests a bulk data dump over MIDI and collects the reply, then hands it to Form1 for checking
''' and display. Timer1 fires once after load to send the request and start reading. Timer2 polls
''' the input size and ends in one of three ways: the input stalls, the full 70,656 bytes arrive, or
''' the user cancels. Each way stops reading, re-enables Form1's tabs and menu, and closes the form.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
        LoadProgressBar.Value = 0
        MidiInStart = 0
        ProcessCancel = 0

    End Sub
    Public Sub LoadExe()
        ' The 8-byte SysEx request is copied into the shared MidiInHeaderBuffer as bytes before it
        ' is sent.
        Dim SysExDataRequestMessage As Integer() = {&HF0, &H0, &H21, &H6, &H0, &H6, &H10, &HF7}
        Dim I As Integer

        ' Resetting these counters means the stall check only compares sizes from this load.
        MidiInBufferSize = 0
        MidiInBufferSizeOld = 0
        MidiInStart = 0

        MidiInHeaderBuffer = New Byte(7) {}
        For I = 0 To 8 - 1
            MidiInHeaderBuffer(I) = CByte(SysExDataRequestMessage(I))
        Next I
        mdlMidi.MidiWriteEx(MidiInHeaderBuffer)
        System.Windows.Forms.Application.DoEvents()

        Timer2.Start()
        mdlMidi.MidiReadExStart()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Timer2.Start()
        LoadExe()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim I As Integer

        MidiInBufferSize = mdlMidi.MidiReadExGetResultSize()
        ' 6,700 received bytes give 10 percent, and 67,000 bytes already give 100, so the clamp
        ' holds the bar at 100 near the end.
        I = CInt(Int(MidiInBufferSize * 10 / 6700))
        If I >= 100 Then
            I = 100
        End If
        LoadProgressBar.Value = I


        If MidiInBufferSize > 0 Then
            MidiInStart = 1
        End If
        ' Once any bytes have arrived, an unchanged size between two ticks counts as a stall.
        ' Before the first byte, the form waits with no time limit until cancel.
        If MidiInStart = 1 And MidiInBufferSize = MidiInBufferSizeOld Then
            Timer2.Stop()
            System.Windows.Forms.MessageBox.Show("No more incoming MIDI messages !!!", "ERROR")

            Call mdlMidi.MidiReadExStop()
            LoadProgressBar.Value = 0
            Timer2.Stop()
            Form1.TabControl1.Enabled = True
            Form1.MenuStrip1.Enabled = True
            Me.Close()


        ElseIf MidiInBufferSize >= 70656 Then
            Timer2.Stop()

            ' 70,656 bytes is 512 blocks of 138, the same size that Form4 sends.
            InBuffer = mdlMidi.MidiReadExGetResult()
            Call Form1.CheckInput()
            ' CheckInput sets ErrorCheck. It is reset to 0 here so the next load starts without
            ' the error.
            If ErrorCheck = 0 Then
                Call Form1.ArrangeData()
                Call Form1.InitialDisplay()
                SysExType = 1
            Else
                ErrorCheck = 0
                System.Windows.Forms.MessageBox.Show("       Invalid Data !!!", "ERROR")
            End If


            Call mdlMidi.MidiReadExStop()
            LoadProgressBar.Value = 0
            Timer2.Stop()
            Form1.TabControl1.Enabled = True
            Form1.MenuStrip1.Enabled = True
            Me.Close()

        ElseIf ProcessCancel = 1 Then
            ProcessCancel = 0
            Call mdlMidi.MidiReadExStop()
            LoadProgressBar.Value = 0
            Timer2.Stop()
            Form1.TabControl1.Enabled = True
            Form1.MenuStrip1.Enabled = True
            Me.Close()

        Else
            ' The size is stored for the stall comparison on the next tick.
            MidiInBufferSizeOld = MidiInBufferSize
        End If

    End Sub

    Private Sub LoadCancel_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCancel_Btn.Click
        ProcessCancel = 1
    End Sub

End Class
