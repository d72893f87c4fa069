' Drives the leak-test screen's two lanes, A and B, from button clicks, using each test button's
' caption as the lane's state: Start Test begins a run, Stop Test pauses it, Re-test resets it,
' and Stop_Test (set by Do_A_Passed or Do_B_Passed) stops the pump and hides the button. Starting
' a run sets the shared flag s_Pump_A or s_Pump_B to "1", seeds the 60-entry flow history and
' enables Timer1 and Timer2, and each stop path sets the flag back to "0" through StopTest_A or
' StopTest_B. Control_Vac_A and Control_Vac_B turn each new vacuum reading into a valve value in
' i_Valve_A or i_Valve_B. Button_Accept_Click records the results; in post-leak mode it also
' uploads them as a 2040-character record and sets globals for the next run before closing.
' Button_End_Click clears both results and closes.
Partial Public Class Leak_Test
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stops lane A, then lane B; Button_End_Click uses this so neither pump flag is left at "1"
    ''' when the form closes.
    ''' </summary>
    Public Sub StopTests()

        StopTest_A()
        StopTest_B()

    End Sub

    Public Sub StopTest_A()
        ' "0" is the stopped value; Button_Accept_Click treats "1" in either flag as pumps still
        ' running.
        s_Pump_A = "0"
    End Sub

    Public Sub StopTest_B()
        s_Pump_B = "0"
    End Sub

    ''' <summary>
    ''' While help mode is on, a click only posts a help key built from sScreenName. Otherwise the
    ''' button caption picks the action, and the checks run in a fixed order, so a caption is
    ''' matched by the first branch that fits.
    ''' </summary>
    Private Sub Button_Test_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Test_A.Click
        Dim i_I, i_Q_V_Num As Integer

        i_Q_V_Num = Gi_Q_VALVES_GROUP_A

        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Test_Start"
            Gb_Screen_Help = True

        Else
            ' "Stop_Test" with an underscore is a separate state from "Stop Test". Do_A_Passed
            ' sets it and disables the button, and Button_Accept_Click enables the button again; a
            ' click in that state stops the pump and hides the button.
            If Button_Test_A.Text = "Stop_Test" Then
                StopTest_A()
                Button_Test_A.Visible = False
                Return
            End If

            ' Pause branch. It runs for a running test, and also for any lane whose label already
            ' reads PASSED, whatever the caption. A passed lane gets the caption Done and the
            ' button is hidden. Any other lane goes back to Start Test and keeps its
            ' Testing_Stage_A, so the next start resumes at the same stage.
            If Button_Test_A.Text = "Stop Test" Or Label_A_PassedFail.Text = "PASSED" Then

                If Label_A_PassedFail.Text = "PASSED" Then
                    'PassedFail_A will be "PASSED" only after the second iteration in the "Button_Test_A.Text = "Stop Test"" statement above
                    Button_Test_A.Text = "Done"
                    Button_Test_A.Visible = False    'Make it invisible after the second iteration for results of the pressure PASSED/FAILED test has occurred
                Else
                    Button_Test_A.Text = "Start Test"
                End If

                Label_A_Msg.Text = "Test Paused!"
                s_Saved_A_Msg = "Test Paused!"

                StopTest_A()
                ' The countdown is reset to the minimum delay and shown at once, so a resumed run
                ' waits the full delay again.
                i_Pump_Delay_A = iMINIMUM_DELAY
                Label_Time_Remain_A.Text = CStr(i_Pump_Delay_A) & " Sec"
                Return
            End If

            ' A passed lane keeps its message and its result label; any other lane has them
            ' cleared before the next action.
            If Not b_Passed_A Then
                s_Saved_A_Msg = ""
                Label_A_Msg.Text = ""
                Label_A_PassedFail.Visible = False
            End If

            ' Re-test only resets the lane and returns. The caption becomes Start Test, so a
            ' second click is needed to start the pump. It also clears the global
            ' Gb_LeakTest_Passed, which covers both lanes.
            If Button_Test_A.Text = "Re-test" Then
                Button_Test_A.Text = "Start Test"
                b_Passed_A = False
                Gb_LeakTest_Passed = False
                Label_A_PassedFail.Visible = False
                Label_Time_Remain_A.Visible = True
                Label_A_Time.Visible = True
                Return
            End If

            If Button_Test_A.Text = "Start Test" And Not (Label_A_PassedFail.Text = "PASSED") Then
                ' Fills all 60 flow history slots with the current reading scaled by 1000. CInt
                ' rounds to the nearest integer, so 1.2346 gives 1235. Every later average or
                ' comparison of the history then starts from a steady value.
                For i_I = 0 To 59
                    iFlow_A(i_I) = CInt(Gd_U_Quad_A * 1000.0)
                Next i_I
                i_Time_Remained_A = i_TIME_REMAIN_DEFAULT
                Button_Test_A.Text = "Stop Test"
                i_Pump_Delay_A = iMINIMUM_DELAY
                Timer1.Enabled = True
                Timer2.Enabled = True

                CheckBox_A_5.Enabled = False

                'Start the testing!
                If Testing_Stage_A = 0 Then
                    ' The stage is set only when it is 0, so the Pending or n/a labels and the
                    ' locked checkboxes are set up on the first start alone; a paused run keeps
                    ' its stage.
                    Testing_Stage_A = iTESTING_5_INCHES
                    If CheckBox_A_5.Checked Then
                        Label_A_5.Text = "Pending"
                    Else
                        Label_A_5.Text = "n/a"
                    End If
                    CheckBox_A_5.Enabled = False

                    If CheckBox_A_Max.Checked Then
                        Label_A_Max.Text = "Pending"
                    Else
                        Label_A_Max.Text = "n/a"
                    End If
                    CheckBox_A_Max.Enabled = False

                End If

                ' Setting the flag last means the pump is marked running only after the timers and
                ' labels are ready.
                s_Pump_A = "1"
            Else
                ' Any other caption does not start a run; it sets bControl_Flow_A instead.
                bControl_Flow_A = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same caption-driven state machine as Button_Test_A_Click, using the lane B fields, labels,
    ''' checkboxes and pump flag. The Start Test branch does not check the PASSED label again,
    ''' because a passed lane has already returned in the pause branch.
    ''' </summary>
    Private Sub Button_Test_B_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Test_B.Click
        Dim i_I, i_Q_V_Num As Integer

        i_Q_V_Num = Gi_Q_VALVES_GROUP_B

        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Test_Start"
            Gb_Screen_Help = True

        Else
            If Button_Test_B.Text = "Stop_Test" Then
                StopTest_B()
                Button_Test_B.Visible = False
                Return
            End If

            If Button_Test_B.Text = "Stop Test" Or Label_B_PassedFail.Text = "PASSED" Then

                If Label_B_PassedFail.Text = "PASSED" Then
                    'PassedFail_B will be "PASSED" only after the second iteration in the "Button_Test_B.Text = "Stop Test"" statement above
                    Button_Test_B.Text = "Done"
                    Button_Test_B.Visible = False    'Make it invisible after the second iteration for results of the pressure PASSED/FAILED test has occurred
                Else
                    Button_Test_B.Text = "Start Test"
                End If

                Label_B_Msg.Text = "Test Paused!"
                s_Saved_B_Msg = "Test Paused!"

                StopTest_B()
                i_Pump_Delay_B = iMINIMUM_DELAY
                Label_Time_Remain_B.Text = CStr(i_Pump_Delay_B) & " Sec"
                Return
            End If

            If Not b_Passed_B Then
                s_Saved_B_Msg = ""
                Label_B_Msg.Text = ""
                Label_B_PassedFail.Visible = False
            End If

            If Button_Test_B.Text = "Re-test" Then
                Button_Test_B.Text = "Start Test"
                b_Passed_B = False
                Gb_LeakTest_Passed = False
                Label_B_PassedFail.Visible = False
                Label_Time_Remain_B.Visible = True
                Label_B_Time.Visible = True
                Return
            End If

            If Button_Test_B.Text = "Start Test" Then
                For i_I = 0 To 59
                    iFlow_B(i_I) = CInt(Gd_U_Quad_B * 1000.0)
                Next i_I
                i_Time_Remained_B = i_TIME_REMAIN_DEFAULT
                Button_Test_B.Text = "Stop Test"
                i_Pump_Delay_B = iMINIMUM_DELAY
                Timer1.Enabled = True
                Timer2.Enabled = True

                CheckBox_B_5.Enabled = False

                'Start the testing!
                If Testing_Stage_B = 0 Then
                    Testing_Stage_B = iTESTING_5_INCHES
                    If CheckBox_B_5.Checked Then
                        Label_B_5.Text = "Pending"
                    Else
                        Label_B_5.Text = "n/a"
                    End If
                    CheckBox_B_5.Enabled = False

                    If CheckBox_B_Max.Checked Then
                        Label_B_Max.Text = "Pending"
                    Else
                        Label_B_Max.Text = "n/a"
                    End If
                    CheckBox_B_Max.Enabled = False

                End If

                s_Pump_B = "1"

            Else
                bControl_Flow_B = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' In help mode this only posts the Button_Cancel help key. Otherwise it empties both result
    ''' strings, so nothing from this screen is kept, and stops both pumps before closing.
    ''' </summary>
    Private Sub Button_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_End.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Cancel"
            Gb_Screen_Help = True
        Else
            Gs_Leak_Test_Result_A = ""
            Gs_Leak_Test_Result_B = ""
            StopTests()
            Me.Close() ' ends ShowDialog first; a dialog that only disposes itself leaves its owner disabled under Mono
            Me.Dispose(True)
        End If
    End Sub

    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Portability", "CA1903:UseOnlyApiFromTargetedFramework", MessageId:="System.Windows.Forms.Form.set_DesktopBounds(System.Drawing.Rectangle)", Justification:="<Pending>")> _
    Private Sub Button_Test_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i_Q_V_Num As Integer
        Dim i_I As Integer
        i_Q_V_Num = Gi_Q_VALVES_GROUP_B

        If Button_Test_B.Text = "Start Test" Then
            For i_I = 0 To 59
                iFlow_B(i_I) = CInt(Gd_U_Quad_B * 1000.0)
            Next i_I
            i_Time_Remained_B = i_TIME_REMAIN_DEFAULT

            ' Column 2 of the slot must be empty before a new command is written. DoEvents keeps
            ' the form responsive while waiting, and if Gb_End is set, End terminates the whole
            ' program.
            Do Until Gs_Message_Queue(i_Q_V_Num, 2) = ""
                System.Windows.Forms.Application.DoEvents()
                If Gb_End Then
                    End
                End If
            Loop
            Gs_Message_Queue(i_Q_V_Num, 0) = CStr(1) 'TX
            Gs_Message_Queue(i_Q_V_Num, 1) = CStr(33) 'Vscan_B
            Gs_Message_Queue(i_Q_V_Num, 3) = CStr(False) 'Waiting for reply?
            ' Column 2 is the field the wait loop tests, so it is written last; the slot looks
            ' occupied only after columns 0, 1 and 3 are filled.
            Gs_Message_Queue(i_Q_V_Num, 2) = FiveCharStr("1020")

            Button_Test_B.Text = "Stop Test"
            ' A fixed delay of 40 is used here, where the other start path uses iMINIMUM_DELAY.
            i_Pump_Delay_B = 40
            Timer1.Enabled = True
            Timer2.Enabled = True
            Return
        End If

        ' This stop returns the caption to Start Test without the Test Paused message or the delay
        ' reset.
        If Button_Test_B.Text = "Stop Test" Then
            StopTest_B()
            Button_Test_B.Text = "Start Test"
            Return
        End If

        If Button_Test_B.Text = "Stop_Test" Then
            StopTest_B()
            Button_Test_B.Visible = False
            Return
        End If
    End Sub

    ''' <summary>
    ''' On the first click the caption is "Next &gt;&gt;&gt;", and the lane results are recorded. If
    ''' a pump is still running, the method returns after the prompt and a second click on Accept
    ''' finishes. Otherwise it falls through and finishes on the same click: an optional upload,
    ''' then Gb_LeakTest_Passed, then close.
    ''' </summary>
    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        Dim bPassed_Flag As Boolean
        Dim s_Message As String = ""
        Dim s As Object

        bPassed_Flag = False

        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Accept"
            Gb_Screen_Help = True

        Else

            If Button_Accept.Text = "Next >>>" Then

                ' Bypass records a result only for a lane whose label contains PASS; InStr returns
                ' a position above 0 when it does, and the If takes that as True. A lane that did
                ' not pass gets an empty result string.
                If CheckBox_ByPass.Checked = True Then
                    Button_Accept.Text = "Accept"
                    Button_Test_A.Enabled = True
                    Button_Test_B.Enabled = True
                    bPassed_Flag = True
                    'Write the results
                    If InStr(Label_A_PassedFail.Text, "PASS") Then
                        If Gb_LeakTestScreen_Mode_Preleakcheck Then
                            Record_Pre_End_Result_A()
                        Else
                            Record_Post_End_Result_A()
                        End If
                    Else
                        Gs_Leak_Test_Result_A = ""
                    End If

                    If InStr(Label_B_PassedFail.Text, "PASS") Then
                        If Gb_LeakTestScreen_Mode_Preleakcheck Then
                            Record_Pre_End_Result_B()
                        Else
                            Record_Post_End_Result_B()
                        End If
                    Else
                        Gs_Leak_Test_Result_B = ""
                    End If
                Else
                    'Ensure that both pumps are stopped running
                    If s_Pump_A = "1" Or s_Pump_B = "1" Then
                        b_Passed_A2 = True
                        b_Passed_B2 = True
                        'Write the results
                        If Gb_LeakTestScreen_Mode_Preleakcheck Then
                            Record_Pre_End_Result_A()
                            Record_Pre_End_Result_B()
                        Else
                            Record_Post_End_Result_A()
                            Record_Post_End_Result_B()
                        End If
                        Gs_Leak_Test_Result_A = sResult_Stage_A(1) + sResult_Stage_A(2) + sResult_Stage_A(3) + sResult_Stage_A(4) + sResult_Stage_A(5)
                        Gs_Leak_Test_Result_B = sResult_Stage_B(1) + sResult_Stage_B(2) + sResult_Stage_B(3) + sResult_Stage_B(4) + sResult_Stage_B(5)
                        s_Message = "-The pumps are still running, please remove both caps " & vbCrLf & _
                        "at the end of the traps, only then press OK to contiue."

                        s = MsgBox(s_Message, MsgBoxStyle.OkCancel)
                        ' OK stops both pumps and returns with the caption set to Accept, so
                        ' saving and closing wait for the next click. Cancel rolls back
                        ' b_Passed_A2 and b_Passed_B2 and leaves the caption at "Next >>>".
                        If s = MsgBoxResult.Ok Then
                            Button_Accept.Text = "Accept"
                            Button_Accept.ForeColor = System.Drawing.Color.Green
                            Button_Test_A.Enabled = True
                            Button_Test_B.Enabled = True
                            StopTest_A()
                            StopTest_B()
                            bPassed_Flag = True
                            Return
                        Else
                            b_Passed_A2 = False
                            b_Passed_B2 = False
                            Return
                        End If

                    Else
                        MsgBox("Leak Test results have been recorded." & vbCrLf & _
                        "Press OK to continue.")
                        Button_Accept.Text = "Accept"
                        Button_Accept.ForeColor = System.Drawing.Color.Green
                    End If
                End If
            End If

            ' Without bypass, a pending message must be confirmed with Yes before finishing; with
            ' no message, or with bypass, finishing goes ahead.
            If CheckBox_ByPass.Checked = False Then
                If s_Message <> "" Then
                    s = MsgBox(s_Message, MsgBoxStyle.YesNo)
                    If s = MsgBoxResult.Yes Then
                        bPassed_Flag = True
                    End If
                Else
                    bPassed_Flag = True
                End If
            Else
                bPassed_Flag = True
            End If

            If bPassed_Flag Then

                ' Post-leak mode only. The timers are stopped first, so no test tick runs while
                ' the CPU is switched to manual mode and the results are uploaded.
                If Gb_LeakTestScreen_Mode_Preleakcheck = False Then
                    b_OK_to_Send = False 'OK to upload the results
                    s_Message = "Click <OK> to save Post_Leak Results to Memory"
                    MsgBox(s_Message)
                    Timer1.Enabled = False
                    Timer2.Enabled = False

                    moComm.Write(">>>>>>>>>>>>>") 'Clear out the input buffer
                    Gs_Msg = "Saving Post_Leak Results to Memory"
                    Gs_Msg2 = ""
                    Dim MsgForm As New Msg
                    MsgForm.StartPosition = FormStartPosition.CenterScreen
                    ' Show is modeless and returns at once, so the form is enabled again right
                    ' away while the Msg form stays open.
                    Me.Enabled = False   'Disable the parent form
                    MsgForm.Show()
                    Me.Enabled = True
                    Me.Show()

                    Set_CPU_to_Manual_Mode()

                    Dim MyDelay As New Delay
                    MyDelay.T100ms(10)
                    MyDelay = Nothing

                    'Upload the information
                    s_Message = Gs_Leak_Test_Result_A & _
                    Gs_Leak_Test_Result_B & _
                    "|" & CStr(Gd_DGM_A_End) & _
                    "|" & CStr(Gd_DGM_B_End) & _
                    "|"

                    ' The record is both lane results, then the end DGM values and the maximum
                    ' observed vacuum for A and B, each followed by "|". For example
                    ' "P1P2|1.5|2.25|10|12|".
                    s_Message = s_Message & _
                    CStr(d_Max_Observed_Vac_A) & _
                    "|" & CStr(d_Max_Observed_Vac_B) & _
                    "|"

                    ' Pads with spaces to exactly 2040 characters, so a 150-character record gets
                    ' 1890 spaces. A longer record is left as it is.
                    While (Len(s_Message) < 2040)
                        s_Message = s_Message & " "
                    End While

                    Upload_Leak_Test_Results(29, s_Message, "Leak_Test/Button_Accept_Click")

                    Dim MyDelay2 As New Delay
                    MyDelay2.T100ms(2)
                    MyDelay2 = Nothing

                    ' The globals set below hand control back for a new run: the slot number goes
                    ' to 0, and the restart and message flags are raised with a completion text
                    ' naming Gs_Profile_Name.
                    Set_CPU_to_Auto_Mode()
                    Gb_Form1_Active = True
                    Gb_Monitor_Active = False
                    Gb_Monitor_B_Active = False
                    Gb_Restart_Run = True
                    Gb_Mem_Slot_Set_Flag_4_NewLoad = True
                    Gb_Clear_Test_Run_Buttons = True
                    Gi_Slot_Number = 0
                    Gi_Restart_Test = 2
                    Gb_Msg_OK_Flag = True
                    Gs_Msg = "Test name: " & Gs_Profile_Name & " is now completed.  Congratulations!"
                End If

                ' Runs in both modes, so pre-leak mode skips the upload but still returns the CPU
                ' to auto mode and marks the leak test passed before closing.
                Set_CPU_to_Auto_Mode()
                Gb_LeakTest_Passed = True
                Me.Close() ' ends ShowDialog first, as in Button_End_Click
                Me.Dispose(True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks lane A as passed and hides its countdown. It sets the caption to Stop_Test but leaves
    ''' the button disabled, so the pump is not stopped by a click until Button_Accept_Click enables
    ''' the button.
    ''' </summary>
    Public Sub Do_A_Passed()
        Label_A_PassedFail.Text = "PASSED"
        Label_A_PassedFail.BackColor = Drawing.Color.DarkGreen
        Label_A_PassedFail.ForeColor = Drawing.Color.White
        Label_A_PassedFail.Visible = True
        Label_Time_Remain_A.Visible = False
        Label_A_Time.Visible = False
        Button_Test_A.Text = "Stop_Test"
        Button_Test_A.Enabled = False 'Don't make it visible until after a "stop Pump Pumps' signal has been sent
        b_Passed_A = True
    End Sub

    ''' <summary>
    ''' Lane B counterpart of Do_A_Passed, with the same disabled Stop_Test caption and b_Passed_B
    ''' flag.
    ''' </summary>
    Public Sub Do_B_Passed()
        Label_Time_Remain_B.Visible = False
        Label_B_PassedFail.Text = "PASSED"
        Label_B_PassedFail.BackColor = Drawing.Color.DarkGreen
        Label_B_PassedFail.ForeColor = Drawing.Color.White
        Label_B_PassedFail.Visible = True
        Label_B_Time.Visible = False
        Button_Test_B.Text = "Stop_Test"
        Button_Test_B.Enabled = False 'Don't make it visible until after a "stop Pump Pumps' signal has been sent
        b_Passed_B = True
    End Sub

    ''' <summary>
    ''' Adjusts lane A's flow value toward a target vacuum. It acts only when a fresh reading is
    ''' flagged and the flow control queue slot is empty, and it clears the flag so each reading is
    ''' used once. Static locals keep the flow value, the saved value and the last reading between
    ''' calls, per form instance, starting at 999.
    ''' </summary>
    Private Sub Control_Vac_A(ByVal dTarget_Vac_A As Double)
        Dim i_Inc As Integer = 50
        Dim iChild As Integer
        Dim dCur_Vac As Double

        Static i_Prev_Flow_Val As Integer = 999
        ' A Static initializer runs only on the first call, so later changes to
        ' Gi_Q_FLOW_CONTROL_A are not picked up by this form.
        Static i_Q_Valve_Num As Integer = Gi_Q_FLOW_CONTROL_A
        Static i_Flow_Val As Integer = 999
        Static b_Decrementing As Boolean = False
        Static d_Target_Diff As Double
        Static d_Prev_Val As Single
        Static i_Last_Delta As Integer
        Static d_Delta As Single
        Static d_Index As Single

        If Gb_Recvd_UpdateFlag_Vac_A And Gs_Message_Queue(i_Q_Valve_Num, 2) = "" Then
            Gb_Recvd_UpdateFlag_Vac_A = False
            dCur_Vac = Gd_U_Vac_A
            d_Target_Diff = dCur_Vac - dTarget_Vac_A
            If d_Target_Diff < 0 Then
                d_Target_Diff = -d_Target_Diff
            End If
            ' When the reading equals the target exactly, nothing changes, not even i_Valve_A.
            If d_Target_Diff > 0 Then
                If dCur_Vac < dTarget_Vac_A Then
                    If b_Decrementing Then
                        b_Decrementing = False
                        i_Flow_Val = i_Prev_Flow_Val
                    End If
                    ' The step grows with the distance below target: above 0.2 gives 1, above 1.0
                    ' gives 2, above 2.0 gives 3. At 0.2 or less, the step from the previous call
                    ' is reused, because i_Last_Delta is static.
                    If d_Target_Diff > 0.2 Then
                        i_Last_Delta = 1
                    End If
                    If d_Target_Diff > 1.0 Then
                        i_Last_Delta = 2
                    End If
                    If d_Target_Diff > 2.0 Then
                        i_Last_Delta = 3
                    End If

                    d_Delta = (dCur_Vac - d_Prev_Val)
                    If d_Delta < 0 Then
                        d_Delta = -d_Delta
                    End If
                    d_Index = (d_Target_Diff / d_Delta)
                    d_Prev_Val = dCur_Vac

                    ' When the vacuum moved more than 0.05 since the last reading, the step is
                    ' dropped to 0 and the flow is held. For example: flow 600, target 10, reading
                    ' 8.5 with the last reading 8.48 gives 602; with the last reading 8.3 it stays
                    ' 600.
                    If d_Delta > 0.05 Then
                        i_Last_Delta = 0
                    End If

                    i_Flow_Val = i_Flow_Val + i_Last_Delta
                    If i_Flow_Val > 999 Then
                        i_Flow_Val = 999
                    End If

                Else
                    ' On the first reading at or above target, the flow minus 4 is saved with a
                    ' floor of 500, and the flow is set to 0. So 620 saves 616, and 480 saves 500.
                    ' Once the reading drops below target again, the flow resumes from that saved
                    ' value.
                    If Not b_Decrementing Then
                        b_Decrementing = True
                        i_Prev_Flow_Val = (i_Flow_Val - 4) ' Start cutting back, little by little
                        If i_Prev_Flow_Val < 500 Then
                            i_Prev_Flow_Val = 500
                        End If
                    End If
                    i_Flow_Val = 0
                End If
                i_Valve_A = i_Flow_Val
                iChild = CInt(i_Flow_Val / 10.0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lane B counterpart of Control_Vac_A, with its own static state, queue slot
    ''' Gi_Q_FLOW_CONTROL_B, reading Gd_U_Vac_B and output i_Valve_B; the same steps, thresholds and
    ''' 500 floor apply.
    ''' </summary>
    Private Sub Control_Vac_B(ByVal dTarget_Vac_B As Double)
        Dim i_Inc As Integer = 50
        Dim iChild As Integer
        Dim dCur_Vac As Double

        Static i_Prev_Flow_Val As Integer = 999
        Static i_Q_Valve_Num As Integer = Gi_Q_FLOW_CONTROL_B
        Static i_Flow_Val As Integer = 999
        Static b_Decrementing As Boolean = False
        Static d_Target_Diff As Double
        Static d_Prev_Val As Single
        Static i_Last_Delta As Integer
        Static d_Delta As Single
        Static d_Index As Single

        If Gb_Recvd_UpdateFlag_Vac_B And Gs_Message_Queue(i_Q_Valve_Num, 2) = "" Then
            Gb_Recvd_UpdateFlag_Vac_B = False
            dCur_Vac = Gd_U_Vac_B
            d_Target_Diff = dCur_Vac - dTarget_Vac_B
            If d_Target_Diff < 0 Then
                d_Target_Diff = -d_Target_Diff
            End If
            If d_Target_Diff > 0 Then
                If dCur_Vac < dTarget_Vac_B Then
                    If b_Decrementing Then
                        b_Decrementing = False
                        i_Flow_Val = i_Prev_Flow_Val
                    End If
                    If d_Target_Diff > 0.2 Then
                        i_Last_Delta = 1
                    End If
                    If d_Target_Diff > 1.0 Then
                        i_Last_Delta = 2
                    End If
                    If d_Target_Diff > 2.0 Then
                        i_Last_Delta = 3
                    End If

                    d_Delta = (dCur_Vac - d_Prev_Val)
                    If d_Delta < 0 Then
                        d_Delta = -d_Delta
                    End If
                    d_Index = (d_Target_Diff / d_Delta)
                    d_Prev_Val = dCur_Vac

                    If d_Delta > 0.05 Then
                        i_Last_Delta = 0
                    End If

                    i_Flow_Val = i_Flow_Val + i_Last_Delta
                    If i_Flow_Val > 999 Then
                        i_Flow_Val = 999
                    End If

                Else
                    If Not b_Decrementing Then
                        b_Decrementing = True
                        i_Prev_Flow_Val = (i_Flow_Val - 4) ' Start cutting back, little by little
                        If i_Prev_Flow_Val < 500 Then
                            i_Prev_Flow_Val = 500
                        End If
                    End If
                    i_Flow_Val = 0
                End If
                i_Valve_B = i_Flow_Val
                iChild = CInt(i_Flow_Val / 10.0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each change resets the lane A first-time message counter; in help mode it also posts the
    ''' CheckBox_A5 help key.
    ''' </summary>
    Private Sub CheckBox_A_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_A_5.CheckedChanged
        iFirst_Time_Message_A_Duration = 0
        If bHelp_Flag Then
            Gs_Help = sScreenName & "CheckBox_A5"
            Gb_Screen_Help = True
        End If


    End Sub

    ''' <summary>
    ''' Resets the same lane A counter as CheckBox_A_5_CheckedChanged, with no help-mode check.
    ''' </summary>
    Private Sub CheckBox_A_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        iFirst_Time_Message_A_Duration = 0
    End Sub

End Class
