''' <summary>
''' Sends a 70,656-byte MIDI dump from OutBuffer as 512 blocks of 138 bytes, then closes the form
''' and re-enables Form1's tabs and menu. Timer6 fires once after load to start the dump, and Timer7
''' redraws the progress bar from ProcessPercent while the dump runs. The cancel button sets
''' ProcessCancel, which the send loop checks after each block.
''' </summary>
Public Class Form4
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer6.Start()
        DumpProgressBar.Value = 0
        ProcessCancel = 0
    End Sub
    Public Sub DumpExe()
        Dim I As Integer
        Dim J As Integer

        ' 512 blocks of 138 bytes cover OutBuffer indexes 0 to 70655.
        For I = 0 To 512 - 1
            OutBufferS = New Byte(137) {}
            For J = 0 To 138 - 1
                OutBufferS(J) = OutBuffer(I * 138 + J)
            Next J
            MidiWriteEx(OutBufferS)
            ' DoEvents lets Timer7 ticks and cancel clicks run during the loop, and the 60 ms
            ' sleep spaces out the blocks.
            System.Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(60)
            ProcessPercent = I
            If ProcessCancel = 1 Then
                Exit For
            End If
        Next I
        ' Clearing the flag here keeps a cancel from carrying over to the next dump or load.
        ProcessCancel = 0
        DumpProgressBar.Value = 0
        Timer7.Stop()
        Form1.TabControl1.Enabled = True
        Form1.MenuStrip1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        Dim Percent As Integer
        ' Block index 240 gives 50 percent and 480 gives 100, while 511 gives 106, which the clamp
        ' holds at 100.
        Percent = (ProcessPercent * 50) \ (240)
        If Percent >= 100 Then
            Percent = 100
        End If
        DumpProgressBar.Value = Percent
    End Sub

    Private Sub DumpCancel_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DumpCancel_Btn.Click
        ProcessCancel = 1

    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        Timer6.Stop()
        Timer7.Start()
        DumpExe()
    End Sub
End Class
