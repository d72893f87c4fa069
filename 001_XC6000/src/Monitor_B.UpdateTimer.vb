' Refreshes a monitoring form on every tick of Timer1 by reading shared global state (the
' Gi_Inbound status array, measurement globals, profile and unit flags) and rewriting its buttons,
' status texts, unit captions, readings, start time and time remaining. Gi_Inbound(27) selects the
' run state that drives the screen: 0 idle, 1 warming up, 2 paused, 3 running, 4 finished. Later
' blocks deliberately override earlier ones in the same tick, so the order of the steps decides
' what the user ends up seeing. Add_Spaces, Set_Color and TimeRemained2 are small helpers for
' spacing text, coloring the bottom status label and building a compact remaining-time string.
Partial Public Class Monitor_B
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Static locals keep their values between ticks, so the blink and dot animations advance
        ' one step per tick; sDots starts as Nothing, which VB concatenation treats as an empty
        ' string.
        Static iCounter_1 As Integer = 0, iCounter_2 As Integer = 0, iCounter_3 As Integer = 0, iCounter_4 As Integer = 0, iDot_Count As Integer = 0, iBlink_Count As Integer = 1, sDots As String



        ' End stops the whole process at once, so nothing after this line runs on that tick.
        If Gb_End = True Then End

        If Gb_Pause_Screen_Active Then Test_Paused.Focus()

        ' b_OneTime makes the title update happen on the first tick only; with an empty console
        ' name the title is left as designed.
        If b_OneTime Then
            b_OneTime = False
            If Gs_User_Assigned_Console_Name <> "" Then Me.Text = "Stat: " & Gs_User_Assigned_Console_Name
        End If


        Check_4_Test_Pause()

        ' The flag is cleared before the call so each request is handled once, even if the handler
        ' takes several ticks.
        If Gb_Process_Button_Run_Pause = True Then
            Gb_Process_Button_Run_Pause = False
            Process_Button_Run_Pause()
        End If

        ' iRunButtonDelay counts down one per tick, and every place below that enables Run waits
        ' for it to reach 0.
        If iRunButtonDelay > 0 Then iRunButtonDelay -= 1

        If Gl_Auto_Pause_Count_Down > 0 Then
            Label_Auto_Pause.Text = "Auto Pause: " & Gl_Auto_Pause_Count_Down
        Else
            Label_Auto_Pause.Text = "Auto Pause: -"
        End If

        Min_Max_Ranges()

        ' Blink cycle of five ticks: the flag turns off at count 3 and on at count 5, then the
        ' count resets to 0, giving three ticks on (5, 1, 2) and two off (3, 4).
        iBlink_Count += 1
        If iBlink_Count = 3 Then b_Alarm_Blinker_Enabled = False
        If iBlink_Count = 5 Then
            b_Alarm_Blinker_Enabled = True
            iBlink_Count = 0
        End If

        ' Both alarm bit parsers run before Do_Alarm within the same tick.
        Parse_Alarm_Bits()
        Parse_Alarm_Bits_H()
        Do_Alarm()

        If Gi_Inbound(27) > 1 Then
            If iRunButtonDelay = 0 Then Button_Run.Enabled = True
        End If

        ' End Run is enabled whenever Run is enabled, except in the post-leak step, or whenever
        ' the status text contains PAUSE; the same rule is applied again after the state blocks
        ' below.
        If Button_Run.Enabled And Button_Run.Text <> "Post-Leak Test" Then Button_End_Run.Enabled = True
        If InStr(Label_Stat.Text, "PAUSE") <> 0 Then Button_End_Run.Enabled = True

        ' Profile entry 93 sets the external pause polarity: "0" ignores the input, "1" pauses
        ' when Gi_Ext_Digi_Inputs is even, and any other value pauses when it is odd; e.g. 6 gives
        ' 2 * Int(3) = 6, so it counts as even.
        If Gs_Profile(93) = "0" Then
            b_Ext_Paused = False
        ElseIf Gs_Profile(93) = "1" Then
            If Gi_Ext_Digi_Inputs = 2 * Int(Gi_Ext_Digi_Inputs / 2) Then ' If Even
                b_Ext_Paused = True
            Else
                b_Ext_Paused = False
            End If
        Else
            If Gi_Ext_Digi_Inputs = 2 * Int(Gi_Ext_Digi_Inputs / 2) Then ' If Even
                b_Ext_Paused = False
            Else
                b_Ext_Paused = True
            End If
        End If

        ' This runs after the Run enabling above, so an external pause still leaves Run disabled
        ' and the operator cannot resume from the form.
        If Gi_Inbound(27) = 2 Then
            Button_Why_Paused.Visible = True
            If b_Ext_Paused Then
                Label_Stat.Text = ">> EXTERNAL CONTROL PAUSED <<"
                Label_Time_Rem.Text = "Waiting for External Signal to continue"
                Button_Run.Text = "Resume"
                Button_Run.Enabled = False
            Else
                Label_Stat.Text = ">> PAUSED <<"
                Label_Time_Rem.Text = "Click RUN below to resume...."
                Button_Run.Text = "Resume"
                If iRunButtonDelay = 0 Then Button_Run.Enabled = True
            End If
        Else
            Button_Why_Paused.Visible = False
        End If

        ' Dots are added at counts 3, 6, 9, 12, 15 and 18, so count 7 shows "RUNNING.."; count 21
        ' still shows six dots before both the count and the dots reset.
        If Gi_Inbound(27) = 3 Then 'Running
            Set_Color(1)

            iDot_Count += 1
            If iDot_Count = 3 Or iDot_Count = 6 Or iDot_Count = 9 Or iDot_Count = 12 Or iDot_Count = 15 Or iDot_Count = 18 Then sDots &= "."


            Label_Stat.Text = "RUNNING" & sDots
            If iDot_Count > 20 Then
                iDot_Count = 0
                sDots = ""
            End If
            Button_Run.Text = "Pause"
            If iRunButtonDelay = 0 Then Button_Run.Enabled = True
            Label_Time_Rem.Text = "Time Remaining"

        End If

        ' The flag is set before ShowDialog, so ticks delivered while the modal dialog pumps
        ' messages do not open a second dialog; the form is disabled until the dialog closes.
        If Gi_Inbound(27) = 4 Then 'Just Finished- Waiting for user to "submit"
            If Gs_Verify_Cartridges <> 1 Then
                Gs_Verify_Cartridges = 1
                Dim objForm As New Verify_Cartridges
                objForm.StartPosition = FormStartPosition.CenterScreen
                Me.Enabled = False
                objForm.ShowDialog()
                objForm.Focus()
                Me.Enabled = True
                objForm.Dispose()
            End If

            If Gs_Verify_Cartridges = 1 Then

                Label_Stat.Text = ">>> Test Completed <<<"
                Label_Time_Rem.Text = ""
                Button_End_Run.Enabled = False
                Button_end.Enabled = True
                Button_end.Visible = True
                Gb_LeakTestScreen_Mode_Preleakcheck = False
                ' The "Post-Leak Test" caption also acts as a state marker that the End Run and
                ' Alarm Delay checks compare against.
                Button_Run.Text = "Post-Leak Test"
                Button_Run.ForeColor = Color.White
                Button_Run.BackColor = Color.Green
                If iRunButtonDelay = 0 Then Button_Run.Enabled = True
            End If

        End If

        ' The delay is shown only for values from 1 to 9998 and is hidden during the post-leak
        ' step.
        If Gi_Inbound(66) > 0 And Gi_Inbound(66) < 9999 And Button_Run.Text <> "Post-Leak Test" Then

            Label_Alarm_Delay.Text = "Alarm Delay: " & Gi_Inbound(66)
            Label_Alarm_Delay.Visible = True
        Else
            Label_Alarm_Delay.Visible = False
        End If

        If Button_Run.Enabled And Button_Run.Text <> "Post-Leak Test" Then Button_End_Run.Enabled = True

        ' Not Running
        If Gi_Inbound(27) = 0 Then ' Not Running
            ' In monitor-only mode the idle state leaves the Run button untouched.
            If Gb_Monitor_View_ONLY Then
                Label_Stat.Text = "Monitoring ONLY"
                Label_Time_Remain.Text = "-"
            Else
                Label_Stat.Text = "Click RUN below to start...."
                Label_Time_Rem.Text = "Time Remaining"
                Button_Run.Text = "Run"
                If iRunButtonDelay = 0 Then Button_Run.Enabled = True
            End If
        End If

        ' Add_Spaces doubles each inner space of the actual sample text.
        Label_Actual_Samp.Text = Add_Spaces(Gs_Test_Actual)
        Label_Data_Pts_Col.Text = Gi_Inbound(39)

        'Current and Sample values:
        If Gb_English_Unit Then
            ' Unit captions are rewritten on every tick, so toggling Gb_English_Unit takes effect
            ' on the next tick; in metric mode Label_Unit_5 shows mm while the other lengths show
            ' cm.
            Label_Unit_3.Text = "Inch"
            Label_Unit_4.Text = "Inch"
            Label45.Text = "Inch"
            Label46.Text = "Inch"
            Label_Unit_5.Text = "Inch"
            Label_Unit_9.Text = "°F"
            Label_Unit_10.Text = "°F"
            Label_Unit_11.Text = "°F"
            Label_Unit_12.Text = "°F"
            Label_Unit_13.Text = "°F"
            Label_Unit_14.Text = "°F"
            Label_Unit_15.Text = "°F"
            Label_Unit_16.Text = "°F"
        Else
            Label_Unit_3.Text = "cm"
            Label_Unit_4.Text = "cm"
            Label45.Text = "cm"
            Label46.Text = "cm"
            Label_Unit_5.Text = "mm"
            Label_Unit_9.Text = "°C"
            Label_Unit_10.Text = "°C"
            Label_Unit_11.Text = "°C"
            Label_Unit_12.Text = "°C"
            Label_Unit_13.Text = "°C"
            Label_Unit_14.Text = "°C"
            Label_Unit_15.Text = "°C"
            Label_Unit_16.Text = "°C"
        End If

        ' During warm-up the period label shows Gi_Baseline; otherwise it shows Gi_Inbound(57),
        ' which is applied again near the end of the tick.
        If Gi_Inbound(27) = 1 Then '1=Warming up
            Label_Average_Period.Text = CStr(Gi_Baseline)
        Else
            Label_Average_Period.Text = CStr(Gi_Inbound(57))
        End If

        ' DGM counts are the raw quad values scaled by their gamma factors.
        Label_DGM_Count_A.Text = Format4Three(Gd_U_Quad_A * Gd_DGM_A_Gamma)
        Label_DGM_Count_B.Text = Format4Three(Gd_U_Quad_B * Gd_DGM_B_Gamma)
        Label_Mass_Flow_A_Current.Text = Gi_U_Mass_A
        Label_Mass_Flow_B_Current.Text = Gi_U_Mass_B
        Label_RTC.Text = Gs_RTC


        ' English mode shows maximum vacuum as is with Format4Two; metric mode converts it and
        ' uses Format4One.
        If Gb_English_Unit Then
            Label_Vac_MAX_A.Text = Format4Two(Gd_U_Vac_MAX_A)
            Label_Vac_MAX_B.Text = Format4Two(Gd_U_Vac_MAX_B)
        Else
            Label_Vac_MAX_A.Text = Format4One(Conv_in2cm(Gd_U_Vac_MAX_A))
            Label_Vac_MAX_B.Text = Format4One(Conv_in2cm(Gd_U_Vac_MAX_B))
        End If


        If Gb_English_Unit Then

            Label_Baro_Current.Text = Format4Two(Gd_U_Baro)
            Label_Internal_1_Current.Text = Format4One(Gd_U_TP_Trap)
            Label_Probe_Current.Text = Format4One(Gd_U_TP_Probe)
            Label_Chiller_Current.Text = Format4One(Gd_U_TP_Chiller)
            Label_Aux_Current.Text = Format4One(Gd_U_TP_Aux)
            Label_DGM_A_Current.Text = Format4One(Gd_U_TP_Gas_A)
            Label_DGM_B_Current.Text = Format4One(Gd_U_TP_Gas_B)
            Label_Stack_Current.Text = Format4One(Gd_U_TP_Stack)
            Label_Internal_2_Current.Text = Format4One(Gd_U_TP_Internal)
            Label_Vac_A_Current.Text = Format4Two(Gd_U_Vac_A)
            Label_Vac_B_Current.Text = Format4Two(Gd_U_Vac_B)

        Else

            ' The metric barometer value is scaled by 10 and rounded half up to a whole number;
            ' e.g. a converted 75.96 gives 759.6 + 0.5 = 760.1, shown as 760.
            Label_Baro_Current.Text = Int((Conv_in2cm(Gd_U_Baro) * 10) + 0.5)
            Label_Internal_1_Current.Text = Format4One(Conv_F2C(Gd_U_TP_Trap))
            Label_Probe_Current.Text = Format4One(Conv_F2C(Gd_U_TP_Probe))
            Label_Chiller_Current.Text = Format4One(Conv_F2C(Gd_U_TP_Chiller))
            Label_Aux_Current.Text = Format4One(Conv_F2C(Gd_U_TP_Aux))
            Label_DGM_A_Current.Text = Format4One(Conv_F2C(Gd_U_TP_Gas_A))
            Label_DGM_B_Current.Text = Format4One(Conv_F2C(Gd_U_TP_Gas_B))
            Label_Stack_Current.Text = Format4One(Conv_F2C(Gd_U_TP_Stack))
            Label_Internal_2_Current.Text = Format4One(Conv_F2C(Gd_U_TP_Internal))
            Label_Vac_A_Current.Text = Format4One(Conv_in2cm(Gd_U_Vac_A))
            Label_Vac_B_Current.Text = Format4One(Conv_in2cm(Gd_U_Vac_B))

        End If


        'Sample values:
        If Gb_First_Sample_Completed Then
            ' Sample and run values are only refreshed once the first sample has completed; until
            ' then these labels keep their previous text.
            Label_Mass_Flow_A_Sample.Text = Gi_U_Mass_A_S
            Label_Mass_Flow_B_Sample.Text = Gi_U_Mass_B_S

            If Gb_English_Unit Then
                Label_Vac_A_Sample.Text = Format4Two(Gd_U_Vac_A_S)
                Label_Vac_B_Sample.Text = Format4Two(Gd_U_Vac_B_S)
                Label_Baro_Sample.Text = Format4Two(Gd_U_Baro_S)
                Label_Stack_Sample.Text = Format4One(Gd_U_TP_Stack_S)
                Label_Probe_Sample.Text = Format4One(Gd_U_TP_Probe_S)
                Label_Chiller_Sample.Text = Format4One(Gd_U_TP_Chiller_S)
                Label_Aux_Sample.Text = Format4One(Gd_U_TP_Aux_S)
                Label_DGM_A_Sample.Text = Format4One(Gd_U_TP_Gas_A_S)
                Label_DGM_B_Sample.Text = Format4One(Gd_U_TP_Gas_B_S)
                Label_Internal_1_Sample.Text = Format4One(Gd_U_TP_Trap_S)
                Label_Internal_2_Sample.Text = Format4One(Gd_U_TP_Internal_S)
            Else
                Label_Vac_A_Sample.Text = Format4Two(Conv_in2cm(Gd_U_Vac_A_S))
                Label_Vac_B_Sample.Text = Format4Two(Conv_in2cm(Gd_U_Vac_B_S))
                Label_Baro_Sample.Text = Int((Conv_in2cm(Gd_U_Baro_S) * 10) + 0.5)
                Label_Stack_Sample.Text = Format4One(Conv_F2C(Gd_U_TP_Stack_S))
                Label_Probe_Sample.Text = Format4One(Conv_F2C(Gd_U_TP_Probe_S))
                Label_Chiller_Sample.Text = Format4One(Conv_F2C(Gd_U_TP_Chiller_S))
                Label_Aux_Sample.Text = Format4One(Conv_F2C(Gd_U_TP_Aux_S))
                Label_DGM_A_Sample.Text = Format4One(Conv_F2C(Gd_U_TP_Gas_A_S))
                Label_DGM_B_Sample.Text = Format4One(Conv_F2C(Gd_U_TP_Gas_B_S))
                Label_Internal_1_Sample.Text = Format4One(Conv_F2C(Gd_U_TP_Trap_S))
                Label_Internal_2_Sample.Text = Format4One(Conv_F2C(Gd_U_TP_Internal_S))
            End If

            'Run values:
            Label_Mass_Flow_A_Run.Text = Gi_U_Mass_A_R
            Label_Mass_Flow_B_Run.Text = Gi_U_Mass_B_R

            If Gb_English_Unit Then
                Label_Vac_A_Run.Text = Format4Two(Gd_U_Vac_A_R)
                Label_Vac_B_Run.Text = Format4Two(Gd_U_Vac_B_R)
                Label_Baro_Run.Text = Format4Two(Gd_U_Baro_R)
                Label_Stack_Run.Text = Format4One(Gd_U_TP_Stack_R)
                Label_Probe_Run.Text = Format4One(Gd_U_TP_Probe_R)
                Label_Chiller_Run.Text = Format4One(Gd_U_TP_Chiller_R)
                Label_Aux_Run.Text = Format4One(Gd_U_TP_Aux_R)
                Label_DGM_A_Run.Text = Format4One(Gd_U_TP_Gas_A_R)
                Label_DGM_B_Run.Text = Format4One(Gd_U_TP_Gas_B_R)
                Label_Internal_1_Run.Text = Format4One(Gd_U_TP_TBD1_R)
                Label_Internal_2_Run.Text = Format4One(Gd_U_TP_TBD2_R)
            Else
                Label_Vac_A_Run.Text = Format4Two(Conv_in2cm(Gd_U_Vac_A_R))
                Label_Vac_B_Run.Text = Format4Two(Conv_in2cm(Gd_U_Vac_B_R))
                Label_Baro_Run.Text = Int((Conv_in2cm(Gd_U_Baro_R) * 10) + 0.5)
                Label_Stack_Run.Text = Format4One(Conv_F2C(Gd_U_TP_Stack_R))
                Label_Probe_Run.Text = Format4One(Conv_F2C(Gd_U_TP_Probe_R))
                Label_Chiller_Run.Text = Format4One(Conv_F2C(Gd_U_TP_Chiller_R))
                Label_Aux_Run.Text = Format4One(Conv_F2C(Gd_U_TP_Aux_R))
                Label_DGM_A_Run.Text = Format4One(Conv_F2C(Gd_U_TP_Gas_A_R))
                Label_DGM_B_Run.Text = Format4One(Conv_F2C(Gd_U_TP_Gas_B_R))
                Label_Internal_1_Run.Text = Format4One(Conv_F2C(Gd_U_TP_TBD1_R))
                Label_Internal_2_Run.Text = Format4One(Conv_F2C(Gd_U_TP_TBD2_R))
            End If


        End If


        ' Gs_Test_Start is split at its first double space: the text before it is the start date
        ' and the rest is the time; with no double space, Left gets a length of -1 and throws, so
        ' the outer Catch shows "?".
        Try
            Label_Time_Started.Text = Microsoft.VisualBasic.Left(Gs_Test_Start, InStr(Gs_Test_Start, "  ") - 1)
            Dim sRtn As String
            sRtn = Trim(Microsoft.VisualBasic.Right(Gs_Test_Start, Len(Gs_Test_Start) - InStr(Gs_Test_Start, "  ")))
            If Gb_Military_Time_Format = False Then
                Dim sHour As String
                Try
                    ' The colon is kept on the remainder, e.g. "14:05:09" gives hour "14" and
                    ' ":05:09", then "2:05:09 PM"; "12" stays "12 … PM", "00" becomes "12 … AM",
                    ' and "09" keeps its leading zero; a non-numeric hour makes CInt throw and
                    ' blanks the time.
                    sHour = Microsoft.VisualBasic.Left(sRtn, InStr(sRtn, ":") - 1)
                    sRtn = Trim(Microsoft.VisualBasic.Right(sRtn, Len(sRtn) - InStr(sRtn, ":") + 1))

                    If CInt(sHour) > 11 Then
                        If CInt(sHour) > 12 Then
                            sRtn = CInt(sHour) - 12 & sRtn & " PM"
                        Else
                            sRtn = sHour & sRtn & " PM"
                        End If
                    Else
                        If CInt(sHour) = 0 Then
                            sRtn = "12" & sRtn & " AM"
                        Else
                            sRtn = sHour & sRtn & " AM"
                        End If
                    End If
                Catch ex As Exception
                    sRtn = ""
                End Try
            End If
            Label_Time_Started_.Text = sRtn
        Catch ex2 As Exception
            Label_Time_Started.Text = "?"
            Label_Time_Started_.Text = ""
        End Try

        Label_Elapse.Text = Add_Spaces(Gs_Test_Elapse)

        ' The target shown is the moving target plus its adjustment.
        Label_Target_Flow_Rate.Text = Gi_Moving_Target_Mass_Flow + Gi_Flow_Target_Adj_


        'Estimated Time Remaining

        Dim sa As String
        Dim sTemp As String
        sa = ""

        ' Remaining time is left blank when both hours (28) and seconds (29) are zero, unless the
        ' test has finished; e.g. 26 and 125 give "1 d   02 h   02 m   05 s".
        If Gi_Inbound(28) = 0 And Gi_Inbound(29) = 0 And Gi_Inbound(27) <> 4 Then

        Else

            If Gi_Inbound(28) > 23 Then
                sa = sa & CStr(Int(Gi_Inbound(28) / 24)) & " d   "
            End If

            sTemp = CStr(Int(Gi_Inbound(28) Mod 24))
            If Len(sTemp) > 1 Then
                sa = sa & sTemp & " h   "
            Else
                sa = sa & "0" & sTemp & " h   "
            End If

            If Gi_Inbound(29) > 59 Then
                sTemp = CStr(Int(Gi_Inbound(29) / 60))
                If Len(sTemp) > 1 Then
                    sa = sa & sTemp & " m   "
                Else
                    sa = sa & "0" & sTemp & " m   "
                End If
            Else
                sa &= "00 m  "
            End If

            sTemp = CStr(Int(Gi_Inbound(29) Mod 60))
            If Len(sTemp) = 1 Then sTemp = "0" & sTemp
            sa = sa & sTemp & " s"
        End If


        Label_Time_Remain.Text = sa
        ' This reapplies "-" because the line above overwrote the idle monitor-only value set
        ' earlier.
        If Gi_Inbound(27) = 0 And Gb_Monitor_View_ONLY Then Label_Time_Remain.Text = "-"

        If Gi_Inbound(27) <> 1 Then Label_Average_Period.Text = Gi_Inbound(57)

        ' An unset Date equals Nothing, so the start date and time are fetched on every tick until
        ' they are set.
        If Gdt_Start_DT = Nothing Then
            Get_Test_Start_Date_Time()
        End If

    End Sub


    ''' <summary>
    ''' Trims the input, then copies it one character at a time and adds an extra space after each
    ''' space; e.g. "1 h 5 m" gives "1  h  5  m", and empty input returns "".
    ''' </summary>
    Function Add_Spaces(ByVal sIn_Str As String) As String
        Dim i As Integer, sRtn As String = ""

        sIn_Str = Trim(sIn_Str)
        For i = 1 To Len(sIn_Str)
            sRtn &= Mid(sIn_Str, i, 1)
            If Mid(sIn_Str, i, 1) = " " Then sRtn &= " "
        Next i

        Add_Spaces = sRtn

    End Function


    ''' <summary>
    ''' iCur_Mode starts at 2, so the first call with 0 or 1 always applies a color; later calls
    ''' change the color only when the mode changes, with 0 giving maroon and any other value pale
    ''' green.
    ''' </summary>
    Private Sub Set_Color(ByVal iMode As Integer)
        Static iCur_Mode As Integer = 2

        If iCur_Mode = iMode Then Exit Sub
        iCur_Mode = iMode
        If iCur_Mode = 0 Then
            Label_Stat_Bottom.BackColor = Color.Maroon
        Else
            Label_Stat_Bottom.BackColor = Color.PaleGreen
        End If
    End Sub

    ''' <summary>
    ''' Uses the same status fields as the label above but always includes days and does not pad
    ''' hours; e.g. 26 hours and 125 seconds give "1d  2h  2m  05s", and it returns "" when both are
    ''' zero and the state is not 4.
    ''' </summary>
    Public Function TimeRemained2() As String

        Dim sa As String
        Dim sTemp As String
        sa = ""

        If Gi_Inbound(28) = 0 And Gi_Inbound(29) = 0 And Gi_Inbound(27) <> 4 Then

        Else

            sa = sa & Int(Gi_Inbound(28) / 24) & "d  "
            sa = sa & Int((Gi_Inbound(28) Mod 24)) & "h  "

            If Gi_Inbound(29) > 59 Then
                If Gi_Inbound(29) > 9 Then
                    sa = sa & Int(Gi_Inbound(29) / 60) & "m  "
                Else
                    sa = sa & "0" & Int(Gi_Inbound(29) / 60) & "m  "
                End If
            Else
                sa &= "00m  "
            End If

            sTemp = CStr(Int(Gi_Inbound(29) Mod 60))
            If Len(sTemp) = 1 Then sTemp = "0" & sTemp
            sa = sa & sTemp & "s"

        End If
        TimeRemained2 = sa

    End Function

End Class
