' Declares a Windows Form that runs a two-sided leak test, with separate fields for side A and
' side B. The constructor builds the designer controls. Dispose releases them. The fields below
' hold each side's test stage, flow readings, vacuum readings, timers and result messages. Each A
' field has a B twin, so a change to one side usually needs the same change on the other.
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports XC6000.RS232
Imports XC6000.Global_VB_Module

Partial Public Class Leak_Test


    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' InitializeComponent has to run first, because the WithEvents control fields stay Nothing
    ''' until it creates them.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on an explicit Dispose, where disposing is
        ' True, and not during finalization; the base form's Dispose runs in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button_Test_A As System.Windows.Forms.Button
    Friend WithEvents Label_Set_Flow_Rate As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' The stage codes run 0 to 3 in order. Testing_Stage_A and Testing_Stage_B start at 0, which
    ''' equals iTESTING_START.
    ''' </summary>
    Private Const iTESTING_START As Integer = 0
    Private Const iTESTING_5_INCHES As Integer = 1
    Private Const iTESTING_MAX_INCHES As Integer = 2
    Private Const iTESTING_DONE As Integer = 3
    Private i_Maximum_Leak_Rate_A As Integer
    Private i_Maximum_Leak_Rate_B As Integer
    Private i_Valve_A As Integer = 999
    Private i_Valve_B As Integer = 999
    Private s_Pump_A As String = "0"
    Private s_Pump_B As String = "0"
    Private b_Passed_A As Boolean = False
    Private b_Passed_B As Boolean = False
    Private b_Passed_A2 As Boolean = False
    Private b_Passed_B2 As Boolean = False

    Private i_Time_Remained_A As Integer
    Private i_Time_Remained_B As Integer
    Private i_Pump_Delay_A As Integer
    Private i_Pump_Delay_B As Integer
    ''' <summary>
    ''' In VB the 60 is the upper bound, so each flow array holds 61 entries, indexed 0 to 60.
    ''' </summary>
    Private iFlow_A(60) As Integer
    Private i_DGM_Flow_A As Integer
    Private iFlow_B(60) As Integer
    Private i_DGM_Flow_B As Integer
    Private bControl_Flow_A As Boolean = False
    Private bControl_Flow_B As Boolean = False
    Private i_Flasher As Integer = 0
    Private Const i_TIME_REMAIN_DEFAULT As Integer = 900
    Private iFirst_Time_Message_A_Duration As Integer = 4
    Private s_Saved_A_Msg As String = "Press [Start Test] to begin"
    Private s_Saved_B_Msg As String = "Press [Start Test] to begin"
    Private Testing_Stage_A As Integer = 0
    Private Testing_Stage_B As Integer = 0
    Private Just_Tested_Stage_A As Integer = 0
    Private Just_Tested_Stage_B As Integer = 0
    Private d_Quad_A_Baseline As Double
    Private d_Quad_B_Baseline As Double
    Private i_Max_Observed_Vac_A As Integer
    Private i_Max_Observed_Vac_B As Integer
    Private d_Max_Observed_Vac_A As Double
    Private d_Max_Observed_Vac_B As Double
    Private Const iLAST_MSG As Integer = 6
    ''' <summary>
    ''' iLAST_MSG is also an upper bound, so each result array holds seven strings, indexed 0 to 6.
    ''' </summary>
    Private sResult_Stage_A(iLAST_MSG) As String
    Private sResult_Stage_B(iLAST_MSG) As String
    Private Const iMINIMUM_DELAY As Integer = 60
    Private bPrecondition_ack As Boolean = False
    Private sScreenName As String = "Leak_Test\"
    Private bHelp_Flag As Boolean = False
    Private b_OK_to_Send As Boolean = True
    Private b_Flash_A As Boolean
    Private b_Flash_B As Boolean

End Class
