' Stand-in for the outside MIDI library that mdlMidi.vb calls. It is not a MIDI driver: it stands
' for one unit on one input and one output device, and keeps the unit's memory in files in the
' folder that MIDI_STANDIN_DIR names (the temporary folder when it is unset):
'  - a 138-byte record F0 00 21 06 00 06 7F hi lo ... F7 that the output receives is written into
'    unit.syx at (hi * 128 + lo) * 138;
'  - the dump request F0 00 21 06 00 06 10 F7 makes the unit send, once the input is receiving,
'    each F0 ... F7 message of unit.syx in order;
'  - any other SysEx message that the output receives is appended to firmware.syx.
Imports System.IO

Public Class SysExMessage
    Public ReadOnly Data As Byte()

    Public Sub New(ByVal data As Byte())
        Me.Data = data
    End Sub
End Class

Public Delegate Sub SysExHandler(ByVal message As SysExMessage)

Public Class InputDevice
    Public Shared ReadOnly InstalledDevices As IList(Of InputDevice) = {New InputDevice()}
    Public ReadOnly Name As String = "Stand-in MIDI In"
    Public Event SysEx As SysExHandler
    Private _receiving As Boolean

    Public Sub Open()
    End Sub

    Public Sub Close()
        _receiving = False
    End Sub

    Public Sub StartReceiving(ByVal clock As Object, ByVal handleSysEx As Boolean)
        _receiving = handleSysEx
        AnswerDumpRequest()
    End Sub

    ' Sends the unit's memory, one SysEx message a record, once a dump was asked for.
    Friend Sub AnswerDumpRequest()
        If Not (_receiving And Unit.DumpRequested) Then Exit Sub
        Unit.DumpRequested = False
        Dim image As Byte() = File.ReadAllBytes(Unit.FilePath("unit.syx"))
        Dim start As Integer = 0
        For i As Integer = 0 To image.Length - 1
            If image(i) = &HF7 Then
                Dim message(i - start) As Byte
                Array.Copy(image, start, message, 0, message.Length)
                RaiseEvent SysEx(New SysExMessage(message))
                start = i + 1
            End If
        Next
    End Sub

    Public Sub StopReceiving()
        _receiving = False
    End Sub
End Class

Public Class OutputDevice
    Public Shared ReadOnly InstalledDevices As IList(Of OutputDevice) = {New OutputDevice()}
    Public ReadOnly Name As String = "Stand-in MIDI Out"

    Public Sub Open()
    End Sub

    Public Sub Close()
    End Sub

    Public Sub SendSysEx(ByVal data As Byte())
        Dim header As Byte() = {&HF0, &H0, &H21, &H6, &H0, &H6}
        Dim forUnit As Boolean = data.Length >= 8 AndAlso data.Take(6).SequenceEqual(header)
        If forUnit AndAlso data.Length = 138 AndAlso data(6) = &H7F Then
            Using unitFile As New FileStream(Unit.FilePath("unit.syx"), FileMode.OpenOrCreate)
                unitFile.Position = (data(7) * 128 + data(8)) * 138
                unitFile.Write(data, 0, data.Length)
            End Using
        ElseIf forUnit AndAlso data.Length = 8 AndAlso data(6) = &H10 AndAlso data(7) = &HF7 Then
            Unit.DumpRequested = True
            For Each device As InputDevice In InputDevice.InstalledDevices
                device.AnswerDumpRequest()
            Next
        Else
            Using firmwareFile As New FileStream(Unit.FilePath("firmware.syx"), FileMode.Append)
                firmwareFile.Write(data, 0, data.Length)
            End Using
        End If
    End Sub
End Class

Friend Module Unit
    Public DumpRequested As Boolean

    Public Function FilePath(ByVal name As String) As String
        Dim folder As String = Environment.GetEnvironmentVariable("MIDI_STANDIN_DIR")
        If String.IsNullOrEmpty(folder) Then folder = Path.GetTempPath()
        Return Path.Combine(folder, name)
    End Function
End Module
