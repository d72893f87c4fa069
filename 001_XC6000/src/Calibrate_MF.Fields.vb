' Holds the state of the Calibrate_MF form: a fixed data-file path, two Rs232 objects, run flags,
' progress counters, a flow-history buffer and a stage value that starts at M_START. The
' constructor builds the controls, and Dispose releases the designer component list before the
' base form's disposal.
Imports System.IO.Ports
Imports System.ServiceProcess


Partial Public Class Calibrate_MF
    Inherits System.Windows.Forms.Form

#Region " Variables / Constants "

    Private Gs_RFD_Data As String = "c:\Apex\RFD_Data.txt"
    ''' <summary>
    ''' VB array bounds are inclusive, so this gives 12 elements, indexed 0 through 11.
    ''' </summary>
    Private i_Est_Time(11) As Integer
    Private iSer_Timeout As Integer = 0
    Private b_Auto_Exit As Boolean = False

    ''' <summary>
    ''' Two separate Rs232 instances are created along with the form.
    ''' </summary>
    Private mRS232 As New Rs232
    Private USB As New Rs232

    Private b_USB_Connected As Boolean = False
    Private b_Skip_Clear_Old As Boolean = False

    Private b_Panel_Done As Boolean = False
    Private d_Por_A As Double = 20
    Private d_Por_B As Double = 20
    Private b_Measuring As Boolean = False
    Private b_Yellow_Bar As Boolean = False
    Private b_First_Time_Only As Integer = -1

    ''' <summary>
    ''' Has iFLOW_HIST_COUNT + 1 slots, indexed from 0.
    ''' </summary>
    Private i_Flow_Hist(iFLOW_HIST_COUNT) As Integer
    Private i_Flow_Hist_Index As Integer = 0

    Private b_Redo_Flow_Cal As Boolean = False
    Private i_Progress As Integer = 0
    Private Gb_Exit As Boolean = False

    Private i_Adjust_Delay_100ms As Integer = 0
    ''' <summary>
    ''' Has Gi_INBOUND_MEM_MAX + 1 slots.
    ''' </summary>
    Private Gs_Inbound(Gi_INBOUND_MEM_MAX) As String

    Private iOffset As Integer = 0
    Private iEnding_Process As Integer = 0
    Private iPump_Off_Process As Integer = 0
    Private iAuto_Start_Pumps_n_Valves As Integer = 0
    Private i_HL_DIST As Integer = 26
    Private i_HL_YLOC As Integer = 67

    ''' <summary>
    ''' Field initializers run in declaration order, so i_HL_YLOC already holds 67 here.
    ''' </summary>
    Private i_YLoc As Integer = i_HL_YLOC

#End Region

    Private li_Flow_Value_Previous As Integer = -1
    Private li_ADC_Value_Previous As Integer = -1
    Private li_Saved_pt_Vol As Integer = 0
    Private li_Adjust_Sample_Target As Integer = ADJUST_INT
    Private li_Flow_Num As Integer = 2
    Private li_Second_Old As Integer = 60
    Private li_Second_Time As Integer = 0
    Private li_Stage As Integer = M_START
    Private li_Seq_Delay As Integer = 0
    Private li_Loop As Integer = 0
    Private li_Trans_From_Adjust_By_Percent As Integer = 0
    Private ld_Old_Slope As Double = 1
    Private i_Loop_Counter As Integer = 0
    Private li_Sequence As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose even if components.Dispose throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
