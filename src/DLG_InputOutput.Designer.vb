Partial Class DLG_InputOutput
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TLP_OkCancel = New System.Windows.Forms.TableLayoutPanel()
        Me.BTN_Ok = New System.Windows.Forms.Button()
        Me.BTN_Cancel = New System.Windows.Forms.Button()
        Me.TRB_A_Can_MessageDataBitSetting_StartBit = New System.Windows.Forms.TrackBar()
        Me.LBL_A_Can_MessageDataBitSetting_StartBit = New System.Windows.Forms.Label()
        Me.LBL_A_Can_MessageDataBitSetting_StopBit = New System.Windows.Forms.Label()
        Me.LBL_A_Can_MessEditing_ID = New System.Windows.Forms.Label()
        Me.LBL_A_Can_MessEditing_Length = New System.Windows.Forms.Label()
        Me.LBL_A_Can_MessageData_StartBit = New System.Windows.Forms.Label()
        Me.NUD_A_Can_MessageData_StartBit = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_Can_MessageData_NumberOfBits = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Can_MessageData_NumberOfBits = New System.Windows.Forms.Label()
        Me.CBX_A_Can_MessageData_HighToLow = New System.Windows.Forms.CheckBox()
        Me.PNL_A_Can_bits_Byte0 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte0 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_bits_Byte1 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte1 = New System.Windows.Forms.Label()
        Me.PNL_A_Can__bits = New System.Windows.Forms.Panel()
        Me.PNL_A_Can_bits_Byte7 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte7 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_bits_Byte6 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte6 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_bits_Byte5 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte5 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_bits_Byte4 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte4 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_bits_Byte3 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte3 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_bits_Byte2 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_bits_Byte2 = New System.Windows.Forms.Label()
        Me.TRB_A_Can_MessageDataBitSetting_StopBit = New System.Windows.Forms.TrackBar()
        Me.TMR_Main = New System.Windows.Forms.Timer(Me.components)
        Me.CBX_A_Can_MessEditing_Extended = New System.Windows.Forms.CheckBox()
        Me.NUD_A_Can_MessageData_StartByte = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Can_MessageData_StartByte = New System.Windows.Forms.Label()
        Me.CBX_A_Can_MessageData_Multiplexer = New System.Windows.Forms.CheckBox()
        Me.NUD_A_Can_MultiplexerData_StartByte = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Can_MultiplexerData_StartByte = New System.Windows.Forms.Label()
        Me.CBX_A_Can_MultiplexerData_HighToLow = New System.Windows.Forms.CheckBox()
        Me.NUD_A_Can_MultiplexerData_NumberOfBits = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Can_MultiplexerData_NumberOfBits = New System.Windows.Forms.Label()
        Me.NUD_A_Can_MultiplexerData_StartBit = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Can_MultiplexerData_StartBit = New System.Windows.Forms.Label()
        Me.TXB_A_Can_MessEditing_ID = New System.Windows.Forms.TextBox()
        Me.GBX_A_Can_MessageData = New System.Windows.Forms.GroupBox()
        Me.PNL_A_Can_MessageData = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_MessageData_HighToLow = New System.Windows.Forms.Label()
        Me.LBL_A_Can_MessageData_Active = New System.Windows.Forms.Label()
        Me.CBX_A_Can_MessageData_Active = New System.Windows.Forms.CheckBox()
        Me.GBX_A_Can_MultiplexerData = New System.Windows.Forms.GroupBox()
        Me.GBX_A_Can_MessageDataBitSetting = New System.Windows.Forms.GroupBox()
        Me.PNL_A_Can_DataConversion_Special = New System.Windows.Forms.Panel()
        Me.NUD_A_Can_DataConversion_Special_Default = New System.Windows.Forms.NumericUpDown()
        Me.CBX_A_Can_DataConversion_Special_Previous = New System.Windows.Forms.CheckBox()
        Me.LBL_A_Can_DataConversion_Special_Default = New System.Windows.Forms.Label()
        Me.LBL_A_Can_DataConversion_Special_TimeOut = New System.Windows.Forms.Label()
        Me.NUD_A_Can_DataConversion_Special_TimeOut = New System.Windows.Forms.NumericUpDown()
        Me.PNL_A_Can_DataConversion_StaticBytes = New System.Windows.Forms.Panel()
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte7_Active = New System.Windows.Forms.CheckBox()
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte6_Active = New System.Windows.Forms.CheckBox()
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte5_Active = New System.Windows.Forms.CheckBox()
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte4_Active = New System.Windows.Forms.CheckBox()
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte3_Active = New System.Windows.Forms.CheckBox()
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte2_Active = New System.Windows.Forms.CheckBox()
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte1_Active = New System.Windows.Forms.CheckBox()
        Me.CBX_A_Can_DataConversion_StaticBytes_Byte0_Active = New System.Windows.Forms.CheckBox()
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte3 = New System.Windows.Forms.Label()
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte7 = New System.Windows.Forms.Label()
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte0 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte3 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte4 = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte0 = New System.Windows.Forms.Label()
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte7 = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte2 = New System.Windows.Forms.Label()
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte4 = New System.Windows.Forms.Label()
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte1 = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte6 = New System.Windows.Forms.Label()
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte2 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte5 = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte1 = New System.Windows.Forms.Label()
        Me.NUD_A_Can_DataConversion_StaticBytes_Byte6 = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Can_DataConversion_StaticBytes_Byte5 = New System.Windows.Forms.Label()
        Me.GBX_A_Can_MessageMonitor = New System.Windows.Forms.GroupBox()
        Me.PNL_A_CanSetup_MessageMonitor = New System.Windows.Forms.Panel()
        Me.PNL_A_Can_MessageMonitor_Byte7 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_MessageMonitor_Byte7 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_MessageMonitor_Byte6 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_MessageMonitor_Byte6 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_MessageMonitor_Byte5 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_MessageMonitor_Byte5 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_MessageMonitor_Byte4 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_MessageMonitor_Byte4 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_MessageMonitor_Byte3 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_MessageMonitor_Byte3 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_MessageMonitor_Byte2 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_MessageMonitor_Byte2 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_MessageMonitor_Byte0 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_MessageMonitor_Byte0 = New System.Windows.Forms.Label()
        Me.PNL_A_Can_MessageMonitor_Byte1 = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_MessageMonitor_Byte1 = New System.Windows.Forms.Label()
        Me.LBL_A_Can_DataOutput = New System.Windows.Forms.Label()
        Me.GBX_A_Can_DataOutput = New System.Windows.Forms.GroupBox()
        Me.CBX_A_Can_DataOutput_LittleEdian = New System.Windows.Forms.CheckBox()
        Me.LBL_A_Can_DataOutputLimit = New System.Windows.Forms.Label()
        Me.CMB_A_Can_MemMessSelect = New System.Windows.Forms.ComboBox()
        Me.LBL_A_Can_MemMessSelect = New System.Windows.Forms.Label()
        Me.CBX_A_Can_MessEditing_Active = New System.Windows.Forms.CheckBox()
        Me.GBX_A_Can_MessEditing = New System.Windows.Forms.GroupBox()
        Me.LBL_A_Can_MessEditing_Delay = New System.Windows.Forms.Label()
        Me.NUD_A_Can_MessEditing_Time = New System.Windows.Forms.NumericUpDown()
        Me.CBX_A_Can_MessEditing_Delay = New System.Windows.Forms.CheckBox()
        Me.BTN_A_Can_MessEditing_IDs = New System.Windows.Forms.Button()
        Me.PNL_A_Can_MessEditing_ID = New System.Windows.Forms.Panel()
        Me.LBL_A_Can_MessEditing_Extended = New System.Windows.Forms.Label()
        Me.LBL_A_Can_MessEditing_Can = New System.Windows.Forms.Label()
        Me.CMB_A_Can_MessEditing_Can = New System.Windows.Forms.ComboBox()
        Me.LBL_A_Can_MessEditing_Active = New System.Windows.Forms.Label()
        Me.LBL_A_Can_MessEditing_Time = New System.Windows.Forms.Label()
        Me.CMB_A_Can_MessEditing_Freq = New System.Windows.Forms.ComboBox()
        Me.CMB_A_Can_MessEditing_Length = New System.Windows.Forms.ComboBox()
        Me.LBL_A_Can_MessEditing_Freq = New System.Windows.Forms.Label()
        Me.LBL_A_CanSetupInfo = New System.Windows.Forms.Label()
        Me.GBX_A_Can_DataInput = New System.Windows.Forms.GroupBox()
        Me.CBX_A_Can_DataInput_LittleEdian = New System.Windows.Forms.CheckBox()
        Me.LBL_A_Can_DataInputLimit = New System.Windows.Forms.Label()
        Me.LBL_A_Can_InputData = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TMR_Simulator = New System.Windows.Forms.Timer(Me.components)
        Me.PNL_A = New System.Windows.Forms.Panel()
        Me.PNL_A_CanStatus = New System.Windows.Forms.Panel()
        Me.PNL_A_CanStatus_Default = New System.Windows.Forms.Panel()
        Me.LBL_A_CanStatus_Default = New System.Windows.Forms.Label()
        Me.PNL_A_CanStatus_TimeOut = New System.Windows.Forms.Panel()
        Me.LBL_A_CanStatus_TimeOut = New System.Windows.Forms.Label()
        Me.PNL_A_CanStatus_Online = New System.Windows.Forms.Panel()
        Me.LBL_A_CanStatus_Online = New System.Windows.Forms.Label()
        Me.GBX_A_DataConversion = New System.Windows.Forms.GroupBox()
        Me.PNL_A_DataConversion_Table = New System.Windows.Forms.Panel()
        Me.PNL_A_DataConversion_Table_DecPlaces = New System.Windows.Forms.Panel()
        Me.NUD_A_DataConversion_Table_DecPlaces = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_DataConversion_Table_DecPlaces = New System.Windows.Forms.Label()
        Me.LBL_A_DataConversion_Table_In04 = New System.Windows.Forms.Label()
        Me.LBL_A_DataConversion_Table_In03 = New System.Windows.Forms.Label()
        Me.PNL_A_DataConversion_Table_Out = New System.Windows.Forms.Panel()
        Me.LBL_A_DataConversion_Table_Out04 = New System.Windows.Forms.Label()
        Me.LBL_A_DataConversion_Table_Out03 = New System.Windows.Forms.Label()
        Me.LBL_A_DataConversion_Table_Out02 = New System.Windows.Forms.Label()
        Me.NUD_A_DataConversion_Table_Out01 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_Out02 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_Out16 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_Out03 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_Out15 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_Out04 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_Out14 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_Out05 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_Out13 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_Out06 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_Out12 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_Out07 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_Out11 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_Out08 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_Out10 = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_DataConversion_Table_Out01 = New System.Windows.Forms.Label()
        Me.NUD_A_DataConversion_Table_Out09 = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_DataConversion_Table_In02 = New System.Windows.Forms.Label()
        Me.NUD_A_DataConversion_Table_In16 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_In15 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_In14 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_In13 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_In12 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_In11 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_In10 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_In09 = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_DataConversion_Table_In01 = New System.Windows.Forms.Label()
        Me.NUD_A_DataConversion_Table_In08 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_In07 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_In06 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_In05 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_In04 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_In03 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_In02 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_Table_In01 = New System.Windows.Forms.NumericUpDown()
        Me.PNL_A_DataConversion_UnsigSig = New System.Windows.Forms.Panel()
        Me.NUD_A_DataConversion_UnsigSig_Multiplier = New System.Windows.Forms.NumericUpDown()
        Me.CBX_A_DataConversion_UnsigSig_OutputInvert = New System.Windows.Forms.CheckBox()
        Me.CBX_A_DataConversion_UnsigSig_OffsetFirst = New System.Windows.Forms.CheckBox()
        Me.LBL_A_DataConversion_UnsigSig_DecimalPlaces = New System.Windows.Forms.Label()
        Me.LBL_A_DataConversion_UnsigSig_Multiplier = New System.Windows.Forms.Label()
        Me.LBL_A_DataConversion_UnsigSig_Divider = New System.Windows.Forms.Label()
        Me.NUD_A_DataConversion_UnsigSig_Offset = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_UnsigSig_DecimalPlaces = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_DataConversion_UnsigSig_Divider = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_DataConversion_UnsigSig_Offset = New System.Windows.Forms.Label()
        Me.LBL_A_DataConversion_DataType = New System.Windows.Forms.Label()
        Me.CMB_A_DataConversion_DataType = New System.Windows.Forms.ComboBox()
        Me.PNL_A_Can_Message = New System.Windows.Forms.Panel()
        Me.CBX_A_Test = New System.Windows.Forms.CheckBox()
        Me.GBX_A_Pin_Setting = New System.Windows.Forms.GroupBox()
        Me.RBN_A_Pin_Seting_ActiveLow = New System.Windows.Forms.RadioButton()
        Me.RBN_A_Pin_Seting_ActiveHigh = New System.Windows.Forms.RadioButton()
        Me.LBL_A_Pin_Seting_LowValidTime = New System.Windows.Forms.Label()
        Me.NUD_A_Pin_Seting_LowValidTime = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Pin_Seting_HighValidTime = New System.Windows.Forms.Label()
        Me.NUD_A_Pin_Seting_HighValidTime = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Pin_Seting_LowTreshold = New System.Windows.Forms.Label()
        Me.NUD_A_Pin_Seting_LowTreshold = New System.Windows.Forms.NumericUpDown()
        Me.LBL_A_Pin_Seting_HighTreshold = New System.Windows.Forms.Label()
        Me.NUD_A_Pin_Seting_HighTreshold = New System.Windows.Forms.NumericUpDown()
        Me.PNL_A_Test = New System.Windows.Forms.Panel()
        Me.VSB_A_Test = New System.Windows.Forms.VScrollBar()
        Me.LBL_A_Test_Min = New System.Windows.Forms.Label()
        Me.LBL_A_Test_Max = New System.Windows.Forms.Label()
        Me.PNL_A_Pin = New System.Windows.Forms.Panel()
        Me.GBX_A_Pin_Pin = New System.Windows.Forms.GroupBox()
        Me.CMB_A_Pin_Pin = New System.Windows.Forms.ComboBox()
        Me.GBX_A_Pin_DataOutput = New System.Windows.Forms.GroupBox()
        Me.LBL_A_Pin_DataOutput = New System.Windows.Forms.Label()
        Me.LBL_A_Pin_DataOutputLimit = New System.Windows.Forms.Label()
        Me.GBX_A_Pin_DataInput = New System.Windows.Forms.GroupBox()
        Me.LBL_A_Pin_DataInput = New System.Windows.Forms.Label()
        Me.GBX_A_Pin_Type = New System.Windows.Forms.GroupBox()
        Me.CMB_A_Pin_Type = New System.Windows.Forms.ComboBox()
        Me.GBX_A_Pin_Pulling = New System.Windows.Forms.GroupBox()
        Me.CMB_A_Pin_Pulling = New System.Windows.Forms.ComboBox()
        Me.LBL_A_CopyTo = New System.Windows.Forms.Label()
        Me.CMB_A_CopyTo = New System.Windows.Forms.ComboBox()
        Me.TXB_A_Name = New System.Windows.Forms.TextBox()
        Me.LBL_A_SourceTarget = New System.Windows.Forms.Label()
        Me.CMB_A_SourceTarget = New System.Windows.Forms.ComboBox()
        Me.LBL_A_Unit = New System.Windows.Forms.Label()
        Me.CMB_A_Unit = New System.Windows.Forms.ComboBox()
        Me.LBL_A_NameMaxChar = New System.Windows.Forms.Label()
        Me.LBL_A_Name = New System.Windows.Forms.Label()
        Me.CBX_A_Active = New System.Windows.Forms.CheckBox()
        Dim LBL_A_Can_MessageData_Multiplexer As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.TLP_OkCancel.SuspendLayout()
        CType(Me.TRB_A_Can_MessageDataBitSetting_StartBit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_MessageData_StartBit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_MessageData_NumberOfBits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_A_Can_bits_Byte0.SuspendLayout()
        Me.PNL_A_Can_bits_Byte1.SuspendLayout()
        Me.PNL_A_Can__bits.SuspendLayout()
        Me.PNL_A_Can_bits_Byte7.SuspendLayout()
        Me.PNL_A_Can_bits_Byte6.SuspendLayout()
        Me.PNL_A_Can_bits_Byte5.SuspendLayout()
        Me.PNL_A_Can_bits_Byte4.SuspendLayout()
        Me.PNL_A_Can_bits_Byte3.SuspendLayout()
        Me.PNL_A_Can_bits_Byte2.SuspendLayout()
        CType(Me.TRB_A_Can_MessageDataBitSetting_StopBit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_MessageData_StartByte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_MultiplexerData_StartByte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_MultiplexerData_NumberOfBits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_MultiplexerData_StartBit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBX_A_Can_MessageData.SuspendLayout()
        Me.PNL_A_Can_MessageData.SuspendLayout()
        Me.GBX_A_Can_MultiplexerData.SuspendLayout()
        Me.GBX_A_Can_MessageDataBitSetting.SuspendLayout()
        Me.PNL_A_Can_DataConversion_Special.SuspendLayout()
        CType(Me.NUD_A_Can_DataConversion_Special_Default, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_DataConversion_Special_TimeOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_A_Can_DataConversion_StaticBytes.SuspendLayout()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Can_DataConversion_StaticBytes_Byte6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBX_A_Can_MessageMonitor.SuspendLayout()
        Me.PNL_A_CanSetup_MessageMonitor.SuspendLayout()
        Me.PNL_A_Can_MessageMonitor_Byte7.SuspendLayout()
        Me.PNL_A_Can_MessageMonitor_Byte6.SuspendLayout()
        Me.PNL_A_Can_MessageMonitor_Byte5.SuspendLayout()
        Me.PNL_A_Can_MessageMonitor_Byte4.SuspendLayout()
        Me.PNL_A_Can_MessageMonitor_Byte3.SuspendLayout()
        Me.PNL_A_Can_MessageMonitor_Byte2.SuspendLayout()
        Me.PNL_A_Can_MessageMonitor_Byte0.SuspendLayout()
        Me.PNL_A_Can_MessageMonitor_Byte1.SuspendLayout()
        Me.GBX_A_Can_DataOutput.SuspendLayout()
        Me.GBX_A_Can_MessEditing.SuspendLayout()
        CType(Me.NUD_A_Can_MessEditing_Time, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_A_Can_MessEditing_ID.SuspendLayout()
        Me.GBX_A_Can_DataInput.SuspendLayout()
        Me.PNL_A.SuspendLayout()
        Me.PNL_A_CanStatus.SuspendLayout()
        Me.GBX_A_DataConversion.SuspendLayout()
        Me.PNL_A_DataConversion_Table.SuspendLayout()
        Me.PNL_A_DataConversion_Table_DecPlaces.SuspendLayout()
        CType(Me.NUD_A_DataConversion_Table_DecPlaces, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_A_DataConversion_Table_Out.SuspendLayout()
        CType(Me.NUD_A_DataConversion_Table_Out01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_Out09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_Table_In01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_A_DataConversion_UnsigSig.SuspendLayout()
        CType(Me.NUD_A_DataConversion_UnsigSig_Multiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_UnsigSig_Offset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_UnsigSig_DecimalPlaces, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_DataConversion_UnsigSig_Divider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_A_Can_Message.SuspendLayout()
        Me.GBX_A_Pin_Setting.SuspendLayout()
        CType(Me.NUD_A_Pin_Seting_LowValidTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Pin_Seting_HighValidTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Pin_Seting_LowTreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Pin_Seting_HighTreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL_A_Test.SuspendLayout()
        Me.PNL_A_Pin.SuspendLayout()
        Me.GBX_A_Pin_Pin.SuspendLayout()
        Me.GBX_A_Pin_DataOutput.SuspendLayout()
        Me.GBX_A_Pin_DataInput.SuspendLayout()
        Me.GBX_A_Pin_Type.SuspendLayout()
        Me.GBX_A_Pin_Pulling.SuspendLayout()
        Me.SuspendLayout()
        '
        'LBL_A_Can_MessageData_Multiplexer
        '
        LBL_A_Can_MessageData_Multiplexer.AutoSize = True
        LBL_A_Can_MessageData_Multiplexer.Location = New System.Drawing.Point(356, 5)
        LBL_A_Can_MessageData_Multiplexer.Name = "LBL_A_Can_MessageData_Multiplexer"
        LBL_A_Can_MessageData_Multiplexer.Size = New System.Drawing.Size(57, 13)
        LBL_A_Can_MessageData_Multiplexer.TabIndex = 137
        LBL_A_Can_MessageData_Multiplexer.Text = "Multiplexer"
        LBL_A_Can_MessageData_Multiplexer.Visible = False
        '
        'TLP_OkCancel
        '
        Me.TLP_OkCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLP_OkCancel.ColumnCount = 2
        Me.TLP_OkCancel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP_OkCancel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP_OkCancel.Controls.Add(Me.BTN_Ok, 0, 0)
        Me.TLP_OkCancel.Controls.Add(Me.BTN_Cancel, 1, 0)
        Me.TLP_OkCancel.Location = New System.Drawing.Point(1515, 887)
        Me.TLP_OkCancel.Name = "TLP_OkCancel"
        Me.TLP_OkCancel.RowCount = 1
        Me.TLP_OkCancel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP_OkCancel.Size = New System.Drawing.Size(146, 29)
        Me.TLP_OkCancel.TabIndex = 0
        '
        'BTN_Ok
        '
        Me.BTN_Ok.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BTN_Ok.Location = New System.Drawing.Point(3, 3)
        Me.BTN_Ok.Name = "BTN_Ok"
        Me.BTN_Ok.Size = New System.Drawing.Size(67, 23)
        Me.BTN_Ok.TabIndex = 0
        Me.BTN_Ok.Text = "OK"
        '
        'BTN_Cancel
        '
        Me.BTN_Cancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BTN_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BTN_Cancel.Location = New System.Drawing.Point(76, 3)
        Me.BTN_Cancel.Name = "BTN_Cancel"
        Me.BTN_Cancel.Size = New System.Drawing.Size(67, 23)
        Me.BTN_Cancel.TabIndex = 1
        Me.BTN_Cancel.Text = "Cancel"
        '
        'TRB_A_Can_MessageDataBitSetting_StartBit
        '
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.LargeChange = 1
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.Location = New System.Drawing.Point(3, 26)
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.Maximum = 64
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.Minimum = 1
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.Name = "TRB_A_Can_MessageDataBitSetting_StartBit"
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.Size = New System.Drawing.Size(1223, 42)
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.TabIndex = 74
        Me.TRB_A_Can_MessageDataBitSetting_StartBit.Value = 1
        '
        'LBL_A_Can_MessageDataBitSetting_StartBit
        '
        Me.LBL_A_Can_MessageDataBitSetting_StartBit.AutoSize = True
        Me.LBL_A_Can_MessageDataBitSetting_StartBit.Location = New System.Drawing.Point(589, 10)
        Me.LBL_A_Can_MessageDataBitSetting_StartBit.Name = "LBL_A_Can_MessageDataBitSetting_StartBit"
        Me.LBL_A_Can_MessageDataBitSetting_StartBit.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_MessageDataBitSetting_StartBit.TabIndex = 75
        Me.LBL_A_Can_MessageDataBitSetting_StartBit.Text = "Start Bit"
        '
        'LBL_A_Can_MessageDataBitSetting_StopBit
        '
        Me.LBL_A_Can_MessageDataBitSetting_StopBit.AutoSize = True
        Me.LBL_A_Can_MessageDataBitSetting_StopBit.Location = New System.Drawing.Point(589, 63)
        Me.LBL_A_Can_MessageDataBitSetting_StopBit.Name = "LBL_A_Can_MessageDataBitSetting_StopBit"
        Me.LBL_A_Can_MessageDataBitSetting_StopBit.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_MessageDataBitSetting_StopBit.TabIndex = 76
        Me.LBL_A_Can_MessageDataBitSetting_StopBit.Text = "Stop Bit"
        '
        'LBL_A_Can_MessEditing_ID
        '
        Me.LBL_A_Can_MessEditing_ID.AutoSize = True
        Me.LBL_A_Can_MessEditing_ID.Location = New System.Drawing.Point(10, 5)
        Me.LBL_A_Can_MessEditing_ID.Name = "LBL_A_Can_MessEditing_ID"
        Me.LBL_A_Can_MessEditing_ID.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_MessEditing_ID.TabIndex = 78
        Me.LBL_A_Can_MessEditing_ID.Text = "ID (hex)"
        '
        'LBL_A_Can_MessEditing_Length
        '
        Me.LBL_A_Can_MessEditing_Length.AutoSize = True
        Me.LBL_A_Can_MessEditing_Length.Location = New System.Drawing.Point(194, 20)
        Me.LBL_A_Can_MessEditing_Length.Name = "LBL_A_Can_MessEditing_Length"
        Me.LBL_A_Can_MessEditing_Length.Size = New System.Drawing.Size(40, 13)
        Me.LBL_A_Can_MessEditing_Length.TabIndex = 80
        Me.LBL_A_Can_MessEditing_Length.Text = "Length"
        '
        'LBL_A_Can_MessageData_StartBit
        '
        Me.LBL_A_Can_MessageData_StartBit.AutoSize = True
        Me.LBL_A_Can_MessageData_StartBit.Location = New System.Drawing.Point(87, 5)
        Me.LBL_A_Can_MessageData_StartBit.Name = "LBL_A_Can_MessageData_StartBit"
        Me.LBL_A_Can_MessageData_StartBit.Size = New System.Drawing.Size(68, 13)
        Me.LBL_A_Can_MessageData_StartBit.TabIndex = 81
        Me.LBL_A_Can_MessageData_StartBit.Text = "Start Bit (0-7)"
        '
        'NUD_A_Can_MessageData_StartBit
        '
        Me.NUD_A_Can_MessageData_StartBit.Location = New System.Drawing.Point(91, 21)
        Me.NUD_A_Can_MessageData_StartBit.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_A_Can_MessageData_StartBit.Name = "NUD_A_Can_MessageData_StartBit"
        Me.NUD_A_Can_MessageData_StartBit.Size = New System.Drawing.Size(65, 20)
        Me.NUD_A_Can_MessageData_StartBit.TabIndex = 82
        Me.NUD_A_Can_MessageData_StartBit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_A_Can_MessageData_NumberOfBits
        '
        Me.NUD_A_Can_MessageData_NumberOfBits.Location = New System.Drawing.Point(169, 21)
        Me.NUD_A_Can_MessageData_NumberOfBits.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NUD_A_Can_MessageData_NumberOfBits.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_A_Can_MessageData_NumberOfBits.Name = "NUD_A_Can_MessageData_NumberOfBits"
        Me.NUD_A_Can_MessageData_NumberOfBits.Size = New System.Drawing.Size(105, 20)
        Me.NUD_A_Can_MessageData_NumberOfBits.TabIndex = 84
        Me.NUD_A_Can_MessageData_NumberOfBits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_Can_MessageData_NumberOfBits.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LBL_A_Can_MessageData_NumberOfBits
        '
        Me.LBL_A_Can_MessageData_NumberOfBits.AutoSize = True
        Me.LBL_A_Can_MessageData_NumberOfBits.Location = New System.Drawing.Point(166, 5)
        Me.LBL_A_Can_MessageData_NumberOfBits.Name = "LBL_A_Can_MessageData_NumberOfBits"
        Me.LBL_A_Can_MessageData_NumberOfBits.Size = New System.Drawing.Size(108, 13)
        Me.LBL_A_Can_MessageData_NumberOfBits.TabIndex = 83
        Me.LBL_A_Can_MessageData_NumberOfBits.Text = "Number Of Bits (0-63)"
        '
        'CBX_A_Can_MessageData_HighToLow
        '
        Me.CBX_A_Can_MessageData_HighToLow.AutoSize = True
        Me.CBX_A_Can_MessageData_HighToLow.Location = New System.Drawing.Point(310, 24)
        Me.CBX_A_Can_MessageData_HighToLow.Name = "CBX_A_Can_MessageData_HighToLow"
        Me.CBX_A_Can_MessageData_HighToLow.Size = New System.Drawing.Size(15, 14)
        Me.CBX_A_Can_MessageData_HighToLow.TabIndex = 85
        Me.CBX_A_Can_MessageData_HighToLow.UseVisualStyleBackColor = True
        '
        'PNL_A_Can_bits_Byte0
        '
        Me.PNL_A_Can_bits_Byte0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte0.Controls.Add(Me.LBL_A_Can_bits_Byte0)
        Me.PNL_A_Can_bits_Byte0.Location = New System.Drawing.Point(3, 3)
        Me.PNL_A_Can_bits_Byte0.Name = "PNL_A_Can_bits_Byte0"
        Me.PNL_A_Can_bits_Byte0.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte0.TabIndex = 88
        '
        'LBL_A_Can_bits_Byte0
        '
        Me.LBL_A_Can_bits_Byte0.AutoSize = True
        Me.LBL_A_Can_bits_Byte0.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte0.Name = "LBL_A_Can_bits_Byte0"
        Me.LBL_A_Can_bits_Byte0.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte0.TabIndex = 9
        Me.LBL_A_Can_bits_Byte0.Text = "BYTE 0"
        '
        'PNL_A_Can_bits_Byte1
        '
        Me.PNL_A_Can_bits_Byte1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte1.Controls.Add(Me.LBL_A_Can_bits_Byte1)
        Me.PNL_A_Can_bits_Byte1.Location = New System.Drawing.Point(155, 3)
        Me.PNL_A_Can_bits_Byte1.Name = "PNL_A_Can_bits_Byte1"
        Me.PNL_A_Can_bits_Byte1.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte1.TabIndex = 89
        '
        'LBL_A_Can_bits_Byte1
        '
        Me.LBL_A_Can_bits_Byte1.AutoSize = True
        Me.LBL_A_Can_bits_Byte1.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte1.Name = "LBL_A_Can_bits_Byte1"
        Me.LBL_A_Can_bits_Byte1.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte1.TabIndex = 9
        Me.LBL_A_Can_bits_Byte1.Text = "BYTE 1"
        '
        'PNL_A_Can__bits
        '
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte7)
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte6)
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte5)
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte4)
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte3)
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte2)
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte0)
        Me.PNL_A_Can__bits.Controls.Add(Me.PNL_A_Can_bits_Byte1)
        Me.PNL_A_Can__bits.Location = New System.Drawing.Point(3, 133)
        Me.PNL_A_Can__bits.Name = "PNL_A_Can__bits"
        Me.PNL_A_Can__bits.Size = New System.Drawing.Size(1223, 48)
        Me.PNL_A_Can__bits.TabIndex = 90
        '
        'PNL_A_Can_bits_Byte7
        '
        Me.PNL_A_Can_bits_Byte7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte7.Controls.Add(Me.LBL_A_Can_bits_Byte7)
        Me.PNL_A_Can_bits_Byte7.Location = New System.Drawing.Point(1067, 3)
        Me.PNL_A_Can_bits_Byte7.Name = "PNL_A_Can_bits_Byte7"
        Me.PNL_A_Can_bits_Byte7.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte7.TabIndex = 95
        '
        'LBL_A_Can_bits_Byte7
        '
        Me.LBL_A_Can_bits_Byte7.AutoSize = True
        Me.LBL_A_Can_bits_Byte7.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte7.Name = "LBL_A_Can_bits_Byte7"
        Me.LBL_A_Can_bits_Byte7.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte7.TabIndex = 9
        Me.LBL_A_Can_bits_Byte7.Text = "BYTE 7"
        '
        'PNL_A_Can_bits_Byte6
        '
        Me.PNL_A_Can_bits_Byte6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte6.Controls.Add(Me.LBL_A_Can_bits_Byte6)
        Me.PNL_A_Can_bits_Byte6.Location = New System.Drawing.Point(915, 3)
        Me.PNL_A_Can_bits_Byte6.Name = "PNL_A_Can_bits_Byte6"
        Me.PNL_A_Can_bits_Byte6.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte6.TabIndex = 94
        '
        'LBL_A_Can_bits_Byte6
        '
        Me.LBL_A_Can_bits_Byte6.AutoSize = True
        Me.LBL_A_Can_bits_Byte6.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte6.Name = "LBL_A_Can_bits_Byte6"
        Me.LBL_A_Can_bits_Byte6.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte6.TabIndex = 9
        Me.LBL_A_Can_bits_Byte6.Text = "BYTE 6"
        '
        'PNL_A_Can_bits_Byte5
        '
        Me.PNL_A_Can_bits_Byte5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte5.Controls.Add(Me.LBL_A_Can_bits_Byte5)
        Me.PNL_A_Can_bits_Byte5.Location = New System.Drawing.Point(763, 3)
        Me.PNL_A_Can_bits_Byte5.Name = "PNL_A_Can_bits_Byte5"
        Me.PNL_A_Can_bits_Byte5.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte5.TabIndex = 93
        '
        'LBL_A_Can_bits_Byte5
        '
        Me.LBL_A_Can_bits_Byte5.AutoSize = True
        Me.LBL_A_Can_bits_Byte5.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte5.Name = "LBL_A_Can_bits_Byte5"
        Me.LBL_A_Can_bits_Byte5.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte5.TabIndex = 9
        Me.LBL_A_Can_bits_Byte5.Text = "BYTE 5"
        '
        'PNL_A_Can_bits_Byte4
        '
        Me.PNL_A_Can_bits_Byte4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte4.Controls.Add(Me.LBL_A_Can_bits_Byte4)
        Me.PNL_A_Can_bits_Byte4.Location = New System.Drawing.Point(611, 3)
        Me.PNL_A_Can_bits_Byte4.Name = "PNL_A_Can_bits_Byte4"
        Me.PNL_A_Can_bits_Byte4.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte4.TabIndex = 92
        '
        'LBL_A_Can_bits_Byte4
        '
        Me.LBL_A_Can_bits_Byte4.AutoSize = True
        Me.LBL_A_Can_bits_Byte4.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte4.Name = "LBL_A_Can_bits_Byte4"
        Me.LBL_A_Can_bits_Byte4.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte4.TabIndex = 9
        Me.LBL_A_Can_bits_Byte4.Text = "BYTE 4"
        '
        'PNL_A_Can_bits_Byte3
        '
        Me.PNL_A_Can_bits_Byte3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte3.Controls.Add(Me.LBL_A_Can_bits_Byte3)
        Me.PNL_A_Can_bits_Byte3.Location = New System.Drawing.Point(459, 3)
        Me.PNL_A_Can_bits_Byte3.Name = "PNL_A_Can_bits_Byte3"
        Me.PNL_A_Can_bits_Byte3.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte3.TabIndex = 91
        '
        'LBL_A_Can_bits_Byte3
        '
        Me.LBL_A_Can_bits_Byte3.AutoSize = True
        Me.LBL_A_Can_bits_Byte3.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte3.Name = "LBL_A_Can_bits_Byte3"
        Me.LBL_A_Can_bits_Byte3.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte3.TabIndex = 9
        Me.LBL_A_Can_bits_Byte3.Text = "BYTE 3"
        '
        'PNL_A_Can_bits_Byte2
        '
        Me.PNL_A_Can_bits_Byte2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_A_Can_bits_Byte2.Controls.Add(Me.LBL_A_Can_bits_Byte2)
        Me.PNL_A_Can_bits_Byte2.Location = New System.Drawing.Point(307, 3)
        Me.PNL_A_Can_bits_Byte2.Name = "PNL_A_Can_bits_Byte2"
        Me.PNL_A_Can_bits_Byte2.Size = New System.Drawing.Size(153, 24)
        Me.PNL_A_Can_bits_Byte2.TabIndex = 90
        '
        'LBL_A_Can_bits_Byte2
        '
        Me.LBL_A_Can_bits_Byte2.AutoSize = True
        Me.LBL_A_Can_bits_Byte2.Location = New System.Drawing.Point(57, 4)
        Me.LBL_A_Can_bits_Byte2.Name = "LBL_A_Can_bits_Byte2"
        Me.LBL_A_Can_bits_Byte2.Size = New System.Drawing.Size(44, 13)
        Me.LBL_A_Can_bits_Byte2.TabIndex = 9
        Me.LBL_A_Can_bits_Byte2.Text = "BYTE 2"
        '
        'TRB_A_Can_MessageDataBitSetting_StopBit
        '
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.LargeChange = 1
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.Location = New System.Drawing.Point(3, 82)
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.Maximum = 64
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.Minimum = 1
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.Name = "TRB_A_Can_MessageDataBitSetting_StopBit"
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.Size = New System.Drawing.Size(1223, 42)
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.TabIndex = 73
        Me.TRB_A_Can_MessageDataBitSetting_StopBit.Value = 1
        '
        'TMR_Main
        '
        Me.TMR_Main.Interval = 50
        '
        'CBX_A_Can_MessEditing_Extended
        '
        Me.CBX_A_Can_MessEditing_Extended.AutoSize = True
        Me.CBX_A_Can_MessEditing_Extended.Location = New System.Drawing.Point(85, 24)
        Me.CBX_A_Can_MessEditing_Extended.Name = "CBX_A_Can_MessEditing_Extended"
        Me.CBX_A_Can_MessEditing_Extended.Size = New System.Drawing.Size(15, 14)
        Me.CBX_A_Can_MessEditing_Extended.TabIndex = 91
        Me.CBX_A_Can_MessEditing_Extended.UseVisualStyleBackColor = True
        '
        'NUD_A_Can_MessageData_StartByte
        '
        Me.NUD_A_Can_MessageData_StartByte.Location = New System.Drawing.Point(7, 21)
        Me.NUD_A_Can_MessageData_StartByte.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_A_Can_MessageData_StartByte.Name = "NUD_A_Can_MessageData_StartByte"
        Me.NUD_A_Can_MessageData_StartByte.Size = New System.Drawing.Size(72, 20)
        Me.NUD_A_Can_MessageData_StartByte.TabIndex = 93
        Me.NUD_A_Can_MessageData_StartByte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_A_Can_MessageData_StartByte
        '
        Me.LBL_A_Can_MessageData_StartByte.AutoSize = True
        Me.LBL_A_Can_MessageData_StartByte.Location = New System.Drawing.Point(4, 5)
        Me.LBL_A_Can_MessageData_StartByte.Name = "LBL_A_Can_MessageData_StartByte"
        Me.LBL_A_Can_MessageData_StartByte.Size = New System.Drawing.Size(77, 13)
        Me.LBL_A_Can_MessageData_StartByte.TabIndex = 92
        Me.LBL_A_Can_MessageData_StartByte.Text = "Start Byte (0-7)"
        '
        'CBX_A_Can_MessageData_Multiplexer
        '
        Me.CBX_A_Can_MessageData_Multiplexer.AutoSize = True
        Me.CBX_A_Can_MessageData_Multiplexer.Enabled = False
        Me.CBX_A_Can_MessageData_Multiplexer.Location = New System.Drawing.Point(377, 24)
        Me.CBX_A_Can_MessageData_Multiplexer.Name = "CBX_A_Can_MessageData_Multiplexer"
        Me.CBX_A_Can_MessageData_Multiplexer.Size = New System.Drawing.Size(15, 14)
        Me.CBX_A_Can_MessageData_Multiplexer.TabIndex = 94
        Me.CBX_A_Can_MessageData_Multiplexer.UseVisualStyleBackColor = True
        Me.CBX_A_Can_MessageData_Multiplexer.Visible = False
        '
        'NUD_A_Can_MultiplexerData_StartByte
        '
        Me.NUD_A_Can_MultiplexerData_StartByte.Location = New System.Drawing.Point(13, 37)
        Me.NUD_A_Can_MultiplexerData_StartByte.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_A_Can_MultiplexerData_StartByte.Name = "NUD_A_Can_MultiplexerData_StartByte"
        Me.NUD_A_Can_MultiplexerData_StartByte.Size = New System.Drawing.Size(70, 20)
        Me.NUD_A_Can_MultiplexerData_StartByte.TabIndex = 101
        Me.NUD_A_Can_MultiplexerData_StartByte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_A_Can_MultiplexerData_StartByte
        '
        Me.LBL_A_Can_MultiplexerData_StartByte.AutoSize = True
        Me.LBL_A_Can_MultiplexerData_StartByte.Location = New System.Drawing.Point(10, 21)
        Me.LBL_A_Can_MultiplexerData_StartByte.Name = "LBL_A_Can_MultiplexerData_StartByte"
        Me.LBL_A_Can_MultiplexerData_StartByte.Size = New System.Drawing.Size(77, 13)
        Me.LBL_A_Can_MultiplexerData_StartByte.TabIndex = 100
        Me.LBL_A_Can_MultiplexerData_StartByte.Text = "Start Byte (0-7)"
        '
        'CBX_A_Can_MultiplexerData_HighToLow
        '
        Me.CBX_A_Can_MultiplexerData_HighToLow.AutoSize = True
        Me.CBX_A_Can_MultiplexerData_HighToLow.Location = New System.Drawing.Point(297, 37)
        Me.CBX_A_Can_MultiplexerData_HighToLow.Name = "CBX_A_Can_MultiplexerData_HighToLow"
        Me.CBX_A_Can_MultiplexerData_HighToLow.Size = New System.Drawing.Size(87, 17)
        Me.CBX_A_Can_MultiplexerData_HighToLow.TabIndex = 99
        Me.CBX_A_Can_MultiplexerData_HighToLow.Text = "High To Low"
        Me.CBX_A_Can_MultiplexerData_HighToLow.UseVisualStyleBackColor = True
        '
        'NUD_A_Can_MultiplexerData_NumberOfBits
        '
        Me.NUD_A_Can_MultiplexerData_NumberOfBits.Location = New System.Drawing.Point(186, 37)
        Me.NUD_A_Can_MultiplexerData_NumberOfBits.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NUD_A_Can_MultiplexerData_NumberOfBits.Name = "NUD_A_Can_MultiplexerData_NumberOfBits"
        Me.NUD_A_Can_MultiplexerData_NumberOfBits.Size = New System.Drawing.Size(105, 20)
        Me.NUD_A_Can_MultiplexerData_NumberOfBits.TabIndex = 98
        Me.NUD_A_Can_MultiplexerData_NumberOfBits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_A_Can_MultiplexerData_NumberOfBits
        '
        Me.LBL_A_Can_MultiplexerData_NumberOfBits.AutoSize = True
        Me.LBL_A_Can_MultiplexerData_NumberOfBits.Location = New System.Drawing.Point(183, 21)
        Me.LBL_A_Can_MultiplexerData_NumberOfBits.Name = "LBL_A_Can_MultiplexerData_NumberOfBits"
        Me.LBL_A_Can_MultiplexerData_NumberOfBits.Size = New System.Drawing.Size(108, 13)
        Me.LBL_A_Can_MultiplexerData_NumberOfBits.TabIndex = 97
        Me.LBL_A_Can_MultiplexerData_NumberOfBits.Text = "Number Of Bits (0-63)"
        '
        'NUD_A_Can_MultiplexerData_StartBit
        '
        Me.NUD_A_Can_MultiplexerData_StartBit.Location = New System.Drawing.Point(102, 37)
        Me.NUD_A_Can_MultiplexerData_StartBit.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_A_Can_MultiplexerData_StartBit.Name = "NUD_A_Can_MultiplexerData_StartBit"
        Me.NUD_A_Can_MultiplexerData_StartBit.Size = New System.Drawing.Size(70, 20)
        Me.NUD_A_Can_MultiplexerData_StartBit.TabIndex = 96
        Me.NUD_A_Can_MultiplexerData_StartBit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBL_A_Can_MultiplexerData_StartBit
        '
        Me.LBL_A_Can_MultiplexerData_StartBit.AutoSize = True
        Me.LBL_A_Can_MultiplexerData_StartBit.Location = New System.Drawing.Point(99, 21)
        Me.LBL_A_Can_MultiplexerData_StartBit.Name = "LBL_A_Can_MultiplexerData_StartBit"
        Me.LBL_A_Can_MultiplexerData_StartBit.Size = New System.Drawing.Size(68, 13)
        Me.LBL_A_Can_MultiplexerData_StartBit.TabIndex = 95
        Me.LBL_A_Can_MultiplexerData_StartBit.Text = "Start Bit (0-7)"
        '
        'TXB_A_Can_MessEditing_ID
        '
        Me.TXB_A_Can_MessEditing_ID.Location = New System.Drawing.Point(4, 20)
        Me.TXB_A_Can_MessEditing_ID.Name = "TXB_A_Can_MessEditing_ID"
        Me.TXB_A_Can_MessEditing_ID.Size = New System.Drawing.Size(60, 20)
        Me.TXB_A_Can_MessEditing_ID.TabIndex = 108
        Me.TXB_A_Can_MessEditing_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GBX_A_Can_MessageData
        '
        Me.GBX_A_Can_MessageData.Controls.Add(Me.PNL_A_Can_MessageData)
        Me.GBX_A_Can_MessageData.Controls.Add(Me.LBL_A_Can_MessageData_Active)
        Me.GBX_A_Can_MessageData.Controls.Add(Me.CBX_A_Can_MessageData_Active)
        Me.GBX_A_Can_MessageData.Location = New System.Drawing.Point(2, 76)
        Me.GBX_A_Can_MessageData.Name = "GBX_A_Can_MessageData"
        Me.GBX_A_Can_MessageData.Size = New System.Drawing.Size(600, 65)
        Me.GBX_A_Can_MessageData.TabIndex = 103
        Me.GBX_A_Can_MessageData.TabStop = False
        Me.GBX_A_Can_MessageData.Text = "Message data"
        '
        'PNL_A_Can_MessageData
        '
        Me.PNL_A_Can_MessageData.Controls.Add(LBL_A_Can_MessageData_Multiplexer)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.NUD_A_Can_MessageData_StartByte)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.LBL_A_Can_MessageData_HighToLow)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.CBX_A_Can_MessageData_HighToLow)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.LBL_A_Can_MessageData_StartByte)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.NUD_A_Can_MessageData_NumberOfBits)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.LBL_A_Can_MessageData_NumberOfBits)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.LBL_A_Can_MessageData_StartBit)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.CBX_A_Can_MessageData_Multiplexer)
        Me.PNL_A_Can_MessageData.Controls.Add(Me.NUD_A_Can_MessageData_StartBit)
        Me.PNL_A_Can_MessageData.Location = New System.Drawing.Point(77, 15)
        Me.PNL_A_Can_MessageData.Name = "PNL_A_Can_MessageData"
        Me.PNL_A_Can_MessageData.Size = New System.Drawing.Size(437, 45)
        Me.PNL_A_Can_MessageData.TabIndex = 138
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
    Friend WithEvents TLP_OkCancel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BTN_Ok As System.Windows.Forms.Button
    Friend WithEvents BTN_Cancel As System.Windows.Forms.Button
    Friend WithEvents TRB_A_Can_MessageDataBitSetting_StartBit As System.Windows.Forms.TrackBar
    Friend WithEvents LBL_A_Can_MessageDataBitSetting_StartBit As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_MessageDataBitSetting_StopBit As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_MessEditing_ID As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_MessEditing_Length As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_MessageData_StartBit As System.Windows.Forms.Label
    Friend WithEvents NUD_A_Can_MessageData_StartBit As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_Can_MessageData_NumberOfBits As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Can_MessageData_NumberOfBits As System.Windows.Forms.Label
    Friend WithEvents CBX_A_Can_MessageData_HighToLow As System.Windows.Forms.CheckBox
    Friend WithEvents PNL_A_Can_bits_Byte0 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte0 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_bits_Byte1 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte1 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can__bits As System.Windows.Forms.Panel
    Friend WithEvents TRB_A_Can_MessageDataBitSetting_StopBit As System.Windows.Forms.TrackBar
    Friend WithEvents PNL_A_Can_bits_Byte7 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte7 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_bits_Byte6 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte6 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_bits_Byte5 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte5 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_bits_Byte4 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte4 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_bits_Byte3 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte3 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_bits_Byte2 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_bits_Byte2 As System.Windows.Forms.Label
    Friend WithEvents TMR_Main As System.Windows.Forms.Timer
    Friend WithEvents CBX_A_Can_MessEditing_Extended As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_A_Can_MessageData_StartByte As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Can_MessageData_StartByte As System.Windows.Forms.Label
    Friend WithEvents CBX_A_Can_MessageData_Multiplexer As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_A_Can_MultiplexerData_StartByte As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Can_MultiplexerData_StartByte As System.Windows.Forms.Label
    Friend WithEvents CBX_A_Can_MultiplexerData_HighToLow As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_A_Can_MultiplexerData_NumberOfBits As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Can_MultiplexerData_NumberOfBits As System.Windows.Forms.Label
    Friend WithEvents NUD_A_Can_MultiplexerData_StartBit As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Can_MultiplexerData_StartBit As System.Windows.Forms.Label
    Friend WithEvents GBX_A_Can_MessageData As System.Windows.Forms.GroupBox
    Friend WithEvents GBX_A_Can_MultiplexerData As System.Windows.Forms.GroupBox
    Friend WithEvents GBX_A_Can_MessageDataBitSetting As System.Windows.Forms.GroupBox
    Friend WithEvents TXB_A_Can_MessEditing_ID As System.Windows.Forms.TextBox
    Friend WithEvents GBX_A_Can_MessageMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents PNL_A_CanSetup_MessageMonitor As System.Windows.Forms.Panel
    Friend WithEvents PNL_A_Can_MessageMonitor_Byte7 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_MessageMonitor_Byte7 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_MessageMonitor_Byte6 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_MessageMonitor_Byte6 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_MessageMonitor_Byte5 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_MessageMonitor_Byte5 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_MessageMonitor_Byte4 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_MessageMonitor_Byte4 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_MessageMonitor_Byte3 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_MessageMonitor_Byte3 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_MessageMonitor_Byte2 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_MessageMonitor_Byte2 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_MessageMonitor_Byte0 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_MessageMonitor_Byte0 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_MessageMonitor_Byte1 As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_MessageMonitor_Byte1 As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_DataOutput As System.Windows.Forms.Label
    Friend WithEvents GBX_A_Can_DataOutput As System.Windows.Forms.GroupBox
    Friend WithEvents CMB_A_Can_MemMessSelect As System.Windows.Forms.ComboBox
    Friend WithEvents LBL_A_Can_MemMessSelect As System.Windows.Forms.Label

    Friend WithEvents CBX_A_Can_MessEditing_Active As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_A_Can_MessageData_Active As System.Windows.Forms.CheckBox
    Friend WithEvents GBX_A_Can_MessEditing As System.Windows.Forms.GroupBox
    Friend WithEvents LBL_A_Can_MessEditing_Freq As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_MessEditing_Extended As System.Windows.Forms.Label
    Friend WithEvents CMB_A_Can_MessEditing_Length As System.Windows.Forms.ComboBox
    Friend WithEvents CMB_A_Can_MessEditing_Freq As System.Windows.Forms.ComboBox
    Friend WithEvents LBL_A_Can_MessEditing_Time As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_MessageData_HighToLow As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_MessageData_Active As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_MessEditing_Active As System.Windows.Forms.Label
    Friend WithEvents CMB_A_Can_MessEditing_Can As System.Windows.Forms.ComboBox
    Friend WithEvents LBL_A_Can_MessEditing_Can As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_MessEditing_ID As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_CanSetupInfo As System.Windows.Forms.Label
    Friend WithEvents BTN_A_Can_MessEditing_IDs As System.Windows.Forms.Button
    Friend WithEvents GBX_A_Can_DataInput As System.Windows.Forms.GroupBox
    Friend WithEvents LBL_A_Can_InputData As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_DataConversion_StaticBytes_Byte7 As System.Windows.Forms.Label
    Friend WithEvents NUD_A_Can_DataConversion_StaticBytes_Byte7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Can_DataConversion_StaticBytes_Byte6 As System.Windows.Forms.Label
    Friend WithEvents NUD_A_Can_DataConversion_StaticBytes_Byte6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Can_DataConversion_StaticBytes_Byte5 As System.Windows.Forms.Label
    Friend WithEvents NUD_A_Can_DataConversion_StaticBytes_Byte5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Can_DataConversion_StaticBytes_Byte4 As System.Windows.Forms.Label
    Friend WithEvents NUD_A_Can_DataConversion_StaticBytes_Byte4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CBX_A_Can_DataConversion_Special_Previous As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_A_Can_DataConversion_Special_TimeOut As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Can_DataConversion_Special_TimeOut As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_DataConversion_Special_Default As System.Windows.Forms.Label
    Friend WithEvents NUD_A_Can_DataConversion_Special_Default As System.Windows.Forms.NumericUpDown
    Friend WithEvents PNL_A_Can_DataConversion_StaticBytes As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_Can_DataOutputLimit As System.Windows.Forms.Label
    Friend WithEvents CBX_A_Can_DataConversion_StaticBytes_Byte1_Active As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_A_Can_DataConversion_StaticBytes_Byte0_Active As System.Windows.Forms.CheckBox
    Friend WithEvents LBL_A_Can_DataConversion_StaticBytes_Byte3 As System.Windows.Forms.Label
    Friend WithEvents NUD_A_Can_DataConversion_StaticBytes_Byte0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_Can_DataConversion_StaticBytes_Byte3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Can_DataConversion_StaticBytes_Byte0 As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_DataConversion_StaticBytes_Byte2 As System.Windows.Forms.Label
    Friend WithEvents NUD_A_Can_DataConversion_StaticBytes_Byte1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_Can_DataConversion_StaticBytes_Byte2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Can_DataConversion_StaticBytes_Byte1 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Can_DataConversion_Special As System.Windows.Forms.Panel
    Friend WithEvents CBX_A_Can_DataConversion_StaticBytes_Byte7_Active As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_A_Can_DataConversion_StaticBytes_Byte6_Active As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_A_Can_DataConversion_StaticBytes_Byte5_Active As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_A_Can_DataConversion_StaticBytes_Byte4_Active As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_A_Can_DataConversion_StaticBytes_Byte3_Active As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_A_Can_DataConversion_StaticBytes_Byte2_Active As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_A_Can_DataInput_LittleEdian As System.Windows.Forms.CheckBox
    Friend WithEvents TMR_Simulator As System.Windows.Forms.Timer
    Friend WithEvents NUD_A_Can_MessEditing_Time As System.Windows.Forms.NumericUpDown
    Friend WithEvents PNL_A_Can_MessageData As System.Windows.Forms.Panel
    Friend WithEvents CBX_A_Can_DataOutput_LittleEdian As System.Windows.Forms.CheckBox
    Friend WithEvents LBL_A_Can_DataInputLimit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Can_MessEditing_Delay As System.Windows.Forms.Label
    Friend WithEvents CBX_A_Can_MessEditing_Delay As System.Windows.Forms.CheckBox
    Friend WithEvents PNL_A As System.Windows.Forms.Panel
    Friend WithEvents TXB_A_Name As System.Windows.Forms.TextBox
    Friend WithEvents LBL_A_SourceTarget As System.Windows.Forms.Label
    Friend WithEvents CMB_A_SourceTarget As System.Windows.Forms.ComboBox
    Friend WithEvents LBL_A_Unit As System.Windows.Forms.Label
    Friend WithEvents PNL_A_Pin As System.Windows.Forms.Panel
    Friend WithEvents GBX_A_Pin_Pin As System.Windows.Forms.GroupBox
    Friend WithEvents CMB_A_Pin_Pin As System.Windows.Forms.ComboBox
    Friend WithEvents PNL_A_Test As System.Windows.Forms.Panel
    Friend WithEvents VSB_A_Test As System.Windows.Forms.VScrollBar
    Friend WithEvents LBL_A_Test_Min As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Test_Max As System.Windows.Forms.Label
    Friend WithEvents GBX_A_Pin_Pulling As System.Windows.Forms.GroupBox
    Friend WithEvents CMB_A_Pin_Pulling As System.Windows.Forms.ComboBox
    Friend WithEvents GBX_A_Pin_Type As System.Windows.Forms.GroupBox
    Friend WithEvents CMB_A_Pin_Type As System.Windows.Forms.ComboBox
    Friend WithEvents GBX_A_Pin_DataInput As System.Windows.Forms.GroupBox
    Friend WithEvents LBL_A_Pin_DataInput As System.Windows.Forms.Label
    Friend WithEvents CBX_A_Test As System.Windows.Forms.CheckBox
    Friend WithEvents GBX_A_Pin_Setting As System.Windows.Forms.GroupBox
    Friend WithEvents RBN_A_Pin_Seting_ActiveLow As System.Windows.Forms.RadioButton
    Friend WithEvents RBN_A_Pin_Seting_ActiveHigh As System.Windows.Forms.RadioButton
    Friend WithEvents LBL_A_Pin_Seting_LowValidTime As System.Windows.Forms.Label
    Friend WithEvents NUD_A_Pin_Seting_LowValidTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Pin_Seting_HighValidTime As System.Windows.Forms.Label
    Friend WithEvents NUD_A_Pin_Seting_HighValidTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Pin_Seting_LowTreshold As System.Windows.Forms.Label
    Friend WithEvents NUD_A_Pin_Seting_LowTreshold As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_Pin_Seting_HighTreshold As System.Windows.Forms.Label
    Friend WithEvents NUD_A_Pin_Seting_HighTreshold As System.Windows.Forms.NumericUpDown
    Friend WithEvents GBX_A_DataConversion As System.Windows.Forms.GroupBox
    Friend WithEvents PNL_A_DataConversion_Table As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_DataConversion_Table_In04 As System.Windows.Forms.Label
    Friend WithEvents LBL_A_DataConversion_Table_In03 As System.Windows.Forms.Label
    Friend WithEvents PNL_A_DataConversion_Table_Out As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_DataConversion_Table_Out04 As System.Windows.Forms.Label
    Friend WithEvents LBL_A_DataConversion_Table_Out03 As System.Windows.Forms.Label
    Friend WithEvents LBL_A_DataConversion_Table_Out02 As System.Windows.Forms.Label
    Friend WithEvents NUD_A_DataConversion_Table_Out01 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_Out02 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_Out16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_Out03 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_Out15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_Out04 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_Out14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_Out05 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_Out13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_Out06 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_Out12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_Out07 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_Out11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_Out08 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_Out10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_DataConversion_Table_Out01 As System.Windows.Forms.Label
    Friend WithEvents NUD_A_DataConversion_Table_Out09 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_DataConversion_Table_In02 As System.Windows.Forms.Label
    Friend WithEvents NUD_A_DataConversion_Table_In16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_In15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_In14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_In13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_In12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_In11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_In10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_In09 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_DataConversion_Table_DecPlaces As System.Windows.Forms.Label
    Friend WithEvents NUD_A_DataConversion_Table_DecPlaces As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_DataConversion_Table_In01 As System.Windows.Forms.Label
    Friend WithEvents NUD_A_DataConversion_Table_In08 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_In07 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_In06 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_In05 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_In04 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_In03 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_In02 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_Table_In01 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PNL_A_DataConversion_UnsigSig As System.Windows.Forms.Panel
    Friend WithEvents NUD_A_DataConversion_UnsigSig_Multiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents CBX_A_DataConversion_UnsigSig_OutputInvert As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_A_DataConversion_UnsigSig_OffsetFirst As System.Windows.Forms.CheckBox
    Friend WithEvents LBL_A_DataConversion_UnsigSig_DecimalPlaces As System.Windows.Forms.Label
    Friend WithEvents LBL_A_DataConversion_UnsigSig_Multiplier As System.Windows.Forms.Label
    Friend WithEvents LBL_A_DataConversion_UnsigSig_Divider As System.Windows.Forms.Label
    Friend WithEvents NUD_A_DataConversion_UnsigSig_Offset As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_UnsigSig_DecimalPlaces As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_A_DataConversion_UnsigSig_Divider As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBL_A_DataConversion_UnsigSig_Offset As System.Windows.Forms.Label
    Friend WithEvents LBL_A_DataConversion_DataType As System.Windows.Forms.Label
    Friend WithEvents CMB_A_DataConversion_DataType As System.Windows.Forms.ComboBox
    Friend WithEvents GBX_A_Pin_DataOutput As System.Windows.Forms.GroupBox
    Friend WithEvents LBL_A_Pin_DataOutput As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Pin_DataOutputLimit As System.Windows.Forms.Label
    Friend WithEvents CMB_A_Unit As System.Windows.Forms.ComboBox
    Friend WithEvents LBL_A_NameMaxChar As System.Windows.Forms.Label
    Friend WithEvents LBL_A_Name As System.Windows.Forms.Label
    Friend WithEvents CBX_A_Active As System.Windows.Forms.CheckBox
    Friend WithEvents PNL_A_DataConversion_Table_DecPlaces As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_CopyTo As System.Windows.Forms.Label
    Friend WithEvents CMB_A_CopyTo As System.Windows.Forms.ComboBox
    Friend WithEvents PNL_A_Can_Message As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_CanStatus_Default As System.Windows.Forms.Label
    Friend WithEvents PNL_A_CanStatus_Default As System.Windows.Forms.Panel
    Friend WithEvents PNL_A_CanStatus_Online As System.Windows.Forms.Panel
    Friend WithEvents LBL_A_CanStatus_Online As System.Windows.Forms.Label
    Friend WithEvents LBL_A_CanStatus_TimeOut As System.Windows.Forms.Label
    Friend WithEvents PNL_A_CanStatus_TimeOut As System.Windows.Forms.Panel
    Friend WithEvents PNL_A_CanStatus As System.Windows.Forms.Panel
End Class
