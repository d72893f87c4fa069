Option Strict Off
Option Explicit On
Partial Public Class Monitor_B
	Inherits System.Windows.Forms.Form

	Private iRunButtonDelay As Integer
	Private b_By_Pass_Stack_Temperature As Boolean
	Private i_Pause_Flags_Saved As Integer
	Private b_Skip_Pause_Screen_Once As Boolean
	Private b_OneTime As Boolean = True
	Private b_Ext_Paused As Boolean
	Friend WithEvents TextBox_Busy As System.Windows.Forms.TextBox
	Friend WithEvents Label_Status As System.Windows.Forms.Label
    Friend WithEvents Label_Time_Rem As System.Windows.Forms.Label
	Friend WithEvents Label_Time_Remain As System.Windows.Forms.Label
	Friend WithEvents Label_Alarm_Delay As System.Windows.Forms.Label
	Friend WithEvents Label_Stat_Bottom As System.Windows.Forms.Label
	Friend WithEvents Label_Version As System.Windows.Forms.Label
	Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label_Profile As System.Windows.Forms.Label
    Friend WithEvents Label_ProfileName As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label_Heater_Target As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button_Flow As System.Windows.Forms.Button
    Friend WithEvents Button_Apply_Temp As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label_Slot As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label_Chiller_Min As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label_Chiller_Max As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label_Chiller_Target As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label_TrapProbe_Min As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label_TrapProbe_Max As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label_Auto_Pause As System.Windows.Forms.Label
    Friend WithEvents TextBox_Adj_Flow As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Temper_Absol As System.Windows.Forms.TextBox
    Friend WithEvents Label_Time_Started_ As System.Windows.Forms.Label
    Friend WithEvents Button_Why_Paused As System.Windows.Forms.Button

#Region " Check_4_Test_Pause "
    Private Sub Check_4_Test_Pause()
        ' ****************************************************
        ' Purpose:  This sub shows the Test_Paused if the ready condition exists
        ' and the running test is not paused.
        '
        ' Calling Args:
        '
        ' Globals Variables Modified:  Gi_Skip_Pause_Form_Delay
        '
        ' Local Variables Modified:
        ' ****************************************************
        Dim bTestPaused As Boolean

        ' *** Dont activate the Pause screen if it is already there.
        ' *** Refers also to the Status_Screen
        bTestPaused = False
        ' Returning here keeps a second Test_Paused dialog from opening on top of one already
        ' shown.
        If Gb_Pause_Screen_Active = True Then Return

        ' ******* The Test Paused screen should not be displayed until all important Clear_To_Send
        ' ******* messages have been closed.  "We don't want to bother the operator until
        ' ******* Any important messages have been closed.

        ' *** Screen should not be shown for a couple seconds after startup or after the Test Paused form has been closed.
        If Gb_Msg_Closed = False Then Exit Sub

        ' *** We want the operator to have a delay after entering the Test Paused screen before
        ' *** getting the Test Paused screen again and also getting the Paused Dialog.  So we take advantage
        ' *** of the fact that Resume in Test Paused sets Gb_First_into_Monitor_Scr = False
        ' *** which causes Gi_Pause_Flags to get set to zero in the Process_Button_Run_Pause Sub
        If Gi_Skip_Pause_Form_Delay > 0 Then
            Gi_Skip_Pause_Form_Delay = Gi_Skip_Pause_Form_Delay - 1
            ' The flags are saved on every call during the delay, so a pause that begins inside
            ' the delay equals the saved value afterwards and never opens the dialog by itself.
            i_Pause_Flags_Saved = Gi_Pause_Flags_
            Exit Sub
        Else
            ' *** The PLC was caught in a Pause condition, so notify the opeator by showing the screen
            If i_Pause_Flags_Saved <> Gi_Pause_Flags_ Then
                ' Only a change in the flags counts; a change back to zero is just recorded, and
                ' the same nonzero flags seen again do not reopen the dialog.
                i_Pause_Flags_Saved = Gi_Pause_Flags_
                If Gi_Pause_Flags_ <> 0 Then bTestPaused = True
            End If
        End If

        ' *** If Auto Pause is enabled in the PLC then we want to show the Test Paused screen again
        If (Gl_Auto_Pause_Count_Down <= Gi_AP_Seconds_2_Notify) And
           (Gi_Inbound(27) = 3) And (Gb_AP_Auto_Pause_Enabled = True) Then
            ' This path ignores the flag comparison, so it fires on every call while the countdown
            ' is at or below the threshold with state 3 and auto pause enabled.
            bTestPaused = True
        End If

        If bTestPaused Then
            ' *** Added BY_PASS mode by user Dec 09, 2010
            If b_Skip_Pause_Screen_Once Then
                ' The bypass absorbs exactly one display and then clears itself.
                b_Skip_Pause_Screen_Once = False
            Else

                ' ShowDialog is modal, so this sub does not return until the operator closes the
                ' form.
                Dim fTP As Test_Paused = New Test_Paused
                fTP.StartPosition = FormStartPosition.CenterScreen
                fTP.Focus()

                ' *** See the Test Paused screen Form_Activated sub for more detailed explanation.
                ' *** Below is a nice way to bring up forms.
                fTP.ShowDialog()
            End If
        End If

    End Sub

#End Region

#Region " Process_Button_Run_Pause "
    Private Sub Process_Button_Run_Pause()
        ' ****************************************************
        ' Purpose:  This sub sends the Run code (3) to the PLC to start the test.
        ' PLC directs it to the proper address.
        '
        ' Calling Args:
        '
        ' Globals Variables Modified:  Ready_To_Run
        '
        ' Local Variables Modified:  Response
        ' ****************************************************
        Dim Response As String

        ' These three settings are made before the temperature check, so they stay changed even
        ' when the run is refused below.
        Gb_Test_Ready_To_Run = False   ' *** User effectively pushed the Run Button to get here. XCP.NET
        Gb_First_into_Monitor_Scr = False
        Gi_Update_Main_Screen = 3  ' *** Special: Force a complete update upon next timer interval.

        ' *** Does there appear to be a valid value in the Temperature reading.  If not the Probe must be bad.
        If (Gd_U_TP_Stack = 0.0 And b_By_Pass_Stack_Temperature = False) Then
            MsgBox("There in no reading for the Stack Temperature.  Please fix the problem and try again.")
            Exit Sub
        End If

        ' *** Once the Run Button has been pressed, always flash the pause button even if the test is running.  Sometimes the PLC does not notice it when in a hurry.
        Button_Run.Text = "Pause"
        ' While iRunButtonDelay is nonzero the caption still changes to Pause, but the button's
        ' enabled state is left alone.
        If iRunButtonDelay = 0 Then
            Button_Run.Enabled = True
        End If

        Queue_Wait2Send()
        Response = moComm.Set_Mode(3) ' ***  Starts the Test
        ' Only the exact string "OK" is success; any other response, including an empty one, is
        ' shown to the operator and the start is not retried.
        If Response = "OK" Then
            ' *** Do nothing and wait for screen updates
        Else
            MsgBox("Monitor/Button_Run_Click_3 - Unable to Set_Mode(Gi_MODE_RUNNING): " & Response)
        End If

    End Sub
#End Region


End Class
