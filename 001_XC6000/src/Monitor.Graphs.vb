' Refreshes the monitor screen on each Timer_Graph_Update tick from shared global run state:
' countdown text, a blinking barometer warning, alarm delay, button enablement, unit labels,
' heater status and the flow target. It then calls Draw_Ther to paint two vertical bar gauges for
' mass flow A and B. The tick must set b_Over_A and b_Over_B before Draw_Ther runs, because
' Draw_Ther reads those flags to pin an over-range bar to full scale and blink it. Each bar is
' built column by column through Draw_Ther_Line. Most click handlers only store a help key in
' Gs_Help and then raise Gb_Screen_Help.
Imports System.Threading
Partial Public Class Monitor
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The tick resets its own interval further down, so the blink rates of the barometer warning
	''' and the over-range bars follow the run state. Static locals keep their values from one tick
	''' to the next.
	''' </summary>
	Private Sub Timer_Graph_Update_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Graph_Update.Tick
		' Flips on every tick while the barometer reading is out of range, so the error box shows
		' on one tick and hides on the next.
		Static b_Toggle As Boolean
		' Holds the unit flag seen on the previous tick. It starts False, so if Gb_English_Unit is
		' True on the first tick, the labels are rebuilt once.
		Static v_English_Unit As Boolean

		'Display remaining time before auto pause
		Dim l_Pause_Time As Long = Gl_Auto_UN_Pause_Count_Down - 1
		' The resume countdown shows only while paused, in auto-pause-only mode, with time left
		' after subtracting one. For example, a countdown of 1 gives 0 and falls through to the
		' auto-pause branches instead.
		If (Gi_Inbound(27) = TS_ServerToClientTsIndex.mcstPaused) And (Gb_Auto_Pause_ONLY_Flag) And (l_Pause_Time > 0) Then
			Label_Auto_Pause.Text = "Auto RESUME: " & Format_DHMS(l_Pause_Time)
		ElseIf Gl_Auto_Pause_Count_Down > 0 Then
			Label_Auto_Pause.Text = "Auto Pause: " & Format_DHMS(Gl_Auto_Pause_Count_Down)
		Else
			Label_Auto_Pause.Text = "Auto Pause: ?"
		End If

		' Out-of-range pressure makes the error box blink, one visibility change per tick. A
		' reading inside the limits hides the box at once, whatever state b_Toggle is in.
		If Gd_U_Baro < Gi_Baro_Inch_Limit_Lo Or Gd_U_Baro > Gi_Baro_Inch_Limit_Hi Then
			If b_Toggle Then
				b_Toggle = False
				TextBox_Baro_Error.Visible = True
			Else
				b_Toggle = True
				TextBox_Baro_Error.Visible = False
			End If
		Else
			TextBox_Baro_Error.Visible = False
		End If

		' End stops the whole application immediately, so nothing later in this tick runs.
		If Gb_End Then
			End
		End If

		Check_4_Test_Pause()

		' Relabels only when the unit setting has changed since the last tick, not on every tick.
		If v_English_Unit <> Gb_English_Unit Then
			v_English_Unit = Gb_English_Unit
			English_Metric_Labelings()
		End If

		' We are in post leak test, immediately after a run, Don't show this control.
		If Gi_Inbound(66) > 0 And Gi_Inbound(66) < 9999 And (Button_Run.Text <> "Post-Leak Test") Then 'alarm delay
			' The delay shows only for values 1 through 9998. Zero, 9999 and the Post-Leak Test
			' state all hide it.
			Label_Alarm_Delay.Text = "Alarm Delay: " & CStr(Gi_Inbound(66))
			Label_Alarm_Delay.Visible = True
		Else
			Label_Alarm_Delay.Visible = False
		End If

		'constant profile
		If Gs_Profile(71) = "Constant" Then
			' View-only mode sets this group visible again later in the same tick, so in that mode
			' this hiding does not hold.
			GroupBox_Ext_Stack_Flow.Visible = False
			Label_CF_Val.Text = Gs_Profile(PRO_TARGET_FLOW) & " CCM"
		End If

		If Gi_Inbound(27) = TS_ServerToClientTsIndex.mcstRunning Then
			' Adjusting is allowed only while the run state is Running.
			Button_Adjust.Enabled = True
		Else
			Button_Adjust.Enabled = False
		End If

		If Gi_Inbound(27) = TS_ServerToClientTsIndex.mcstBaseline Then
			' Baseline slows the refresh to once a second. Every other state refreshes about three
			' times a second.
			Timer_Graph_Update.Interval = 1000
		Else
			Timer_Graph_Update.Interval = 333
		End If

		' Uses the same halving that Draw_Ther applies. A raw 2002 gives 1001 and sets the flag,
		' while 2000 gives exactly 1000 and does not.
		If Gi_U_Mass_A / 2 > 1000 Then
			b_Over_A = True
		Else
			b_Over_A = False
		End If
		If Gi_U_Mass_B / 2 > 1000 Then
			b_Over_B = True
		Else
			b_Over_B = False
		End If

		' Must follow the flag updates above, since Draw_Ther reads b_Over_A and b_Over_B rather
		' than computing them itself.
		Draw_Ther((Gi_U_Mass_A), CInt(Gi_U_Mass_B))

		' In the idle state there is no run, so the maximum-observed labels are hidden.
		If Gi_Inbound(27) = TS_ServerToClientTsIndex.mcstIdle Then 'ambient
			Label_Max_Obsed_1.Visible = False
			Label_Max_Obsed_2.Visible = False
			Label_Vac_MAX_A.Visible = False
			Label_Vac_MAX_B.Visible = False

		Else
			Label_Max_Obsed_1.Visible = True
			Label_Max_Obsed_2.Visible = True
			Label_Vac_MAX_A.Visible = True
			Label_Vac_MAX_B.Visible = True

		End If

		If Button_Run.Enabled = True And (Button_Run.Text <> "Post-Leak Test") Then
			' This tick only ever enables End Run; no branch here disables it.
			Button_End_Run.Enabled = True
		End If
		'Renable end button
		If InStr(Label_Stat.Text, "PAUSE") <> 0 Then
			' Any status text that contains PAUSE re-enables End Run, even in the Post-Leak Test
			' case the check above excludes.
			Button_End_Run.Enabled = True
		End If

		If b_OneTime = True Then
			' Clearing the flag first means the console name is copied into the title only once,
			' on the first tick that sees b_OneTime.
			b_OneTime = False
			If Gs_User_Assigned_Console_Name <> "" Then
				Me.Text = Gs_User_Assigned_Console_Name
			End If
		End If

		If Gb_Heater_Enabled = True Then
			Label_Heater_Status.Text = "ON"
			Label_Heater_Status.ForeColor = System.Drawing.Color.DarkGreen
			Label_Heater_Status.BackColor = System.Drawing.Color.White
		Else
			Label_Heater_Status.Text = "OFF"
			Label_Heater_Status.ForeColor = System.Drawing.Color.Red
			Label_Heater_Status.BackColor = System.Drawing.Color.Yellow
		End If

		' View-only consoles hide both run controls so they cannot start or end a run.
		If Gb_Monitor_View_ONLY Then
			Button_Run.Visible = False
			Button_End_Run.Visible = False
		Else
			Button_Run.Visible = True
			Button_End_Run.Visible = True
		End If

		If Gb_Monitor_View_ONLY Then
			GroupBox_Ext_Stack_Flow.Visible = True
			GroupBox_Ext_MAC.Visible = True
		Else
			If Gb_Using_External_MAC Then
				GroupBox_Ext_MAC.Visible = True
			Else
				GroupBox_Ext_MAC.Visible = True
			End If

			If Gb_Ext_Flow_Relay_Energized Then
				' An energized relay means current input, so the selector reads mA; otherwise it
				' reads Volt.
				RadioButton_Flow_VA.Text = "mA"
			Else
				RadioButton_Flow_VA.Text = "Volt"
			End If

			If Gb_Ext_MAC_Relay_Energized Then
				RadioButton_MAC_VA.Text = "mA"
			Else
				RadioButton_MAC_VA.Text = "Volt"
			End If
		End If


		If Gb_External_Flow_Input_Linear Then
			Label_Linear_Input.Text = "*Linear Input"
		Else
			Label_Linear_Input.Text = "*Non-Linear Input"
		End If

		' Maintain Flow.
		If Gb_First_into_Monitor_Scr Then
			' On first entry the displayed target is copied as-is. Afterwards it shows the moving
			' target plus the manual adjustment.
			Label_Maintain.Text = Label_Target.Text
		Else
			Label_Maintain.Text = CStr(Gi_Moving_Target_Mass_Flow + Gi_Flow_Target_Adj_)
		End If
		If Gb_Override_Proportional Then
			Label_Man_Changed.Visible = True
		Else
			Label_Man_Changed.Visible = False
		End If

	End Sub
	''' <summary>
	''' Paints the two flow gauges directly on the form. Each value is clamped at zero and halved,
	''' then pinned to 1000 when the matching over-range flag is set. The value is mapped to a fill
	''' height between y 77 and 233 and drawn as five shaded one-pixel columns per tube. The static
	''' gauge colors are reset on every call because a blinking call overwrites them with
	''' Go_Over_Range_Color. Because the drawing uses CreateGraphics rather than the Paint event, a
	''' form repaint erases the bars until the next tick redraws them.
	''' </summary>
	Sub Draw_Ther(ByVal i_Value_A As Integer, ByVal i_Value_B As Integer)
		Static o_THer_Red As Color = Color.FromArgb(255, 255, 204)
		Static o_THer_N1 As Color = Color.FromArgb(183, 153, 205)
		Static o_THer_N2 As Color = Color.FromArgb(155, 113, 185)
		Static o_THer_N3 As Color = Color.FromArgb(103, 40, 150)
		Static o_THer_N4 As Color = Color.FromArgb(75, 0, 130)
		Static o_THer_B1 As Color = Color.FromArgb(179, 195, 243)
		Static o_THer_B2 As Color = Color.FromArgb(149, 171, 238)
		Static o_THer_B3 As Color = Color.FromArgb(95, 129, 230)
		Static o_THer_B4 As Color = Color.FromArgb(65, 105, 225)
		Static o_Over_range_Color As Color = Color.FromArgb(230, 230, 230)
		Static o_Over_range_Color1 As Color = Color.FromArgb(220, 200, 200)
		Static o_Over_range_Color2 As Color = Color.FromArgb(202, 202, 202)
		Static o_Over_range_Color3 As Color = Color.FromArgb(192, 192, 192)
		Static b_Blink As Boolean

		' Flips on every call, so an over-range bar alternates between its normal shades and the
		' over-range color on successive ticks.
		If b_Blink Then
			b_Blink = False

		Else
			b_Blink = True

		End If


		' While flow alarm A is active with blinking enabled, the label background is left to the
		' alarm logic. Otherwise it is reset to its normal color on each call.
		If Gb_Al_Flow_A And b_Alarm_Blinker_Enabled Then
		Else
			Label_MassFlow_A.BackColor = Color.LavenderBlush
		End If
		' Restores the normal shades that a previous blinking call may have replaced.
		o_THer_N1 = Color.FromArgb(183, 153, 205)
		o_THer_N2 = Color.FromArgb(155, 113, 185)
		o_THer_N3 = Color.FromArgb(103, 40, 150)
		o_THer_N4 = Color.FromArgb(75, 0, 130)
		' Negative readings are treated as an empty gauge.
		If i_Value_A < 0 Then
			i_Value_A = 0
		End If
		' CInt rounds halves to even, so a raw 3 gives 2 and a raw 5 also gives 2.
		i_Value_A = CInt(i_Value_A / 2)
		If b_Over_A Then

			' Full scale. On blink-on calls all four shades and the label background turn to the
			' over-range color.
			i_Value_A = 1000
			If b_Blink = True Then
				o_THer_N1 = Go_Over_Range_Color
				o_THer_N2 = Go_Over_Range_Color
				o_THer_N3 = Go_Over_Range_Color
				o_THer_N4 = Go_Over_Range_Color
				If Gb_Al_Flow_A And b_Alarm_Blinker_Enabled Then
				Else
					Label_MassFlow_A.BackColor = Go_Over_Range_Color
				End If
			End If
		End If

		' Mirrors the tube A handling, using alarm B and its own normal background.
		If Gb_Al_Flow_B And b_Alarm_Blinker_Enabled Then
		Else
			Label_MassFlow_B.BackColor = Color.AliceBlue
		End If
		' Restores tube B's normal shades for the same reason as tube A.
		o_THer_B1 = Color.FromArgb(179, 195, 243)
		o_THer_B2 = Color.FromArgb(149, 171, 238)
		o_THer_B3 = Color.FromArgb(95, 129, 230)
		o_THer_B4 = Color.FromArgb(65, 105, 225)
		If i_Value_B < 0 Then
			i_Value_B = 0
		End If
		' Same half-to-even rounding as tube A.
		i_Value_B = CInt(i_Value_B / 2)

		If b_Over_B Then
			i_Value_B = 1000
			If b_Blink = True Then


				o_THer_B1 = Go_Over_Range_Color
				o_THer_B2 = Go_Over_Range_Color
				o_THer_B3 = Go_Over_Range_Color
				o_THer_B4 = Go_Over_Range_Color
				If Gb_Al_Flow_B And b_Alarm_Blinker_Enabled Then
				Else
					Label_MassFlow_B.BackColor = Go_Over_Range_Color
				End If
			End If
		End If

		'Put back for flow ----------------------------------------------------
		Dim i_Lenght, i_Lenght_B As Integer
		' Maps 0 to 1000 onto a fill top from y 233 up to 77. For example, 1000 gives 77 (full), 0
		' gives 233 (empty), and 500 gives 77 plus CInt(78.5), which rounds to 78, so 155.
		i_Lenght = 77 + CInt(((1000 - i_Value_A) * 0.156) + 0.5)
		i_Lenght_B = 77 + CInt(((1000 - i_Value_B) * 0.156) + 0.5)

		' Each column is drawn in two parts: the filled part from the computed top down to 233 in
		' the gauge color, and the empty part from 77 to just above it in gray. Columns 677 to 681
		' use darker shades in turn to give the tube a rounded look.
		myPen = New Pen(o_THer_N1, 1)
		Draw_Ther_Line(myPen, 677, i_Lenght, 677, 233)

		myPen = New Pen(o_Over_range_Color, 1)
		Draw_Ther_Line(myPen, 677, 77, 677, i_Lenght - 1)

		myPen = New Pen(o_THer_N2, 1)
		Draw_Ther_Line(myPen, 678, i_Lenght, 678, 233)

		myPen = New Pen(o_Over_range_Color, 1)
		Draw_Ther_Line(myPen, 678, 77, 678, i_Lenght - 1)

		myPen = New Pen(o_THer_N3, 1)
		Draw_Ther_Line(myPen, 679, i_Lenght, 679, 233)

		myPen = New Pen(o_Over_range_Color1, 1)
		Draw_Ther_Line(myPen, 679, 77, 679, i_Lenght - 1)

		myPen = New Pen(o_THer_N4, 1)
		Draw_Ther_Line(myPen, 680, i_Lenght, 680, 233)

		myPen = New Pen(o_Over_range_Color2, 1)
		Draw_Ther_Line(myPen, 680, 77, 680, i_Lenght - 1)

		myPen = New Pen(o_THer_N4, 1)
		Draw_Ther_Line(myPen, 681, i_Lenght, 681, 233)

		myPen = New Pen(o_Over_range_Color3, 1)
		Draw_Ther_Line(myPen, 681, 77, 681, i_Lenght - 1)

		'Tube B

		myPen = New Pen(o_THer_B1, 1)
		' Tube B uses columns 749 to 753 with the same two-part scheme and shading order as tube
		' A.
		Draw_Ther_Line(myPen, 749, i_Lenght_B, 749, 233)

		myPen = New Pen(o_Over_range_Color, 1)
		Draw_Ther_Line(myPen, 749, 77, 749, i_Lenght_B - 1)


		myPen = New Pen(o_THer_B2, 1)
		Draw_Ther_Line(myPen, 750, i_Lenght_B, 750, 233)

		myPen = New Pen(o_Over_range_Color, 1)
		Draw_Ther_Line(myPen, 750, 77, 750, i_Lenght_B - 1)

		myPen = New Pen(o_THer_B3, 1)
		Draw_Ther_Line(myPen, 751, i_Lenght_B, 751, 233)

		myPen = New Pen(o_Over_range_Color1, 1)
		Draw_Ther_Line(myPen, 751, 77, 751, i_Lenght_B - 1)

		myPen = New Pen(o_THer_B4, 1)
		Draw_Ther_Line(myPen, 752, i_Lenght_B, 752, 233)

		myPen = New Pen(o_Over_range_Color2, 1)
		Draw_Ther_Line(myPen, 752, 77, 752, i_Lenght_B - 1)

		myPen = New Pen(o_THer_B4, 1)
		Draw_Ther_Line(myPen, 753, i_Lenght_B, 753, 233)

		myPen = New Pen(o_Over_range_Color3, 1)
		Draw_Ther_Line(myPen, 753, 77, 753, i_Lenght_B - 1)


		Exit Sub


	End Sub
	''' <summary>
	''' Creates and disposes a Graphics object for each line. It also disposes the pen it is given,
	''' which is why Draw_Ther creates a fresh Pen before every call and must not reuse one
	''' afterwards.
	''' </summary>
	Private Sub Draw_Ther_Line(ByVal o_Pen As Pen, ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer)
		Using o_Graphics As Graphics = CreateGraphics()
			o_Graphics.DrawLine(o_Pen, x1, y1, x2, y2)
		End Using
		o_Pen.Dispose()
	End Sub
	''' <summary>
	''' Unlike the help handlers, this click sets the stack temperature bypass, and only when the
	''' profile is Constant.
	''' </summary>
	Private Sub Label24_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label24.Click
		If Gs_Profile(71) = "Constant" Then
			b_By_Pass_Stack_Temperature = True
		End If
	End Sub
	Private Sub Label_Max_Obsed_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Max_Obsed_1.Click
		' The screen name plus a key is stored before the help flag is raised, so the key is
		' already in place when the flag is set.
		Gs_Help = sScreenName & "Label_Max_Obsed_1_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Max_Obsed_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Max_Obsed_2.Click
		' Uses the Max_Obsed_1 key, so both max-observed labels show the same help topic.
		Gs_Help = sScreenName & "Label_Max_Obsed_1_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Vac_Unit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Vac_Unit.Click
		Gs_Help = sScreenName & "Label_Vac_Unit_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Porportional_Valves_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Porportional_Valves.Click
		Gs_Help = sScreenName & "Label_Porportional_Valves_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Console_Temp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Console_Temp.Click
		Gs_Help = sScreenName & "Label_Console_Temp_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Dry_Gas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Dry_Gas.Click
		Gs_Help = sScreenName & "Label_Dry_Gas_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Dry_Gas_Unit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Dry_Gas_Unit.Click
		' The unit label shares the Dry Gas help topic.
		Gs_Help = sScreenName & "Label_Dry_Gas_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Stack_Flow__Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Stack_Flow_.Click
		Gs_Help = sScreenName & "Label_Stack_Flow__Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Per__Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Per_.Click
		Gs_Help = sScreenName & "Label_Per__Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Delta__Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Delta_.Click
		Gs_Help = sScreenName & "Label_Delta__Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Base_Line__Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Base_Line_.Click
		Gs_Help = sScreenName & "Label_Base_Line__Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Man_Changed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Man_Changed.Click
		Gs_Help = sScreenName & "Label_Man_Changed_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Alarm_Delay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Alarm_Delay.Click
		Gs_Help = sScreenName & "Label_Alarm_Delay_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Mass_Flow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Mass_Flow.Click
		Gs_Help = sScreenName & "Label_Mass_Flow_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_External_Input_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_External_Input.Click
		Gs_Help = sScreenName & "Label_External_Input_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub PictureBox_Connection_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox_Connection.Click
		Gs_Help = sScreenName & "PictureBox_Connection_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Target__Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Target_.Click
		Gs_Help = sScreenName & "Label_Target__Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Delta_P_Over_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Delta_P_Over.Click
		Gs_Help = sScreenName & "Label_Delta_P_Over_Click"
		Gb_Screen_Help = True
	End Sub

	Private Sub Button_Help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Help.Click
		' The button toggles help mode. Only entering the mode stores a key and raises the flag;
		' leaving it just restores the button's look.
		If bHelp_Flag Then
			bHelp_Flag = False
			Button_Help.BackColor = System.Drawing.Color.Honeydew
			Button_Help.Text = "Help"
		Else
			bHelp_Flag = True
			Button_Help.BackColor = System.Drawing.Color.Orange
			Button_Help.Text = "Exit Help"
			Gs_Help = sScreenName & "Button_Help_Me_Click"
			Gb_Screen_Help = True
		End If

	End Sub

	Private Sub Label_Pitot_Tube_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Pitot_Tube.Click
		Gs_Help = sScreenName & "Label_Pitot_Tube_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Stack_Flow_Unit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Stack_Flow_Unit.Click
		' Clicks are ignored while the unit label is hidden.
		If Label_Stack_Flow_Unit.Visible = False Then Exit Sub

		Gs_Help = sScreenName & "Label_Stack_Flow_Unit_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Dry_Gas_Start_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Dry_Gas_Start.Click
		Gs_Help = sScreenName & "Label_Dry_Gas_Start_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Start_DGM_A_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Start_DGM_A.Click
		' The DGM A and B start labels and two numbered labels all share the Dry Gas Start help
		' topic.
		Gs_Help = sScreenName & "Label_Dry_Gas_Start_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Start_DGM_B_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Start_DGM_B.Click
		Gs_Help = sScreenName & "Label_Dry_Gas_Start_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label34_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label34.Click
		Gs_Help = sScreenName & "Label_Dry_Gas_Start_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label44_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label44.Click
		Gs_Help = sScreenName & "Label_Dry_Gas_Start_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Gas_Counter_A_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Gas_Counter_A.Click
		Gs_Help = sScreenName & "Label_Gas_Counter_A_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Gas_Counter_b_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Gas_Counter_b.Click
		' The key uses an uppercase B even though the handler and control names use a lowercase b.
		Gs_Help = sScreenName & "Label_Gas_Counter_B_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Maintain__Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Maintain_.Click
		Gs_Help = sScreenName & "Label_Maintain__Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_Maintain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_Maintain.Click
		' Both Maintain labels share one help key.
		Gs_Help = sScreenName & "Label_Maintain__Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_DGM_Temp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_DGM_Temp.Click
		Gs_Help = sScreenName & "Label_DGM_Temp_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_TC_Gas_A_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_TC_Gas_A.Click
		' The two gas thermocouple labels share the DGM temperature help topic.
		Gs_Help = sScreenName & "Label_DGM_Temp_Click"
		Gb_Screen_Help = True
	End Sub
	Private Sub Label_TC_Gas_B_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label_TC_Gas_B.Click
		Gs_Help = sScreenName & "Label_DGM_Temp_Click"
		Gb_Screen_Help = True
	End Sub

	Private Sub Button_Why_Paused_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Why_Paused.Click

		' A new dialog is created on each click. ShowDialog blocks this handler until the user
		' closes it.
		Dim oForm As New Test_Paused

		' Display the form at the center of the screen.
		oForm.StartPosition = FormStartPosition.CenterScreen

		' Focus the form on the screen.
		oForm.Focus()

		' Display the form.
		oForm.ShowDialog()

	End Sub


End Class
