' Runs the leak-test screen's control loop for two samples, A and B, once per Timer1 tick. Each
' tick shows the current flow, vacuum and gas-meter readings. Once per wall-clock second it shifts
' a 60-slot history of meter readings, so that flow is the volume gained across that window. Each
' sample whose button shows Stop moves through a stage machine: the 5-inch stage, then the maximum
' stage, then done. Control_Vac_A/B drive the vacuum and sResult_Stage_A/B collect the result
' lines. Afterwards the pass/fail labels, the test and accept buttons and the bypass box are
' reconciled, and the form is repainted.
Imports System
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Math
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports Microsoft.VisualBasic
Imports Microsoft.Win32

Partial Public Class Leak_Test
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fires on every Timer1 interval. Static locals keep their values from tick to tick, while the
    ''' form-level fields (stages, pump delays, flow histories, remaining times) are shared with the
    ''' handlers that start and stop tests.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Timer1 this is the main control loop
        If Gb_End Then End

        'declaration
        Static i_Flow_Control As Integer = Gi_Q_FLOW_CONTROL_A
        ' declarations which will save the last values of the DGM
        Static i_Last_Value As Integer = 0
        Static i_Flash_Count_A As Integer = 12
        Static i_Flash_Count_B As Integer = 12
        ' Now.Second is always 0 to 59, so the starting value of 60 makes the very first tick
        ' count as a new second.
        Static i_Last_Second As Integer = 60
        ' Set when the wall-clock second changes. It gates the history shift, the flow calculation
        ' and the countdowns, so those run at most once per second whatever the timer interval is.
        Static b_New_Second As Boolean = False
        Static i_Last_Count As Integer = 36
        ' Holds the vacuum in display units (inHg or cmHg), which also drive the track bars.
        Static d_Vac_A As Double
        Static d_Vac_B As Double

        ' Set to False below whenever the matching sample is under test this tick.
        Dim bA As Boolean = True
        Dim bB As Boolean = True
        Dim i As Integer
        Dim sMsg As String

        'display the flow and the DGM

        Label_Flow_A.Text = i_DGM_Flow_A & " ccm"
        ' These labels show the flow from the most recent once-per-second calculation, which runs
        ' further down, so they can lag by up to one second.
        Label_Flow_B.Text = i_DGM_Flow_B & " ccm"

        ' Runs once, until bPrecondition_ack is set. Timer1 is disabled around Init so no further
        ' tick fires while setup is in progress.
        If Not bPrecondition_ack Then
            sMsg = ""
            If Gb_LeakTestScreen_Mode_Preleakcheck Then
                Timer1.Enabled = False
                Timer2.Enabled = True
                bPrecondition_ack = True
                Init()
                Timer1.Enabled = True
                Timer2.Enabled = True
            End If
            ' In post-leak mode both timers are stopped before the modal MsgBox, so no ticks run
            ' while the operator fits the caps. Init and both timers resume only after OK is
            ' pressed.
            If Not Gb_LeakTestScreen_Mode_Preleakcheck Then
                Timer1.Enabled = False
                Timer2.Enabled = False
                sMsg = "POST-LEAK TEST: Prior to preforming the test, please place " & vbCrLf & "the two caps at the end of the traps to block incoming air. " & vbCrLf & "Warnning: failure to do this will fail the Post-Leak Test.  " & vbCrLf & "Press OK when the caps are in place (and be sure that they are airtight.)"
                MsgBox(sMsg, MsgBoxStyle.OkOnly)
                bPrecondition_ack = True
                Init()
                Timer1.Enabled = True
                Timer2.Enabled = True
            End If
        End If

        ' i_Flasher cycles 0, 1, 2, 3. Labels hidden when it is 0 blink off for one tick in every
        ' four.
        i_Flasher += 1

        If i_Flasher > 3 Then i_Flasher = 0

        ' In pre-leak mode the remaining times are reset to i_TIME_REMAIN_DEFAULT on every tick
        ' and the countdown labels and max checkboxes are hidden. The once-per-second decrement
        ' below therefore cannot accumulate in this mode.
        If Gb_LeakTestScreen_Mode_Preleakcheck Then
            i_Time_Remained_A = i_TIME_REMAIN_DEFAULT
            Label_Test_Time_Remained_A.Visible = False
            Label_Test_Time_Remained_A_.Visible = False
            i_Time_Remained_B = i_TIME_REMAIN_DEFAULT
            Label_Test_Time_Remained_B.Visible = False
            Label_Test_Time_Remained_B_.Visible = False
            CheckBox_A_Max.Visible = False
            CheckBox_B_Max.Visible = False
        Else
            Label_Test_Time_Remained_A_.Text = i_Time_Remained_A & " Sec"
            Label_Test_Time_Remained_A.Visible = True
            Label_Test_Time_Remained_A_.Visible = True
            Label_Test_Time_Remained_B_.Text = i_Time_Remained_B & " Sec"
            Label_Test_Time_Remained_B.Visible = True
            Label_Test_Time_Remained_B_.Visible = True
        End If

        ' Detects a change in the wall-clock second and raises b_New_Second for the
        ' once-per-second block.
        If i_Last_Second <> Now.Second Then
            i_Last_Second = Now.Second
            b_New_Second = True
        End If

        'Update the bar graph 
        Graph_A(Gi_U_Mass_A)
        Graph_B(Gi_U_Mass_B)

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        'Update the Vac reading
        If Gb_English_Unit Then
            ' Gd_U_Vac_A/B are taken as inHg. English units show them with two decimals; otherwise
            ' Conv_in2cm converts them and one decimal is shown.
            d_Vac_A = Gd_U_Vac_A
            d_Vac_B = Gd_U_Vac_B
            Label_Vac_A.Text = Format4Two(d_Vac_A)
            Label_Vac_B.Text = Format4Two(d_Vac_B)
        Else
            d_Vac_A = Conv_in2cm(Gd_U_Vac_A)
            d_Vac_B = Conv_in2cm(Gd_U_Vac_B)
            Label_Vac_A.Text = Format4One(d_Vac_A)
            Label_Vac_B.Text = Format4One(d_Vac_B)
        End If

        ' Pins the track bar at its Maximum, because a Value above Maximum would throw. CInt
        ' rounds half to even, so 12.5 becomes 12 and 13.5 becomes 14.
        If TrackBar_A.Maximum > d_Vac_A Then
            TrackBar_A.Value = CInt(d_Vac_A)
        Else
            TrackBar_A.Value = TrackBar_A.Maximum
        End If

        If TrackBar_B.Maximum > d_Vac_B Then
            TrackBar_B.Value = CInt(d_Vac_B)
        Else
            TrackBar_B.Value = TrackBar_B.Maximum
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'Update the DGM reading
        Label_DGM_A.Text = Format4Three(Gd_U_Quad_A - d_Quad_A_Baseline) & " L"
        ' The meter readings are shown in litres relative to the stored baselines, so the display
        ' starts from the baseline and not from the meter's raw total.
        Label_DGM_B.Text = Format4Three(Gd_U_Quad_B - d_Quad_B_Baseline) & " L"

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'take care in the pump delay and the flow measurment
        If b_New_Second Then
            ' Cleared at once so this block runs only on the first tick of each new second.
            b_New_Second = False
            ' Shifts slots 1..59 down into 0..58, leaving iFlow_A(0) as the oldest reading. A
            ' sample's history moves only while its button does not read "Start Test", although
            ' slot 59 below is overwritten every second regardless.
            For i = 0 To 58
                If Button_Test_A.Text <> "Start Test" Then
                    iFlow_A(i) = iFlow_A(i + 1)
                End If
                'do the same for the DGM
                If Button_Test_B.Text <> "Start Test" Then
                    iFlow_B(i) = iFlow_B(i + 1)
                End If
            Next

            Try
                ' The reading in litres times 1000 gives cubic centimetres. A value too large for
                ' CInt throws, and the slot becomes 0.
                iFlow_A(59) = CInt(Gd_U_Quad_A * 1000)
            Catch ex As Exception
                iFlow_A(59) = 0
            End Try

            Try
                iFlow_B(59) = CInt(Gd_U_Quad_B * 1000)
            Catch ex As Exception
                iFlow_B(59) = 0
            End Try

            Try
                ' Flow is the newest reading minus the oldest kept one. For example, 2.500 L now
                ' and 2450 in iFlow_A(0) give 2500 - 2450 = 50 ccm. A negative difference, such as
                ' after a meter reset, is clamped to 0.
                i_DGM_Flow_A = CInt(Gd_U_Quad_A * 1000) - iFlow_A(0)
                If i_DGM_Flow_A < 0 Then i_DGM_Flow_A = 0
            Catch ex As Exception
                i_DGM_Flow_A = 0
            End Try

            Try
                i_DGM_Flow_B = CInt(Gd_U_Quad_B * 1000) - iFlow_B(0)
                If i_DGM_Flow_B < 0 Then i_DGM_Flow_B = 0
            Catch ex As Exception
                i_DGM_Flow_B = 0
            End Try

            ' Counts down one second per new second, only while the test runs, and stops at 0. The
            ' timeout check further down fires when it reaches 0.
            If Button_Test_A.Text = "Stop Test" AndAlso i_Time_Remained_A > 0 Then
                i_Time_Remained_A -= 1
            End If

            If Button_Test_B.Text = "Stop Test" AndAlso i_Time_Remained_B > 0 Then
                i_Time_Remained_B -= 1
            End If
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If InStr(Button_Test_A.Text, "Stop") <> 0 Then
            ' The sample is under test while its button text contains "Stop".
            bA = False
            ' 5-inch stage, held at the vacuum written in CheckBox_A_5's text; CDbl throws if that
            ' text is not numeric. An unchecked box skips the stage and goes straight to the
            ' maximum stage.
            If Testing_Stage_A = iTESTING_5_INCHES Then
                If CheckBox_A_5.Checked Then
                    Just_Tested_Stage_A = Testing_Stage_A
                    Control_Vac_A(CDbl(CheckBox_A_5.Text))
                    If Gb_LeakTestScreen_Mode_Preleakcheck Then
                        s_Saved_A_Msg = "- Testing at " & CheckBox_A_5.Text
                    Else
                        s_Saved_A_Msg = "Testing at maximum vacuum level observed, " & CheckBox_A_5.Text
                    End If
                    If Gb_English_Unit Then
                        s_Saved_A_Msg &= " inHg (minimum 5 inHg)"
                    Else
                        s_Saved_A_Msg &= " cmHg (minimum 12 cmHg)"
                    End If
                    Label_A_Msg.Text = s_Saved_A_Msg
                    Label_A_Msg.ForeColor = Color.Purple
                    ' Blinks the stage label off when i_Flasher is 0, one tick in four.
                    If i_Flasher = 0 Then
                        Label_A_5.Visible = False
                    Else
                        Label_A_5.Visible = True
                    End If
                    Label_A_5.ForeColor = Color.OrangeRed
                    Label_A_5.Text = "Testing"
                    ' And binds tighter than Or, so this reads: ((max > flow) Or (max = 0 And flow
                    ' = 0)) And the pump delay has run out. For example, with max 50 and delay 0,
                    ' a flow of 30 passes; with max 0, only a flow of exactly 0 passes.
                    If (i_Maximum_Leak_Rate_A > i_DGM_Flow_A Or i_Maximum_Leak_Rate_A = 0 And i_DGM_Flow_A = 0) And i_Pump_Delay_A = 0 Then
                        Label_A_5.ForeColor = Color.Green
                        Label_A_5.Text = "Passed"
                        Label_A_5.Visible = True
                        ' Restarts the pump delay, so the next stage cannot pass until it has run
                        ' out again.
                        i_Pump_Delay_A = iMINIMUM_DELAY
                        If Gb_LeakTestScreen_Mode_Preleakcheck Then
                            ' The result line is stored at the index of the current stage, before
                            ' the stage is advanced.
                            sResult_Stage_A(Testing_Stage_A) = RTC_Format4Export(Gs_Inbound_RTC) & "Sample A: PRE-Leak Test PASSED at "
                            If Gb_English_Unit Then
                                sResult_Stage_A(Testing_Stage_A) &= CheckBox_A_5.Text & " inHg"
                            Else
                                sResult_Stage_A(Testing_Stage_A) &= CheckBox_A_5.Text & " cmHg"
                            End If
                            sResult_Stage_A(Testing_Stage_A) &= " vacuum, with Flow Rate of " & i_DGM_Flow_A & " ccm (Max. allowed " & i_Maximum_Leak_Rate_A & " ccm)" & vbCrLf
                        Else
                            Record_Post_End_Result_A()
                        End If
                        Testing_Stage_A = iTESTING_MAX_INCHES
                    End If
                Else
                    Testing_Stage_A = iTESTING_MAX_INCHES
                End If
            End If

            ' The same 5-inch evaluation runs again in this tick. It does anything only if the
            ' block above left the stage unchanged, and in that case the message ends in
            ' RoyalBlue.
            bA = False
            If Testing_Stage_A = iTESTING_5_INCHES Then
                If CheckBox_A_5.Checked Then
                    Just_Tested_Stage_A = Testing_Stage_A
                    Control_Vac_A(CDbl(CheckBox_A_5.Text))
                    If Gb_LeakTestScreen_Mode_Preleakcheck Then
                        s_Saved_A_Msg = "- Testing at " & CheckBox_A_5.Text
                    Else
                        s_Saved_A_Msg = "Testing at maximum vacuum level observed, " & CheckBox_A_5.Text
                    End If
                    If Gb_English_Unit Then
                        s_Saved_A_Msg &= " inHg (minimum 5 inHg)"
                    Else
                        s_Saved_A_Msg &= " cmHg (minimum 12 cmHg)"
                    End If
                    Label_A_Msg.Text = s_Saved_A_Msg
                    Label_A_Msg.ForeColor = Color.RoyalBlue
                    If i_Flasher = 0 Then
                        Label_A_5.Visible = False
                    Else
                        Label_A_5.Visible = True
                    End If
                    Label_A_5.ForeColor = Color.OrangeRed
                    Label_A_5.Text = "Testing"
                    If (i_Maximum_Leak_Rate_A > i_DGM_Flow_A Or i_Maximum_Leak_Rate_A = 0 And i_DGM_Flow_A = 0) And i_Pump_Delay_A = 0 Then
                        Label_A_5.ForeColor = Color.Green
                        Label_A_5.Text = "Passed"
                        Label_A_5.Visible = True
                        i_Pump_Delay_A = iMINIMUM_DELAY
                        If Gb_LeakTestScreen_Mode_Preleakcheck Then
                            sResult_Stage_A(Testing_Stage_A) = RTC_Format4Export(Gs_Inbound_RTC) & "Sample A: PRE-Leak Test PASSED at "
                            If Gb_English_Unit Then
                                sResult_Stage_A(Testing_Stage_A) &= CheckBox_A_5.Text & " inHg"
                            Else
                                sResult_Stage_A(Testing_Stage_A) &= CheckBox_A_5.Text & " cmHg"
                            End If
                            sResult_Stage_A(Testing_Stage_A) &= " vacuum, with Flow Rate of " & i_DGM_Flow_A & " ccm (Max. allowed " & i_Maximum_Leak_Rate_A & " ccm)" & vbCrLf
                        Else
                            Record_Post_End_Result_A()
                        End If
                        Testing_Stage_A = iTESTING_MAX_INCHES
                    End If
                Else
                    Testing_Stage_A = iTESTING_MAX_INCHES
                End If
            End If

            ' Maximum stage, with vacuum driven by Control_Vac_A(40). Unlike the 5-inch stage
            ' there is no both-zero case: flow must be strictly below the maximum, so a maximum of
            ' 0 never passes here. An unchecked box shows n/a and finishes the test.
            If Testing_Stage_A = iTESTING_MAX_INCHES Then
                If CheckBox_A_Max.Checked Then
                    Just_Tested_Stage_A = Testing_Stage_A
                    Control_Vac_A(40)
                    s_Saved_A_Msg = "- Testing Flow_Rate"
                    Label_A_Msg.Text = s_Saved_A_Msg
                    Label_A_Msg.ForeColor = Color.RoyalBlue
                    If i_Maximum_Leak_Rate_A > i_DGM_Flow_A And i_Pump_Delay_A = 0 Then
                        Label_A_Max.ForeColor = Color.Green
                        Label_A_Max.Text = "Passed"
                        ' Writes the pre-leak result before the stage becomes done. From the next
                        ' tick the done branch below takes over.
                        Record_Pre_End_Result_A()
                        Testing_Stage_A = iTESTING_DONE
                    Else
                        Label_A_Max.ForeColor = Color.OrangeRed
                        Label_A_Max.Text = "Testing"
                    End If
                Else
                    Label_A_Max.Text = "n/a"
                    Testing_Stage_A = iTESTING_DONE
                End If
            End If

            'Making sure that dont see the pump run at little duty cycle after startup
            If Testing_Stage_A <> iTESTING_DONE Then
                If i_Pump_Delay_A > 0 Then
                    Label_Time_Remain_A.Visible = True
                    Label_A_Time.Visible = True
                    Label_Time_Remain_A.Text = i_Pump_Delay_A & " Sec"
                    Label_A_Time.Text = "Minimal Time Remained:"
                    Label_A_Time.ForeColor = Color.Black
                    Label_A_Time.Visible = True
                    ' Re-armed on every tick the pump delay is running, so the waiting message
                    ' blinks afresh each time a delay ends.
                    i_Flash_Count_A = 12
                Else
                    Label_Time_Remain_A.Visible = False
                    Label_A_Time.Visible = False
                    s_Saved_A_Msg = "Waiting for the Flow Rate (A)  to drop below " & Trim(Label_Max_Target_Flow_A.Text)
                    Label_A_Msg.Text = s_Saved_A_Msg
                    Label_A_Msg.ForeColor = Color.OrangeRed
                    ' For 12 ticks after the delay ends, the message is blanked whenever i_Flasher
                    ' is 0. After that it stays steady.
                    If i_Flash_Count_A > 0 Then
                        i_Flash_Count_A -= 1
                        If i_Flasher = 0 Then
                            ' The text is saved before the label is blanked, so the next tick can
                            ' restore it.
                            s_Saved_A_Msg = Label_A_Msg.Text
                            Label_A_Msg.Text = ""
                        Else
                            Label_A_Msg.Text = s_Saved_A_Msg
                        End If
                    Else
                        Label_A_Msg.Text = s_Saved_A_Msg
                    End If
                End If
            Else
                ' Do_A_Passed is called on every tick while the stage is done and the button still
                ' shows Stop.
                Label_A_Msg.ForeColor = Color.Green
                s_Saved_A_Msg = ">>> Sample A passed The Leak Test."
                Label_A_Msg.Text = s_Saved_A_Msg
                Do_A_Passed()
            End If

            ' Timeout: once the remaining time reaches 0 the sample is marked FAIL and StopTest_A
            ' runs. The button is reset to "Start Test", so this block does not run again on the
            ' next tick. The failure line is appended to result slot 5.
            If i_Time_Remained_A = 0 Then
                Label_A_PassedFail.Text = "FAIL !"
                Label_A_PassedFail.BackColor = Color.Red
                Label_A_PassedFail.ForeColor = Color.Yellow
                Label_A_PassedFail.Visible = True
                Label_Time_Remain_A.Visible = False
                Label_A_Time.Visible = False
                StopTest_A()
                Button_Test_A.Text = "Start Test"
                sResult_Stage_A(5) &= RTC_Format4Export(Gs_Inbound_RTC) & "Sample A: POST-Leak Test FAIL!" & vbCrLf
            End If
        End If

        'Now go throught it again for Sample B
        If InStr(Button_Test_B.Text, "Stop") <> 0 Then
            ' Sample B follows the same stage machine as A, with its own checkboxes, vacuum
            ' control, pump delay and result slots.
            bB = False
            If Testing_Stage_B = iTESTING_5_INCHES Then
                If CheckBox_B_5.Checked Then
                    Just_Tested_Stage_B = Testing_Stage_B
                    Control_Vac_B(CDbl(CheckBox_B_5.Text))
                    If Gb_LeakTestScreen_Mode_Preleakcheck Then
                        s_Saved_B_Msg = "- Testing at " & CheckBox_B_5.Text
                    Else
                        s_Saved_B_Msg = "Testing at maximum vacuum level observed, " & CheckBox_B_5.Text
                    End If
                    If Gb_English_Unit Then
                        s_Saved_B_Msg &= " inHg (minimum 5 inHg)"
                    Else
                        s_Saved_B_Msg &= " cmHg (minimum 12 cmHg)"
                    End If
                    Label_B_Msg.Text = s_Saved_B_Msg
                    Label_B_Msg.ForeColor = Color.RoyalBlue
                    If i_Flasher = 0 Then
                        Label_B_5.Visible = False
                    Else
                        Label_B_5.Visible = True
                    End If
                    Label_B_5.ForeColor = Color.OrangeRed
                    Label_B_5.Text = "Testing"
                    ' Same precedence as for A: ((max > flow) Or (max = 0 And flow = 0)) And the
                    ' pump delay has run out.
                    If (i_Maximum_Leak_Rate_B > i_DGM_Flow_B Or i_Maximum_Leak_Rate_B = 0 And i_DGM_Flow_B = 0) And i_Pump_Delay_B = 0 Then
                        Label_B_5.ForeColor = Color.Green
                        Label_B_5.Text = "Passed"
                        Label_B_5.Visible = True
                        i_Pump_Delay_B = iMINIMUM_DELAY
                        If Gb_LeakTestScreen_Mode_Preleakcheck Then
                            sResult_Stage_B(Testing_Stage_B) = RTC_Format4Export(Gs_Inbound_RTC) & "Sample B: PRE-Leak Test PASSED at "
                            If Gb_English_Unit Then
                                sResult_Stage_B(Testing_Stage_B) &= CheckBox_B_5.Text & " inHg"
                            Else
                                sResult_Stage_B(Testing_Stage_B) &= CheckBox_B_5.Text & " cmHg"
                            End If
                            sResult_Stage_B(Testing_Stage_B) &= " vacuum, with Flow Rate " & i_DGM_Flow_B & " ccm (Max. allowed " & i_Maximum_Leak_Rate_B & " ccm)" & vbCrLf
                        Else
                            Record_Post_End_Result_B()
                        End If
                        Testing_Stage_B = iTESTING_MAX_INCHES
                    End If
                Else
                    Testing_Stage_B = iTESTING_MAX_INCHES
                End If
            End If

            ' Maximum stage for B at Control_Vac_B(40). It needs flow strictly below the maximum,
            ' and an unchecked box finishes with n/a.
            If Testing_Stage_B = iTESTING_MAX_INCHES Then
                If CheckBox_B_Max.Checked Then
                    Just_Tested_Stage_B = Testing_Stage_B
                    Control_Vac_B(40)
                    s_Saved_B_Msg = "- Testing Flow_Rate"
                    Label_B_Msg.Text = s_Saved_B_Msg
                    Label_B_Msg.ForeColor = Color.RoyalBlue
                    If i_Maximum_Leak_Rate_B > i_DGM_Flow_B And i_Pump_Delay_B = 0 Then
                        Label_B_Max.ForeColor = Color.Green
                        Label_B_Max.Text = "Passed"
                        Record_Pre_End_Result_B()
                        Testing_Stage_B = iTESTING_DONE
                    Else
                        Label_B_Max.ForeColor = Color.OrangeRed
                        Label_B_Max.Text = "Testing"
                    End If
                Else
                    Label_B_Max.Text = "n/a"
                    Testing_Stage_B = iTESTING_DONE
                End If
            End If

            ' Pump-delay countdown, or a waiting message that blinks for 12 ticks, exactly as for
            ' A.
            If Testing_Stage_B <> iTESTING_DONE Then
                If i_Pump_Delay_B > 0 Then
                    Label_Time_Remain_B.Visible = True
                    Label_B_Time.Visible = True
                    Label_Time_Remain_B.Text = i_Pump_Delay_B & " Sec"
                    Label_B_Time.Text = "Minimal Time Remained:"
                    Label_B_Time.ForeColor = Color.Black
                    Label_B_Time.Visible = True
                    i_Flash_Count_B = 12
                Else
                    Label_Time_Remain_B.Visible = False
                    Label_B_Time.Visible = False
                    s_Saved_B_Msg = "Waiting for the Flow Rate (B)  to drop below " & Trim(Label_Max_Target_Flow_B.Text)
                    Label_B_Msg.Text = s_Saved_B_Msg
                    Label_B_Msg.ForeColor = Color.OrangeRed
                    If i_Flash_Count_B > 0 Then
                        i_Flash_Count_B -= 1
                        If i_Flasher = 0 Then
                            s_Saved_B_Msg = Label_B_Msg.Text
                            Label_B_Msg.Text = ""
                        Else
                            Label_B_Msg.Text = s_Saved_B_Msg
                        End If
                    Else
                        Label_B_Msg.Text = s_Saved_B_Msg
                    End If
                End If
            Else
                Label_B_Msg.ForeColor = Color.Green
                s_Saved_B_Msg = ">>> Sample B passed The Leak Test."
                Label_B_Msg.Text = s_Saved_B_Msg
                Do_B_Passed()
            End If

            ' Timeout for B: shows FAIL, calls StopTest_B, resets the button and appends to result
            ' slot 5.
            If i_Time_Remained_B = 0 Then
                Label_B_PassedFail.Text = "FAIL !"
                Label_B_PassedFail.BackColor = Color.Red
                Label_B_PassedFail.ForeColor = Color.Yellow
                Label_B_PassedFail.Visible = True
                Label_Time_Remain_B.Visible = False
                Label_B_Time.Visible = False
                StopTest_B()
                Button_Test_B.Text = "Start Test"
                sResult_Stage_B(5) &= RTC_Format4Export(Gs_Inbound_RTC) & "Sample B: POST-Leak Test FAIL!" & vbCrLf
            End If
        End If

        'Disable the start test button after passed
        If InStr(Label_A_PassedFail.Text, "PASSED") And InStr(Button_Test_A.Text, "Stop_Test") Then
            Button_Test_A.Enabled = False
        Else
            Button_Test_A.Enabled = True
        End If

        If InStr(Label_B_PassedFail.Text, "PASSED") And InStr(Button_Test_B.Text, "Stop_Test") Then
            Button_Test_B.Enabled = False
        Else
            Button_Test_B.Enabled = True
        End If

        ' In pre-leak mode, as long as b_Passed_A2 is False for either sample, both max checkboxes
        ' are forced on. A PASSED label then stays only while flow is at or below the maximum;
        ' otherwise it is cleared and the sample drops back to the maximum stage.
        If Gb_LeakTestScreen_Mode_Preleakcheck And Not b_Passed_A2 Then
            CheckBox_A_Max.Checked = True
            CheckBox_B_Max.Checked = True
            ' This uses <=, while the stage tests above require strictly less. A flow exactly
            ' equal to the maximum therefore keeps PASSED here but cannot earn it in the maximum
            ' stage.
            If Label_A_PassedFail.Text = "PASSED" And i_DGM_Flow_A <= i_Maximum_Leak_Rate_A Then
                Do_A_Passed()
                Button_Test_A.Enabled = False
            Else
                Button_Test_A.Enabled = True
                Label_A_PassedFail.Text = ""
                Label_A_PassedFail.Visible = False
                b_Passed_A = False
                Testing_Stage_A = iTESTING_MAX_INCHES
            End If
            If Label_B_PassedFail.Text = "PASSED" And i_DGM_Flow_B <= i_Maximum_Leak_Rate_B Then
                Do_B_Passed()
                Button_Test_B.Enabled = False
            Else
                Button_Test_B.Enabled = True
                Label_B_PassedFail.Text = ""
                Label_B_PassedFail.Visible = False
                b_Passed_B = False
                Testing_Stage_B = iTESTING_MAX_INCHES
            End If
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'turn off the test button after passed unless byPass is checked
        If InStr(Label_A_PassedFail.Text, "PASSED") And InStr(Label_B_PassedFail.Text, "PASSED") Or CheckBox_ByPass.Checked Then
            Button_Accept.Enabled = True
            CheckBox_ByPass.Enabled = False
        Else
            Button_Accept.Enabled = False
            CheckBox_ByPass.Enabled = True
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'do the pass checking for sample A
        Try
            ' Drops the last three characters of the target label before converting. Text that
            ' will not convert, or is shorter than three characters (which makes Left throw),
            ' gives 0.
            i = CInt(Strings.Left(Label_Max_Target_Flow_A.Text, Len(Label_Max_Target_Flow_A.Text) - 3))
        Catch ex As Exception
            i = 0
        End Try

        ' A sample marked PASSED whose flow has risen above the target, which is not running and
        ' is not flagged by b_Passed_A2, is restarted at the 5-inch stage by setting its button
        ' back to "Stop Test". Otherwise the result text at the current stage index is emptied on
        ' this tick.
        If Label_A_PassedFail.Text = "PASSED" And i_DGM_Flow_A > i And Not (Button_Test_A.Text = "Stop Test") And Not b_Passed_A2 Then
            Testing_Stage_A = iTESTING_5_INCHES
            Label_A_PassedFail.Text = ""
            Label_A_PassedFail.Visible = False
            Button_Test_A.Text = "Stop Test"
            Button_Test_A.Enabled = True
        Else
            sResult_Stage_A(Testing_Stage_A) = ""
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Try
            ' Same parsing for B's target: the last three characters are dropped, and failure
            ' gives 0.
            i = CInt(Strings.Left(Label_Max_Target_Flow_B.Text, Len(Label_Max_Target_Flow_B.Text) - 3))
        Catch ex As Exception
            i = 0
        End Try

        ' Restarts B at the 5-inch stage under the same conditions as A, using b_Passed_B2.
        ' Otherwise B's result text at the current stage index is emptied.
        If Label_B_PassedFail.Text = "PASSED" And i_DGM_Flow_B > i And Not (Button_Test_B.Text = "Stop Test") And Not b_Passed_B2 Then
            Testing_Stage_B = iTESTING_5_INCHES
            Label_B_PassedFail.Text = ""
            If Testing_Stage_B <> iTESTING_DONE Then
                sResult_Stage_B(Testing_Stage_B) = ""
            End If
            Label_B_PassedFail.Visible = False
            Button_Test_B.Text = "Stop Test"
            Button_Test_B.Enabled = True
        Else
            sResult_Stage_B(Testing_Stage_B) = ""
        End If

        ' Forces the form and its child controls to repaint now, so label and visibility changes
        ' show on this tick.
        Me.Refresh()
    End Sub

End Class
