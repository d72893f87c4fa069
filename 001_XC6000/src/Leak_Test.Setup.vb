Option Strict Off
Option Explicit On 
Partial Public Class Leak_Test
	Inherits System.Windows.Forms.Form 

    ''' <summary>
    ''' Clears the DGM counters, then keeps clearing until both quad readings are zero or below, so
    ''' the baselines stored next start from cleared counters. It also sets the title and the vacuum
    ''' scale for the selected unit system.
    ''' </summary>
    Private Sub Leak_Test_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oDelay As New Delay

        moComm.ClearDGM_Counters()

        ' A console type of 1 selects the XC6000 title; every other value gets the XC-30B title.
        If Gi_Console_Type = 1 Then
            Me.Text = "XC6000: Leak Test"
        Else
            Me.Text = "XC-30B: Leak Test"
        End If
        Gi_Button_Delay = 0 ' Disable timer for button delay purpose
        ' The loop re-issues the clear and pauses on each pass. It exits only when neither quad
        ' value is positive, and it does not check Gb_End.
        While Gd_U_Quad_A > 0 Or Gd_U_Quad_B > 0
            moComm.ClearDGM_Counters()
            oDelay.T100ms(10)
        End While

        ' Because the loop has just exited, both baselines hold values of zero or less.
        d_Quad_A_Baseline = Gd_U_Quad_A
        d_Quad_B_Baseline = Gd_U_Quad_B


        ' Earlier results are kept only when a pass is already recorded, so Init can show the
        ' passed state again.
        If Gb_LeakTest_Passed Then
            ' Do nothing
        Else
            Gs_Leak_Test_Result_A = "" ' Clear test result
            Gs_Leak_Test_Result_B = "" ' Clear test result
        End If


        ' Each scale label has eleven numbers to match the trackbar. In English units the range is
        ' 0–20 in ticks of 2, which gives 10 intervals; in metric units it is 0–50 in ticks of 5,
        ' which also gives 10 intervals.
        If Gb_English_Unit Then
            Label_Vac_Unit_A.Text = "in-Hg"
            Label_Vac_Unit_B.Text = "in-Hg"
            Label_Scale_A.Text = "20 18 16 14 12 10   8   6   4   2   0"
            Label_Scale_B.Text = "20 18 16 14 12 10   8   6   4   2   0"

            TrackBar_A.TickFrequency = 2
            TrackBar_B.TickFrequency = 2
            TrackBar_A.Maximum = 20
            TrackBar_B.Maximum = 20
            Label_Test_Unit_A.Text = "in-Hg"
            Label_Test_Unit_B.Text = "in-Hg"
        Else
            Label_Vac_Unit_A.Text = "cm-Hg"
            Label_Vac_Unit_B.Text = "cm-Hg"
            Label_Scale_A.Text = "50 45 40 35 30 25 20 15 10   5   0"
            Label_Scale_B.Text = "50 45 40 35 30 25 20 15 10   5   0"

            TrackBar_A.TickFrequency = 5
            TrackBar_B.TickFrequency = 5
            TrackBar_A.Maximum = 50
            TrackBar_B.Maximum = 50
            Label_Test_Unit_A.Text = "cm-Hg"
            Label_Test_Unit_B.Text = "cm-Hg"
        End If

        oDelay = Nothing

    End Sub

    ''' <summary>
    ''' Resets both countdowns and sets up the screen for pre-leak or post-leak mode. It derives
    ''' each channel's maximum leak rate as 4% of a flow figure, queues the valve-group commands
    ''' and, if a pass is already recorded, shows the passed state again.
    ''' </summary>
    Private Sub Init()
        Dim i_Tmp As Integer

        i_Time_Remained_A = i_TIME_REMAIN_DEFAULT
        i_Time_Remained_B = i_TIME_REMAIN_DEFAULT

        ' Pre-leak mode hides the test-level choices and restores the messages that an earlier
        ' post-leak setup saved in s_Saved_A_Msg and s_Saved_B_Msg.
        If Gb_LeakTestScreen_Mode_Preleakcheck Then
            'Do 5" pre leak check
            CheckBox_A_5.Visible = False
            Label_A_5.Visible = False
            CheckBox_A_Max.Visible = False
            Label_Test_Level_A.Visible = False
            Label_Test_Unit_A.Visible = False

            CheckBox_B_5.Visible = False
            Label_B_5.Visible = False
            CheckBox_B_Max.Visible = False
            Label_Test_Level_B.Visible = False
            Label_Test_Unit_B.Visible = False


            Label_A_Msg.Text = s_Saved_A_Msg
            Label_B_Msg.Text = s_Saved_B_Msg

            Label_Title.Text = "Pre-Leak Test"
            Label_Note.Text = "NOTE: Pre-leak test  is 'PASSED' when the 60-seconds-average-flow-rate falls below the maximum allowed leak rate."
            Panel1.BackColor = System.Drawing.Color.Honeydew
            Label_Title.BackColor = System.Drawing.Color.Honeydew
            Label_Info.BackColor = System.Drawing.Color.Honeydew
            Label_Set_Flow_Rate.BackColor = System.Drawing.Color.Honeydew
            CheckBox_ByPass.BackColor = System.Drawing.Color.Honeydew
            Label_Note.BackColor = System.Drawing.Color.Honeydew

            Dim obj As New Delay
            obj.T100ms(4)
            obj = Nothing

            'Before we start new test, always set cpu to manual mode
            
            Call Set_CPU_to_Manual_Mode()
            ' The reply buffer is emptied before command 3 goes out, because no reply is expected
            ' for it.
            Gs_Inbound_Reply_Data = ""
            Gi_Out_Command = 3 ' Reset DGM counters
            Gs_OutData = "0000" ' dummy data because there is no reply msg
            Gs_Error_LastSender = "Reset DGM counters"
            Call SendBlock(Gi_Out_Command, Gs_OutData, True, "Leak_Test/Init_1")
            ' Pumps Windows messages until another part of the program sets
            ' Gb_Block_Sent_Confirmed. If Gb_End is raised meanwhile, the application ends.
            While Not Gb_Block_Sent_Confirmed
                System.Windows.Forms.Application.DoEvents()
                If Gb_End Then End
            End While
            ' The flag is reset so the next SendBlock can be waited on in the same way.
            Gb_Block_Sent_Confirmed = False
            'After we start the new test, always set cpu to auto to prevent operator forgot to set cpu back to auto  mode after other test screen. 
            Call Set_CPU_to_Auto_Mode()


            Label_Set_Flow_Rate.Text = "Initial Flow Rate set at: " & Gs_Profile(70 + 9) & " ccm"
            ' Int truncates the product before CInt, so the limit is rounded down. For example, a
            ' profile value of "238" gives 9.52, which becomes 9.
            i_Maximum_Leak_Rate_A = CInt(Int(CInt(Gs_Profile(70 + 9)) * 0.04))
            i_Maximum_Leak_Rate_B = CInt(Int(CInt(Gs_Profile(70 + 9)) * 0.04))
        Else
            ' Post Leak Test
            ' Pre-Leak test is always 5" and Post-leak test use the actual observed leak...
            CheckBox_A_5.Visible = True
            Label_A_5.Visible = True
            CheckBox_A_Max.Visible = False
            Label_A_Max.Visible = False
            Label_Test_Level_A.Visible = True
            Label_Test_Unit_A.Visible = True

            CheckBox_B_5.Visible = True
            Label_B_5.Visible = True
            CheckBox_B_Max.Visible = False
            Label_B_Max.Visible = False
            Label_Test_Level_B.Visible = True
            Label_Test_Unit_B.Visible = True

            Label_Set_Flow_Rate.Text = "Average Mass Flow for the test:  A = " & Gi_U_Mass_A_R & "    B = " & Gi_U_Mass_B_R & "   ccm"
            ' Here CInt rounds to the nearest integer instead of truncating. A mass of 238 gives
            ' 9.52, which becomes 10, while 237 gives 9.48, which becomes 9.
            i_Maximum_Leak_Rate_A = CInt(Gi_U_Mass_A_R * 0.04)
            i_Maximum_Leak_Rate_B = CInt(Gi_U_Mass_B_R * 0.04)
            Label_Info.Visible = False
            Label_Title.Text = "Post-Leak Test"
            Label_Note.Text = "NOTE: Post-leak test  is 'PASSED' when the 60-seconds-average-flow-rate falls below the maximum allowed leak rate."
            Panel1.BackColor = System.Drawing.Color.PaleTurquoise
            Label_Title.BackColor = System.Drawing.Color.PaleTurquoise
            Label_Info.BackColor = System.Drawing.Color.PaleTurquoise
            Label_Set_Flow_Rate.BackColor = System.Drawing.Color.PaleTurquoise
            CheckBox_ByPass.BackColor = System.Drawing.Color.PaleTurquoise
            Label_Note.BackColor = System.Drawing.Color.PaleTurquoise


            ' Note: Gd_U_Vac_MAX_A Cm is read from AASlave
            If Gb_English_Unit Then
                ' In English units the maximum reading is used as is, and the checkbox shows at
                ' least 5. In metric units it is converted with Conv_in2cm, and the checkbox shows
                ' at least 12. Only the checkbox text is raised to the minimum;
                ' d_Max_Observed_Vac_A keeps the raw value.
                d_Max_Observed_Vac_A = Gd_U_Vac_MAX_A
                If d_Max_Observed_Vac_A < 5 Then
                    CheckBox_A_5.Text = 5
                Else
                    CheckBox_A_5.Text = Format4One(d_Max_Observed_Vac_A)
                End If
            Else
                d_Max_Observed_Vac_A = Conv_in2cm(Gd_U_Vac_MAX_A)
                If d_Max_Observed_Vac_A < 12 Then
                    CheckBox_A_5.Text = 12
                Else
                    CheckBox_A_5.Text = Format4One(d_Max_Observed_Vac_A)
                End If
            End If

            ' The observed-level box is forced on and locked, and the Max box starts unchecked but
            ' can be chosen.
            CheckBox_A_5.Enabled = False
            CheckBox_A_5.Checked = True
            CheckBox_A_Max.Checked = False
            CheckBox_A_Max.Enabled = True

            ' Note: Gd_U_Vac_MAX_B Cm is read from BASlave
            If Gb_English_Unit Then
                d_Max_Observed_Vac_B = Gd_U_Vac_MAX_B
                If d_Max_Observed_Vac_B < 5 Then
                    CheckBox_B_5.Text = 5
                Else
                    CheckBox_B_5.Text = Format4One(d_Max_Observed_Vac_B)
                End If
            Else
                d_Max_Observed_Vac_B = Conv_in2cm(Gd_U_Vac_MAX_B)
                If d_Max_Observed_Vac_B < 12 Then
                    CheckBox_B_5.Text = 12
                Else
                    CheckBox_B_5.Text = Format4One(d_Max_Observed_Vac_B)
                End If
            End If


            ' Channel B gets the same locked, checked observed-level box, with the order of
            ' Checked and Enabled swapped.
            CheckBox_B_5.Checked = True
            CheckBox_B_5.Enabled = False
            CheckBox_B_Max.Checked = False
            CheckBox_B_Max.Enabled = True

            ' The message uses the unclamped observed value, so a reading of 3.2 inHg appears next
            ' to "(minimum 5 inHg)". It is saved so that pre-leak mode can display it later.
            s_Saved_A_Msg = "Test for the maximum observed vacuum level of " & Format4One(d_Max_Observed_Vac_A) & " "
            If Not Gb_English_Unit Then
                s_Saved_A_Msg = s_Saved_A_Msg & "cmHg (minimum 12 cmHg)"
            Else
                s_Saved_A_Msg = s_Saved_A_Msg & "inHg (minimum 5 inHg)"
            End If

            s_Saved_B_Msg = "Test for the maximum observed vacuum level of " & Format4One(d_Max_Observed_Vac_B) & " "
            If Not Gb_English_Unit Then
                s_Saved_B_Msg = s_Saved_B_Msg & "cmHg (minimum 12 cmHg)"
            Else
                s_Saved_B_Msg = s_Saved_B_Msg & "inHg (minimum 5 inHg)"
            End If

            Label_A_Msg.Text = s_Saved_A_Msg
            Label_B_Msg.Text = s_Saved_B_Msg
            Refresh()
        End If



        ' Each row of Gs_Message_Queue holds column 0 set to 1, a command code in column 1, the
        ' payload in column 2 and False in column 3. The loop waits until the consumer empties
        ' column 2.
        i_Tmp = Gi_Q_VALVES_GROUP_A

        Gs_Message_Queue(i_Tmp, 0) = CStr(1)
        Gs_Message_Queue(i_Tmp, 1) = CStr(32) : Gs_Message_Queue(i_Tmp, 3) = CStr(False)
        Gs_Message_Queue(i_Tmp, 2) = FiveCharStr("1022")
        While Gs_Message_Queue(i_Tmp, 2) <> ""
            System.Windows.Forms.Application.DoEvents()
            If Gb_End Then End
        End While

        ' The second entry reuses columns 0 and 3 from above and is not waited for.
        Gs_Message_Queue(i_Tmp, 1) = CStr(34)
        ' Command 34 carries the same "1022" payload as command 32.
        Gs_Message_Queue(i_Tmp, 2) = FiveCharStr("1022")

        Label_Max_Target_Flow_A.Text = CStr(i_Maximum_Leak_Rate_A) & " ccm"
        Label_Max_Target_Flow_B.Text = CStr(i_Maximum_Leak_Rate_B) & " ccm"

        ' With a recorded pass, both channels are shown as passed, their buttons offer a re-test,
        ' and both timers start.
        If Gb_LeakTest_Passed Then
            Do_A_Passed()
            Button_Test_A.Text = "Re-test"

            Do_B_Passed()
            Button_Test_B.Text = "Re-test"

            Timer1.Enabled = True
            Timer2.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The static counter makes this send on every other call. When the counter is 0, a command is
    ''' queued and the counter is set to 1; on the next call it only falls back to 0. i_Tmp takes
    ''' Gi_Q_FLOW_CONTROL_A once, on the first call.
    ''' </summary>
    Public Sub Send_Cmd()
        Static i_Tmp As Integer = Gi_Q_FLOW_CONTROL_A
        Static i_Ready_To_Send As Integer = 0

        If i_Ready_To_Send = 0 Then
            i_Ready_To_Send = 1
            Gs_Message_Queue(i_Tmp, 0) = CStr(1)
            Gs_Message_Queue(i_Tmp, 1) = CStr(46) : Gs_Message_Queue(i_Tmp, 3) = CStr(False)
            ' The payload is each valve value padded by ThreeCharStr, followed by both pump
            ' strings. Nothing waits for the row to be consumed, so an entry still pending is
            ' overwritten.
            Gs_Message_Queue(i_Tmp, 2) = ThreeCharStr(CStr(i_Valve_A)) & ThreeCharStr(CStr(i_Valve_B)) & s_Pump_A & s_Pump_B
        Else
            i_Ready_To_Send = i_Ready_To_Send - 1
        End If

    End Sub
End Class
