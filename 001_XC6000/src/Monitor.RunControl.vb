' Runs the live test-monitor screen. On load it reads profile entries and shared globals to set
' labels, radio buttons and which panels show. Its click handlers turn user actions into commands
' sent through moComm: run or resume, pause, end early, abort, clear alarms, heater stage and
' relay changes. Most state lives in shared G-prefixed globals and in the inbound register array
' Gi_Inbound, whose index 27 is checked before run, resume and end actions. When the user pauses,
' a skip counter and a one-shot flag are set, and Check_4_Test_Pause uses them up so that pause
' does not raise the Test_Paused dialog.
Option Strict Off
Option Explicit On
Imports System.Threading
Imports Microsoft.Win32
Imports Microsoft.VisualBasic

Partial Public Class Monitor
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    ''' <summary>
    ''' Last Gi_Pause_Flags_ value seen by Check_4_Test_Pause; a change from it is what can trigger
    ''' the pause dialog.
    ''' </summary>
    Private i_Pause_Flags_Saved As Integer
    ''' <summary>
    ''' When True, a run may start even though Gd_U_TP_Stack reads 0.
    ''' </summary>
    Private b_By_Pass_Stack_Temperature As Boolean
    ''' <summary>
    ''' Wait passed to B_Delay before the abort path closes the link and ends the program.
    ''' </summary>
    Private Const DISCONNECT_DELAY As Integer = 30
    ''' <summary>
    ''' Captured from Button_end in Monitor_Load.
    ''' </summary>
    Private oOld_Color As Object ' Color of Test Status Button
    ''' <summary>
    ''' Prefix for the help key each handler writes to Gs_Help, e.g. "Monitor\Button_Run_Click".
    ''' </summary>
    Private sScreenName As String = "Monitor\"
    ''' <summary>
    ''' While True, every handler that checks it only records its help key and returns without
    ''' acting.
    ''' </summary>
    Private bHelp_Flag As Boolean ' turns ON/OFF the Help button for this screen
    ''' <summary>
    ''' Set when the user pauses, so the next allowed pause trigger in Check_4_Test_Pause is
    ''' swallowed once instead of showing Test_Paused.
    ''' </summary>
    Private b_Skip_Pause_Screen_Once As Boolean
#End Region

    Friend WithEvents Button_Alarm_Clr As System.Windows.Forms.Button
    Friend WithEvents Label_Ext_Modbus As System.Windows.Forms.Label
    Friend WithEvents Label_Ext_Modbus_MAC As System.Windows.Forms.Label
    Friend WithEvents Label_Version As System.Windows.Forms.Label
    Friend WithEvents Label_Totalizer As System.Windows.Forms.Label
    Friend WithEvents Label_Auto_Pause As System.Windows.Forms.Label
    Friend WithEvents Panel_Bottom As System.Windows.Forms.Panel
    Friend WithEvents Timer_Updates As System.Windows.Forms.Timer
    Friend WithEvents Button_Run As System.Windows.Forms.Button
    Friend WithEvents Button_End_Run As System.Windows.Forms.Button
    Friend WithEvents Button_end As System.Windows.Forms.Button
    Friend WithEvents Label_ProfileName As System.Windows.Forms.Label
    Friend WithEvents Label_Slot As System.Windows.Forms.Label

    ''' <summary>
    ''' Configures the screen from the loaded profile and globals before the first paint;
    ''' moComm.Modbus_CTS is called first and its result is not examined.
    ''' </summary>
    Private Sub Monitor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim b_Flow_Constant As Boolean
        Dim sTemp As String
        Dim sResults As String
        Gb_Monitor_Active = True

        sResults = moComm.Modbus_CTS()

        Gd_DGM_A_Gamma = Gs_DGM_A_Gamma
        Gd_DGM_B_Gamma = Gs_DGM_B_Gamma
        Gb_Refresh_Main = True
        ' The totalizer label follows the presence flag, but the firmware check below can still
        ' hide it.
        If Gb_Totalizer_Present = True Then
            Me.Label_Totalizer.Visible = True
        Else
            Me.Label_Totalizer.Visible = False
        End If
        If Gb_AP_Auto_Pause_Enabled = True Then
            Me.Label_Auto_Pause.Visible = True
        Else
            Me.Label_Auto_Pause.Visible = False
        End If
        ' Firmware below 100 hides the totalizer; a version string that CInt cannot parse is
        ' swallowed and leaves visibility as set above.
        Try
            If CInt(Gs_FirmwareVer) < 100 Then
                Me.Label_Totalizer.Visible = False
            End If
        Catch ex As Exception

        End Try

        ' A value of 0 in inbound register 27 marks this as the first entry into the monitor
        ' screen; Process_Button_Run_Pause clears the flag again.
        If Gi_Inbound(27) = 0 Then
            Gb_First_into_Monitor_Scr = True
        End If
        Me.Label_Version.Text = "Ver: " & Gs_SoftwareVer & "-" & Gs_FirmwareVer
        Me.oOld_Color = Button_end.BackColor
        Me.Label_ProfileName.Text = Gs_Profile_Name
        Me.Label_Slot.Text = CStr(Gi_Slot_Number)
        Me.Label_Cartridge_A.Text = Gs_Profile(40)
        Me.Label_Cartridge_B.Text = Gs_Profile(41)
        ' Starting  of ConditionB  
        '
        ' DGM starting position is disable or enable checkbox 91
        If Gs_Profile(91) = "1" Then
            Me.Label_Start_DGM_A.Text = Format4Three(Gd_DGM_A_Start)
            Me.Label_Start_DGM_B.Text = Format4Three(Gd_DGM_B_Start)
        Else
            Me.Label_Start_DGM_A.Text = "Not-Used"
            Me.Label_Start_DGM_B.Text = "Not-Used"
        End If
        ' b_Flow_Constant ends up True for every flow mode except "Constant", and it drives the
        ' proportional panel and target/delta labels below.
        If Gs_Profile(71) = "Constant" Then
            b_Flow_Constant = False
        Else
            b_Flow_Constant = True
        End If
        ' InStr returns a position, so this is a bitwise And of that position with the Modbus test
        ' (True is -1 here), which is nonzero whenever "External" occurs and entry 73 is "Modbus".
        If (InStr(Gs_Profile(71), "External") And (Gs_Profile(73) = "Modbus")) Then
            Me.RadioButton_Flow_Unit.Checked = True
            Me.RadioButton_Flow_Unit.Visible = False
            Me.RadioButton_Flow_VA.Enabled = False
            Me.Label_Linear_Input.Visible = False
            Me.Label_Ext_Modbus.Text = "[Modbus]"
            Me.Label_Ext_Modbus.Visible = True
        Else
            Me.Label_Ext_Modbus.Visible = False
        End If

        '-------------------------
        '
        ' MAC
        '
        '-------------------------
        If InStr(Gs_Profile(PRO_MAC_FLOW_SELECT), "Constant") Then
            Me.RadioButton_MAC_Unit.Checked = True
            Me.RadioButton_MAC_Unit.Enabled = False
            Me.Label_Ext_Modbus_MAC.Visible = True
            Me.Label_Ext_Modbus_MAC.Text = "Constant " & Gs_Profile(83) & "%"
            Me.Label_Ext_Mac.Visible = False
        ElseIf (InStr(Gs_Profile(PRO_MAC_FLOW_SELECT), "External") And Gs_Profile(PRO_MAC_EXT_INPUT_TYPE) = "Modbus") Then
            Me.RadioButton_MAC_Unit.Checked = True
            Me.RadioButton_MAC_Unit.Enabled = False
            Me.Label_Ext_Modbus_MAC.Visible = True
            Me.Label_Ext_Modbus_MAC.Text = "[Modbus]"
        Else
            Me.Label_Ext_Modbus_MAC.Visible = False
        End If

        ' The proportional readouts show only when flow is not "Constant";
        ' Display_Proportional_Info can make the labels visible again later.
        Me.Panel_Porportional.Visible = b_Flow_Constant
        Me.Label_Target_.Visible = b_Flow_Constant
        Me.Label_Target.Visible = b_Flow_Constant
        Me.Label_Stack_Flow_.Visible = b_Flow_Constant
        Me.Label_Stack_Flow.Visible = b_Flow_Constant
        Me.Label_Base_Line_.Visible = b_Flow_Constant
        Me.Label_Base_Line.Visible = b_Flow_Constant
        Me.Label_Per_.Visible = b_Flow_Constant
        Me.Label_Per.Visible = b_Flow_Constant
        Me.Label_Delta_.Visible = b_Flow_Constant
        Me.Label_Delta.Visible = b_Flow_Constant

        Me.Refresh() ' Makes sure everything is up to date at the start

        ' In view-only mode the flow and MAC radio buttons become Volt/Cur relay selectors, preset
        ' from the current relay states; in this mode their CheckedChanged handlers send relay
        ' commands.
        If Gb_Monitor_View_ONLY = True Then
            Me.RadioButton_Flow_Unit.Text = "Volt"
            Me.RadioButton_Flow_VA.Text = "Cur"
            If Gb_Ext_Flow_Relay_Energized Then
                Me.RadioButton_Flow_VA.Checked = True
            Else
                Me.RadioButton_Flow_Unit.Checked = True
            End If
            Me.RadioButton_MAC_Unit.Text = "Volt"
            Me.RadioButton_MAC_VA.Text = "Cur"
            If Gb_Ext_MAC_Relay_Energized Then
                Me.RadioButton_MAC_VA.Checked = True
            Else
                Me.RadioButton_MAC_Unit.Checked = True
            End If
        Else
            ' These are exact matches on entry 71, unlike the InStr test above, so only one of
            ' these four branches can apply.
            If Gs_Profile(71) = "External" Then
                Me.GroupBox_Delta_P.Visible = False
                Me.Label_Delta_P_Over.Visible = False
                Me.Label_Flow_Unit.Text = Gs_Profile(PRO_EXT_FLOW_UNIT)
            End If

            If Gs_Profile(71) = "Constant" Then
                Me.Label_Flow_Unit.Text = "Constant Flow Rate"
                Me.Label_Flow_Unit.Visible = True
                Me.Label_Ext_Modbus.Visible = False
                Me.Label_Linear_Input.Visible = False
                Me.RadioButton_Flow_Unit.Visible = False
                Me.RadioButton_Flow_VA.Visible = False
                Me.GroupBox_Delta_P.Visible = False
            End If

            If Gs_Profile(71) = "Modbus" Then
                Me.Label_Ext_Modbus.Text = "[Modbus]"
                Me.Label_Flow_Unit.Text = Gs_Profile(PRO_EXT_FLOW_UNIT)
            End If

            If Gs_Profile(71) = "Internal" Then
                Me.GroupBox_Ext_Stack_Flow.Enabled = False
                Me.Label_Ext_Flow.Visible = False
                Me.Label_Flow_Unit.Text = "Using Delta_P"
                Me.Label_Flow_Unit.Visible = True
            End If
            ' Entry 90 equal to 1 disables the external MAC group, and so does a value that CDbl
            ' cannot convert.
            Try
                If CDbl(Gs_Profile(90)) = 1 Then
                    Me.GroupBox_Ext_MAC.Enabled = False
                    Me.Label_Ext_Mac.Visible = False
                End If
            Catch ex As Exception
                Me.GroupBox_Ext_MAC.Enabled = False
                Me.Label_Ext_Mac.Visible = False
            End Try
        End If
        ' Runs last so that unit labels and trackbar ranges follow the current Gb_English_Unit and
        ' Gi_Flow_Display_Type.
        Call English_Metric_Labelings()
    End Sub

    ''' <summary>
    ''' Validates the inputs, optionally clears alarms, then asks the console to run with
    ''' Set_Mode(3); reached from Button_Run_Click when the caption is "Run" or "Resume".
    ''' </summary>
    Private Sub Process_Button_Run_Pause()
        Dim b_Start_Test_Flag As Boolean = False
        Dim i_Results As Integer
        Dim sCountdown As String

        Gb_Test_Ready_To_Run = False
        Gb_First_into_Monitor_Scr = False
        '
        ' Disable Update Screen until Clear Alarm is complete
        ' Waiting for screen upgate to occur is normally what hangs the program.
        '  it is attemting to send a write command twice.
        '
        Gi_Update_Main_Screen = 3
        ' check to see if there are any existing Alarm present.
        If (Gi_Inbound(59) <> 0) Or (Gi_Inbound(53) <> 0) Then
            ' Raising the screen-update flag to 6 before clearing alarms keeps the screen update
            ' from sending a second write while Clear_Alarms is in progress.
            Gi_Update_Main_Screen = 6
            Me.Do_Clear_Alarm()
        End If

        If InStr(Label_Ext_Flow.Text, "Err") And Gs_Profile(71) = "External" Then
            MsgBox("External Flow Input is INVALID.  Please fix the problem and try again.")
        Else
            Try
                ' A readout of exactly 0 or 1 is refused as not yet updated by Modbus; text that
                ' CDbl cannot parse falls into the empty Catch and the run goes ahead.
                If CDbl(Label_Ext_Flow.Text) = 0 Or CDbl(Label_Ext_Flow.Text) = 1 Then ' Error Condition
                    MsgBox("External Flow Input: invalid value - Modbus has not updated this value.")
                    Exit Sub

                End If

            Catch ex As Exception

            End Try
            '
            ' Prevents the user from putting Pump into a STALL condition at different mode.
            '
            If Gd_U_TP_Stack = 0 And b_By_Pass_Stack_Temperature = False Then
                MsgBox("There in no reading for the Stack Temperature.  Please fix the problem and try again.")
                Exit Sub
            End If
            Button_Run.Text = "Pause"
            ' Button_Run_Click sets iRunButtonDelay to 15 before calling here, so on that path the
            ' button stays disabled at this point.
            If iRunButtonDelay = 0 Then
                Button_Run.Enabled = True
            End If
            ' If Console is set into Auto-pause for a specified time, it will auto-resume
            ' when pause time reach.  It looks if Resume is clicked on before when resume
            ' would happen automatically.
            If Gi_Inbound(27) = 2 Then
                ' The prompt appears only while more than one second remains on the auto-resume
                ' countdown, and only in auto-pause-only mode with confirmation not skipped.
                If (Gl_Auto_UN_Pause_Count_Down - 1 > 0) _
                    And Gb_Auto_Pause_ONLY_Flag = True _
                    And Gb_Auto_Pause_Skip_Confirmation = False Then
                    If (Gl_Auto_UN_Pause_Count_Down - 1) < 60 Then
                        sCountdown = CStr(Gl_Auto_UN_Pause_Count_Down - 1) & " Sec"
                    Else
                        ' Splits the remaining seconds into days, hours, minutes and seconds,
                        ' keeping the two largest units: a count of 3662 gives 3661, which is "1
                        ' Hr  1 Min"; 100001 gives 100000, which is "1 Day  3 Hr"; 45 gives "44
                        ' Sec".
                        Dim iv_Days As Integer = Int((Gl_Auto_UN_Pause_Count_Down - 1) / 86400)
                        Dim iv_Time_Remain As Integer = (Gl_Auto_UN_Pause_Count_Down - 1) Mod 86400
                        Dim iv_Hours As Integer = Int(iv_Time_Remain / 3600)
                        iv_Time_Remain = iv_Time_Remain Mod 3600
                        Dim iv_Minutes As Integer = Int(iv_Time_Remain / 60)
                        Dim iv_Seconds As Integer = iv_Time_Remain Mod 60
                        If iv_Days > 0 Then
                            sCountdown = CStr(iv_Days) & " Day  " & CStr(iv_Hours) & " Hr"
                        Else
                            If iv_Hours > 0 Then
                                sCountdown = CStr(iv_Hours) & " Hr  " & CStr(iv_Minutes) & " Min"
                            Else
                                sCountdown = CStr(iv_Minutes) & " Min  " & CStr(iv_Seconds) & " Sec"

                            End If
                        End If
                    End If
                    ' Answering No leaves the console paused; the caption has already been changed
                    ' to "Pause" above.
                    If MsgBoxResult.Yes <> MsgBox("The Console will Auto-Resume the test " & Chr(13) & Chr(10) _
                        & "(in less than  " & sCountdown & ")." & Chr(13) & Chr(10).ToString _
                        & "Do you want to continue and Resume now?", MsgBoxStyle.YesNo) Then
                        Exit Sub
                    End If
                End If
            End If
            ' Queue_Wait2Send is called before the mode write; the confirmation-skip flag is
            ' cleared whatever Set_Mode returns.
            Queue_Wait2Send()
            Dim sResults As String = moComm.Set_Mode(3)
            Gb_Auto_Pause_Skip_Confirmation = False
            If sResults = "OK" Then
            Else
                MsgBox("Monitor/Button_Run_Click_3 - Unable to Set_Mode(Gi_MODE_RUNNING): " & sResults)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Caption-driven state machine: "Post-Leak Test" opens the leak test, "Run"/"Resume" starts
    ''' the test, and any other caption (normally "Pause") asks to pause.
    ''' </summary>
    Private Sub Button_Run_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Run.Click
        Dim o_Inbox As String
        Dim o_Inbox1 As String
        Dim s_MSG As String
        Dim sResults As String
        If bHelp_Flag = True Then
            Gs_Help = sScreenName & "Button_Run_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        ' B_Delay(0) returning True cancels the click; the same gate is used by most handlers
        ' here.
        If B_Delay(0) Then
            Exit Sub
        End If
        ' Create lockout delay
        '  disable buttons during this delay
        Button_Run.Enabled = False
        ' Both run and end buttons are locked and a 15-count delay is set;
        ' Process_Button_Run_Pause re-enables Button_Run only if this count is already 0.
        iRunButtonDelay = 15
        Button_End_Run.Enabled = False
        If Button_Run.Text = "Post-Leak Test" Then
            Me.Timer_Graph_Update.Enabled = False
            Me.Timer_Updates.Enabled = False
            Gb_LeakTest_Passed = False
            Dim oLT1 As New Leak_Test
            oLT1.StartPosition = FormStartPosition.CenterScreen
            ' The monitor is disabled while Leak_Test runs modally, then disposes itself once that
            ' dialog closes.
            With Me
                .Enabled = False
                oLT1.ShowDialog()
                Gb_Monitor_Active = False
                Dispose(True)
                Exit Sub
            End With
        End If
            If Button_Run.Text = "Run" Or Button_Run.Text = "Resume" Then
                Call Process_Button_Run_Pause()
            Else
                '        ======== CAUTION ============
                '        ------------------------------
                ' We are about to go into pause mode
                '  If a Measurement is changing at between Start and PAUSE state then
                '  the pump will NOT be able continue.
                Dim sTemp As String
                ' Defaults to No (Button2); the DialogResult is converted to its numeric text and
                ' compared with MsgBoxResult.Yes, which shares the value.
                sTemp = CStr(MessageBox.Show("----------- Please Select -----------" _
                                        & Chr(13) & Chr(10) _
                                        & "[YES] PAUSE the current test" _
                                        & Chr(13) & Chr(10) _
                                        & "[NO] Return to the Monitor Screen", "Confirm Test PAUSE", _
                                        MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2))

                If CDbl(sTemp) = MsgBoxResult.Yes Then
                    ' Activate Line below to disable the Inserted Pause screen ( just a view)
                    Gi_Skip_Pause_Form_Delay = 9
                    b_Skip_Pause_Screen_Once = True
                    Button_Run.Text = "Resume"
                    ' Mode 2 is the pause request; the caption reads "Resume" before the command
                    ' result is known.
                    sResults = moComm.Set_Mode(2)
                    If sResults = "OK" Then
                    Else
                        MsgBox("Monitor/Button_Run_Click_4 - Unable to Set_Mode(Gi_MODE_PAUSE): " & sResults)
                    End If

                End If
            End If
    End Sub

    ''' <summary>
    ''' Closes the monitor screen, and clears the monitor and view-only globals so the utilities
    ''' view ends too; if the heater label is not "ON" the user must confirm first.
    ''' </summary>
    Private Sub Button_end_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_end.Click
        Dim o_Inbox1 As String
        If bHelp_Flag = True Then
            Gs_Help = sScreenName & "Button_end_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        If B_Delay(0) Then
            Exit Sub
        End If

        If Label_Heater_Status.Text <> "ON" Then
            o_Inbox1 = CStr(MsgBox("The Heater Control is currently 'OFF'.  Please change it to 'ON' " _
                                & "to properly exiting the Monitor Screen." _
                                & Chr(13) & Chr(10) _
                                & "WARNING: Do you want to continue anyway?", MsgBoxStyle.YesNo))

            If CDbl(o_Inbox1) = MsgBoxResult.Yes Then
                Gb_Monitor_Active = False
                Me.Dispose(True)
                Gb_Monitor_Scr_Active = False
                Gb_Monitor_View_ONLY = False ' the Utilities view ends with this screen
                ' Send focus back to Form1.
                Form1.Focus()
            End If
        Else
            Gb_Monitor_Active = False
            Me.Dispose(True)
            ' Only the heater-ON exit sets Gi_Update_Main_Screen to 3.
            Gi_Update_Main_Screen = 3
            Gb_Monitor_Scr_Active = False
            Gb_Monitor_View_ONLY = False
            ' Send focus back to Form1.
            Form1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The caption picks between aborting the whole program and ending the current test early with
    ''' its data kept.
    ''' </summary>
    Private Sub Button_End_Run_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_End_Run.Click
        Dim o_Msg_Results As MsgBoxResult
        Dim sResults As String

        If bHelp_Flag = True Then
            Gs_Help = sScreenName & "Button_End_Run_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        If B_Delay(0) Then
            Exit Sub
        End If

        If Button_End_Run.Text = "Abort Test" Then
            o_Msg_Results = MsgBox("WARNING:" & Chr(13) & Chr(10) _
                                        & "This will Abort the current test run and END PROGRAM." _
                                        & Chr(13) & Chr(10) _
                                        & "Do you want to END TEST anyway?", MsgBoxStyle.YesNo)
            If o_Msg_Results = MsgBoxResult.Yes Then
                B_Delay(DISCONNECT_DELAY)
                ' sResults has not been assigned on this path, so the comparison fails and the run
                ' is cleared, the link closed, and the process ended with End.
                If sResults = "OK" Then
                Else
                    Clear_Current_Run()
                    moComm.Close()
                    End
                End If
            End If
        Else
            o_Msg_Results = MsgBox("WARNING:" & Chr(13) & Chr(10) _
                                        & "Selecting [YES] will immediately end this test and collected data will be save." _
                                        & Chr(13) & Chr(10) _
                                        & "Do you want to END TEST anyway?", MsgBoxStyle.YesNo)
            If o_Msg_Results = MsgBoxResult.Yes Then

                ' When inbound register 27 reads 0 the screen just closes and no console commands
                ' are sent.
                If Gi_Inbound(27) = 0 Then
                    Gb_Monitor_Active = False
                    Dispose()
                    Exit Sub
                End If

                B_Delay(20)
                ' Set_Mode(3) is sent before End_Early, and its result is overwritten, so only the
                ' End_Early result is checked.
                sResults = moComm.Set_Mode(3)
                sResults = moComm.End_Early()
                If sResults = "OK" Then
                Else
                    MsgBox("Unable to End Test Early - Monitor/Button_End_Run_Click: " & sResults)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The static iOLD_MODE starts at 2, so the first call with 0 or 1 always repaints; later calls
    ''' with the same mode return at once. Mode 0 paints the bottom panel maroon and any other mode
    ''' pale green.
    ''' </summary>
    Private Sub Set_Color(ByVal iMode As Integer)
        Static iOLD_MODE As Integer = 2

        If iOLD_MODE <> iMode Then
            iOLD_MODE = iMode
        Else
            Exit Sub
        End If
        If iOLD_MODE = 0 Then
            Panel_Bottom.BackColor = Color.Maroon
        Else
            Panel_Bottom.BackColor = Color.PaleGreen
        End If
    End Sub

    ' --------------------------------------------------------------------
    Private Sub Display_Proportional_Info()
        ' Shows every proportional readout label hidden by Monitor_Load for "Constant" flow;
        ' Panel_Porportional is left unchanged.
        Label_Target.Visible = True
        Label_Target_.Visible = True
        Label_Stack_Flow.Visible = True
        Label_Stack_Flow_.Visible = True
        Label_Base_Line.Visible = True
        Label_Base_Line_.Visible = True
        Label_Per.Visible = True
        Label_Per_.Visible = True
        Label_Delta.Visible = True
        Label_Delta_.Visible = True
    End Sub

    ''' <summary>
    ''' Opens nothing itself; it sets the flags that make the stats screen activate and reload.
    ''' </summary>
    Private Sub Button_Stat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Stat.Click
        If bHelp_Flag = True Then
            Gs_Help = sScreenName & "Button_Stat_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        If B_Delay(0) Then
            Exit Sub
        End If

        Gb_Stat_Screen_Active = True
        Gb_Screen_Stat_Reload = True
    End Sub

    Private Sub RadioButton_Delta_P_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Display type 0 (Delta-P) is the only value for which English_Metric_Labelings rewrites
        ' the stack-flow pressure unit; 1 and 2 are set by the voltage and current handlers below.
        Gi_Flow_Display_Type = 0
    End Sub

    Private Sub RadioButton_Ext_Voltage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Gi_Flow_Display_Type = 1
    End Sub

    Private Sub RadioButton_Ext_Current_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Gi_Flow_Display_Type = 2
    End Sub

    Private Sub Button_Change_Heater_Stage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Change_Heater_Stage.Click
        Dim o_Inbox As String

        ' This handler has no help-mode check, and a True from B_Delay(20) cancels the heater
        ' toggle.
        If B_Delay(20) Then
            Exit Sub
        End If

        moComm.Heater_Change_State()
    End Sub

    Private Sub RadioButton_Flow_Unit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButton_Flow_Unit.CheckedChanged
        ' The two-character relay code keeps the flow relay in the first digit and the MAC relay
        ' in the second: here flow goes to 0 and the MAC digit follows its current state.
        If Gb_Monitor_View_ONLY = True Then
            Dim oMySelection As String
            If Gb_Ext_MAC_Relay_Energized = True Then
                oMySelection = "01" 'DO changes Relays
            Else
                oMySelection = "00" 'DO changes Relays
            End If
            moComm.Relays_Change_State(oMySelection)
        End If
    End Sub

    Private Sub RadioButton_Flow_VA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButton_Flow_VA.CheckedChanged
        ' Flow digit set to 1, with the MAC digit kept from its current relay state.
        If Gb_Monitor_View_ONLY = True Then
            Dim oMySelection As String
            If Gb_Ext_MAC_Relay_Energized = True Then
                oMySelection = "11" 'DO changes Relays
            Else
                oMySelection = "10" 'DO changes Relays
            End If
            moComm.Relays_Change_State(oMySelection)
        End If
    End Sub

    Private Sub RadioButton_MAC_Unit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButton_MAC_Unit.CheckedChanged
        ' MAC digit set to 0, with the flow digit kept from its current relay state.
        If Gb_Monitor_View_ONLY = True Then
            Dim oMySelection As String
            If Gb_Ext_Flow_Relay_Energized = True Then
                oMySelection = "10" 'DO changes Relays
            Else
                oMySelection = "00" 'DO changes Relays
            End If
            moComm.Relays_Change_State(oMySelection)
        End If
    End Sub

    Private Sub RadioButton_MAC_VA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButton_MAC_VA.CheckedChanged
        ' MAC digit set to 1, with the flow digit kept from its current relay state.
        If Gb_Monitor_View_ONLY = True Then
            Dim oMySelection As String
            If Gb_Ext_Flow_Relay_Energized = True Then
                oMySelection = "11" 'DO changes Relays
            Else
                oMySelection = "01" 'DO changes Relays
            End If
            moComm.Relays_Change_State(oMySelection)
        End If
    End Sub

    Private Sub Button_Adjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Adjust.Click
        Dim oAdjust As Adjust

        If bHelp_Flag = True Then
            Gs_Help = sScreenName & "Button_Adjust_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        If B_Delay(0) Then
            Exit Sub
        End If

        ' Adjust runs modally with its active flag set; Focus is called only after the dialog has
        ' closed.
        oAdjust = New Adjust
        oAdjust.StartPosition = FormStartPosition.CenterScreen
        Gb_Adjust_Screen_Active = True
        oAdjust.ShowDialog()
        oAdjust.Focus()
    End Sub

    ''' <summary>
    ''' Uses the help key "Button1_Click" and, unlike the other buttons, has no B_Delay gate.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Alarm_Clr.Click
        If bHelp_Flag = True Then
            Gs_Help = sScreenName & "Button1_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        Me.Do_Clear_Alarm()
    End Sub

    ''' <summary>
    ''' The button caption decides the action: "Clear Alarms" sends the clear command, and any other
    ''' caption opens Sample4 modally as an alarm viewer. Process_Button_Run_Pause also calls this.
    ''' </summary>
    Public Sub Do_Clear_Alarm()
        Dim sErrMsg As String
        Dim sResults As String
        If Button_Alarm_Clr.Text = "Clear Alarms" Then
            sResults = moComm.Clear_Alarms

            If sResults = "OK" Then
            Else
                sErrMsg = "Unable to Clear Alarm - Monitor/Button_End_Run_Click: " & sResults
                MsgBox(sErrMsg)
            End If
        Else
            Gb_Alarm_View_Only = True
            Dim frm4 As New Sample4
            frm4.StartPosition = FormStartPosition.CenterScreen
            frm4.ShowDialog()
        End If
    End Sub

    Public Sub English_Metric_Labelings()
        ' The pressure unit is changed only in Delta-P display mode; other modes keep whatever
        ' text the label already has.
        If Gi_Flow_Display_Type = 0 Then
            If Gb_English_Unit = True Then
                Me.Label_Stack_Flow_Unit.Text = "(inH2O)"
            Else
                Me.Label_Stack_Flow_Unit.Text = "(cmH2O)"
            End If
        End If
        If Gb_English_Unit = True Then
            Me.Label_Flow_Scale.Text = "0   1   2   3   4   5"
            ' Flow trackbar runs 0-50 for the 0-5 English scale and 0-100 for the 0-10 metric
            ' scale, so both use ten steps per scale unit.
            Me.TrackBar_Flow_Rate.Maximum = 50
            Me.TrackBar_Flow_Rate.TickFrequency = 5
        Else
            Me.Label_Flow_Scale.Text = "0   2   4   6   8  10"
            Me.TrackBar_Flow_Rate.Maximum = 100
            Me.TrackBar_Flow_Rate.TickFrequency = 10
        End If
        ' must read Gb before calling this procedure

        If Gb_English_Unit = True Then
            ' Vacuum trackbars span 0-20 inHg or 0-50 cmHg, with ticks every 2 or every 5 matching
            ' the printed scale; the scale text runs from high to low.
            Me.Label_Vac_Unit.Text = "Vacuum (inHg)"
            Me.Label_Scale_A.Text = "20 18 16 14 12 10   8   6   4   2   0"
            Me.Label_Scale_B.Text = "20 18 16 14 12 10   8   6   4   2   0"
            Me.TrackBar_A.TickFrequency = 2
            Me.TrackBar_B.TickFrequency = 2
            Me.TrackBar_A.Maximum = 20
            Me.TrackBar_B.Maximum = 20
            Me.Label_Baro_Unit.Text = "Barometric (inHg)"
        Else
            Me.Label_Vac_Unit.Text = "Vacuum (cmHg)"
            Me.Label_Scale_A.Text = "50 45 40 35 30 25 20 15 10   5   0"
            Me.Label_Scale_B.Text = "50 45 40 35 30 25 20 15 10   5   0"
            Me.TrackBar_A.TickFrequency = 5
            Me.TrackBar_B.TickFrequency = 5
            Me.TrackBar_A.Maximum = 50
            Me.TrackBar_B.Maximum = 50
            Me.Label_Baro_Unit.Text = "Barometric (mmHg)"
        End If

    End Sub

    ''' <summary>
    ''' Decides whether to raise the Test_Paused dialog. It returns early while that dialog or a
    ''' message box is open, or while the skip counter from a user pause is still counting down.
    ''' </summary>
    Private Sub Check_4_Test_Pause()
        Dim b_Allow_Show_Pause As Boolean

        b_Allow_Show_Pause = False
        If Gb_Pause_Screen_Active = True Then
            Exit Sub
        End If
        If Gb_Msg_Closed = False Then
            Exit Sub
        End If
        If Gi_Skip_Pause_Form_Delay > 0 Then
            Gi_Skip_Pause_Form_Delay -= 1
            ' Tracking the flags during the skip keeps the change caused by the user's own pause
            ' from firing once the counter reaches 0.
            i_Pause_Flags_Saved = Gi_Pause_Flags_
            Exit Sub
        End If
        If i_Pause_Flags_Saved <> Gi_Pause_Flags_ Then
            i_Pause_Flags_Saved = Gi_Pause_Flags_
            ' Under Option Strict Off any nonzero flag value counts as True, so only a change to a
            ' nonzero value allows the dialog.
            If Gi_Pause_Flags_ Then ' Normal Auto/Pause/Event Condition
                b_Allow_Show_Pause = True
            End If
        End If

        ' Also allows the dialog when the auto-pause countdown has reached the notify threshold
        ' while inbound register 27 reads 3 and auto-pause is enabled.
        If Gl_Auto_Pause_Count_Down <= Gi_AP_Seconds_2_Notify And Gi_Inbound(27) = 3 _
         And Gb_AP_Auto_Pause_Enabled = True Then
            b_Allow_Show_Pause = True
        End If

        If b_Allow_Show_Pause = True Then
            ' The one-shot flag from a user pause swallows a single trigger and is then cleared.
            If b_Skip_Pause_Screen_Once = True Then
                b_Skip_Pause_Screen_Once = False
            Else
                Dim oFrm As New Test_Paused
                oFrm.StartPosition = FormStartPosition.CenterScreen
                oFrm.Focus()
                oFrm.ShowDialog()
            End If
        End If
    End Sub

End Class
