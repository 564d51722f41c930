Imports Midi

Module mdlMidi

#Region "변수 선언"

    Private _sInputDeviceNameRequested As String = "" 'Midi in 원하는 디바이스 이름 , 요청하는것
    Private _sOutputDeviceNameRequested As String = "" 'Midi out 원하는 디바이스 이름.,요청하는것
    Private _bInputDeviceOpenedFlag As Boolean = False 'Midi in 열었는가
    Private _bOutputDeviceOpenedFlag As Boolean = False 'Midi out 열었는가
    Private _oInputDeviceStore As Midi.InputDevice = Nothing 'Midi in 오픈한 오브젝트
    Private _oOutputDeviceStore As Midi.OutputDevice = Nothing 'Midi out 오픈한 오브젝트

    Private _baInBuffer As Byte() = {} 'in midi data merge
    Private _sInputDeviceNameStore As String = "" 'Midi in 장비명
    Private _sOutputDeviceNameStore As String = "" 'Midi out 장비명

#End Region


#Region "함수 선언"

    'Midi 콤보 박스 설정
    Public Sub MidiInputDeviceComboSet(ByRef cboMidiIn As ComboBox)

        Dim vNextDevice As String = ""
        Dim Compare As String
        cboMidiIn.Items.Clear()
        Dim p As Integer = 0
        Dim S As Boolean
        Try
            For Each oInputDevice As Midi.InputDevice In InputDevice.InstalledDevices
                vNextDevice = oInputDevice.Name


                ' GB_MIDI_Input fits only 101 names. A 102nd device throws at this line, and the
                ' Catch ends the listing with the combo filled only up to that point.
                GB_MIDI_Input(p) = vNextDevice
                p = p + 1

                cboMidiIn.Items.Add(vNextDevice)
                Compare = vNextDevice
                S = Compare.IndexOf("iCON") >= 0 Or Compare.IndexOf("USB") >= 0
                If S = True Then
                End If
            Next

        Catch ex As Exception
        End Try

    End Sub

    Public Sub MidiOutputDeviceComboSet(ByRef cboMidiOut As ComboBox)
        Dim vNextDevice As String = ""
        Dim Compare As String
        cboMidiOut.Items.Clear()
        Dim P As Integer = 0
        Dim S As Boolean
        Try
            For Each oOutputDevice As Midi.OutputDevice In OutputDevice.InstalledDevices
                vNextDevice = oOutputDevice.Name
                cboMidiOut.Items.Add(vNextDevice)

                ' Same 101-name limit as the input list. Here the combo item is added before the
                ' array write, so the combo can hold one name more than the array.
                GB_MIDI_Output(P) = vNextDevice
                P = P + 1
                Compare = vNextDevice
                S = Compare.IndexOf("iCON") >= 0 Or Compare.IndexOf("USB") >= 0
                If S = True Then
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

    Private Sub _DeviceOpenInput()

        Dim bDeviceMatchFlag As Boolean = False

        _bInputDeviceOpenedFlag = False
        Try
            For Each oInputDevice As Midi.InputDevice In InputDevice.InstalledDevices
                ' Midi 장치 존재하는지 찾기
                If (_sInputDeviceNameRequested.Equals("None")) Then
                    ' none 인경우
                    bDeviceMatchFlag = False
                Else
                    ' The requested name matches as a substring, and the first installed device
                    ' containing it is opened. The value "None" never matches, so the flag stays
                    ' False.
                    If (oInputDevice.Name.IndexOf(_sInputDeviceNameRequested) >= 0) Then
                        ' Midi 장치 존재하는
                        bDeviceMatchFlag = True
                    End If
                End If
                If (bDeviceMatchFlag) Then
                    ' The device is stored before Open. If Open throws, _oInputDeviceStore still
                    ' refers to that device while the opened flag stays False.
                    _oInputDeviceStore = oInputDevice
                    _oInputDeviceStore.Open()
                    _bInputDeviceOpenedFlag = True

                    Exit Sub
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

    Private Sub _DeviceCloseInput()

        Try
            ' Throws when no device was ever stored. The Catch then leaves the opened flag
            ' unchanged.
            _oInputDeviceStore.Close()
            _bInputDeviceOpenedFlag = False
        Catch ex As Exception
        End Try

    End Sub

    Private Sub _DeviceOpenOutput()

        Dim bDeviceMatchFlag As Boolean = False

        _bOutputDeviceOpenedFlag = False
        Try
            For Each oOutputDevice As Midi.OutputDevice In OutputDevice.InstalledDevices
                ' Midi 장치 존재하는지 찾기
                If (_sOutputDeviceNameRequested.Equals("None")) Then
                    ' none 인경우
                    bDeviceMatchFlag = False
                Else
                    If (oOutputDevice.Name.IndexOf(_sOutputDeviceNameRequested) >= 0) Then
                        ' Midi 장치 존재하는
                        bDeviceMatchFlag = True
                    End If
                End If
                If (bDeviceMatchFlag) Then
                    _oOutputDeviceStore = oOutputDevice
                    _oOutputDeviceStore.Open()
                    _bOutputDeviceOpenedFlag = True
                    Exit Sub
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

    Private Sub _DeviceCloseOutput()

        Try
            _oOutputDeviceStore.Close()
            _bOutputDeviceOpenedFlag = False
        Catch ex As Exception
        End Try

    End Sub

    Private Sub _InBufferMerge(ByVal baMergeData As Byte())

        'merge
        Dim i1 As Integer = _baInBuffer.Length   ' count
        Try
            ' i1 was read before the resize, so it is the copy offset. For example, if 10 bytes
            ' are held and 6 arrive, the buffer grows to 16 and the new bytes land at 10 to 15.
            ' Array.Resize allocates a new array, so an array already handed out by
            ' MidiReadExGetResult does not see later data.
            Array.Resize(_baInBuffer, _baInBuffer.Length + baMergeData.Length)   'Midi in 버퍼 구성
            baMergeData.CopyTo(_baInBuffer, i1)  'Midi in 버퍼 merge


        Catch ex As Exception
        End Try

    End Sub

    ' The InputDevice.SysEx EventHandler conforms to this format
    ' for the entity passed to the event method
    Private Sub _ReceiveSysex(ByVal message As SysExMessage)
        'byte data
        Dim ba As Byte() = message.Data
        ' Every SysEx message is appended, so the buffer holds all messages received since the
        ' last MidiReadExStart, back to back.
        _InBufferMerge(ba)

    End Sub

    Public Function MidiInDeviceNameSet(ByVal sInputDeviceName As String) As Boolean
        'midi in device 존재 유무 체크 true : 존재, false : 존재하지 않음
        Dim bReturn As Boolean = True
        ' This stored name is also what MidiReadExStart opens later. The open-then-close only
        ' tests that the device exists, but _oInputDeviceStore keeps pointing at it, so
        ' MidiGetDeviceNameInput returns its name afterwards.
        _sInputDeviceNameRequested = sInputDeviceName
        _DeviceOpenInput()  'midi in open
        If (_bInputDeviceOpenedFlag = False) Then
            bReturn = False
        End If
        _DeviceCloseInput()  'midi in close

        Return bReturn
    End Function

    Public Function MidiOutDeviceNameSet(ByVal sOutputDeviceName As String) As Boolean
        'midi out device 존재 유무 체크 true : 존재, false : 존재하지 않음
        Dim bReturn As Boolean = True
        _sOutputDeviceNameRequested = sOutputDeviceName
        _DeviceOpenOutput() 'midi out open
        If (_bOutputDeviceOpenedFlag = False) Then
            bReturn = False
        End If
        _DeviceCloseOutput() 'midi out close

        Return bReturn
    End Function

    Public Function MidiGetDeviceNameInput() As String
        'midi in 디바이스 명 리턴 실패 null string
        Try
            Return _oInputDeviceStore.Name
        Catch ex As Exception
            Return ""
        End Try

    End Function

    Public Function MidiGetDeviceNameOutput() As String
        'midi out 디바이스 명 리턴 실패 null string
        Try
            Return _oOutputDeviceStore.Name     ' output devicd name
        Catch ex As Exception
            Return ""
        End Try

    End Function

    Public Function MidiReadExStart() As Boolean
        'midi in 데이터 수신 시작(sysex)

        ' midi in open, sysex entry
        Try

            ' Stopping first removes any earlier handler and closes the port, so a repeated start
            ' does not attach _ReceiveSysex twice.
            MidiReadExStop()            'midi in close

        Catch ex As Exception
        End Try

        Try
            _DeviceOpenInput() 'midi in open

            If (_bInputDeviceOpenedFlag) Then  ' midi in open 성공
                AddHandler _oInputDeviceStore.SysEx, AddressOf _ReceiveSysex  ' midi sysex inum add
                ' The buffer is cleared before StartReceiving, so nothing from an earlier session
                ' mixes with new data. Passing Nothing means no clock is used. True asks for SysEx
                ' messages to be delivered to the SysEx event.
                _baInBuffer = {}            'midi in 버퍼 구성
                _oInputDeviceStore.StartReceiving(Nothing, True)  'midi sysex 수신 시작
            End If

        Catch ex As Exception
        End Try

        ' Returns False when the requested name is "None", when no device matches, or when Open
        ' fails.
        Return _bInputDeviceOpenedFlag         'midi in open 성공 여부

    End Function

    Public Function MidiReadExStop() As Boolean 'midi in 데이터 수신 시작 중지(sysex)

        Try

            If (_bInputDeviceOpenedFlag) Then  'midi in close 성공
                _oInputDeviceStore.StopReceiving()   'midi in 수신 정지
                RemoveHandler _oInputDeviceStore.SysEx, AddressOf _ReceiveSysex   'midi in sysex event remove
                _DeviceCloseInput()  'midi in close
            End If
        Catch ex As Exception
        End Try

        ' Always returns True, even when nothing was open.
        Return True

    End Function


    Public Function MidiReadExGetResult() As Byte()              'midi in 수신 데이터 취득(sysex)

        Return _baInBuffer
    End Function


    Public Sub MidiWriteEx(ByVal baBuffer As Byte())            'midi out 데이터 전송(sysex)

        Try
            ' The output port is opened and closed on every call, a failed send included. A missing
            ' device or a send error is silent, because there is no return value.
            _DeviceOpenOutput() 'midi out open

            If (_bOutputDeviceOpenedFlag) Then 'midi out open 성공
                _oOutputDeviceStore.SendSysEx(baBuffer) 'midi out 데이터 전송

            End If

            _DeviceCloseOutput()  'midi out close

        Catch ex As Exception
            _DeviceCloseOutput()
        End Try

    End Sub

    Public Function MidiReadExGetResultSize() As Integer        'midi in 수신 데이터 취득 사이즈 확인

        ' Returns the total byte count collected since the last start, and 0 right after the
        ' start.
        Return _baInBuffer.GetLength(0)
    End Function

    Public Function MidiFileWrite(ByVal sFilePath As String, ByVal baBuffer As Byte()) As Boolean
        'midi data file write
        'baBuffer : write 대상 데이터  byte 단위
        'sFilePath : 파일 경로(폴더 경로 포함), 대소문자 구분

        Try
            ' all the data
            IO.File.WriteAllBytes(sFilePath, baBuffer)

            Return True
        Catch ex As Exception
            ' error
            MessageBox.Show(ex.Message)

            ' On failure the exception text is shown to the user before False is returned.
            Return False  ' 실패
        End Try

    End Function

    ' read all bytes from filename passed in
    Public Function MidiFileRead(ByVal sFilePath) As Byte()
        'midi data file read
        'sFilePath : 파일 경로(폴더 경로 포함), 대소문자 구분
        Try
            ' An unreadable file returns an empty array, which looks the same as an existing empty
            ' file.
            Return IO.File.ReadAllBytes(sFilePath)  ' 실패 시 0 byte data retrun
        Catch ex As Exception
            Return {}
        End Try

    End Function

#End Region

End Module


Public Class MidiEx
    Private baMidiBuffer() As Byte = {}

End Class
