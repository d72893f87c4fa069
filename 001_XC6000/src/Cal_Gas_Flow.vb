' Declares the state and on-screen controls of a Windows Forms dialog that lays out three parallel
' numbered groups of readings, suffixed _1, _2 and _3. Each group pairs editable text boxes for
' start and end volume and temperature values with read-only labels for times, temperatures,
' volumes and ratios. Private fields keep one flag, delay counter and elapsed counter per group,
' plus an overall sequence counter, busy and one-time flags, and colours. Field initializers run
' before the constructor body, so every field holds its starting value before InitializeComponent
' builds the controls. Dispose releases the designer's component container before the base form's
' own cleanup.
Imports System.Threading
Imports System.Math
Imports System.ComponentModel
Imports Microsoft.VisualBasic.DateAndTime
Imports XC6000.Globals

Partial Public Class Cal_Gas_Flow
    Inherits System.Windows.Forms.Form

    Dim sScreenName As String = "Cal_Gas_Flow\"
    Dim bHelp_Flag As Boolean = False
    ''' <summary>
    ''' Each group has its own completion flag; all three start False, so no group counts as
    ''' finished when the form opens.
    ''' </summary>
    Dim bCompleted_1 As Boolean = False
    Dim bCompleted_2 As Boolean = False
    Dim bCompleted_3 As Boolean = False
    ''' <summary>
    ''' Delay and elapsed counters are kept separately for each group and start at zero, so values
    ''' never carry over between groups within one form instance.
    ''' </summary>
    Dim Validate_Delay_1 As Integer = 0
    Dim Validate_Delay_2 As Integer = 0
    Dim Validate_Delay_3 As Integer = 0
    Dim iElapse_1 As Integer = 0
    Dim iElapse_2 As Integer = 0
    Dim iElapse_3 As Integer = 0
    ''' <summary>
    ''' One shared sequence counter for the whole form, starting at zero, as opposed to the
    ''' per-group counters above.
    ''' </summary>
    Dim iOp_Sequence As Integer = 0
    ''' <summary>
    ''' FromArgb with three arguments sets alpha to 255, so this is an opaque pale yellow (red 255,
    ''' green 255, blue 128).
    ''' </summary>
    Dim Active_Color As Color = Color.FromArgb(255, 255, 128)
    Dim Msg1_Color As Color = Color.Black
    Dim Msg2_Color As Color = Color.SaddleBrown
    Dim Msg3_Color As Color = Color.RoyalBlue
    ''' <summary>
    ''' Two alternating background colours, unlike the three message text colours above.
    ''' </summary>
    Dim BG_Color_A As Color = Color.LavenderBlush
    Dim BG_Color_B As Color = Color.AliceBlue
    ''' <summary>
    ''' The only flag that starts True; every other Boolean field starts False.
    ''' </summary>
    Dim b_OneTime As Boolean = True
    Dim b_ButtonBusy As Boolean = False
    ''' <summary>
    ''' A second set of per-group flags, separate from bCompleted_1 to bCompleted_3, also starting
    ''' False.
    ''' </summary>
    Dim b_Done_1 As Boolean = False
    Dim b_Done_2 As Boolean = False
    Dim b_Done_3 As Boolean = False

    ''' <summary>
    ''' By the time InitializeComponent runs, the field initializers above have already set the
    ''' colours and counters, so the designer code can read them.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the call comes from the finalizer; managed components are
        ' released only on an explicit Dispose. AndAlso short-circuits, so a form whose container
        ' was never created does not raise a NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths, so the base form always gets to release its window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls through Handles clauses instead of
    ''' AddHandler calls.
    ''' </summary>
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label_Baro_Text As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Time As System.Windows.Forms.Label
    Friend WithEvents Label_Flow_Target_3_ As System.Windows.Forms.Label
    ''' <summary>
    ''' The one text box outside the numbered groups.
    ''' </summary>
    Friend WithEvents TextBox_Technician As System.Windows.Forms.TextBox
    Friend WithEvents Label_Date As System.Windows.Forms.Label
    Friend WithEvents Label_Baro As System.Windows.Forms.Label
    Friend WithEvents Label_Console_SN As System.Windows.Forms.Label
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so a Tick handler can update these
    ''' labels directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer_Cal As System.Windows.Forms.Timer
    Friend WithEvents Label_Status As System.Windows.Forms.Label
    Friend WithEvents Button_Help_Me As System.Windows.Forms.Button
    Friend WithEvents Label_Title As System.Windows.Forms.Label
    Friend WithEvents Label_WTM_Temp As System.Windows.Forms.Label
    Friend WithEvents Label_Baro_Inches As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Volume As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_Volume As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Std_Vol As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_Std_Vol As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Index_Gamma As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Enc_Gamma As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label_Time_Start_1 As System.Windows.Forms.Label
    Friend WithEvents Label_Time_End_1 As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Temp_End_1 As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Temp_Start_1 As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_Vol_End_1 As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_Vol_Start_1 As System.Windows.Forms.Label
    Friend WithEvents Label_Mass_Flow_Avg_1 As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_Gamma_1 As System.Windows.Forms.Label
    Friend WithEvents Label_WTM_Std_Vol_1 As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_Std_Vol_1 As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Std_Vol_1 As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Gamma_1 As System.Windows.Forms.Label
    Friend WithEvents Label_Elapsed_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The editable inputs for group 1 come as start/end pairs; the matching start/end labels
    ''' beside them are read-only displays.
    ''' </summary>
    Friend WithEvents TextBox_DGM_Vol_Start_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DGM_Vol_End_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WTM_Temp_End_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WTM_Temp_Start_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WTM_Vol_End_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WTM_Vol_Start_1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The action button for group 1; Button_2 below fills the same role for group 2.
    ''' </summary>
    Friend WithEvents Button_1 As System.Windows.Forms.Button
    Friend WithEvents Label_End_1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_WTM_Vol_Start_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WTM_Temp_End_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WTM_Temp_Start_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DGM_Vol_End_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DGM_Vol_Start_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Encoder_Gamma_2 As System.Windows.Forms.Label
    Friend WithEvents Label_WTM_Std_Vol_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_Std_Vol_2 As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Std_Vol_2 As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Gamma_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Elapsed_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_Vol_End_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_Vol_Start_2 As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Temp_End_2 As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Temp_Start_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Time_End_2 As System.Windows.Forms.Label
    Friend WithEvents Label_End_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Time_Start_2 As System.Windows.Forms.Label
    Friend WithEvents Button_2 As System.Windows.Forms.Button
    ''' <summary>
    ''' The declarations for group 3 follow the same start/end pattern as groups 1 and 2.
    ''' </summary>
    Friend WithEvents TextBox_WTM_Vol_End_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WTM_Vol_Start_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WTM_Temp_End_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WTM_Temp_Start_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DGM_Vol_End_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DGM_Vol_Start_3 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Encoder_Gamma_3 As System.Windows.Forms.Label
    Friend WithEvents Label_WTM_Std_Vol_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_Std_Vol_3 As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Std_Vol_3 As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Gamma_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Elapsed_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Mass_Flow_Avg_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_Vol_End_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_Vol_Start_3 As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Temp_End_3 As System.Windows.Forms.Label
End Class
