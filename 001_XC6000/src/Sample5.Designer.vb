Partial Class Sample5
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AlarmInfo As System.Windows.Forms.Label
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents BtnPrev As System.Windows.Forms.Button
    Friend WithEvents Label_Target_Flow_Rate As System.Windows.Forms.Label
    Friend WithEvents Panel_Data_Translations As System.Windows.Forms.Panel
    Friend WithEvents Label_Flow_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_Ext_Flow_Signal As System.Windows.Forms.Label
    Friend WithEvents Label_Flow_Rate As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label_Zero As System.Windows.Forms.Label
    Friend WithEvents Label_Flow_Span As System.Windows.Forms.Label
    Friend WithEvents RadioButton_Flow_Constant As System.Windows.Forms.RadioButton
    Friend WithEvents Label_Flow_Control As System.Windows.Forms.Label
    Friend WithEvents Label_Target_Flow_Rate_Range As System.Windows.Forms.Label
    Friend WithEvents RadioButton_Flow_Internal As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Flow_External As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_Zero_Inter_Pitot As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton_Sqrt As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Linear As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox_Ext_Signal_Type As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_Ext_Input_Lo As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Ext_Input_Lo_Trans As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Ext_Input_Hi_Translated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Ext_Input_Hi As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Target_Flow_Rate As System.Windows.Forms.TextBox
    Friend WithEvents Label_Profile As System.Windows.Forms.Label
    Friend WithEvents Label_Profile_Name As System.Windows.Forms.Label
    Friend WithEvents TextBox_Probe_Set_Temp As System.Windows.Forms.TextBox
    Friend WithEvents Label_Trap_n_Prob_Temp As System.Windows.Forms.Label
    Friend WithEvents TextBox_Chiller_Set_Temp As System.Windows.Forms.TextBox
    Friend WithEvents Label_Chiller_Temp As System.Windows.Forms.Label
    Friend WithEvents Button_MainMenu As System.Windows.Forms.Button
    Friend WithEvents Label_Use_Porportional As System.Windows.Forms.Label
    Friend WithEvents Label_Ext_Flow_Input As System.Windows.Forms.Label
    Friend WithEvents Label_Stack_Moisture As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_MAC_Const As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_MAC_Ext As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_MAC_Const As System.Windows.Forms.TextBox
    Friend WithEvents Label_MAC_Unit As System.Windows.Forms.Label
    Friend WithEvents TextBox_Ext_Signal_Unit As System.Windows.Forms.TextBox
    Friend WithEvents Label_Moist_Scaling As System.Windows.Forms.Label
    Friend WithEvents TextBox_MAC_Input_Lo_Translated As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_MAC_Signal_Type As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Moisture_Signal As System.Windows.Forms.Label
    Friend WithEvents Label_Mac_2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_MAC_Input_Lo As System.Windows.Forms.TextBox
    Friend WithEvents Label_Mac_1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_MAC_Input_Hi_Translated As System.Windows.Forms.TextBox
    Friend WithEvents Label_Mac_Hi As System.Windows.Forms.Label
    Friend WithEvents TextBox_MAC_Input_Hi As System.Windows.Forms.TextBox
    Friend WithEvents Label_Mac_Lo As System.Windows.Forms.Label
    Friend WithEvents Panel_MAC As System.Windows.Forms.Panel
    Friend WithEvents Label_MAC_Percent As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label_MAC_VA As System.Windows.Forms.Label
    Friend WithEvents TextBox_Pitot_Coefficient As System.Windows.Forms.TextBox
    Friend WithEvents Label_Pitot_Coef_1 As System.Windows.Forms.Label
    Friend WithEvents Label_Pitot_Coef_2 As System.Windows.Forms.Label
    Friend WithEvents Panel_Pitot_Coef As System.Windows.Forms.Panel
    Friend WithEvents Panel_Flow_Type As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_No_MAC_Display As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_Baseline As System.Windows.Forms.Panel
    Friend WithEvents Label_Minutes_Baseline As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Baseline_Time As System.Windows.Forms.TextBox
    Friend WithEvents Label_External_Pause As System.Windows.Forms.Label
    Friend WithEvents Panel_Ext_Pause As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RadioButton_Ext_Pause_Disabled As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Ext_Pause_Short As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Ext_Pause_Open As System.Windows.Forms.RadioButton
    Friend WithEvents Label_Flow_VA As System.Windows.Forms.Label
    Friend WithEvents Label_Flow_Scaling As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Scaling As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Help_Me As System.Windows.Forms.Button
    Friend WithEvents Label_RadioButton_Ext_Pause_Short As System.Windows.Forms.Label
    Friend WithEvents Label_RadioButton_Ext_Pause_Open As System.Windows.Forms.Label
    Friend WithEvents Label_RadioButton_Ext_Pause_Disabled As System.Windows.Forms.Label
    Friend WithEvents Label_RadioButton_Flow_Constant As System.Windows.Forms.Label
    Friend WithEvents Label_RadioButton_Flow_External As System.Windows.Forms.Label
    Friend WithEvents Label_RadioButton_Flow_Internal As System.Windows.Forms.Label
    Friend WithEvents Label_RadioButton_Sqr As System.Windows.Forms.Label
    Friend WithEvents Label_RadioButton_Linear As System.Windows.Forms.Label
    Friend WithEvents Label_RadioButton_MAC_Ext As System.Windows.Forms.Label
    Friend WithEvents Label_RadioButton_MAC_Const As System.Windows.Forms.Label
    Friend WithEvents Label_CheckBox_No_MAC_Display As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Vertical_Line As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label_Note As System.Windows.Forms.Label

    Private sScreenName As String = "Info5_Test_Setup\"
    Private bHelp_Flag As Boolean = False
    Private mButton_Enable(8) As Boolean
    Private mButton_Visible(8) As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Closed by Dispose while modal, Mono re-enables the forms ShowDialog disabled only when
        ' the form has a DialogResult.
        If disposing And Modal Then DialogResult = DialogResult.Cancel
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
