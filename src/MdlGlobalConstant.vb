' Declares the program's shared state in one module with no methods: byte buffers, preset and MIDI
' setting tables, progress and status counters, and slots for arrays of form controls and images.
' Every member is Public and module-level, so all code in the project reads and writes the same
' single copy, and nothing here coordinates that access. Visual Basic array bounds are inclusive,
' so each dimension holds one more element than the number written.
Imports System.Drawing

Module MdlGlobalConstant


    ''' <summary>
    ''' Has 513 rows by 139 columns, so 513 × 139 = 71,307 bytes. FileBufferTest has the same shape,
    ''' so the two line up element by element.
    ''' </summary>
    Public FileBuffer(512, 138) As Byte
    Public FileBufferTest(512, 138) As Byte
    ''' <summary>
    ''' Has 513 × 129 bytes, one column narrower than FileBuffer. SysExBufferOld has the same shape.
    ''' </summary>
    Public SysExBuffer(512, 128) As Byte
    Public SysExBufferOld(512, 128) As Byte

    ''' <summary>
    ''' Holds indexes 0 to 27009, which is 27,010 bytes.
    ''' </summary>
    Public BY_buff(27009) As Byte

    Public ProcessPercent As Integer
    Public FirmwareLine As Integer
    Public LineStatus As Integer


    Public SndBF1 As Integer
    Public SndBF2 As Integer
    Public SndBF3 As Integer
    Public SndBF4 As Integer
    Public SndBF5 As Integer

    Public RtnBf1 As Integer
    Public RtnBf2 As Integer
    Public RtnBf3 As Integer
    Public RtnBf4 As Integer
    Public RtnBf5 As Integer

    Public ErrorCode As Integer
    ''' <summary>
    ''' The preset tables are two-dimensional, for example PresetPc(8, 4) is 9 rows by 5 columns of
    ''' Integer. Integer fields without an initializer start at 0.
    ''' </summary>
    Public PresetPc(8, 4) As Integer
    Public PresetCc(8, 3) As Integer
    Public PresetXpdl(6) As Integer
    Public PresetBpm(2) As Integer

    Public GlobalCc(27, 4) As Integer
    Public Utility(19) As Integer

    Public ProcessCancel As Integer

    Public ChangeCheck As Integer
    Public SysExType As Integer
    Public LpStereo1(3) As Integer
    Public LpStereo2(3) As Integer

    Public SelectBit As Integer
    Public SelectAddress(2) As Integer
    Public RowLine(2) As Integer
    Public RowLineEnd(2) As Integer
    Public BfType(6) As Integer
    Public BfNumber(6) As Integer
    Public BfSpill(6) As Integer

    ''' <summary>
    ''' Declared without a size, so this array and the other control and image arrays stay Nothing
    ''' until code assigns them. Indexing one before then throws a NullReferenceException.
    ''' </summary>
    Public PB_선택() As System.Windows.Forms.CheckBox
    Public LAB_Effectname() As System.Windows.Forms.Label
    Public PS_미디1() As System.Windows.Forms.ComboBox
    Public PS_미디2() As System.Windows.Forms.ComboBox

    Public PI_LP5_LATCHED_Memory As Integer
    Public PI_LP6_LATCHED_Memory As Integer

    Public PI_POPPing As Integer


    ''' <summary>
    ''' Holds 366 rows by 75 Integer columns, indexes 0 to 74.
    ''' </summary>
    Public GI_Bank_date(365, 74) As Integer       '프리셋 정보 2byte*73 + 1byte*1
    Public GI_현재선택_Preset_No As Integer

    Public PB_파일읽기 As Boolean = False   '사용불능
    Public PI_Bit(16, 5) As Integer
    Public PI_루프_H(65) As Integer   '루프 넘버
    Public PI_루프_L(65) As Integer

    Public PI_PC1채널_H(65) As Integer      'PC 채널 및 번호
    Public PI_PC1채널_L(65) As Integer
    Public PI_PC2채널_H(65) As Integer
    Public PI_PC2채널_L(65) As Integer

    Public PI_MIDI_chanel(16) As Integer   'CC 관련

    Public PI_CCNumber_H(10) As Integer
    Public PI_CCNumber_L(10) As Integer
    Public PI_CC_OFF_VH(10) As Integer
    Public PI_CC_OFF_VL(10) As Integer
    Public PI_CC_ON_VH(10) As Integer
    Public PI_CC_ON_VL(10) As Integer


    Public MidiInBufferSize As Integer = 0
    Public MidiInBufferSizeOld As Integer = 0

    '-------------------------------------------------------------------
    Public MidiInCh As Integer
    Public MidiOutThru As Integer

    Public IniDisplay As Integer = 0

    Public OpenFileName As String
    Public OpenFirmwareFileName As String

    Public PresetNumber As Integer = 0
    Public SongNumber As Integer = 0
    Public SetNumber As Integer = 0

    Public PresetInSong(6) As Integer
    Public SongInSet(40) As Integer

    Public PresetCopy As Integer = 0
    Public SongCopy As Integer = 0
    Public SetCopy As Integer = 0

    Public LoopOrderOrigin(2, 8) As Integer
    Public LoopOrderBf1(2, 10) As Integer
    Public LoopOrderBf2(2, 10) As Integer
    Public LoopOrderaddress(8) As Integer

    ''' <summary>
    ''' Together with FirmwareBuffer, this reserves memory when the module is first used, whether or
    ''' not firmware is loaded. FirmwareBuffer alone is 100,001 × 101 = 10,100,101 bytes.
    ''' </summary>
    Public FirmwareRow(100000) As Integer
    Public FirmwareBuffer(100000, 100) As Byte

    Public ErrorCheck As Integer

    Public SpillOver As Integer


    Public MidiInStart As Integer = 0
    Public MidiInHeaderBuffer(7) As Byte
    ''' <summary>
    ''' InBuffer and OutBuffer each hold 70,656 bytes (0 to 70655). OutBufferS holds 138.
    ''' </summary>
    Public InBuffer(70655) As Byte
    Public OutBuffer(70655) As Byte
    Public OutBufferS(137) As Byte
    ''' <summary>
    ''' Each holds 101 names at indexes 0 to 100. Code that fills these must keep its index at 100
    ''' or below, or an IndexOutOfRangeException is thrown.
    ''' </summary>
    Public GB_MIDI_Input(100) As String
    Public GB_MIDI_Output(100) As String

    Public UpdateClick As Integer

    Public ProcessIn As Integer

    Public SongBpm As Integer

    Public BitTestRetuen As Integer

    Public SelectLp_PicBox() As System.Windows.Forms.PictureBox
    Public SelectSg_PicBox() As System.Windows.Forms.PictureBox
    Public SelectIa_ChkBox() As System.Windows.Forms.CheckBox
    Public SelectPcCh_CmbBox() As System.Windows.Forms.ComboBox
    Public SelectPcMsb_CmbBox() As System.Windows.Forms.ComboBox
    Public SelectPcLsb_CmbBox() As System.Windows.Forms.ComboBox
    Public SelectPcNum_CmbBox() As System.Windows.Forms.ComboBox
    Public SelectCcCh_CmbBox() As System.Windows.Forms.ComboBox
    Public SelectCcNum_CmbBox() As System.Windows.Forms.ComboBox
    Public SelectCcVal_CmbBox() As System.Windows.Forms.ComboBox

    Public SelectXpdlP_CmbBox() As System.Windows.Forms.ComboBox
    Public SelectBpmP_CmbBox() As System.Windows.Forms.ComboBox

    Public SelectGCcCh_CmbBox() As System.Windows.Forms.ComboBox
    Public SelectGCcNum_CmbBox() As System.Windows.Forms.ComboBox
    Public SelectGCcVOn_CmbBox() As System.Windows.Forms.ComboBox
    Public SelectGCcVOff_CmbBox() As System.Windows.Forms.ComboBox

    Public SelectUtilMenu_CmbBox() As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Declared without a size like the control arrays, so every image array here is Nothing until
    ''' it is assigned.
    ''' </summary>
    Public SelectLp_Image() As Image
    Public SelectLpS_Image() As Image
    Public SelectLpD_Image() As Image
    Public SelectLpSD_Image() As Image

    Public SelectLine_Image() As Image

End Module
