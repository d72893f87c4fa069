' Drives a three-target gas flow calibration from a periodic timer: each tick refreshes the unit
' labels, clock, date and barometer readouts, then advances a step machine held in iOp_Sequence.
' Odd steps (1, 3, 5) reset the sums, counts and start time for the next target. Even steps (2, 4,
' 6) sample the side A and side B encoder volumes and mass flows, keep running averages, and count
' elapsed seconds until the time or volume target is met. On completion a step enables that
' target's end-value text boxes, relabels its button to "Compute …" and moves the sequence to the
' next odd value, ending at 7. The step counters and the encoder-watch values live in Static
' locals, while the elapsed seconds and completion flags are form fields shared with the compute
' and re-test code.
Option Strict Off
Option Explicit On

Partial Public Class Cal_Gas_Flow
	Inherits System.Windows.Forms.Form


	''' <summary>
	''' Runs the whole calibration display and step logic on each tick; the per-target work is
	''' picked by iOp_Sequence further down.
	''' </summary>
	Private Sub Timer_Cal_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Cal.Tick
		Static n As Integer = 0
		' End stops the application at once, so no later label or step update runs on this tick.
		If Gb_End = True Then End
		' Returns before the timer is disabled and re-enabled below, so a busy button only skips
		' this tick's work; the timer keeps running.
		If b_ButtonBusy = True Then Return
		If CheckBox_Totalizer.Checked = True Then 
			Label_Index_Gamma.Text = "Totalizer Scaling Factor"
		Else
			Label_Index_Gamma.Text = "DGM Index Gamma"
		End If
		If Gb_English_Unit = False Then 
			Label_DGM_Temp.Text = "DGM Temp. (°C):"
			Label_WTM_Temp.Text = "WTM Temp.(°C):"
		Else
            Label_DGM_Temp.Text = "DGM Temp. (°F):"
            Label_WTM_Temp.Text = "WTM Temp.(°F):"
		End If
		' InStr gives the match position, and Option Strict Off treats any nonzero position as
		' True. While one button offers "Compute", the other two step buttons and their recompute
		' buttons are hidden, so only the pending compute can be pressed.
		If InStr(Button_1.Text, "Compute") Then 
			Button_2.Visible = False
			Button_Recomp2.Visible = False
			Button_3.Visible = False
			Button_Recomp3.Visible = False
		End If
		If InStr(Button_2.Text, "Compute") Then 
			Button_1.Visible = False
			Button_Recomp1.Visible = False
			Button_3.Visible = False
			Button_Recomp3.Visible = False
		End If
		If InStr(Button_3.Text, "Compute") Then 
			Button_1.Visible = False
			Button_Recomp1.Visible = False
			Button_2.Visible = False
			Button_Recomp2.Visible = False
		End If
		' Once recompute for target 1 is offered, the next step button is shown again, and target
		' 3's button is shown only if that target has already finished.
		If (Button_Recomp1.Enabled = True) And (Button_Recomp1.Visible = True) Then 
			Button_2.Visible = True
			If b_Done_3 = True Then Button_3.Visible = True
		End If
		If Button_Recomp2.Visible = True Then Button_3.Visible = True
		If Button_Recomp3.Visible = True Then
			Button_1.Visible = True
			Button_2.Visible = True
		End If
		' Each "Get From" button is shown only while the next target's DGM start-volume box is
		' enabled.
		If TextBox_DGM_Vol_Start_2.Enabled = True Then
			Button_Get_From_1.Visible = True
		Else
			Button_Get_From_1.Visible = False
		End If

		If TextBox_DGM_Vol_Start_3.Enabled = True Then
			Button_Get_From_2.Visible = True
		Else
			Button_Get_From_2.Visible = False
		End If
		
		' Each validation delay counts down by one per tick and stops at zero; it never goes
		' negative.
		If Validate_Delay_1 <> 0 Then Validate_Delay_1 = Validate_Delay_1 - 1
		If Validate_Delay_2 <> 0 Then Validate_Delay_2 = Validate_Delay_2 - 1
		If Validate_Delay_3 <> 0 Then Validate_Delay_3 = Validate_Delay_3 - 1
		
        Dim sRTC As String
        ' Builds the clock text from the shared hour, minute and second strings, adding AM or PM
        ' only in 12-hour mode.
        sRTC = Gs_Hr & ":" & Gs_Min & ":" & Gs_Sec
        If Gb_Military_Time_Format = False Then
            If Gb_PM_Flag Then
                sRTC = sRTC & " PM"
            Else
                sRTC = sRTC & " AM"
            End If
        End If
        Lable_RTC.Text = sRTC


        ' Month-first dates come from the first eight characters of the inbound clock string,
        ' day-first dates from the last eight of Gs_Ddmmyy. A failing string call leaves the label
        ' blank.
        If Gb_dd_mm_yy = False Then
            Try
                Label_Date.Text = Microsoft.VisualBasic.Left(Gs_Inbound_RTC, 8)
            Catch ex As Exception
                Label_Date.Text = ""
            End Try

        Else
            Try
                Label_Date.Text = Microsoft.VisualBasic.Right(Gs_Ddmmyy, 8)
            Catch ex As Exception
                Label_Date.Text = ""
            End Try
        End If

		' Int(x + 0.5) rounds the converted barometer value half up, so 759.6 shows as 760 and
		' 759.4 as 759.
		Label_Baro.Text = Int(Conv_In2mm(Gd_U_Baro) + 0.5)
        Label_Baro_Inches.Text = Format4Two(CStr(Gd_U_Baro))
        ' Static locals keep their values between ticks, so totals and counts carry across the
        ' whole run. The elapsed seconds and completion flags are the form's fields, shared with
        ' the compute and re-test code.
        Static iSum_1 As Integer
        Static iCount_1 As Integer
		Static iSum_1_ As Integer
		Static iCount_1_ As Integer
		Static iSum_2_ As Integer
		Static iCount_2_ As Integer
		
		Static sElapse_old_sec As String
		Static m As Double
		Static iSum_2 As Integer
		Static iCount_2 As Integer
        Static iSum_3 As Integer
        Static iCount_3 As Integer
        Static iSum_3_ As Integer
        Static iCount_3_ As Integer
		Static i, j, k As Integer
		
		Static t, u As Double
		Static v, x As Single
		Static y As Double
		Static z As Integer
		Static iTarget_Sec_2 As Integer
		Static iTarget_Sec_3 As Integer

        ' Sets the window title only on the first tick after b_OneTime is raised, and only when a
        ' console name has been assigned.
        If b_OneTime = True Then
            b_OneTime = False
            If Gs_User_Assigned_Console_Name <> "" Then
                If Gi_Console_Type = 1 Then
                    Me.Text = "XC6000-Cal_Gas_Flow: " & Gs_User_Assigned_Console_Name
                Else
                    Me.Text = "XC-30B-Cal_Gas_Flow: " & Gs_User_Assigned_Console_Name
                End If
            End If
        End If
		' Disabling the timer here and re-enabling it at the end restarts the interval, so the
		' next tick comes one full interval after this tick's work.
		Timer_Cal.Enabled = False
		' In the odd steps (and 7) n counts ticks: after six increments the seventh tick resets it
		' and compares the saved reading m with the current side A encoder. If the reading
		' changed, Stop_Flow_DGM is called and m takes the new value.
		If iOp_Sequence = 1 Or iOp_Sequence = 3 Or iOp_Sequence = 5 Or iOp_Sequence = 7 Then
			If n > 5 Then
				n = 0
				If m <> Gd_U_Quad_A Then
					Stop_Flow_DGM()
					m = Gd_U_Quad_A
				End If
			Else
				n = n + 1
			End If
		End If
		
		' The handler itself only moves 2 to 3, 4 to 5 and 6 to 7; it never moves an odd step to
		' the next even step. Case 0 does nothing.
		Select Case iOp_Sequence
			Case 0
			' Runs on every tick while the sequence stays at 1, so the target 1 totals stay at
			' zero and the start-time labels follow the clock until sampling begins.
			Case 1
				If CheckBox_Time_Mode.Checked = True Then
					Label_TV.Text = "Time"
					Label_TV_Unit.Text = "min."
				Else
					Label_TV.Text = "Vol."
					Label_TV_Unit.Text = "Lit."
				End If
				iSum_1 = 0
				iCount_1 = 0
				iElapse_1 = 0
				iSum_1_ = 0
				iCount_1_ = 0
				
				Label_Time_Start_1.Text = Mid(Gs_Inbound_RTC, 12, 8)
				Label_Time_Start_1_.Text = Mid(Gs_Inbound_RTC, 12, 8)
			' Samples target 1 on each tick. Any exception inside the Try ends this tick's
			' sampling silently, but the completion check after it still runs.
			Case 2
				Try
					' The start temperature is taken only before the first sample of this step.
					If iCount_1 = 0 Then Label_DGM_Temp_Start_1.Text = Get_DGM_Temp_A
					If iCount_1_ = 0 Then Label_DGM_Temp_Start_1_.Text = Get_DGM_Temp_B
					' z is an Integer, so minutes times 60 is rounded on assignment: 2.5 minutes
					' gives a target of 150 seconds.
					z = CDbl(TextBox_TV.Text) * 60
					' The tick interval is set to 500 ms only while a target is being sampled.
					Timer_Cal.Interval = 500
					
					Label_Encoder_Vol_End_1.Text = Format4Three(Gd_U_Quad_A)
					iSum_1 = iSum_1 + Gi_U_Mass_A
                    iCount_1 = iCount_1 + 1

					Label_Encoder_Vol_End_1_.Text = Format4Three(Gd_U_Quad_B)
					iSum_1_ = iSum_1_ + Gi_U_Mass_B
                    iCount_1_ = iCount_1_ + 1

					' The running average is the sum over the sample count, rounded half up.
					' Samples of 1000, 1003 and 1004 give 3007 / 3 = 1002.33, shown as 1002.
					Label_Mass_Flow_Avg_1.Text = Int((iSum_1 / iCount_1) + 0.5)
					Label_Mass_Flow_Avg_1_.Text = Int((iSum_1_ / iCount_1_) + 0.5)
					
					Label_Time_End_1.Text = Mid(Gs_Inbound_RTC, 12, 8)
					Label_Time_End_1_.Text = Mid(Gs_Inbound_RTC, 12, 8)
					
					
					Label_DGM_Temp_End_1.Text = Get_DGM_Temp_A
					Label_DGM_Temp_End_1_.Text = Get_DGM_Temp_B
					
					
					' Elapsed seconds grow only when the last three characters of the inbound
					' clock string change. With 500 ms ticks this counts about one per clock
					' second, not per tick.
					If sElapse_old_sec <> Microsoft.VisualBasic.Right(Gs_Inbound_RTC, 3) Then
						sElapse_old_sec = Microsoft.VisualBasic.Right(Gs_Inbound_RTC, 3)
						iElapse_1 = iElapse_1 + 1
						Label_Elapsed_1.Text = Elapse_Format(iElapse_1)
						Label_Elapsed_1_.Text = Elapse_Format(iElapse_1)
					End If

					Label_Status.Text = " >>> Calibrating at  [" & Trim(TextBox_Target_1.Text) & "]  Lpm <<<" & vbCrLf
					Label_Status.ForeColor = Msg2_Color
					
					' Example for time mode: 5 minutes gives z = 300. After 120 elapsed seconds, i
					' = 180, shown with 60%. At zero or less the target completes.
					If CheckBox_Time_Mode.Checked = True Then
						i = z - iElapse_1
						If i <= 0 Then
							i = 0
							bCompleted_1 = True
							' Saving the current side A reading in m and setting n to 4 makes the
							' encoder watch compare on the third odd-step tick after the step
							' advances.
							m = Gd_U_Quad_A
							n = 4
						End If
						Label_Status.Text = Label_Status.Text & " Time Rem.:  " & Elapse_Format(i)
						Label_Status.Text = Label_Status.Text & " (" & Int(100 * (i / z)) & "%)"
					Else
						' Volume mode needs both sides: side A's remaining volume is checked
						' first, and only when it reaches zero is side B checked. The step
						' completes only when both have reached the target.
						t = CDbl(TextBox_TV.Text) - CDbl(Label_Encoder_Vol_End_1.Text)
						If t <= 0 Then
							t = 0
							u = CDbl(TextBox_TV.Text) - CDbl(Label_Encoder_Vol_End_1_.Text)
							If u <= 0 Then
								bCompleted_1 = True
								m = Gd_U_Quad_A
								n = 4
							Else
								y = 100 * (u / CDbl(TextBox_TV.Text))
								' The remaining-time estimate divides by side A's average mass
								' flow; the next two lines add up to 60 times v. Example: u = 2.5,
								' average 1000 gives v = 2.5, x = 30 + 120 = 150 seconds.
								v = u * 1000 / CInt(Label_Mass_Flow_Avg_1.Text)
								x = 60 * (v - Int(v))
								x = x + (Int(v) * 60)    'Convert to seconds
								Label_Status.Text = Label_Status.Text & "Wating for Side B to complete...." & vbCrLf
								Label_Status.Text = Label_Status.Text & "Side B Vol Rem.  " & Format4Three(u) & " L   (" & 100 - Int(y) & "%)"
								Label_Status.ForeColor = Msg3_Color
							End If
						Else
							' Example: target 10 with 2.5 remaining gives y = 25, so the status
							' shows 75% done.
							y = 100 * (t / CDbl(TextBox_TV.Text))
							v = t * 1000 / CInt(Label_Mass_Flow_Avg_1.Text)
							x = 60 * (v - Int(v))
							x = x + (Int(v) * 60)    'Convert to seconds
							Label_Status.Text = Label_Status.Text & " Est. Time Rem.  " & Elapse_Format(CInt(x)) & vbCrLf
							Label_Status.Text = Label_Status.Text & "           Vol Rem.  " & Format4Three(t) & " L   (" & 100 - Int(y) & "%)"
						End If
					End If
				Catch ex As Exception
				End Try
				
				' When target 1 is re-run after later targets were done, target 2's buttons are
				' shown again and target 3's are hidden.
				If bCompleted_1 = True Then
					If b_Done_2 = True Then
						Button_2.Visible = True
						Button_Recomp2.Visible = True
					End If
					If b_Done_3 = True Then
						Button_3.Visible = False
						Button_Recomp3.Visible = False
					End If
					' Moving to 3 starts target 2's reset on the next tick, while the form waits
					' for the user to enter target 1's end values and press Compute.
					iOp_Sequence = 3
					Button_1.Text = "Compute " & Trim(TextBox_Target_1.Text)
					TextBox_DGM_Vol_End_1.Enabled = True
					TextBox_DGM_Vol_End_1.BackColor = Active_Color
					TextBox_WTM_Vol_End_1.Enabled = True
					TextBox_WTM_Vol_End_1.BackColor = Active_Color
					TextBox_WTM_Temp_End_1.Enabled = True
					TextBox_WTM_Temp_End_1.BackColor = Active_Color
					
					TextBox_DGM_Vol_End_1_.Enabled = True
					TextBox_DGM_Vol_End_1_.BackColor = Active_Color
					TextBox_WTM_Vol_End_1_.Enabled = True
					TextBox_WTM_Vol_End_1_.BackColor = Active_Color
					TextBox_WTM_Temp_End_1_.Enabled = True
					TextBox_WTM_Temp_End_1_.BackColor = Active_Color
					Label_Status.Text = "Please fill in the next required fields, then press [Compute " & Trim(TextBox_Target_1.Text) & "]  button below.  This will also take you to " & vbCrLf & "Flow Target 2 >>"
					Label_Status.ForeColor = Msg1_Color
					Button_1.Visible = True
					Label_End_1.Text = "End"
					Label_End_1.ForeColor = Msg2_Color
					Label_End_1_.Text = "End"
					Label_End_1_.ForeColor = Msg2_Color
				End If
			' Marks target 1 as done and, like case 1, keeps resetting target 2's totals and start
			' time on every tick while the sequence stays at 3.
			Case 3
				b_Done_1 = True
				iSum_2 = 0
				iCount_2 = 0
				iElapse_2 = 0
				iSum_2_ = 0
				iCount_2_ = 0

				Label_Time_Start_2.Text = Mid(Gs_Inbound_RTC, 12, 8)
				Label_Time_Start_2_.Text = Mid(Gs_Inbound_RTC, 12, 8)
			' Same sampling as case 2 for target 2. Here the time target is kept in iTarget_Sec_2,
			' an Integer, so fractional seconds round on assignment.
			Case 4
                Try
                    If iCount_2 = 0 Then Label_DGM_Temp_Start_2.Text = Get_DGM_Temp_A()
                    If iCount_2_ = 0 Then Label_DGM_Temp_Start_2_.Text = Get_DGM_Temp_B()
                    iTarget_Sec_2 = CDbl(TextBox_TV.Text) * 60
                    Label_Encoder_Vol_End_2.Text = Format4Three(Gd_U_Quad_A)
                    iSum_2 = iSum_2 + Gi_U_Mass_A
                    iCount_2 = iCount_2 + 1

                    Label_Encoder_Vol_End_2_.Text = Format4Three(Gd_U_Quad_B)
                    iSum_2_ = iSum_2_ + Gi_U_Mass_B
                    iCount_2_ = iCount_2_ + 1

                    Label_Mass_Flow_Avg_2.Text = Int((iSum_2 / iCount_2) + 0.5)
                    Label_Mass_Flow_Avg_2_.Text = Int((iSum_2_ / iCount_2_) + 0.5)

                    Label_Time_End_2.Text = Mid(Gs_Inbound_RTC, 12, 8)
                    Label_Time_End_2_.Text = Mid(Gs_Inbound_RTC, 12, 8)

                    Label_DGM_Temp_End_2.Text = Get_DGM_Temp_A()
                    Label_DGM_Temp_End_2_.Text = Get_DGM_Temp_B()
                    If sElapse_old_sec <> Microsoft.VisualBasic.Right(Gs_Inbound_RTC, 3) Then
                        sElapse_old_sec = Microsoft.VisualBasic.Right(Gs_Inbound_RTC, 3)
                        iElapse_2 = iElapse_2 + 1
                        Label_Elapsed_2.Text = Elapse_Format(iElapse_2)
                        Label_Elapsed_2_.Text = Elapse_Format(iElapse_2)
                    End If
                    Label_Status.Text = " >>> Calibrating at  [" & Trim(TextBox_Target_2.Text) & "]  Lpm <<<" & vbCrLf
                    Label_Status.ForeColor = Msg2_Color

                    If CheckBox_Time_Mode.Checked = True Then
                        j = iTarget_Sec_2 - iElapse_2
                        If j <= 0 Then
                            j = 0
                            bCompleted_2 = True
                            m = Gd_U_Quad_A
                            n = 4
                        End If
                        Label_Status.Text = Label_Status.Text & " Time Rem.:  " & Elapse_Format(j)
                        Label_Status.Text = Label_Status.Text & " (" & Int(100 * (j / iTarget_Sec_2)) & "%)"
                    Else
                        ' Target 2's volume remaining is taken straight from the raw encoder
                        ' values, not from the rounded label text that targets 1 and 3 parse.
                        t = CDbl(TextBox_TV.Text) - (Gd_U_Quad_A)
                        If t <= 0 Then
                            t = 0
                            u = CDbl(TextBox_TV.Text) - (Gd_U_Quad_B)
                            If u <= 0 Then
                                bCompleted_2 = True
                                m = Gd_U_Quad_A
                                n = 4
                            Else
                                y = 100 * (u / CDbl(TextBox_TV.Text))
                                v = u * 1000 / CInt(Label_Mass_Flow_Avg_2.Text)
                                x = 60 * (v - Int(v))
                                x = x + (Int(v) * 60)    'Convert to seconds
                                Label_Status.Text = Label_Status.Text & "Wating for Side B to complete...." & vbCrLf
                                Label_Status.Text = Label_Status.Text & "Side B Vol Rem.  " & Format4Three(u) & " L  (" & 100 - Int(y) & "%)"
                                Label_Status.ForeColor = Msg3_Color
                            End If
                        Else

                            y = 100 * (t / CDbl(TextBox_TV.Text))
                            v = t * 1000 / CInt(Label_Mass_Flow_Avg_2.Text)
                            x = 60 * (v - Int(v))
                            x = x + (Int(v) * 60)    'Convert to seconds
                            Label_Status.Text = Label_Status.Text & " Est. Time Rem.  " & Elapse_Format(CInt(x)) & vbCrLf
                            Label_Status.Text = Label_Status.Text & "           Vol Rem.  " & Format4Three(t) & " L   (" & 100 - Int(y) & "%)"
                        End If
                    End If
                Catch ex As Exception
                End Try

                ' Unlike target 1, finishing target 2 does not change the visibility of the target
                ' 2 and target 3 re-test buttons.
                If bCompleted_2 = True Then
                    iOp_Sequence = 5
                    Button_2.Text = "Compute " & Trim(TextBox_Target_2.Text)
                    TextBox_DGM_Vol_End_2.Enabled = True
                    TextBox_DGM_Vol_End_2.BackColor = Active_Color
                    TextBox_WTM_Vol_End_2.Enabled = True
                    TextBox_WTM_Vol_End_2.BackColor = Active_Color
                    TextBox_WTM_Temp_End_2.Enabled = True
                    TextBox_WTM_Temp_End_2.BackColor = Active_Color

                    TextBox_DGM_Vol_End_2_.Enabled = True
                    TextBox_DGM_Vol_End_2_.BackColor = Active_Color
                    TextBox_WTM_Vol_End_2_.Enabled = True
                    TextBox_WTM_Vol_End_2_.BackColor = Active_Color
                    TextBox_WTM_Temp_End_2_.Enabled = True
                    TextBox_WTM_Temp_End_2_.BackColor = Active_Color
                    Label_Status.Text = "Please fill in the required fields, then press [Compute " & Trim(TextBox_Target_2.Text) & "]  button below.  This will also take you to" & vbCrLf & "Flow Target 3 >>"
                    Label_Status.ForeColor = Msg1_Color
                    Button_2.Visible = True
                    Label_End_2.Text = "End"
                    Label_End_2.ForeColor = Msg2_Color

                    Label_End_2_.Text = "End"
                    Label_End_2_.ForeColor = Msg2_Color
                End If
			' Marks target 2 as done and keeps target 3's totals at zero and its start time
			' current until sampling begins.
			Case 5
				b_Done_2 = True
				iSum_3 = 0
				iCount_3 = 0
				iElapse_3 = 0
				iSum_3_ = 0
				iCount_3_ = 0

				Label_Time_Start_3.Text = Mid(Gs_Inbound_RTC, 12, 8)
                Label_Time_Start_3_.Text = Mid(Gs_Inbound_RTC, 12, 8)
			' Same sampling as cases 2 and 4 for target 3, with its time target in iTarget_Sec_3.
			Case 6
                Try
                    If iCount_3 = 0 Then Label_DGM_Temp_Start_3.Text = Get_DGM_Temp_A
                    If iCount_3_ = 0 Then Label_DGM_Temp_Start_3_.Text = Get_DGM_Temp_B
                    iTarget_Sec_3 = CDbl(TextBox_TV.Text) * 60

                    Label_Encoder_Vol_End_3.Text = Format4Three(Gd_U_Quad_A)
                    iSum_3 = iSum_3 + Gi_U_Mass_A
                    iCount_3 = iCount_3 + 1

                    Label_Encoder_Vol_End_3_.Text = Format4Three(Gd_U_Quad_B)
                    iSum_3_ = iSum_3_ + Gi_U_Mass_B
                    iCount_3_ = iCount_3_ + 1

                    Label_Mass_Flow_Avg_3.Text = Int((iSum_3 / iCount_3) + 0.5)
                    Label_Mass_Flow_Avg_3_.Text = Int((iSum_3_ / iCount_3_) + 0.5)


                    Label_Time_End_3.Text = Mid(Gs_Inbound_RTC, 12, 8)
                    Label_Time_End_3_.Text = Mid(Gs_Inbound_RTC, 12, 8)
                    Label_DGM_Temp_End_3.Text = Get_DGM_Temp_A
                    Label_DGM_Temp_End_3_.Text = Get_DGM_Temp_B
                    If sElapse_old_sec <> Microsoft.VisualBasic.Right(Gs_Inbound_RTC, 3) Then
                        sElapse_old_sec = Microsoft.VisualBasic.Right(Gs_Inbound_RTC, 3)
                        iElapse_3 = iElapse_3 + 1
                        Label_Elapsed_3.Text = Elapse_Format(iElapse_3)
                        Label_Elapsed_3_.Text = Elapse_Format(iElapse_3)
                    End If

                    Label_Status.Text = " >>> Calibrating at  [" & Trim(TextBox_Target_3.Text) & "]  Lpm <<<" & vbCrLf
                    Label_Status.ForeColor = Msg2_Color
                    If CheckBox_Time_Mode.Checked = True Then
                        k = iTarget_Sec_3 - iElapse_3
                        If k <= 0 Then
                            k = 0
                            bCompleted_3 = True
                            m = Gd_U_Quad_A
                            n = 4
                        End If
                        Label_Status.Text = Label_Status.Text & " Time Rem.:  " & Elapse_Format(k)
                        Label_Status.Text = Label_Status.Text & " (" & Int(100 * (k / iTarget_Sec_3)) & "%)"
                    Else
                        t = CDbl(TextBox_TV.Text) - CDbl(Label_Encoder_Vol_End_3.Text)
                        If t <= 0 Then
                            t = 0
                            u = CDbl(TextBox_TV.Text) - CDbl(Label_Encoder_Vol_End_3_.Text)
                            If u <= 0 Then
                                bCompleted_3 = True
                                m = Gd_U_Quad_A
                                n = 4
                            Else
                                y = 100 * (u / CDbl(TextBox_TV.Text))
                                v = u * 1000 / CInt(Label_Mass_Flow_Avg_3.Text)
                                x = 60 * (v - Int(v))
                                x = x + (Int(v) * 60)    'Convert to seconds
                                Label_Status.Text = Label_Status.Text & "Wating for Side B to complete...." & vbCrLf
                                Label_Status.Text = Label_Status.Text & "Side B Vol Rem.  " & Format4Three(u) & " L  (" & 100 - Int(y) & "%)"
                                Label_Status.ForeColor = Msg3_Color
                            End If
                        Else
                            y = 100 * (t / CDbl(TextBox_TV.Text))
                            v = t * 1000 / CInt(Label_Mass_Flow_Avg_3.Text)
                            x = 60 * (v - Int(v))
                            x = x + (Int(v) * 60)    'Convert to seconds
                            Label_Status.Text = Label_Status.Text & " Est. Time Rem.  " & Elapse_Format(CInt(x)) & vbCrLf
                            Label_Status.Text = Label_Status.Text & "           Vol Rem.  " & Format4Three(t) & " L   (" & 100 - Int(y) & "%)"
                        End If
                    End If
                Catch ex As Exception
                End Try

                ' Finishing the last target hides targets 1 and 2 and their recompute buttons,
                ' leaving only target 3's Compute button.
                If bCompleted_3 = True Then
                    Button_1.Visible = False
                    Button_Recomp1.Visible = False

                    Button_2.Visible = False
                    Button_Recomp2.Visible = False
                    b_Done_3 = True
                    Button_3.Text = "Compute " & Trim(TextBox_Target_3.Text)
                    TextBox_DGM_Vol_End_3.Enabled = True
                    TextBox_DGM_Vol_End_3.BackColor = Active_Color
                    TextBox_WTM_Vol_End_3.Enabled = True
                    TextBox_WTM_Vol_End_3.BackColor = Active_Color
                    TextBox_WTM_Temp_End_3.Enabled = True
                    TextBox_WTM_Temp_End_3.BackColor = Active_Color

                    TextBox_DGM_Vol_End_3_.Enabled = True
                    TextBox_DGM_Vol_End_3_.BackColor = Active_Color
                    TextBox_WTM_Vol_End_3_.Enabled = True
                    TextBox_WTM_Vol_End_3_.BackColor = Active_Color
                    TextBox_WTM_Temp_End_3_.Enabled = True
                    TextBox_WTM_Temp_End_3_.BackColor = Active_Color
                    Label_Status.Text = "Please fill in the required fields, then press [Compute " & Trim(TextBox_Target_3.Text) & "]  button below.  This will complete the calibration!"
                    Label_Status.ForeColor = Msg1_Color
                    Button_3.Visible = True
                    Label_End_3.Text = "End"
                    Label_End_3.ForeColor = Msg2_Color
                    Label_End_3_.Text = "End"
                    Label_End_3_.ForeColor = Msg2_Color
                    ' Sequence 7 has no case of its own, so later ticks run only the shared
                    ' display updates and the encoder watch.
                    iOp_Sequence = 7
                End If
		End Select
		' The timer is re-enabled even after a sampling error, because the Try blocks catch every
		' exception from the sampling code.
		Timer_Cal.Enabled = True
	End Sub
End Class
