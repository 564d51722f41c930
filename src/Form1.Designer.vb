<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.UpdateFirmwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToEFXLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FromEFXLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MINComboBox = New System.Windows.Forms.ComboBox()
        Me.MOUTComboBox = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PresetCopy_Btn = New System.Windows.Forms.Button()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.PresetCopy_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Order0800_PB = New System.Windows.Forms.PictureBox()
        Me.Order0801_PB = New System.Windows.Forms.PictureBox()
        Me.Order0802_PB = New System.Windows.Forms.PictureBox()
        Me.Guitar_PB = New System.Windows.Forms.PictureBox()
        Me.SpillOverBtn = New System.Windows.Forms.Button()
        Me.LeftShiftBtn = New System.Windows.Forms.Button()
        Me.MixBtn = New System.Windows.Forms.Button()
        Me.RightShiftBtn = New System.Windows.Forms.Button()
        Me.Signal0802_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0801_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0800_PB = New System.Windows.Forms.PictureBox()
        Me.Order0702_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0702_PB = New System.Windows.Forms.PictureBox()
        Me.Order0701_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0701_PB = New System.Windows.Forms.PictureBox()
        Me.Order0700_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0700_PB = New System.Windows.Forms.PictureBox()
        Me.Order0602_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0602_PB = New System.Windows.Forms.PictureBox()
        Me.Order0601_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0601_PB = New System.Windows.Forms.PictureBox()
        Me.Order0600_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0600_PB = New System.Windows.Forms.PictureBox()
        Me.Order0502_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0502_PB = New System.Windows.Forms.PictureBox()
        Me.Order0501_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0501_PB = New System.Windows.Forms.PictureBox()
        Me.Order0500_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0500_PB = New System.Windows.Forms.PictureBox()
        Me.Order0402_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0402_PB = New System.Windows.Forms.PictureBox()
        Me.Order0401_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0401_PB = New System.Windows.Forms.PictureBox()
        Me.Order0400_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0400_PB = New System.Windows.Forms.PictureBox()
        Me.Order0302_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0302_PB = New System.Windows.Forms.PictureBox()
        Me.Order0301_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0301_PB = New System.Windows.Forms.PictureBox()
        Me.Order0300_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0300_PB = New System.Windows.Forms.PictureBox()
        Me.Order0202_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0202_PB = New System.Windows.Forms.PictureBox()
        Me.Order0201_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0201_PB = New System.Windows.Forms.PictureBox()
        Me.Order0200_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0200_PB = New System.Windows.Forms.PictureBox()
        Me.Order0102_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0102_PB = New System.Windows.Forms.PictureBox()
        Me.Order0101_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0101_PB = New System.Windows.Forms.PictureBox()
        Me.Order0100_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0100_PB = New System.Windows.Forms.PictureBox()
        Me.Order0002_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0002_PB = New System.Windows.Forms.PictureBox()
        Me.Order0001_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0001_PB = New System.Windows.Forms.PictureBox()
        Me.Order0000_PB = New System.Windows.Forms.PictureBox()
        Me.Signal0000_PB = New System.Windows.Forms.PictureBox()
        Me.PresetXpdlPanel = New System.Windows.Forms.Panel()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.XpdlPBeg_CmbBox = New System.Windows.Forms.ComboBox()
        Me.XpdlPMin_CmbBox = New System.Windows.Forms.ComboBox()
        Me.XpdlPNum_CmbBox = New System.Windows.Forms.ComboBox()
        Me.XpdlPMax_CmbBox = New System.Windows.Forms.ComboBox()
        Me.XpdlPSel_CmbBox = New System.Windows.Forms.ComboBox()
        Me.XpdlPCh_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.PresetBpmPanel = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.BpmPSel_CmbBox = New System.Windows.Forms.ComboBox()
        Me.BpmPBpm_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.PCcTabControl = New System.Windows.Forms.TabControl()
        Me.PcTabPage = New System.Windows.Forms.TabPage()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PCCHLabel = New System.Windows.Forms.Label()
        Me.Pc1Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc8Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc1Msb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc8Lsb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc1Lsb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc8Msb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc1Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc8Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc2Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc7Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc2Msb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc7Lsb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc2Lsb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc7Msb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc2Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc7Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc3Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc6Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc3Msb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc6Lsb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc3Lsb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc6Msb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc3Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc6Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc4Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc5Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc4Msb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc5Lsb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc4Lsb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc5Msb_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc4Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Pc5Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcTabPage = New System.Windows.Forms.TabPage()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Cc1Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc8Val_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc1Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc8Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc1Val_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc8Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc2Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc7Val_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc2Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc7Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc2Val_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc7Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc3Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc6Val_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc3Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc6Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc3Val_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc6Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc4Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc5Val_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc4Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc5Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc4Val_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Cc5Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.PresetTitlePanel = New System.Windows.Forms.Panel()
        Me.TxtPresetTitle = New System.Windows.Forms.TextBox()
        Me.TitleNumber = New System.Windows.Forms.Label()
        Me.ListPresetLabel = New System.Windows.Forms.Label()
        Me.CombinationLabel = New System.Windows.Forms.Label()
        Me.PresetIaPanel = New System.Windows.Forms.Panel()
        Me.VLChkBox = New ElviNix.newCheckBox()
        Me.C5ChkBox = New ElviNix.newCheckBox()
        Me.C4ChkBox = New ElviNix.newCheckBox()
        Me.C3ChkBox = New ElviNix.newCheckBox()
        Me.C2ChkBox = New ElviNix.newCheckBox()
        Me.C1ChkBox = New ElviNix.newCheckBox()
        Me.F1ChkBox = New ElviNix.newCheckBox()
        Me.B2ChkBox = New ElviNix.newCheckBox()
        Me.B1ChkBox = New ElviNix.newCheckBox()
        Me.ORChkBox = New ElviNix.newCheckBox()
        Me.OLChkBox = New ElviNix.newCheckBox()
        Me.L6ChkBox = New ElviNix.newCheckBox()
        Me.L5ChkBox = New ElviNix.newCheckBox()
        Me.L4ChkBox = New ElviNix.newCheckBox()
        Me.F2ChkBox = New ElviNix.newCheckBox()
        Me.L3ChkBox = New ElviNix.newCheckBox()
        Me.L2ChkBox = New ElviNix.newCheckBox()
        Me.L1ChkBox = New ElviNix.newCheckBox()
        Me.IA3Label = New System.Windows.Forms.Label()
        Me.IA2Label = New System.Windows.Forms.Label()
        Me.IA1Label = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PresetTitleLabel = New System.Windows.Forms.Label()
        Me.List_Preset = New System.Windows.Forms.ListBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.UtilGroupSelect_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.UtilDisplayBpm_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.UtilGlobalPreset_CmbBox = New System.Windows.Forms.ComboBox()
        Me.NULL_Label = New System.Windows.Forms.Label()
        Me.UtilLpOnMute_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.UtilLp9SendSprit_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.UtilLp9Return_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.UtilLp8Return_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.UtilIsoOutSource_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.UtilHoldBankDown_CmbBox = New System.Windows.Forms.ComboBox()
        Me.UtilFs2_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.UtilFs1_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.UtilXpdlRate_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.UtilTempoSyncTime_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.UtilTempoSyncWith_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.UtilDupPcSend_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.UtilMaxBankNum_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.UtilMutePosition_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.UtilClickless_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.UtilOpMode_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MidiOutThru_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.MidiInCh_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CcMTCh_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcMTNum_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcMTVOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcMTVOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.CcC5Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC5Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC5VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC5VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcXpdlCh_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcXpdlNum_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcXpdlVOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcXpdlVOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcOLVOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcVLNum_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcOLVOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcVLVOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcOLNum_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcVLVOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcF1Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcF1VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcF1VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcF2Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcF2VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcF2VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.CcVLCh_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcOLCh_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcF1Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcF2Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.CcORCh_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC4VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcORNum_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC4VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcORVOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC4Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcORVOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC4Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcB1Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC3VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcB1Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC3VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcB1VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC3Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcB1VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC3Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcB2Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC2VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcB2Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC2VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcB2VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC2Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcB2VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC2Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC1VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC1VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC1Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcC1Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.CcL1Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL1Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL1VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL1VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL2Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL2Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL2VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL2VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL3Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL6VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL3Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL6VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL3VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL6Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL3VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL6Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL4Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL5VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL4Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL5VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL4VOn_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL5Num_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL4VOff_CmbBox = New System.Windows.Forms.ComboBox()
        Me.CcL5Ch_CmbBox = New System.Windows.Forms.ComboBox()
        Me.UtilityPanel = New System.Windows.Forms.Label()
        Me.GlobalMidiPanel = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.SetCopy_Btn = New System.Windows.Forms.Button()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.SetCopy_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.List_AvSong = New System.Windows.Forms.ListBox()
        Me.List_SongInSet = New System.Windows.Forms.ListBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.List_Set = New System.Windows.Forms.ListBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.SongCopy_Btn = New System.Windows.Forms.Button()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.SongCopy_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.List_PresetInSong = New System.Windows.Forms.ListBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.BpmSBpm_CmbBox = New System.Windows.Forms.ComboBox()
        Me.List_AvPreset = New System.Windows.Forms.ListBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TxtSongTitle = New System.Windows.Forms.TextBox()
        Me.SongTitleNumber = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.List_Song = New System.Windows.Forms.ListBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.UtilFs3_CmbBox = New System.Windows.Forms.ComboBox()
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.Order0800_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0801_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0802_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guitar_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0802_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0801_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0800_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0702_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0702_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0701_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0701_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0700_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0700_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0602_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0602_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0601_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0601_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0600_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0600_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0502_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0502_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0501_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0501_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0500_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0500_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0402_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0402_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0401_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0401_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0400_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0400_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0302_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0302_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0301_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0301_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0300_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0300_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0202_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0202_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0201_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0201_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0200_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0200_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0102_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0102_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0101_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0101_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0100_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0100_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0002_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0002_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0001_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0001_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order0000_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Signal0000_PB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PresetXpdlPanel.SuspendLayout()
        Me.PresetBpmPanel.SuspendLayout()
        Me.PCcTabControl.SuspendLayout()
        Me.PcTabPage.SuspendLayout()
        Me.CcTabPage.SuspendLayout()
        Me.PresetTitlePanel.SuspendLayout()
        Me.PresetIaPanel.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.DataToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(5, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(972, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveAsToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ToolStripSeparator2, Me.UpdateFirmwareToolStripMenuItem, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FileToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(162, 6)
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save As"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(162, 6)
        '
        'UpdateFirmwareToolStripMenuItem
        '
        Me.UpdateFirmwareToolStripMenuItem.Name = "UpdateFirmwareToolStripMenuItem"
        Me.UpdateFirmwareToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.UpdateFirmwareToolStripMenuItem.Text = "Update Firmware"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(162, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'DataToolStripMenuItem
        '
        Me.DataToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToEFXLEToolStripMenuItem, Me.FromEFXLEToolStripMenuItem})
        Me.DataToolStripMenuItem.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.DataToolStripMenuItem.Name = "DataToolStripMenuItem"
        Me.DataToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.DataToolStripMenuItem.Text = "Dump/Load"
        '
        'ToEFXLEToolStripMenuItem
        '
        Me.ToEFXLEToolStripMenuItem.Name = "ToEFXLEToolStripMenuItem"
        Me.ToEFXLEToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ToEFXLEToolStripMenuItem.Text = "Dump  ( To SELVONEX-LE )"
        '
        'FromEFXLEToolStripMenuItem
        '
        Me.FromEFXLEToolStripMenuItem.Name = "FromEFXLEToolStripMenuItem"
        Me.FromEFXLEToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.FromEFXLEToolStripMenuItem.Text = "Load  ( From SELVONEX-LE )"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.AboutToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'MINComboBox
        '
        Me.MINComboBox.BackColor = System.Drawing.Color.White
        Me.MINComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINComboBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.MINComboBox.ForeColor = System.Drawing.Color.Black
        Me.MINComboBox.FormattingEnabled = True
        Me.MINComboBox.Location = New System.Drawing.Point(590, 1)
        Me.MINComboBox.Name = "MINComboBox"
        Me.MINComboBox.Size = New System.Drawing.Size(129, 23)
        Me.MINComboBox.TabIndex = 2
        Me.MINComboBox.TabStop = False
        '
        'MOUTComboBox
        '
        Me.MOUTComboBox.BackColor = System.Drawing.Color.White
        Me.MOUTComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MOUTComboBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.MOUTComboBox.ForeColor = System.Drawing.Color.Black
        Me.MOUTComboBox.FormattingEnabled = True
        Me.MOUTComboBox.Location = New System.Drawing.Point(813, 1)
        Me.MOUTComboBox.Name = "MOUTComboBox"
        Me.MOUTComboBox.Size = New System.Drawing.Size(129, 23)
        Me.MOUTComboBox.TabIndex = 3
        Me.MOUTComboBox.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(9, 43)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(954, 619)
        Me.TabControl1.TabIndex = 12
        Me.TabControl1.TabStop = False
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.Label123)
        Me.TabPage1.Controls.Add(Me.Panel10)
        Me.TabPage1.Controls.Add(Me.Label55)
        Me.TabPage1.Controls.Add(Me.Panel5)
        Me.TabPage1.Controls.Add(Me.PresetXpdlPanel)
        Me.TabPage1.Controls.Add(Me.Label53)
        Me.TabPage1.Controls.Add(Me.PresetBpmPanel)
        Me.TabPage1.Controls.Add(Me.Label49)
        Me.TabPage1.Controls.Add(Me.PCcTabControl)
        Me.TabPage1.Controls.Add(Me.PresetTitlePanel)
        Me.TabPage1.Controls.Add(Me.ListPresetLabel)
        Me.TabPage1.Controls.Add(Me.CombinationLabel)
        Me.TabPage1.Controls.Add(Me.PresetIaPanel)
        Me.TabPage1.Controls.Add(Me.PresetTitleLabel)
        Me.TabPage1.Controls.Add(Me.List_Preset)
        Me.TabPage1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(946, 589)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = " PRESET SETTING "
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Black
        Me.Label123.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label123.Location = New System.Drawing.Point(37, 414)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(106, 20)
        Me.Label123.TabIndex = 104
        Me.Label123.Text = "PRESET COPY"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.PresetCopy_Btn)
        Me.Panel10.Controls.Add(Me.Label129)
        Me.Panel10.Controls.Add(Me.PresetCopy_CmbBox)
        Me.Panel10.Location = New System.Drawing.Point(20, 440)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(183, 134)
        Me.Panel10.TabIndex = 103
        '
        'PresetCopy_Btn
        '
        Me.PresetCopy_Btn.BackColor = System.Drawing.Color.Silver
        Me.PresetCopy_Btn.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PresetCopy_Btn.ForeColor = System.Drawing.Color.Black
        Me.PresetCopy_Btn.Location = New System.Drawing.Point(107, 81)
        Me.PresetCopy_Btn.Name = "PresetCopy_Btn"
        Me.PresetCopy_Btn.Size = New System.Drawing.Size(50, 30)
        Me.PresetCopy_Btn.TabIndex = 102
        Me.PresetCopy_Btn.Text = "COPY"
        Me.PresetCopy_Btn.UseVisualStyleBackColor = False
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label129.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Location = New System.Drawing.Point(57, 13)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(65, 17)
        Me.Label129.TabIndex = 101
        Me.Label129.Text = "COPY TO"
        '
        'PresetCopy_CmbBox
        '
        Me.PresetCopy_CmbBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PresetCopy_CmbBox.DropDownHeight = 155
        Me.PresetCopy_CmbBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PresetCopy_CmbBox.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PresetCopy_CmbBox.ForeColor = System.Drawing.Color.DarkGray
        Me.PresetCopy_CmbBox.FormattingEnabled = True
        Me.PresetCopy_CmbBox.IntegralHeight = False
        Me.PresetCopy_CmbBox.ItemHeight = 15
        Me.PresetCopy_CmbBox.Location = New System.Drawing.Point(13, 37)
        Me.PresetCopy_CmbBox.Name = "PresetCopy_CmbBox"
        Me.PresetCopy_CmbBox.Size = New System.Drawing.Size(150, 23)
        Me.PresetCopy_CmbBox.TabIndex = 94
        Me.PresetCopy_CmbBox.TabStop = False
        Me.PresetCopy_CmbBox.Text = " BK01 PRST1"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Black
        Me.Label55.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label55.Location = New System.Drawing.Point(231, 363)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(285, 20)
        Me.Label55.TabIndex = 102
        Me.Label55.Text = "ORDER / SPILL-OVER / PARALELL MIX"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Order0800_PB)
        Me.Panel5.Controls.Add(Me.Order0801_PB)
        Me.Panel5.Controls.Add(Me.Order0802_PB)
        Me.Panel5.Controls.Add(Me.Guitar_PB)
        Me.Panel5.Controls.Add(Me.SpillOverBtn)
        Me.Panel5.Controls.Add(Me.LeftShiftBtn)
        Me.Panel5.Controls.Add(Me.MixBtn)
        Me.Panel5.Controls.Add(Me.RightShiftBtn)
        Me.Panel5.Controls.Add(Me.Signal0802_PB)
        Me.Panel5.Controls.Add(Me.Signal0801_PB)
        Me.Panel5.Controls.Add(Me.Signal0800_PB)
        Me.Panel5.Controls.Add(Me.Order0702_PB)
        Me.Panel5.Controls.Add(Me.Signal0702_PB)
        Me.Panel5.Controls.Add(Me.Order0701_PB)
        Me.Panel5.Controls.Add(Me.Signal0701_PB)
        Me.Panel5.Controls.Add(Me.Order0700_PB)
        Me.Panel5.Controls.Add(Me.Signal0700_PB)
        Me.Panel5.Controls.Add(Me.Order0602_PB)
        Me.Panel5.Controls.Add(Me.Signal0602_PB)
        Me.Panel5.Controls.Add(Me.Order0601_PB)
        Me.Panel5.Controls.Add(Me.Signal0601_PB)
        Me.Panel5.Controls.Add(Me.Order0600_PB)
        Me.Panel5.Controls.Add(Me.Signal0600_PB)
        Me.Panel5.Controls.Add(Me.Order0502_PB)
        Me.Panel5.Controls.Add(Me.Signal0502_PB)
        Me.Panel5.Controls.Add(Me.Order0501_PB)
        Me.Panel5.Controls.Add(Me.Signal0501_PB)
        Me.Panel5.Controls.Add(Me.Order0500_PB)
        Me.Panel5.Controls.Add(Me.Signal0500_PB)
        Me.Panel5.Controls.Add(Me.Order0402_PB)
        Me.Panel5.Controls.Add(Me.Signal0402_PB)
        Me.Panel5.Controls.Add(Me.Order0401_PB)
        Me.Panel5.Controls.Add(Me.Signal0401_PB)
        Me.Panel5.Controls.Add(Me.Order0400_PB)
        Me.Panel5.Controls.Add(Me.Signal0400_PB)
        Me.Panel5.Controls.Add(Me.Order0302_PB)
        Me.Panel5.Controls.Add(Me.Signal0302_PB)
        Me.Panel5.Controls.Add(Me.Order0301_PB)
        Me.Panel5.Controls.Add(Me.Signal0301_PB)
        Me.Panel5.Controls.Add(Me.Order0300_PB)
        Me.Panel5.Controls.Add(Me.Signal0300_PB)
        Me.Panel5.Controls.Add(Me.Order0202_PB)
        Me.Panel5.Controls.Add(Me.Signal0202_PB)
        Me.Panel5.Controls.Add(Me.Order0201_PB)
        Me.Panel5.Controls.Add(Me.Signal0201_PB)
        Me.Panel5.Controls.Add(Me.Order0200_PB)
        Me.Panel5.Controls.Add(Me.Signal0200_PB)
        Me.Panel5.Controls.Add(Me.Order0102_PB)
        Me.Panel5.Controls.Add(Me.Signal0102_PB)
        Me.Panel5.Controls.Add(Me.Order0101_PB)
        Me.Panel5.Controls.Add(Me.Signal0101_PB)
        Me.Panel5.Controls.Add(Me.Order0100_PB)
        Me.Panel5.Controls.Add(Me.Signal0100_PB)
        Me.Panel5.Controls.Add(Me.Order0002_PB)
        Me.Panel5.Controls.Add(Me.Signal0002_PB)
        Me.Panel5.Controls.Add(Me.Order0001_PB)
        Me.Panel5.Controls.Add(Me.Signal0001_PB)
        Me.Panel5.Controls.Add(Me.Order0000_PB)
        Me.Panel5.Controls.Add(Me.Signal0000_PB)
        Me.Panel5.Location = New System.Drawing.Point(220, 386)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(699, 188)
        Me.Panel5.TabIndex = 101
        '
        'Order0800_PB
        '
        Me.Order0800_PB.Location = New System.Drawing.Point(518, 125)
        Me.Order0800_PB.Name = "Order0800_PB"
        Me.Order0800_PB.Size = New System.Drawing.Size(18, 46)
        Me.Order0800_PB.TabIndex = 105
        Me.Order0800_PB.TabStop = False
        '
        'Order0801_PB
        '
        Me.Order0801_PB.Location = New System.Drawing.Point(518, 75)
        Me.Order0801_PB.Name = "Order0801_PB"
        Me.Order0801_PB.Size = New System.Drawing.Size(18, 46)
        Me.Order0801_PB.TabIndex = 104
        Me.Order0801_PB.TabStop = False
        '
        'Order0802_PB
        '
        Me.Order0802_PB.Location = New System.Drawing.Point(518, 25)
        Me.Order0802_PB.Name = "Order0802_PB"
        Me.Order0802_PB.Size = New System.Drawing.Size(18, 46)
        Me.Order0802_PB.TabIndex = 103
        Me.Order0802_PB.TabStop = False
        '
        'Guitar_PB
        '
        Me.Guitar_PB.Location = New System.Drawing.Point(50, 32)
        Me.Guitar_PB.Name = "Guitar_PB"
        Me.Guitar_PB.Size = New System.Drawing.Size(47, 138)
        Me.Guitar_PB.TabIndex = 102
        Me.Guitar_PB.TabStop = False
        '
        'SpillOverBtn
        '
        Me.SpillOverBtn.BackColor = System.Drawing.Color.Silver
        Me.SpillOverBtn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SpillOverBtn.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SpillOverBtn.ForeColor = System.Drawing.Color.Black
        Me.SpillOverBtn.Location = New System.Drawing.Point(549, 68)
        Me.SpillOverBtn.Name = "SpillOverBtn"
        Me.SpillOverBtn.Size = New System.Drawing.Size(43, 30)
        Me.SpillOverBtn.TabIndex = 101
        Me.SpillOverBtn.Text = "SP.OV"
        Me.SpillOverBtn.UseVisualStyleBackColor = False
        '
        'LeftShiftBtn
        '
        Me.LeftShiftBtn.BackColor = System.Drawing.Color.Silver
        Me.LeftShiftBtn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LeftShiftBtn.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LeftShiftBtn.ForeColor = System.Drawing.Color.Black
        Me.LeftShiftBtn.Location = New System.Drawing.Point(549, 135)
        Me.LeftShiftBtn.Name = "LeftShiftBtn"
        Me.LeftShiftBtn.Size = New System.Drawing.Size(43, 30)
        Me.LeftShiftBtn.TabIndex = 100
        Me.LeftShiftBtn.Text = "<<"
        Me.LeftShiftBtn.UseVisualStyleBackColor = False
        '
        'MixBtn
        '
        Me.MixBtn.BackColor = System.Drawing.Color.Silver
        Me.MixBtn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.MixBtn.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.MixBtn.ForeColor = System.Drawing.Color.Black
        Me.MixBtn.Location = New System.Drawing.Point(609, 68)
        Me.MixBtn.Name = "MixBtn"
        Me.MixBtn.Size = New System.Drawing.Size(43, 30)
        Me.MixBtn.TabIndex = 99
        Me.MixBtn.Text = "MIX"
        Me.MixBtn.UseVisualStyleBackColor = False
        '
        'RightShiftBtn
        '
        Me.RightShiftBtn.BackColor = System.Drawing.Color.Silver
        Me.RightShiftBtn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RightShiftBtn.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RightShiftBtn.ForeColor = System.Drawing.Color.Black
        Me.RightShiftBtn.Location = New System.Drawing.Point(609, 135)
        Me.RightShiftBtn.Name = "RightShiftBtn"
        Me.RightShiftBtn.Size = New System.Drawing.Size(43, 30)
        Me.RightShiftBtn.TabIndex = 98
        Me.RightShiftBtn.Text = ">>"
        Me.RightShiftBtn.UseVisualStyleBackColor = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FromEFXLEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToEFXLEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MINComboBox As ComboBox
    Friend WithEvents MOUTComboBox As ComboBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents List_Preset As ListBox
    Friend WithEvents TxtPresetTitle As TextBox
    Friend WithEvents PresetTitleLabel As Label
    Friend WithEvents TitleNumber As Label
    Friend WithEvents ListPresetLabel As Label
    Friend WithEvents CombinationLabel As Label
    Friend WithEvents IA3Label As Label
    Friend WithEvents IA2Label As Label
    Friend WithEvents IA1Label As Label
    Friend WithEvents PresetTitlePanel As Panel
    Friend WithEvents Pc1Num_CmbBox As ComboBox
    Friend WithEvents Pc1Lsb_CmbBox As ComboBox
    Friend WithEvents Pc1Msb_CmbBox As ComboBox
    Friend WithEvents Pc1Ch_CmbBox As ComboBox
    Friend WithEvents PcTabPage As TabPage
    Friend WithEvents CcTabPage As TabPage
    Friend WithEvents Pc8Num_CmbBox As ComboBox
    Friend WithEvents Pc8Lsb_CmbBox As ComboBox
    Friend WithEvents Pc8Msb_CmbBox As ComboBox
    Friend WithEvents Pc8Ch_CmbBox As ComboBox
    Friend WithEvents Pc7Num_CmbBox As ComboBox
    Friend WithEvents Pc7Lsb_CmbBox As ComboBox

    Friend WithEvents Pc7Msb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc7Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc6Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc6Lsb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc6Msb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc6Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc5Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc5Lsb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc5Msb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc5Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc4Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc4Lsb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc4Msb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc4Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc3Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc3Lsb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc3Msb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc3Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc2Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc2Lsb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc2Msb_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Pc2Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PCCHLabel As System.Windows.Forms.Label
    Protected WithEvents PCcTabControl As System.Windows.Forms.TabControl
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Cc1Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc8Val_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc1Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc8Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc1Val_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc8Ch_CmbBox As System.Windows.Forms.ComboBox

    Friend WithEvents Cc2Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc7Val_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc2Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc7Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc2Val_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc7Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc3Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc6Val_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc3Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc6Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc3Val_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc6Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc4Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc5Val_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc4Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc5Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc4Val_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cc5Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents PresetBpmPanel As System.Windows.Forms.Panel
    Friend WithEvents BpmPBpm_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents BpmPSel_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents PresetXpdlPanel As System.Windows.Forms.Panel
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents XpdlPBeg_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents XpdlPMin_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents XpdlPNum_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents XpdlPMax_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents XpdlPSel_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents XpdlPCh_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents PresetIaPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Order0000_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0000_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0001_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0001_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0002_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0002_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0802_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0801_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0800_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0702_PB As System.Windows.Forms.PictureBox

    Friend WithEvents Signal0702_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0701_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0701_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0700_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0700_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0602_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0602_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0601_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0601_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0600_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0600_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0502_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0502_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0501_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0501_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0500_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0500_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0402_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0402_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0401_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0401_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0400_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0400_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0302_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0302_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0301_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0301_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0300_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0300_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0202_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0202_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0201_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0201_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0200_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0200_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0102_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0102_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0101_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0101_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0100_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Signal0100_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents SpillOverBtn As System.Windows.Forms.Button
    Friend WithEvents LeftShiftBtn As System.Windows.Forms.Button
    Friend WithEvents RightShiftBtn As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UtilityPanel As System.Windows.Forms.Label
    Friend WithEvents GlobalMidiPanel As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents CcL1Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL1Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL1VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL1VOff_CmbBox As System.Windows.Forms.ComboBox

    Friend WithEvents CcL2Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL2Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL2VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL2VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL3Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL6VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL3Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL6VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL3VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL6Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL3VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL6Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL4Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL5VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL4Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL5VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL4VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL5Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL4VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcL5Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents MidiOutThru_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents CcC5Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC5Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC5VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC5VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcXpdlCh_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcXpdlNum_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcXpdlVOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcXpdlVOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcOLVOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcVLNum_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcOLVOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcVLVOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcOLNum_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcVLVOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF1Num_CmbBox As System.Windows.Forms.ComboBox

    Friend WithEvents CcB2VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC2Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC1VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC1VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC1Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC1Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents UtilOpMode_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents UtilDisplayBpm_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents UtilGlobalPreset_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents NULL_Label As System.Windows.Forms.Label
    Friend WithEvents UtilLpOnMute_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents UtilLp9SendSprit_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents UtilLp9Return_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents UtilLp8Return_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents UtilIsoOutSource_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents UtilHoldBankDown_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents UtilFs2_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents UtilFs1_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents UtilXpdlRate_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents UtilTempoSyncTime_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents UtilTempoSyncWith_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents UtilDupPcSend_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents UtilMaxBankNum_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents UtilMutePosition_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents UtilClickless_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents List_AvPreset As System.Windows.Forms.ListBox

    Friend WithEvents List_PresetInSong As System.Windows.Forms.ListBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents BpmSBpm_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TxtSongTitle As System.Windows.Forms.TextBox
    Friend WithEvents SongTitleNumber As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents List_Song As System.Windows.Forms.ListBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents List_AvSong As System.Windows.Forms.ListBox
    Friend WithEvents List_SongInSet As System.Windows.Forms.ListBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents List_Set As System.Windows.Forms.ListBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Guitar_PB As System.Windows.Forms.PictureBox
    Friend WithEvents L1ChkBox As ElviNix.newCheckBox
    Friend WithEvents L2ChkBox As ElviNix.newCheckBox
    Friend WithEvents L3ChkBox As ElviNix.newCheckBox
    Friend WithEvents L4ChkBox As ElviNix.newCheckBox
    Friend WithEvents VLChkBox As ElviNix.newCheckBox
    Friend WithEvents C5ChkBox As ElviNix.newCheckBox
    Friend WithEvents C4ChkBox As ElviNix.newCheckBox
    Friend WithEvents C3ChkBox As ElviNix.newCheckBox
    Friend WithEvents C2ChkBox As ElviNix.newCheckBox
    Friend WithEvents C1ChkBox As ElviNix.newCheckBox
    Friend WithEvents F1ChkBox As ElviNix.newCheckBox
    Friend WithEvents B2ChkBox As ElviNix.newCheckBox
    Friend WithEvents B1ChkBox As ElviNix.newCheckBox
    Friend WithEvents ORChkBox As ElviNix.newCheckBox
    Friend WithEvents OLChkBox As ElviNix.newCheckBox
    Friend WithEvents L6ChkBox As ElviNix.newCheckBox
    Friend WithEvents L5ChkBox As ElviNix.newCheckBox
    Friend WithEvents F2ChkBox As ElviNix.newCheckBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents MidiInCh_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents PresetCopy_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents PresetCopy_Btn As System.Windows.Forms.Button
    Friend WithEvents MixBtn As System.Windows.Forms.Button
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents SongCopy_Btn As System.Windows.Forms.Button
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents SongCopy_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents SetCopy_Btn As System.Windows.Forms.Button
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents SetCopy_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox

    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UpdateFirmwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents UtilFs3_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Order0800_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0801_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Order0802_PB As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label7 As Label
    Friend WithEvents CcMTCh_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcMTNum_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcMTVOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcMTVOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents UtilGroupSelect_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

#Region "Bunch of CC Stuff"
    '======================================================================================
    'BEGIN CC STUFF
    '======================================================================================

    Friend WithEvents CcF1VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF1VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF2Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF2VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF2VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents CcVLCh_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcOLCh_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF1Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcF2Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents CcORCh_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC4VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcORNum_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC4VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcORVOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC4Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcORVOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC4Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcB1Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC3VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcB1Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC3VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcB1VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC3Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcB1VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC3Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcB2Ch_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC2VOff_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcB2Num_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC2VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcB2VOn_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents CcC2Num_CmbBox As System.Windows.Forms.ComboBox

    '======================================================================================
    'END CC STUFF
    '======================================================================================
#End Region
End Class
