' Runs a firmware update dialog: on load, Timer3 fills the progress bar and Timer4 then clears it
' and shows Label173. The update button sends each buffered firmware row over MIDI while Timer5
' turns the shared row index into a percentage. Shared flags UpdateClick and ProcessCancel let the
' cancel button stop a running send loop.
Option Explicit On 
Imports System.Threading

Public Class Form3


    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Label173.Visible = False

        Timer3.Start()
        UpdateProgressBar.Value = 0


    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Timer3.Stop()
        UpdateProgressBar.Value = 100
        Timer4.Start()

    End Sub


    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick

        Timer4.Stop()
        UpdateProgressBar.Value = 0
        Label173.Visible = True
    End Sub

    Private Sub UpdateDump_Btn_Click(sender As Object, e As EventArgs) Handles UpdateDump_Btn.Click
        Dim i As Integer
        Dim j As Integer
        Dim cnt As Integer
        Dim Buf() As Byte


        ' A click while a transfer runs, dispatched by its DoEvents, starts no second transfer.
        If UpdateClick = 1 Then Exit Sub



        Label173.Visible = False
        Percent_Label.Text = ""
        UpdateProgressBar.Value = 0

        UpdateClick = 1  '일리걸 사용자 요구사항을 막기위해
        Application.DoEvents()
        Timer5.Start()  'percent cnt 로 퍼센트 기능을 ..

        For i = 0 To FirmwareLine
            cnt = FirmwareRow(i)

            ' ReDim takes the upper bound, so Buf holds cnt+1 bytes, indices 0 through cnt.
            ReDim Buf(cnt)
            For j = 0 To cnt
                Buf(j) = FirmwareBuffer(i, j)
            Next
            mdlMidi.MidiWriteEx(Buf)
            ' DoEvents lets Cancel clicks and Timer5 ticks run between rows, and Sleep spaces the
            ' writes.
            Application.DoEvents()
            Thread.Sleep(60)
            ProcessPercent = i  '퍼센트 표시
            ' Cancel is checked only after a row is fully sent; the jump skips remaining rows but
            ' still runs the shared cleanup.
            If ProcessCancel = 1 Then GoTo PROCESS_CANCEL
        Next i
PROCESS_CANCEL:
        ProcessCancel = 0
        UpdateClick = 0
        UpdateProgressBar.Value = 0
        Percent_Label.Text = ""
        Timer5.Stop()
        Form1.TabControl1.Enabled = True
        Form1.MenuStrip1.Enabled = True
        Me.Close()
    End Sub


    Private Sub UpdateCancel_Btn_Click(sender As Object, e As EventArgs) Handles UpdateCancel_Btn.Click
        If UpdateClick = 1 Then
            ' During a transfer only the flag is set, and the send loop performs the cleanup and
            ' closes the form.
            ProcessCancel = 1 '취소
        Else
            ProcessCancel = 0
            UpdateClick = 0
            UpdateProgressBar.Value = 0
            Percent_Label.Text = ""
            Timer5.Stop()
            Form1.TabControl1.Enabled = True
            Form1.MenuStrip1.Enabled = True
            Me.Close()


        End If
    End Sub

    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick   '퍼센트 
        Dim Pre As Integer

        ' With FirmwareLine 200, row 100 gives 10100\200 = 50; row 200 gives 101, clamped below to
        ' 100.
        Pre = (ProcessPercent * 101) \ FirmwareLine
        If Pre >= 100 Then Pre = 100
        UpdateProgressBar.Value = Pre
        If Pre <= 9 Then
            Percent_Label.Text = "  " & Pre & " %"
        ElseIf Pre >= 10 And Pre <= 99 Then
            Percent_Label.Text = " " & Pre & " %"
        Else
            Percent_Label.Text = Pre & " %"

        End If

    End Sub

End Class
