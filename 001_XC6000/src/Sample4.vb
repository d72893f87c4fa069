' Partial Windows Forms class that declares the form's controls (labels, buttons, text boxes,
' combo boxes, panels and one timer), two string defaults, a screen-name string and a help flag,
' and releases its component container on disposal. Each control field is declared WithEvents, so
' event handlers named in Handles clauses attach when the field is assigned and detach when it is
' reassigned or cleared. The constructor runs the field initializers first and then
' InitializeComponent, so the defaults and flags hold their starting values before any control is
' built. Dispose sets a Cancel result when the form is closed while modal, then frees the
' container and the base form.
Partial Public Class Sample4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each field stays Nothing until InitializeComponent assigns it, so code that reaches a
    ''' control before the constructor finishes would get a NullReferenceException.
    ''' </summary>
    Friend WithEvents AlarmInfo As System.Windows.Forms.Label
    Friend WithEvents Proportional As System.Windows.Forms.Label
    Friend WithEvents BtnPrev As System.Windows.Forms.Button
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents Label_Trap_Probe_Range As System.Windows.Forms.Label
    Friend WithEvents Label_Chiller_Range As System.Windows.Forms.Label
    Friend WithEvents Label_Modbus As System.Windows.Forms.Label
    Friend WithEvents Label_High_Vac As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label_Action As System.Windows.Forms.Label
    Friend WithEvents Label_Hi_Vac As System.Windows.Forms.Label
    Friend WithEvents TextBox_Flow_Tol As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Flow_Action As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_Modbus As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Modbus_Action As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Vac_Action As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_Vac_Hi As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Chiller_Action As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Trap_Probe_Action As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_Chiller_Tol As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Trap_Probe_Tol As System.Windows.Forms.TextBox
    Friend WithEvents Label_Profile As System.Windows.Forms.Label
    Friend WithEvents Label_Profile_Name As System.Windows.Forms.Label
    Friend WithEvents Button_MainMenu As System.Windows.Forms.Button
    Friend WithEvents Button_Help As System.Windows.Forms.Button
    Friend WithEvents TextBox_Flow_Delay As System.Windows.Forms.TextBox
    Friend WithEvents Label_Delay As System.Windows.Forms.Label
    Friend WithEvents Label_Auto_Reset As System.Windows.Forms.Label
    Friend WithEvents TextBox_Flow_Reset As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Vac_Reset As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Vac_Delay As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Chiller_Reset As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Chiller_Delay As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Trap_Probe_Reset As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Aux_Action As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_Aux_Hi As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Aux_Lo As System.Windows.Forms.TextBox
    Friend WithEvents Label_Sample_Line_Range As System.Windows.Forms.Label
    Friend WithEvents TextBox_Aux_Reset As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Aux_Delay As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Alarm_Delay As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label_Alarm_Startup_Delay As System.Windows.Forms.Label
    Friend WithEvents Label_Tol_Temp As System.Windows.Forms.Label
    Friend WithEvents Label_Delay_Sec As System.Windows.Forms.Label
    Friend WithEvents Label_Auto_Reset_Sec As System.Windows.Forms.Label
    Friend WithEvents TextBox_Modbus_Reset As System.Windows.Forms.TextBox
    Friend WithEvents Label_Flow_Moisture As System.Windows.Forms.Label
    Friend WithEvents TextBox_Ext_Flow_Reset As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Ext_Flow_Delay As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Ext_Flow_Action As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Read_Only As System.Windows.Forms.Label
    Friend WithEvents Button_Disable_All As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread and only while Enabled is True, so its
    ''' handlers can update these controls directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ComboBox_Returned_Action As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_Returned_Reset As System.Windows.Forms.TextBox
    Friend WithEvents Label_Return_From_AC_Fail As System.Windows.Forms.Label
    Friend WithEvents Panel_Return_From_AC_Fail As System.Windows.Forms.Panel
    Friend WithEvents Label_Al_Dis_Por As System.Windows.Forms.Label
    Friend WithEvents Label_Al_Dis_Hi_Vac As System.Windows.Forms.Label
    Friend WithEvents Label_Al_Dis_Modbus_Timeout As System.Windows.Forms.Label
    Friend WithEvents Label_Al_Dis_TC_Trap_Probe As System.Windows.Forms.Label
    Friend WithEvents Label_Al_Dis_TC_Chiller As System.Windows.Forms.Label
    Friend WithEvents Label_Al_Dis_TC_Aux As System.Windows.Forms.Label
    Friend WithEvents Label_Al_Dis_Curr_Loop_Fail As System.Windows.Forms.Label
    Friend WithEvents Label_Modbus2 As System.Windows.Forms.Label
    Friend WithEvents Label_Flow_Moisture_2 As System.Windows.Forms.Label
    Friend WithEvents Button_Return As System.Windows.Forms.Button
    Friend WithEvents Panel_Por As System.Windows.Forms.Panel
    Friend WithEvents Panel_Modbus_Flow As System.Windows.Forms.Panel
    Friend WithEvents Panel_Aux As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Trap_Probe_Delay As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Both defaults are kept as strings so they can be put straight into a TextBox.Text without
    ''' conversion; being Const, they are fixed when the program is built and shared by every
    ''' instance.
    ''' </summary>
    Const DEFAULT_DELAY As String = "20"
    Const DEFAULT_RESET As String = "10"
    ''' <summary>
    ''' The value ends in a backslash, so any name appended to it comes after that separator rather
    ''' than joining onto its last word.
    ''' </summary>
    Private sScreenName As String = "Info4_Alarm\"
    ''' <summary>
    ''' Every new form starts with this flag False, because field initializers run again for each
    ''' instance.
    ''' </summary>
    Private bHelp_Flag As Boolean = False

    ''' <summary>
    ''' VB runs the base Form constructor, then these field initializers, then this body, so
    ''' InitializeComponent already sees sScreenName and bHelp_Flag set.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Closed by Dispose while modal, Mono re-enables the forms ShowDialog disabled only when
        ' the form has a DialogResult.
        If disposing And Modal Then DialogResult = DialogResult.Cancel
        ' disposing is True for an explicit Dispose or Close and False when called from the
        ' finalizer; managed objects such as the container are only touched in the True case.
        If disposing Then
            ' The container can be Nothing when no component needing it was created, so the check
            ' avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call always runs, in both the disposing and finalizer paths, so the form's
        ' window handle and child controls are released even when components was Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
