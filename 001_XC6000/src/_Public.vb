' Holds the console application's shared state as module-wide globals, with a few helpers that
' initialize or format it. Forms, timers and the communication code exchange data through these
' fields, not through parameters: pause and alarm flags, screen flags, converted sensor readings,
' calibration arrays, the profile array, and the outbound message queue polled by Queue_Wait2Send.
' The constant groups are fixed indexes into those arrays and into the calibration large block.
' Init_Profile and Init_Values fill defaults before a profile is loaded. Option Strict Off lets
' numbers be assigned straight into the String profile slots and Int32 values into the Int16
' millisecond field.
Option Strict Off
Option Explicit On

Imports Microsoft.Win32

Imports System.Security.Permissions
Imports System.Net.Sockets

Partial Module _Public
    Public Const Gi_MF_OVER_VALUE_ As Int32 = 1000
    ''' <summary>
    ''' Serial-number fields are 16 characters wide, so DGM B's starts at 300, the position right
    ''' after Gi_DGM_SR_END_A (299), and ends at Gi_DGM_SR_END_B (315).
    ''' </summary>
    Public Const Gi_DGM_SR_START_B As Int32 = 300
    Public Const Gi_MAX_BAD_SECTORS As Int32 = 200
    Public Const SEL_CURRENT As String = "Current (4-20mA)"
    ''' <summary>
    ''' Indexes into Gs_Profile for external flow and mass-flow input settings; Init_Profile writes
    ''' its defaults through these names, while neighbouring slots such as 81 and 83 are still
    ''' addressed by literal numbers.
    ''' </summary>
    Public Const PRO_FLOW_INPUT_HI As Int32 = 76
    Public Const PRO_FLOW_INPUT_HI_TRANSL As Int32 = 77
    Public Const PRO_EXT_FLOW_UNIT As Int32 = 78
    Public Const PRO_TARGET_FLOW As Int32 = 79
    Public Const PRO_HEATER_TEMPERATURE As Int32 = 80
    Public Const PRO_MAC_FLOW_SELECT As Int32 = 82
    Public Const PRO_MAC_EXT_INPUT_TYPE As Int32 = 84
    Public Const PRO_MAC_INPUT_LO As Int32 = 85
    Public Const PRO_MAC_LO_TRANSL As Int32 = 86
    Public Const PRO_MAC_INPUT_HI As Int32 = 87
    Public Const PRO_MAC_INPUT_HI_TRANSL As Int32 = 88

    Public Gs_SoftwareVer As String = "0320N"
    Public Gi_Manditory_Firmware_Ver As Int32 = 101
    Public Gb_OneTime_Skip_Loading_From_Console As Boolean = False
    Public Gb_Reading_100_Blocks As Boolean = False
    ''' <summary>
    ''' Starts equal to the constant Gd_DEFAULT_USB_DELAY declared further down, so both values must
    ''' change together.
    ''' </summary>
    Public Gd_USB_Delay As Double = 0.0015
    Public Gb_Monitor_B_Active As Boolean = False
    Public Gb_Monitor_Active As Boolean = False
    Public Gb_Form1_Active As Boolean = True
    Public Gb_Process_Button_Run_Pause As Boolean = False

    ''' <summary>
    ''' Gl_Freq receives the performance-counter tick rate per second; both Win32 functions fill
    ''' their ByRef Int64 argument and return nonzero on success.
    ''' </summary>
    Public Gl_Freq As Int64 = 0
    Public Declare Function QueryPerformanceCounter Lib "kernel32" (ByRef lpPerformanceCount As Int64) As Int32
    Public Declare Function QueryPerformanceFrequency Lib "kernel32" (ByRef lpFrequency As Int64) As Int32
    Public Gb_AP_Auto_Pause_Enabled As Boolean = False
    Public Gb_AP_Pause_Each_Sample_Point As Boolean = True
    Public Gi_AP_Sample_Time_4_Each_Point As Int32 = 0
    Public Gi_AP_Seconds_2_Notify As Int32 = 0
    ''' <summary>
    ''' Init_Profile sets this pair again, next to the value "0102" that it stores in profile slot
    ''' 96.
    ''' </summary>
    Public Gi_AP_Port As Int32 = 1
    Public Gi_AP_Point As Int32 = 2
    Public Gi_AP_Auto_Restart As Int32 = 0


    Public Gl_Auto_Pause_Count_Down As Int64 = 0
    Public Gl_Auto_UN_Pause_Count_Down As Int64 = 0
    Public Gi_Skip_Pause_Form_Delay As Int32 = 0


    ''' <summary>
    ''' One flag per pause source; the first six follow the same order as Pause enum values 1 to 6
    ''' (Manaual through Power_Failed).
    ''' </summary>
    Public Gb_Pause_Screen_Active As Boolean = False
    Public Gb_Pause_Flag_Manual As Boolean = False
    Public Gb_Pause_Flag_Auto As Boolean = False
    Public Gb_Pause_Flag_Modbus As Boolean = False
    Public Gb_Pause_Flag_Alarm As Boolean = False
    Public Gb_Pause_Flag_External As Boolean = False
    Public Gb_Pause_Flag_PowerFail As Boolean = False
    Public Gb_Pause_Flag_TBD0 As Boolean = False
    Public Gb_Pause_Flag_TBD1 As Boolean = False

    Public Gb_Auto_Pause_Skip_Confirmation As Boolean = False
    Public Gb_AP_Avaiable As Boolean = False
    Public Gb_AP_Enabled As Boolean = False

    Public Gb_Msg_Closed As Boolean = True

    Public Gb_Help_Admin As Boolean = False
    Public Gb_Stat_Screen_Active As Boolean = False
    Public Gb_Adjust_Screen_Active As Boolean = False
    Public Gi_Memory_Slot As Int32 = 0
    Public Gb_End As Boolean = False
    Public Gi_Console_Type As Int32 = 0      ' 0 = USB, 1 = AUX, 2 = DEBUG 1
    Public Gi_Error_SD_Fail As Int32 = 0
    Public Gi_Error_SD_Major_Failure As Int32 = 0
    Public Gi_Error_Internal_Battery As Int32 = 0
    Public Gi_Error_Cal_Table_Failure As Int32 = 0
    Public Gi_Error_Read_100_Sectors As Int32 = 0
    Public Gi_Log_DGM_A_Counter As Int32 = 0
    Public Gi_Log_DGM_B_Counter As Int32 = 0

    ''' <summary>
    ''' Declared with upper bound 100, so it has 101 entries, 0 to 100.
    ''' </summary>
    Public Gs_Slot_Name2(100) As String

    Public Gi_Log_Test_Stared As Int32 = 0
    Public Gi_Log_Test_Completed As Int32 = 0

    Public Gs_Connection_Type As String = ""
    Public Gb_Comm_Test As Boolean = False
    Public Gb_Auto_Profile_Numbering As Boolean = False

    Public Gb_Restart_Run As Boolean = False

    Public Gb_Test_Ready_To_Run As Boolean = False

    Public Gb_Screen_Monitor As Boolean = False
    Public Gb_Screen_Monitor_Reload As Boolean = False
    Public Gb_Screen_Stat As Boolean = False
    Public Gb_Screen_Stat_Reload As Boolean = False
    Public Gb_Screen_Config As Boolean = False
    Public Gb_Screen_Config_Reload As Boolean = False
    Public Gb_Screen_Help As Boolean = False
    Public Gb_Screen_Help_Reload As Boolean = False
    Public Gs_Help As String = ""


    Public Gb_Export_Gamma_Err_A As Boolean = False
    Public Gb_Export_Gamma_Err_B As Boolean = False


    Public Gb_Load_Last_Profile_Load As Boolean = True
    Public Gl_100ms_Counter As Int32 = 0
    Public Gi_Queue_Send_Delay As Int32 = 0
    Public Gb_Busy_Exporting As Boolean = False
    Public Gb_Lost_Comm_Active As Boolean = False

    Public Gb_Transfer_Gamma_Values As Boolean = False

    Public Gb_Totalizer_Present As Boolean = False

    Public Gi_KeepAlive As Int32 = 0

    Public Gi_No_Data_Delay As Int32 = 0
    Public Gb_Last_Profile_Not_Loaded As Boolean = True
    Public Gb_OK_2_Load As Boolean = False

    Public Gi_Busy_Uploading As Int32 = 0
    Public Gi_Restart_Test As Int32 = 0
    ''' <summary>
    ''' A one-character marker built from byte &amp;HAA; sSPECIAL_STR near the end of the module
    ''' starts with the same character.
    ''' </summary>
    Public Gs_HEATER_USE_TABLE As String = Chr(&HAA&)
    Public Gi_Upload_string_Tries As Int32 = 10

    Public Gi_Reply_Avg As Int32 = 0            'moving average
    ''' <summary>
    ''' Eleven slots (0 to 10) of reply samples behind the moving average held in Gi_Reply_Avg.
    ''' </summary>
    Public Gi_Reply_(10) As Int32
    Public Gi_Run_Avg_Counter As Int32 = 0
    Public Gi_Sample_Avg_Counter As Int32 = 0

    Public Gb_First_into_Monitor_Scr As Boolean = False
    Public Gb_Skip_Set_Mode As Boolean = False
    Public Gi_Button_Delay As Int32 = 1

    Public Gb_Alarm_View_Only As Boolean = False

    Public Gb_AL_OR_Flow_Tol As Boolean = False
    Public Gb_AL_OR_Vac_Hi As Boolean = False
    Public Gb_AL_OR_Modbus As Boolean = False
    Public Gb_AL_OR_Cur_Loop As Boolean = False
    '*****************
    Public Gb_AL_OR_Trap_Probe_Temp As Boolean = False
    Public Gb_AL_OR_Chiller_Temp As Boolean = False
    Public Gb_AL_OR_Aux_Temp As Boolean = False

    Public Gb_Override_Proportional As Boolean = False
    ''' <summary>
    ''' Typed as Object, so under Option Strict Off it is used late bound and any color value can be
    ''' stored here.
    ''' </summary>
    Public Go_Over_Range_Color As Object = Drawing.Color.Yellow
    Public Gb_Use_New_TC_Cals As Boolean = False

    Public Gi_Update_Main_Screen As Byte = 0          'flag to upate main screen
    Public Gb_Refresh_Main As Boolean = False

    Public Gb_Keep_Trap_ID As Boolean = False
    '*****************
    Public Gb_Clock_Stopped As Boolean = False
    Public Gi_Clock_Checking_Delay As Int32 = 0
    '*******************************************************
    Public Gs_Test_Start As String = ""
    Public Gb_Program_End_Flag As Boolean = False       'this will end the KeepAlive, Thread_1 and Processing threads
    Public Gs_Debug_Output As String = ""
    Public Gs_Debug_Inputput As String = ""
    Public Gi_Debug_TCP_Thread_Count As Int32 = 0
    Public Gs_Debug_CS_Fail As Int32 = 0
    Public Gi_Debug_Reply_Counter As Int32 = 0
    Public Gs_Debug_Last_Processed As String = ""

    Public Gi_Lblock_Len As Int32 = 0
    Public Gi_TCP_Send_TimeOut As Int32 = 10

    Public Gi_Ext_Digi_Inputs As Int32 = 0
    Public Gi_Flow_Display_Type As Int32 = 0
    '*******************************************************
    Public Gi64_ms_Free_Running As Int64 = 0
    ''' <summary>
    ''' Holds the last Now.Millisecond value seen (0 to 999), which fits in Int16; Update_ms_Counter
    ''' assigns an Int32 into it, and Option Strict Off allows that narrowing.
    ''' </summary>
    Public Gi_ms_Free_Running_Old As Int16 = 0
    Public Gs_Big_Debugger As String = "" '5 parts
    Public Gb_Monitor_View_ONLY As Boolean = False
    Public Gi_Connection_State As Int32 = 0
    Public Gb_RTC_Verified As Boolean = False


    Public Gs_Help_File As String = "c:\Contoso\XC6000_Help.txt"
    Public Gs_Default_Profile As String = "c:\Contoso\XC6000_Default_Profile.pro"
    Public Gs_Location_4_Manual As String = "C:\Contoso\XC6000_Manual.pdf"
    Public Const Gs_MANUAL_LOCATION As String = "C:\Contoso\XC6000_Manual.pdf"
    Public Const Gd_DEFAULT_USB_DELAY As Double = 0.0015

    ' Calibration-slot indexes beside Gi_DELTAP_HI_ADC (123) and Gi_BARO_INHG_100 (126).
    Public Const Gi_DELTAP_LO_ADC As Int32 = 121
    Public Const Gi_DELTAP_HI_INH2O As Int32 = 124
    Public Const Gi_BARO_ADC As Int32 = 125
    ' Offsets in the calibration large block (Send_Cal_Values): 134 words, then the serial
    ' numbers, gammas and name; word 140 starts at character 417.
    Public Const Gi_DGM_A_SN As Int32 = 133
    Public Const Gi_DGM_B_SN As Int32 = 139
    Public Const Gi_CONSOLE_SR_START As Int32 = 268
    Public Const Gi_CONSOLE_SR_END As Int32 = 283
    Public Const Gi_DGM_SR_START_A As Int32 = 284
    Public Const Gi_DGM_SR_END_A As Int32 = 299
    Public Const Gi_DGM_SR_END_B As Int32 = 315
    Public Const Gi_DGM_GAMMA_START_A As Int32 = 316
    Public Const Gi_DGM_GAMMA_START_B As Int32 = 324
    Public Const Gi_DGM_GAMMA_END_B As Int32 = 331
    Public Const Gi_USE_ASSIGNED_CONSOLE_NAME_START As Int32 = 332
    Public Const Gi_USE_ASSIGNED_CONSOLE_NAME_END As Int32 = 381
    Public Const dKelvin As Double = 273.15
    Public Const dK3 As Double = 0.3858

    Public Enum Pause
        Manaual = 1
        Auto
        Modbus
        Alarm
        Ext
        Power_Failed
        Stack_TC_Failed
        AUTO_START
    End Enum

    ' Run states of streaming word 27.
    Public Enum TS_ServerToClientTsIndex
        mcstIdle = 0
        mcstBaseline = 1
        mcstPaused = 2
        mcstRunning = 3
    End Enum

    ''' <summary>
    ''' Fields in these grouped declarations have no initializer, so numbers start at 0, Booleans at
    ''' False and Strings at Nothing until the communication or screen code sets them.
    ''' </summary>
    Public Gi_TCP_Inbound_Len, Gi_Debug_Last_Inbound_Len, Gi_Elapse_Start, Gi_Inbound_Block_Type, Gi_Pause_Flags_, Gi_Reply_Time As Int32
    Public Gi_Timer1_100ms, Gi_Timer1_Delay, Gi_XC6000_Locator_Count_Down As Int32
    Public Gi_Heat_Set_Temp_, Gi_Heat_Bias_Temp_, Gi_Heat_Target_Temp_, Gi_Flow_Target_Adj_, Gi_Initial_Flow_Rate_, Gi_1_Status_, Gi_Multi_Status As Int32
    Public Gi_External_Flow_Input_ADC, Gi_External_Flow_Input_V_mA, Gi_External_MAC_Input_ADC, Gi_External_MAC_Input_V_mA As Int32
    Public Gi_External_MAC_Input_Unit, Gi_External_MAC_Input_Unit_, Gi_External_MAC_Input_Unit_S As Int32
    Public Gi_Stack_Vel, Gi_Stack_Vel_Old, Gi_Baseline, Gi_Moving_Target_Mass_Flow, Gi_U_Vac_A_S_debug, Gi_SD_MEM_Slot_State, Gi_Selected_Exp_Count As Int32
    Public Gl_Test_Actual, Gl_Test_Elapse As Int64
    Public Gf_External_Flow_Input_Unit, Gf_External_Flow_Input_Unit_, Gf_External_Flow_Input_Unit_S As Double
    Public Gd_DGM_A_Gamma, Gd_DGM_B_Gamma, Gd_DGM_A_Start_, Gd_DGM_B_Start_, Gd_Export_Gamma_A, Gd_Export_Gamma_B, Gd_DGM_Index_Multiplier_Temp As Double
    Public Gf_Baro_inHg100_, Gf_DeltaP_Lo_inH2O_, Gf_DeltaP_Hi_inH2O_ As Single
    ' Calibration values copied for the calibration screens.
    Public Gi_Baro_ADC_, Gi_DeltaP_Lo_ADC_, Gi_DeltaP_Hi_ADC_ As Int32
    Public Gi_Ext_Flow_0V_, Gi_Ext_Flow_10V_, Gi_Ext_Flow_4mA_, Gi_Ext_Flow_20mA_ As Int32
    Public Gi_Ext_Mac_0V_, Gi_Ext_Mac_10V_, Gi_Ext_Mac_4mA_, Gi_Ext_Mac_20mA_ As Int32
    Public Gb_Auto_Pause_ONLY_Flag, Gb_Got_Good_Block, Gb_Heater_Enabled, Gb_Ext_MAC_Relay_Energized, Gb_Ext_Flow_Relay_Energized As Boolean
    Public Gb_Heaters_Control_Enabled, Gb_External_Flow_Input_Linear, Gb_Using_External_MAC, Gb_First_Sample_Completed As Boolean
    Public Gb_PM_Flag, Gb_Single_Heater_, Gb_Update_Mass_Flow_Values As Boolean
    Public Gs_Block_Type_1020_Status, Gs_InboundBlock, Gs_Test_Actual, Gs_Test_Elapse, Gs_RTC, Gs_FirmwareVer, Gs_FirmwareVer_Config As String
    Public Gs_Msg_Screen_Text, Gs_Message_Progress, Gs_Porportional_Control_Type, Gs_Test_Run_Calibration_Values As String
    Public Gs_Pre_Leak_Test_Results, Gs_Post_Leak_Test_Results, Gs_Export_Console_Name, Gs_Export_Console_Sr, Gs_Export_DGM_Sr_A, Gs_Export_DGM_Sr_B As String
    Public Gs_Hr, Gs_Min, Gs_Sec, Gs_ddmmyy As String
    Public Gs_Verify_Cartridges As String = "0"
    ''' <summary>
    ''' Threshold and try count for the communication test; they default to 5 and 2.
    ''' </summary>
    Public Gi_Gi_COMM_TEST_THRESHOLD As Int32 = 5
    Public Gi_Gi_COMM_TEST_TRIES As Int32 = 2

    ''' <summary>
    ''' Has no initializer and stays 0 until Init_Values sets it, so conversions that use it before
    ''' then give 0 inches.
    ''' </summary>
    Public Gd_Baro_Inches_Per_Count As Double
    '*******************************************************
    '*******************************************************
    Public Gi_Baro_Inch_Limit_Hi As Int32 = 0
    Public Gi_Baro_Inch_Limit_Lo As Int32 = 0

    Public Gs_XC6000_CFG_NAME As String = "c:\Contoso\xc6000_config.txt"
    Public Gb_Console_Debug_Mode As Boolean = True
    Public Gb_AutoSetClock As Boolean = False
    Public Gs_CFG_Target_IP As String = ""
    Public Gs_CFG_Target_Port As String = ""
    Public Gs_CFG_Connection_Type As String = ""
    Public Gs_CFG_Target_CommPort As String = ""

    Public Gl_BAUD As Int64 = 460800

    Public Gb_New_Data_Arrived As Boolean = False
    '****************************************************
    Public Gi_Block_Sequence_Number As Int32 = Asc("a")

    Public bUSB_Connected As Boolean = False                    '
    Public bTCP_Connection As Boolean = False                   '
    Public bTCP_Connected As Boolean = False                    '
    Public Gs_TCP_Inbound As String = ""                        '
    Public Gi_TCP_In_Process_Delay As Int32 = 1                 '

    ''' <summary>
    ''' The end-of-block marker is seven backtick characters; Gi_EOB_Len is computed from it when
    ''' the module initializes, so it is 7 and follows any edit to the string.
    ''' </summary>
    Public Gs_EOB_String As String = "```````"                  '
    Public Gi_EOB_Len As Int32 = Len(Gs_EOB_String)             '

    ''' <summary>
    ''' The large-block and acknowledge terminators each put one character in front of the marker,
    ''' giving 8 characters; they must stay declared after Gs_EOB_String because module fields
    ''' initialize in textual order.
    ''' </summary>
    Public Gs_LB_EOB_String As String = "1" & Gs_EOB_String        'CHANGE 2005*******************************
    Public Gs_Ack_EOB_String As String = "A" & Gs_EOB_String
    Public Gi_Debug_Stuck_Comm As Int64 = 0
    ''' <summary>
    ''' Characters that frame a block at its start and end.
    ''' </summary>
    Public Gs_StartBlock_Char As String = ">"                   '
    Public Gs_EndBlock_Char As String = "<"                     '

    '*******************************************************

    Public Gs_SubBlock(100) As String

    Public Gi_Stat_Retries As Int32 = 0                         '
    Public Gi_Stat_Block_Sent As Int32 = 0                      '
    Public Gi_Stat_Ack_Block_Good As Int32 = 0                  '
    Public Gi_Stat_Ack_Block_CS As Int32 = 0                    '
    Public Gi_Stat_Ack_Block_Short As Int32 = 0                 '
    Public Gi_Stat_ADC_Block_Good As Int32 = 0                  '
    Public Gi_Stat_ADC_Block_CS As Int32 = 0                    '
    Public Gi_Stat_ADC_Block_Short As Int32 = 0                 '

    Public Gi_Stat_Huge_Block_Good As Int32 = 0                 '
    Public Gi_Stat_Huge_Block_CS As Int32 = 0                   '
    Public Gi_Stat_Huge_Block_Short As Int32 = 0                '
    Public Gi_Stat_Huge_Block_Retries As Int32 = 0              '
    Public Gi_First_Try_Error_Count As Int32 = 0               '

    Public Gi_Stat_Large_Block_Good As Int32 = 0                'CHANGE 2006
    Public Gi_Stat_Large_Block_CS As Int32 = 0                  'CHANGE 2006
    Public Gi_Stat_Large_Block_Short As Int32 = 0               'CHANGE 2006

    Public Gi_Stat_Socket_Reconnect As Int32 = 0                '
    Public Gi_Stat_LoopCounter As Int32 = 0                     '
    Public Gi_XC6000_Comm_Port As Int32 = 0                     '
    Public bConnect As Boolean = False                          '
    '*******************************************************

    Public Gb_Clock_is_Updating As Boolean = False
    Public Gi_100msCounter As Int32 = 0
    '*******************************************************
    'NEW  December 20, 2009
    '*******************************************************

    Public Gs_Unique_RTC_ROM_ID As String = ""

    Public Gi_Re_send_Counter As Int32 = 0
    Public Gi_ms_Replied_From_CPU_Board_Max As Int32 = 1000
    Public Gb_Current_Mode_is_Auto As Boolean = False

    Public Gb_Clear_Test_Run_Buttons As Boolean = False
    Public Gb_Maintain_Heater As Boolean = False
    Public Gi_Maintain_Heater_Sequence As Int32 = 0
    Public Gb_Maintain_Chiller As Boolean = False
    Public Gi_Maintain_Flow_A As Int32 = 0
    Public Gi_Maintain_Flow_B As Int32 = 0
    Public Gi_Maintain_Temp_A As Int32 = 0
    Public Gi_Maintain_Temp_B As Int32 = 0
    '*********************************************************
    Public Gb_NoReplied_CPU As Boolean = False

    Public Gb_Recvd_UpdateFlag_Temperature_A As Boolean = True
    Public Gb_Recvd_UpdateFlag_Temperature_B As Boolean = True
    Public Gb_Recvd_UpdateFlag_Flow_A As Boolean = True
    Public Gb_Recvd_UpdateFlag_Flow_B As Boolean = True
    Public Gb_Recvd_UpdateFlag_Vales_Group_A As Boolean = True
    Public Gb_Recvd_UpdateFlag_Vales_Group_B As Boolean = True
    Public Gb_Recvd_UpdateFlag_Vac_A As Boolean = True
    Public Gb_Recvd_UpdateFlag_Vac_B As Boolean = True


    'Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q Q 
    Public Gs_Message_Queue(64, 4) As String
    Public Gi_Q_FLOW_CONTROL_A As Int32 = 0
    Public Gi_Q_FLOW_CONTROL_B As Int32 = 1
    Public Gi_Q_CPU_SET_RTC_HHMMSS As Int32 = 2
    Public Gi_Q_CPU_SET_RTC_YYMMDD As Int32 = 3
    Public Gi_Q_VALVES_GROUP_A As Int32 = 4
    Public Gi_Q_VALVES_GROUP_B As Int32 = 5
    Public Gi_Q_CLEAR_DGM As Int32 = 6
    Public Gi_Q_SET_LED As Int32 = 7
    Public Gi_Q_AUTO_MODE As Int32 = 8
    Public Gi_Q_MANUAL_MODE As Int32 = 9
    Public Gi_Q_SET_MODE As Int32 = 10
    Public Gi_Q_SET_MEM_N_READ_PROFILE As Int32 = 11
    Public Gi_Q_CPU_LBLOCK_INIT As Int32 = 12
    Public Gi_Q_CPU_MOV_LBLOCK_2_CALIB As Int32 = 13
    Public Gi_Q_VERIFY_LBLOCK_OK As Int32 = 14
    Public Gi_Q_MOV_LBLOCK_2_SD_SECTOR As Int32 = 15
    Public Gi_Q_SAVE_CALIBRATE2FLASH As Int32 = 16
    Public Gi_Q_READ_BIN_FLASH_nSEC As Int32 = 17
    Public Gi_Q_READ_BIN_FLASH_DIRECTORY As Int32 = 18
    Public Gi_Q_GET_FIRMWARE_VER As Int32 = 20
    Public Gi_Q_CPU_MOV_LBLOCK_2_OPER As Int32 = 21
    Public Gi_Q_CPU_READ_RAM_SEC As Int32 = 22
    Public Gi_Q_CPU_CLEAR_MEM_SLOT As Int32 = 23
    Public Gi_Q_END_EARLY As Int32 = 24
    Public Gi_Q_M_DGM_CALIBRATIONS As Int32 = 25
    Public Gi_Q_M_RELAYS_CHANGE As Int32 = 26          'only for Manual mode
    Public Gi_Q_M_HEATER_CHANGE As Int32 = 27          'only for Manual mode
    Public Gi_Q_DGM_A_START As Int32 = 28
    Public Gi_Q_DGM_B_START As Int32 = 29
    Public Gi_Q_MANUALLY_SET_VALS As Int32 = 30          'only for Manual mode
    Public Gi_Q_CPU_READ_SD_RAM_SEC As Int32 = 31
    Public Gi_Q_DIS_ACT_ALRMS As Int32 = 32

    ''' <summary>
    ''' Queue_Wait2Send scans rows 0 to this value only, so rows 33 to 64 are never checked there.
    ''' </summary>
    Public Gi_MESSAGE_QUEUE_MAX As Int32 = 32
    ''' <summary>
    ''' 84 inbound words (0 to 83); word 27 carries the run state described by
    ''' TS_ServerToClientTsIndex.
    ''' </summary>
    Public Gi_Inbound(83) As Int32

    Public Gi_Inbound_Run_Avg(83) As Int32

    Public Gi_Block_Counter As Int32 = 0
    Public Gb_Clear2Send As Boolean = True
    Public Gb_Reply_Flag As Boolean = True
    Public Gb_Ready2Send As Boolean = False
    Public Gb_Block_Sent_Confirmed As Boolean = False
    Public Gb_Message_Queue_CTS As Boolean = False

    ''' <summary>
    ''' Thirteen entries (0 to 12); Old_TC_Cal fills 1 to 11 and leaves 0 and 12 at 0.
    ''' </summary>
    Public TC_Cal_Pts(12) As Int32

    Public Gd_U_Quad_A As Double = 0.0
    Public Gd_U_Quad_B As Double = 0.0
    Public Gd_U_Delta_P As Double = 0.0
    Public Gd_U_Baro As Double = 0.0
    Public Gd_U_Vac_A As Double = 0.0
    Public Gd_U_Vac_B As Double = 0.0
    Public Gd_U_Vac_MAX_A As Double = 0.0
    Public Gd_U_Vac_MAX_B As Double = 0.0

    Public Gi_U_Mass_A As Int32 = 0
    Public Gi_U_Mass_B As Int32 = 0
    Public Gd_U_TP_Gas_A As Double = 0.0
    Public Gd_U_TP_Gas_B As Double = 0.0
    Public Gd_U_TP_Probe As Double = 0.0
    Public Gd_U_TP_Aux As Double = 0.0
    Public Gd_U_TP_Chiller As Double = 0.0
    Public Gd_U_TP_Stack As Double = 0.0
    Public Gd_U_TP_Trap As Double = 0.0
    Public Gd_U_TP_Internal As Double = 0.0

    Public Gd_U_Delta_P_S As Double = 0.0
    Public Gd_U_Baro_S As Double = 0.0
    Public Gd_U_Vac_A_S As Double = 0.0
    Public Gd_U_Vac_B_S As Double = 0.0
    Public Gi_U_Mass_A_S As Int32 = 0
    Public Gi_U_Mass_B_S As Int32 = 0
    Public Gd_U_TP_Gas_A_S As Double = 0.0
    Public Gd_U_TP_Gas_B_S As Double = 0.0
    Public Gd_U_TP_Probe_S As Double = 0.0
    Public Gd_U_TP_Aux_S As Double = 0.0
    Public Gd_U_TP_Chiller_S As Double = 0.0
    Public Gd_U_TP_Stack_S As Double = 0.0
    Public Gd_U_TP_Trap_S As Double = 0.0
    Public Gd_U_TP_Internal_S As Double = 0.0

    Public Gd_U_Delta_P_R As Double = 0.0
    Public Gd_U_Baro_R As Double = 0.0
    ''' <summary>
    ''' Unlike the other _R values, the two vacuum entries start at 1 rather than 0.
    ''' </summary>
    Public Gd_U_Vac_A_R As Double = 1
    Public Gd_U_Vac_B_R As Double = 1
    Public Gi_U_Mass_A_R As Int32 = 0
    Public Gi_U_Mass_B_R As Int32 = 0
    Public Gd_U_TP_Gas_A_R As Double = 0.0
    Public Gd_U_TP_Gas_B_R As Double = 0.0
    Public Gd_U_TP_Probe_R As Double = 0.0
    Public Gd_U_TP_Aux_R As Double = 0.0
    Public Gd_U_TP_Chiller_R As Double = 0.0
    Public Gd_U_TP_Stack_R As Double = 0.0
    Public Gd_U_TP_TBD1_R As Double = 0.0
    Public Gd_U_TP_TBD2_R As Double = 0.0

    ''' <summary>
    ''' 182 calibration words (0 to 181); the slot constants 121 to 126 near the top index this
    ''' array.
    ''' </summary>
    Public Gi_Calibrated_Values(181) As Int32
    Public Gi_Calibrated_Values_Saved(181) As Int32
    Public Gb_Calibaration_Changed As Boolean = False
    Public bCalibrated_Values_Read As Boolean = False
    Public Gi_Sector_Inbound(181) As Int32

    Public Gb_Military_Time_Format As Boolean = False                  '= true for military     = false for am/pm
    Public Gb_English_Unit As Boolean = True
    Public Gb_dd_mm_yy As Boolean = False
    Public Gl_RTC_Sec As Int64 = 0
    Public Gs_Leak_Test_Result_A As String = ""
    Public Gs_Leak_Test_Result_B As String = ""
    Public Gs_Maintenance_Display As String = ""
    Public Gs_Maintenance_ExpectedReplyBlock As String = ""
    Public Gs_Maintenance_OutString As String = ""
    '*******************************************
    'January 22 2019
    Public Gs_Debug_Gs_LB_EOB_Count As Int32 = 0
    ''' <summary>
    ''' The Comm instance is created when the module is first used and is shared by every caller.
    ''' </summary>
    Public moComm As New Comm
    Public Gb_LeakTestScreen_Mode_Preleakcheck As Boolean = True


    Public Gi_Delay As Int32 = 0
    ''' <summary>
    ''' Profile arrays have 100 entries (0 to 99); Init_Profile clears only 1 to 99, so entry 0
    ''' keeps whatever it held before.
    ''' </summary>
    Public Gs_Profile(99) As String
    Public Gs_Profile_Save(99) As String
    Public Gs_Profile_Def(99) As String

    Public Gb_Profile_Available As Boolean = False
    Public Gb_LeakTest_Passed As Boolean = False
    Public Gb_Probe_Passed As Boolean = False
    Public Gs_Profile_Name As String = ""
    Public Gs_System_Current_Profile As String = ""
    Public Gb_Monitor_Scr_Active As Boolean = False

    Public Gi_TestID_YYMM As Int32 = 0
    Public Gi_TestID_DDHH As Int32 = 0
    Public Gi_TestID_MMSS As Int32 = 0


    Public Gi_Ext_Flow_Input As Int32 = 0
    Public Gi_Ext_MAC_Input As Int32 = 0
    Public Gi_Mass_Flow_Moving_Target_Avg As Int32 = 0


    '*********************************************************************** nov216
    Public Gs_Slot_Names(100, 4) As String  '0=slot #   1=name 2=array len  3=time aquired  4=validity

    ''' <summary>
    ''' Five-character request codes kept as strings so that leading zeros are preserved.
    ''' </summary>
    Public Gs_GET_PROFILES_FROM_SD As String = "00000"
    Public Gs_GET_LOGFILE_FROM_SD As String = "00006"


    Public Gs_Msg As String = ""
    Public Gs_Msg2 As String = ""
    Public Gb_Msg_OK_Flag As Boolean = False
    Public Gb_Mem_Slot_Set_Flag_4_NewLoad As Boolean = False
    Public Gb_Binary_Transfer_Mode As Boolean = False


    'June 16 2022
    Public Gi_Trap_Dif(8) As Int32
    Public Gi_Trap_Pwr(8) As Int32
    Public Gi_Probe_Dif(8) As Int32
    Public Gi_Probe_Pwr(8) As Int32

    'Aug 1 2019
    Private sSPECIAL_STR As String = Chr(&HAA&) + "b"
    Public Gs_Special_Target_File As String = ""

    ''' <summary>
    ''' Resets Gs_Profile to default settings and sets the auto-pause globals to match. Numeric
    ''' literals are stored as text through implicit conversion, so 0.84 is written using the
    ''' current culture's number format. Several slots are written twice and the later write wins:
    ''' slot 80 gets 250 both times, slot 81 gets 34 both times, and slots 46 and 47 first receive
    ''' 14 and 4 but end up as "25,20,10,Alert" and "4,20,10,Alert".
    ''' </summary>
    Public Sub Init_Profile()
        Dim b As Int32
        For b = 1 To 99
            Gs_Profile(b) = ""
        Next

        ' Slots 24 and 33 hold selection text rather than numbers, so code reading them must
        ' compare strings.
        Gs_Profile(24) = "Circular"   '  loop type
        Gs_Profile(33) = "Velocity"   'Vclocity

        Gs_Profile(66) = 0
        Gs_Profile(67) = 1
        Gs_Profile(68) = 0
        Gs_Profile(69) = 1
        Gs_Profile(70) = 0
        Gs_Profile(71) = "Constant"  'Constant           TC Type
        Gs_Profile(72) = "SquareRoot"  'Square Root      Flow Type
        Gs_Profile(73) = SEL_CURRENT  'Current (4-20mA)   ext input type
        ' Slots 73 to 75 and 76 to 77 together describe the external flow input: current type, low
        ' value 4, its translation 0, high value 20 and its translation 1000.
        Gs_Profile(74) = 4  'Current (4-20mA)   ext input type
        Gs_Profile(75) = 0     'hi value transl

        Gs_Profile(PRO_FLOW_INPUT_HI) = 20     'hi value
        Gs_Profile(PRO_FLOW_INPUT_HI_TRANSL) = 1000   'lo value transl
        Gs_Profile(PRO_EXT_FLOW_UNIT) = " "   '
        Gs_Profile(PRO_TARGET_FLOW) = 500   '     flow set point
        Gs_Profile(PRO_HEATER_TEMPERATURE) = 250   '     heater temperature

        Gs_Profile(81) = 34     'test id u04 u04
        Gs_Profile(PRO_MAC_FLOW_SELECT) = "Constant"     'constant
        Gs_Profile(83) = 8      'decimla places
        Gs_Profile(PRO_MAC_EXT_INPUT_TYPE) = SEL_CURRENT 'current
        Gs_Profile(PRO_MAC_INPUT_LO) = 4      ' lo val
        Gs_Profile(PRO_MAC_LO_TRANSL) = 0   '     lo value transl
        Gs_Profile(PRO_MAC_INPUT_HI) = 20     'hi value
        Gs_Profile(PRO_MAC_INPUT_HI_TRANSL) = 100   'lo value transl

        Gs_Profile(89) = 0.84  'GF10 scfm
        Gs_Profile(38) = 0.84  'GF10 scfm
        Gs_Profile(90) = 1  'GF10 scfm
        Gs_Profile(91) = 0  'GF10 scfm
        Gs_Profile(92) = 60     'Baro table
        Gs_Profile(93) = 0  'got_min_timer_run
        Gs_Profile(94) = "0"
        Gs_Profile(PRO_HEATER_TEMPERATURE) = 250   '     heater temperature

        Gs_Profile(81) = 34     'test id u04 u04
        Gs_Profile(46) = 14      'decimla places
        Gs_Profile(47) = 4      'decimla places

        ' Each four-character auto-pause string is set together with the globals it matches:
        ' "0015" with Gi_AP_Seconds_2_Notify = 15 and "0001" with Gi_AP_Sample_Time_4_Each_Point =
        ' 1.
        Gs_Profile(95) = "0015"    'Auto Pause

        Gb_AP_Auto_Pause_Enabled = False
        ' This overrides the field's declared default of True, so after Init_Profile auto-pause
        ' starts with pausing at each sample point off.
        Gb_AP_Pause_Each_Sample_Point = False
        Gi_AP_Seconds_2_Notify = 15


        Gs_Profile(96) = "0102"    'Auto Pause
        Gi_AP_Port = 1
        Gi_AP_Point = 2

        Gs_Profile(97) = "0001"    'Auto Pause
        Gi_AP_Sample_Time_4_Each_Point = 1
        Gs_Profile(98) = "0000"    'Auto Pause
        Gs_Profile(43) = "14,20,10,Alert"
        Gs_Profile(46) = "25,20,10,Alert"
        Gs_Profile(47) = "4,20,10,Alert"
        Gs_Profile(48) = "284.5,320.5,20,10,DISABLE,"

        Gi_AP_Sample_Time_4_Each_Point = 1
        Gi_AP_Auto_Restart = 0

    End Sub

    ''' <summary>
    ''' Advances Gi64_ms_Free_Running using only the millisecond part of the clock. The change since
    ''' the last call is wrapped into 0 to 999, so an old value of 950 and a new value of 20 give
    ''' -930 + 1000 = 70. Because whole seconds are not compared, a gap of 1.07 s also adds 70, and
    ''' a call in the same millisecond adds nothing.
    ''' </summary>
    Public Sub Update_ms_Counter()
        Static iTemp As Int32

        Dim iNow_ms As Int32 = Now.Millisecond
        If Gi_ms_Free_Running_Old <> iNow_ms Then
            iTemp = iNow_ms - Gi_ms_Free_Running_Old            'keep free running
            Gi_ms_Free_Running_Old = iNow_ms
            If iTemp < 0 Then iTemp += 1000
            Gi64_ms_Free_Running = Gi64_ms_Free_Running + iTemp
        End If
    End Sub

    ''' <summary>
    ''' Trims spaces at both ends, then removes every trailing period, so "12.50.." gives "12.50"
    ''' and "..." gives "". Only periods at the very end are removed, so "1. ." becomes "1. ".
    ''' </summary>
    Public Function Get_Rid_of_Trailling_Dots(ByVal sTemp As String) As String
        sTemp = Trim(sTemp)
        Do While (Right(sTemp, 1) = ".")
            sTemp = Left(sTemp, Len(sTemp) - 1)
        Loop
        Return sTemp
    End Function

    ''' <summary>
    ''' The Do While containing a Return acts as an If. Longer input is cut to iLen, and shorter
    ''' input is padded on the right with spaces: ("ABCDE", 3) gives "ABC" and ("AB", 4) gives "AB
    ''' ". iLen must be zero or more, because Left rejects a negative length.
    ''' </summary>
    Public Function UniformLen(ByVal sString As String, ByVal iLen As Int32) As String
        Do While Len(sString) > iLen
            Return Left(sString, iLen)
        Loop

        Do While Len(sString) < iLen
            sString += " "
        Loop
        Return sString
    End Function
    ''' <summary>
    ''' Same as UniformLen except that the padding goes on the left, which right-aligns the text:
    ''' ("42", 5) gives "   42". Input that is too long still keeps its leftmost iLen characters.
    ''' </summary>
    Public Function _UniformLen(ByVal sString As String, ByVal iLen As Int32) As String
        Do While Len(sString) > iLen
            Return Left(sString, iLen)
        Loop

        Do While Len(sString) < iLen
            sString = " " & sString
        Loop
        Return sString
    End Function
    ''' <summary>
    ''' Sets the barometer scale before the profile member defaults. At this scale 1000 counts come
    ''' to about 2.29 inches.
    ''' </summary>
    ''' <summary>
    ''' Waits, pumping messages, until no queue row is pending and the queue may send, or about 5
    ''' seconds pass.
    ''' </summary>
    Public Sub Queue_Wait2Send()
        ' The deadline uses wall-clock time, and the sub returns after it passes without telling
        ' the caller whether the queue actually drained.
        Dim dtEnd As Date = Now.AddSeconds(5)
        Dim i As Int32
        Do
            ' DoEvents lets timers and the UI run, so they can empty queue rows and set
            ' Gb_Message_Queue_CTS while this loop waits; if Gb_End is set, End stops the whole
            ' process at once.
            Application.DoEvents()
            If Gb_End Then End
            For i = 0 To Gi_MESSAGE_QUEUE_MAX
                If Gs_Message_Queue(i, 2) <> "" Then Exit For
            Next
            ' The For loop leaves i at Gi_MESSAGE_QUEUE_MAX + 1 only when it finds no pending row,
            ' so this test means the queue is empty and also cleared to send.
            If i > Gi_MESSAGE_QUEUE_MAX And Gb_Message_Queue_CTS Then Exit Do
        Loop While Now < dtEnd
    End Sub

    ''' <summary>
    ''' The barometer scale is a fixed literal here, not a value read from the console's calibration
    ''' block.
    ''' </summary>
    Public Sub Init_Values()
        '=====================================================================
        Gd_Baro_Inches_Per_Count = 0.0022909152525
        '=====================================================================


        Profile_Members_Def()
    End Sub


    ''' <summary>
    ''' Fills eleven temperature-table points with steps of 100 up to 500, then 200 to 700, 300 to
    ''' 1600, and 400 to 2000.
    ''' </summary>
    Public Sub Old_TC_Cal()
        TC_Cal_Pts(1) = 0
        TC_Cal_Pts(2) = 100
        TC_Cal_Pts(3) = 200
        TC_Cal_Pts(4) = 300
        TC_Cal_Pts(5) = 400
        TC_Cal_Pts(6) = 500
        TC_Cal_Pts(7) = 700
        TC_Cal_Pts(8) = 1000
        TC_Cal_Pts(9) = 1300
        TC_Cal_Pts(10) = 1600
        TC_Cal_Pts(11) = 2000
    End Sub


    'GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG GG 
    Public Function Month2Text(ByVal iTemp As Int32) As String
        Select Case iTemp
            Case 1 : Return ("Jan ")
            Case 2 : Return ("Feb ")
            Case 3 : Return ("Mar ")
            Case 4 : Return ("Apr ")
            Case 5 : Return ("May ")
            Case 6 : Return ("Jun ")
            Case 7 : Return ("Jul ")
            Case 8 : Return ("Aug ")
            Case 9 : Return ("Sep ")
            Case 10 : Return ("Oct ")
            Case 11 : Return ("Nov ")
            Case 12 : Return ("Dec ")
            Case Else : Return "Err~"
        End Select
    End Function

End Module
