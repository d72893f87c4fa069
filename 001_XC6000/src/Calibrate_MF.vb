' Declares the state of a Windows Forms dialog, as a partial class whose other part holds the
' designer and handler code. The fields fall into three groups: designer-created controls, arrays
' that gather numbered per-row controls so they can be reached by index, and the constants and
' running values for a stepwise calibration read over a serial port. Nothing here runs by itself,
' and every array and field keeps its language default until other code assigns it.
Imports System.IO.Ports 'for USB communication

Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Calibrate_MF
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Numbered controls such as Label_Vol_1 to Label_Vol_7 exist as separate designer fields, so
    ''' looping over them by number needs the matching arrays declared below to be filled first.
    ''' </summary>
    Friend WithEvents Label_Vol_7 As System.Windows.Forms.Label
    Friend WithEvents Label_Vol_1 As System.Windows.Forms.Label
    Friend WithEvents Label_Vol_6 As System.Windows.Forms.Label
    Friend WithEvents Label_Vol_5 As System.Windows.Forms.Label
    Friend WithEvents Label_Vol_4 As System.Windows.Forms.Label
    Friend WithEvents Label_Vol_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Vol_2 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label_Compl_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Compl_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Compl_4 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label_Compl_5 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label_Compl_6 As System.Windows.Forms.Label
    Friend WithEvents Label_ADC_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Compl_1 As System.Windows.Forms.Label
    Friend WithEvents Label_ADC_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Compl_7 As System.Windows.Forms.Label
    Friend WithEvents Label_ADC_4 As System.Windows.Forms.Label
    Friend WithEvents Label_Compl_8 As System.Windows.Forms.Label
    Friend WithEvents Label_ADC_5 As System.Windows.Forms.Label
    Friend WithEvents Label_ADC_11 As System.Windows.Forms.Label
    Friend WithEvents Label_ADC_6 As System.Windows.Forms.Label
    Friend WithEvents Label_Compl_9 As System.Windows.Forms.Label
    Friend WithEvents Label_ADC_1 As System.Windows.Forms.Label
    Friend WithEvents Label_ADC_10 As System.Windows.Forms.Label
    Friend WithEvents Label_ADC_7 As System.Windows.Forms.Label
    Friend WithEvents Label_Compl_10 As System.Windows.Forms.Label
    Friend WithEvents Label_ADC_8 As System.Windows.Forms.Label
    Friend WithEvents Label_ADC_9 As System.Windows.Forms.Label
    Friend WithEvents Label_Compl_11 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Max_Wait As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button_Save_End As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel_Done As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Debug As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button_Trans_ADC As System.Windows.Forms.Button
    Friend WithEvents Button_5per_Stack_Gas As System.Windows.Forms.Button
    Friend WithEvents RadioButton_coarse As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Fine As System.Windows.Forms.RadioButton
    Friend WithEvents TrackBar_Pump_A As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_Pump_B As System.Windows.Forms.TrackBar
    Friend WithEvents Label_Por_Cor_Fine As System.Windows.Forms.Label
    Friend WithEvents Label_Version As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DGM_Capacity As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A one-character command string, kept as a constant so every use sends the same text.
    ''' </summary>
    Private Const CMD_RESET_VOL As String = "R"

    Private iReal_Vol_2_Test As Integer
    ''' <summary>
    ''' These arrays are declared without a size, so they stay Nothing until code allocates and
    ''' fills them, and indexing them before that throws a NullReferenceException.
    ''' </summary>
    Private CheckBox_() As CheckBox
    Private Label_Target_() As Label
    Private TextBox_Allowed_Range_() As TextBox
    Private TextBox_Test_Vol_() As TextBox
    Private TextBox_Target_ADC_() As TextBox

    Private Label_Compl_() As Label
    Private Label_ADC_() As Label
    Private Label_Vol_() As Label
    Private Label_FR_() As Label

    Private Label_Time_() As Label

    Private TextBox_Mass_A_ADC_() As TextBox
    Private TextBox_Mass_A_sccm_() As TextBox
    Private TextBox_Mass_B_ADC_() As TextBox
    Private TextBox_Mass_B_sccm_() As TextBox

    ''' <summary>
    ''' Holds incoming text as a String and is Nothing until first assigned, so reads before any
    ''' input must allow for that.
    ''' </summary>
    Private sRFD_In As String

    ''' <summary>
    ''' Both flags start as False when the form is created and turn True only where other code sets
    ''' them.
    ''' </summary>
    Private b_A_Done As Boolean
    Private b_B_Done As Boolean

    Private d_Gamma As Double
    Private d_DGM_Index_Multiplier As Double

    Private i_Current_ADC As Integer

    ''' <summary>
    ''' The two sums are Long, so long runs of Integer-sized values can be added without overflowing
    ''' the 32-bit range, and i_Sum_Count gives the divisor for an average.
    ''' </summary>
    Private l_Sum As Long
    Private l_Flow_Sum As Long
    Private i_Sum_Count As Integer

    Private f_Baro As Double
    Private f_RFD_Temperature As Double
    Private f_Vol As Double
    Private f_Vol_4_Display As Double

    Private f_Gamma As Double

    ''' <summary>
    ''' A fixed count of 50 for a history length, kept in one place so sizes and loops that use it
    ''' stay in step.
    ''' </summary>
    Private Const iFLOW_HIST_COUNT As Integer = 50

    Private i_Turn_Off_Pumps As Integer


    ''' <summary>
    ''' Sets a limit of 10 entries for inbound storage, which leaves room for the six indices 0 to 5
    ''' declared next.
    ''' </summary>
    Private Const Gi_INBOUND_MEM_MAX As Integer = 10

    ''' <summary>
    ''' Consecutive indices 0 to 5 that name the positions of the fields in an incoming record.
    ''' </summary>
    Private Const Gi_RFD_IN_VOL As Integer = 0
    Private Const Gi_RFD_FLOW_10 As Integer = 1
    Private Const Gi_RFD_FLOW_5 As Integer = 2
    Private Const Gi_RFD_FLOW_1 As Integer = 3
    Private Const Gi_RFD_FLOW_05 As Integer = 4
    Private Const Gi_RFD_TIME_MARKER As Integer = 5

    Private d_StepSize As Double

    ''' <summary>
    ''' The serial line rate in bits per second, 115200, which both ends of the port must share for
    ''' bytes to arrive intact.
    ''' </summary>
    Private Const Gl_RFD_BAUD As Long = 115200

    ''' <summary>
    ''' Step codes for a staged sequence, spaced by 5 or 10 so each value is distinct and their
    ''' numeric order follows the order of the stages.
    ''' </summary>
    Private Const M_START As Integer = 10

    Private Const M_START_PUMP As Integer = 20
    Private Const M_START_PUMP_WAIT As Integer = 25

    Private Const M_GET_TO_FLOW_TARGET_1ST As Integer = 30
    Private Const M_MF_STABL_1ST As Integer = 35

    Private Const M_GET_TO_FLOW_TARGET_2ND As Integer = 40
    Private Const M_MF_STABL_2ND As Integer = 45

    Private Const M_MF_INIT As Integer = 50
    Private Const M_MF_DELAY_SAMP As Integer = 55

    Private Const M_MF_SAMPLING As Integer = 60
    Private Const M_MF_DONE_STAGE As Integer = 65

    ''' <summary>
    ''' Four distinct codes, 0 to 3, that pick among modes of adjustment.
    ''' </summary>
    Private Const ADJUST_INT As Integer = 0
    Private Const ADJUST_BY_PERCENT As Integer = 1
    Private Const ADJUST_BY_SLOPE As Integer = 2
    Private Const ADJUST_DO_THE_ACTUAL As Integer = 3
    Private li_Stat_ADC_Block_Good_Old As Integer
    Private li_Flow_Target As Integer
    Private ll_Vol_Start As Long
    Private ll_Vol_Total As Long
    ''' <summary>
    ''' A DateTime field starts at DateTime.MinValue, so an elapsed time worked out before it is set
    ''' would span the whole calendar.
    ''' </summary>
    Private ldt_Time_Start As DateTime

    Private ls_Update_flow As String

    Private li_Last_Flow_Rate As Integer
    Private li_Last_Tested_ADC_Val As Integer

    ''' <summary>
    ''' Like the other counters and totals here, this Integer starts at 0 until other code assigns
    ''' it.
    ''' </summary>
    Private li_Flow_Target_x As Integer


End Class
