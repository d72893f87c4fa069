''' <summary>
''' Lets the user change the heater setpoint, a flow offset, the remaining time, the flow control
''' type and which active alarms to disable. The setpoint can be the profile default, an absolute
''' value, or an offset from the stack temperature. Load fills the controls from globals and profile
''' fields. A timer refreshes the flow estimate, the target labels and the Return button. Each Apply
''' button validates its own inputs and sends one numbered command through SendBlock; the alarm
''' choices go through moComm as a string of 0s and 1s. A help mode, shared by all handlers, turns
''' clicks into help topics named sScreenName plus a handler name.
''' </summary>
Public Class Adjust
    ''' <summary>
    ''' Countdown in timer ticks. Each apply-style click sets it to RETURN_BUTTON_VISIBLE_DELAY, and
    ''' Timer_Adjust_Tick keeps Button_Return hidden until it reaches zero, so Return reappears 15
    ''' ticks after the last such click.
    ''' </summary>
    Dim iReturn_Button_Visible As Integer = 0
    Const RETURN_BUTTON_VISIBLE_DELAY As Integer = 15
    ''' <summary>
    ''' Set by any alarm checkbox change. Cleared at the end of Load and by
    ''' Button_Dis_Act_Alrms_Click. While it is True, Button_Return_Click asks for confirmation
    ''' before leaving.
    ''' </summary>
    Dim b_Changed_Alarm_Flag As Boolean = False

    ''' <summary>
    ''' Prefix for every help key written to Gs_Help, so each topic reads as this screen's name
    ''' followed by a handler or control name.
    ''' </summary>
    Dim sScreenName As String = "Adjust\"
    ''' <summary>
    ''' True while help mode is on. In that mode the action handlers only post a help topic and do
    ''' not act.
    ''' </summary>
    Dim bHelp_Flag As Boolean = False
    ''' <summary>
    ''' Enabled states of the six action buttons, at indexes 0 to 5. They are saved when help mode
    ''' starts and restored when it ends.
    ''' </summary>
    Dim mButton_Enable(8) As Boolean
    ''' <summary>
    ''' Visible states of the same six buttons, using the same index order as mButton_Enable.
    ''' </summary>
    Dim mButton_Visible(8) As Boolean

    Private Sub Adjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts the offset box at the current flow offset. That assignment raises
        ' TextBox_Flow_Adj_TextChanged once.
        TextBox_Flow_Adj.Text = Gi_Flow_Target_Adj_
        If Gb_English_Unit = True Then
            Label_Relative.Text = "°F"
            Label_Absolute.Text = "°F"
            Label_Temp_Default.Text &= "°F"
            ' This assignment replaces the text the line above appended to, so the label shows
            ' only the setpoint with its unit.
            Label_Temp_Default.Text = Gi_Heat_Set_Temp_ & "°F"
        Else
            Label_Relative.Text = "°C"
            Label_Absolute.Text = "°C"
            Label_Temp_Default.Text &= "°C"
            ' The metric display rounds half up: a converted value of 121.6 gives Int(122.1) =
            ' 122.
            Label_Temp_Default.Text = Int(Conv_F2C(Gi_Heat_Set_Temp_) + 0.5) & "°C"
        End If
        ' The preselected mode is chosen in this order. Default wins if the current setpoint
        ' equals the profile heater temperature. Otherwise relative is chosen if the bias is 1 to
        ' 99. Otherwise absolute. A bias of 0, or of 100 or more, therefore lands on absolute.
        If Gi_Heat_Set_Temp_ = CInt(Gs_Profile(PRO_HEATER_TEMPERATURE)) Then
            RadioButton_Temp_Default.Checked = True
            If Gb_English_Unit = True Then
                Label_Temp_Default.Text = Gi_Heat_Set_Temp_ & "°F"
            Else
                Label_Temp_Default.Text = Int(Conv_F2C(Gi_Heat_Set_Temp_) + 0.5) & "°C"
            End If

        ElseIf Gi_Heat_Bias_Temp_ < 100 And Gi_Heat_Bias_Temp_ > 0 Then
            RadioButton_Temp_Relative.Checked = True
            TextBox_Temp_Relative.Enabled = True
            If Gb_English_Unit = True Then
                TextBox_Temp_Relative.Text = Gi_Heat_Bias_Temp_
            Else
                ' The English branch shows the bias as stored, and the metric branch divides it by
                ' 1.8 and rounds. A bias of 20 shows as Int(11.11 + 0.5) = 11.
                TextBox_Temp_Relative.Text = Int(Gi_Heat_Bias_Temp_ / 1.8 + 0.5)
            End If
        Else
            RadioButton_Temp_Absolute.Checked = True
            TextBox_Temper_Absolute.Enabled = True
            If Gb_English_Unit = True Then
                TextBox_Temper_Absolute.Text = Gi_Heat_Set_Temp_
            Else
                TextBox_Temper_Absolute.Text = Int(Conv_F2C(Gi_Heat_Set_Temp_) + 0.5)
            End If
        End If
        ' The length caps are 3 characters for the relative offset, which leaves room for a minus
        ' sign and two digits, 3 for the absolute setpoint and 4 for the flow adjustment, which
        ' leaves room for a minus sign and three digits.
        TextBox_Temp_Relative.MaxLength = 3
        TextBox_Temper_Absolute.MaxLength = 3
        TextBox_Flow_Adj.MaxLength = 4

        ' Each alarm checkbox is disabled when its profile field (42 through 48) reads DISABLE at
        ' the given member position; otherwise it mirrors its global flag. The positions differ
        ' per field: 4, 4, 3, 3, 4, 4 and 5. A disabled box keeps its initial Checked value, and
        ' Button_Dis_Act_Alrms_Click still sends that value.
        If Get_Member(Gs_Profile(42), 4) = "DISABLE" Then
            CheckBox_AL_OR_Flow_Tol.Enabled = False
        Else
            If Gb_AL_OR_Flow_Tol Then
                CheckBox_AL_OR_Flow_Tol.Checked = True
            Else
                CheckBox_AL_OR_Flow_Tol.Checked = False
            End If
        End If

        If Get_Member(Gs_Profile(43), 4) = "DISABLE" Then
            CheckBox_AL_OR_Vac_Hi.Enabled = False
        Else
            If Gb_AL_OR_Vac_Hi Then
                CheckBox_AL_OR_Vac_Hi.Checked = True
            Else
                CheckBox_AL_OR_Vac_Hi.Checked = False
            End If
        End If

        If Get_Member(Gs_Profile(44), 3) = "DISABLE" Then
            CheckBox_AL_OR_Modbus.Enabled = False
        Else
            If Gb_AL_OR_Modbus Then
                CheckBox_AL_OR_Modbus.Checked = True
            Else
                CheckBox_AL_OR_Modbus.Checked = False
            End If
        End If

        If Get_Member(Gs_Profile(45), 3) = "DISABLE" Then
            CheckBox_Gb_AL_OR_Cur_Loop.Enabled = False
        Else
            If Gb_AL_OR_Cur_Loop Then
                CheckBox_Gb_AL_OR_Cur_Loop.Checked = True
            Else
                CheckBox_Gb_AL_OR_Cur_Loop.Checked = False
            End If
        End If

        If Get_Member(Gs_Profile(46), 4) = "DISABLE" Then
            CheckBox_AL_OR_Trap_Probe_Temp.Enabled = False
        Else
            If Gb_AL_OR_Trap_Probe_Temp Then
                CheckBox_AL_OR_Trap_Probe_Temp.Checked = True
            Else
                CheckBox_AL_OR_Trap_Probe_Temp.Checked = False
            End If
        End If

        If Get_Member(Gs_Profile(47), 4) = "DISABLE" Then
            CheckBox_AL_OR_Chiller_Temp.Enabled = False
        Else
            If Gb_AL_OR_Chiller_Temp Then
                CheckBox_AL_OR_Chiller_Temp.Checked = True
            Else
                CheckBox_AL_OR_Chiller_Temp.Checked = False
            End If
        End If

        If Get_Member(Gs_Profile(48), 5) = "DISABLE" Then
            CheckBox_AL_OR_Aux_Temp.Enabled = False
        Else
            If Gb_AL_OR_Aux_Temp Then
                CheckBox_AL_OR_Aux_Temp.Checked = True
            Else
                CheckBox_AL_OR_Aux_Temp.Checked = False
            End If
        End If
        ' Setting Checked above fires the CheckedChanged handlers, which set this flag. Clearing
        ' it here stops Return from prompting when the user changed nothing.
        b_Changed_Alarm_Flag = False
    End Sub

    ''' <summary>
    ''' No Handles clause in this class ties it to a control. When run, it skips the click if
    ''' B_Delay(0) returns True; otherwise it disposes the form.
    ''' </summary>
    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If B_Delay(0) Then : Exit Sub : End If

        Me.Dispose(True)
    End Sub

    ''' <summary>
    ''' Sends the checked temperature mode once Validate_Temp passes. Only one radio button can be
    ''' checked, so at most one command goes out. Default and absolute send command 15 with a
    ''' setpoint; relative sends command 20 with an offset.
    ''' </summary>
    Private Sub Button_Apply_Temp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Apply_Temp.Click
        Dim i_utem As Integer
        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Apply_Temp_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If

        ' If B_Delay(0) returns True, the click is dropped before anything is sent and before the
        ' Return countdown restarts.
        If B_Delay(0) = True Then Exit Sub
        iReturn_Button_Visible = RETURN_BUTTON_VISIBLE_DELAY
        If Validate_Temp() Then
            If RadioButton_Temp_Default.Checked Then
                ' Default mode resends the profile heater temperature as stored, padded by
                ' FiveCharStr like every other payload here.
                Gi_Out_Command = 15
                Gs_OutData = FiveCharStr(Gs_Profile(PRO_HEATER_TEMPERATURE))
                SendBlock(Gi_Out_Command, Gs_OutData, False, "Adjust/RadioButton_Temp_Default.Checked")
            End If

            If RadioButton_Temp_Absolute.Checked Then
                ' Implicit conversion from String to Integer. Validate_Temp has already accepted
                ' this text.
                i_utem = TextBox_Temper_Absolute.Text
                If Gb_English_Unit Then
                Else
                    ' English entries are sent as typed, and metric entries go through Conv_C2F
                    ' first. The result is assigned to an Integer.
                    i_utem = Conv_C2F(i_utem)
                End If
                Gi_Out_Command = 15
                Gs_OutData = FiveCharStr(i_utem)
                SendBlock(Gi_Out_Command, Gs_OutData, False, "Adjust/RadioButton_Temp_Absolute.Checked")
            End If
            If RadioButton_Temp_Relative.Checked Then

                i_utem = TextBox_Temp_Relative.Text
                If Gb_English_Unit Then
                Else
                    ' An offset is scaled by 1.8 only, with no 32-degree shift, because it is a
                    ' difference rather than a point temperature. The Double result is rounded
                    ' into the Integer, so 3°C becomes 5.4 and is sent as 5.
                    i_utem = i_utem * 1.8
                End If
                If i_utem < 0 Then
                    ' Negative offsets are sent as 9999 plus the value, so the payload is never
                    ' negative. For example, -10 becomes 9989, and -50°C becomes -90 and then
                    ' 9909.
                    i_utem = 9999 + i_utem
                End If
                Gi_Out_Command = 20
                Gs_OutData = FiveCharStr(i_utem)
                SendBlock(Gi_Out_Command, Gs_OutData, False, "Adjust/RadioButton_Temp_Relative.Checked")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Periodic refresh. It ends the program when Gb_End is set, runs the Return countdown and
    ''' updates the flow-type text every fifth tick. It also recomputes the flow estimate and the
    ''' target-temperature label, and enables the flow group only for certain Gi_Inbound(27) values.
    ''' </summary>
    Private Sub Timer_Adjust_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Adjust.Tick
        ' Static, so the count survives between ticks. It climbs 0, 1, 2, 3, 4, and the flow-type
        ' block runs when it passes 3, which is once every five ticks.
        Static iGroup_Box_Flow_Choose As Integer = 0
        ' End stops the whole process at once, without closing this form first.
        If Gb_End Then End
        If iReturn_Button_Visible > 0 Then
            iReturn_Button_Visible -= 1
            Button_Return.Visible = False
        Else
            Button_Return.Visible = True
        End If

        ' Reset comes first, so the five-tick spacing holds whichever branch runs below.
        If iGroup_Box_Flow_Choose > 3 Then
            iGroup_Box_Flow_Choose = 0
            ' A profile with Constant flow disables the toggle label and button, and nothing in
            ' this class enables them again. Otherwise the label text follows
            ' Gb_Override_Proportional.
            If Gs_Profile(71) = "Constant" Then
                Label_Flow_Type.Enabled = False
                Button_Change_Flow_Type.Enabled = False
            Else
                If Gb_Override_Proportional Then
                    Label_Flow_Type.Text = "Put back Porportional Flow Control"
                Else
                    Label_Flow_Type.Text = "Override Porportional and use Constant Flow Control"
                End If
            End If
        Else
            iGroup_Box_Flow_Choose += 1
        End If

        Try
            ' The estimate is the typed offset plus the moving target; 150 + 900 gives "1050 ccm".
            ' A blank box, a lone "-" or other non-numeric text makes CInt throw, and the label
            ' then shows the target alone. Validate_Flow reads this label back, so the number must
            ' stay in front of the first space.
            Label_Est_Flow.Text = CInt(TextBox_Flow_Adj.Text) + Gi_Moving_Target_Mass_Flow & " ccm"
        Catch ex As Exception
            Label_Est_Flow.Text = Gi_Moving_Target_Mass_Flow & " ccm"
        End Try

        ' Flow adjustment is editable only when Gi_Inbound(27) is 2 or 3. Any other value disables
        ' the whole group, including its Apply button.
        If Gi_Inbound(27) = 2 Or Gi_Inbound(27) = 3 Then
            GroupBox_Flow.Enabled = True
        Else
            GroupBox_Flow.Enabled = False
        End If
        ' Refreshed on every tick, whether the flow group is enabled or not.
        Label_Current_Target.Text = Gi_Moving_Target_Mass_Flow & " ccm"

        ' Label_Temp_Target follows the checked mode, so only one of the three blocks below writes
        ' it on a given tick.
        If RadioButton_Temp_Default.Checked Then
            If Gb_English_Unit = True Then
                Label_Temp_Target.Text = "Target Temperature: " & Int(Gi_Heat_Set_Temp_) & "°F"
            Else
                Label_Temp_Target.Text = "Target Temperature: " & Int(Conv_F2C(Gi_Heat_Set_Temp_) + 0.5) & "°C"
            End If
        End If

        ' Trimmed on every tick, so the label here and Validate_Temp both see the text without
        ' stray spaces.
        TextBox_Temper_Absolute.Text = Trim(TextBox_Temper_Absolute.Text)
        If RadioButton_Temp_Absolute.Checked Then
            If TextBox_Temper_Absolute.Text <> "" Then
                Label_Temp_Target.Text = "Target Temperature: " & TextBox_Temper_Absolute.Text
                If Gb_English_Unit Then
                    Label_Temp_Target.Text &= "°F"
                Else
                    Label_Temp_Target.Text &= "°C"
                End If
            Else
                ' A blank absolute box shows "?" instead of a number.
                Label_Temp_Target.Text = "Target Temperature: ?"
            End If
        End If

        TextBox_Temp_Relative.Text = Trim(TextBox_Temp_Relative.Text)
        If RadioButton_Temp_Relative.Checked Then
            If TextBox_Temp_Relative.Text <> "" Then
                If Gb_English_Unit Then
                    Try
                        ' The relative target is the stack reading plus the offset, truncated: a
                        ' stack of 250.4 with an offset of 10 gives Int(260.4) = 260°F. If the
                        ' text cannot be read as a number, for example a lone "-", the catch shows
                        ' the stack reading alone.
                        Label_Temp_Target.Text = "Target Temperature: " & Int(CDbl(TextBox_Temp_Relative.Text) + Gd_U_TP_Stack) & "°F"
                    Catch ex As Exception
                        Label_Temp_Target.Text = "Target Temperature: " & Int(Gd_U_TP_Stack) & "°F"

                    End Try
                Else
                    Try
                        ' The metric branch adds the typed Celsius offset to the converted stack
                        ' reading, so both terms are in the same units.
                        Label_Temp_Target.Text = "Target Temperature: " & Int(Conv_F2C(Gd_U_TP_Stack) + CDbl(TextBox_Temp_Relative.Text)) & "°C"
                    Catch ex As Exception
                        Label_Temp_Target.Text = "Target Temperature: " & Int(Conv_F2C(Gd_U_TP_Stack)) & "°C"
                    End Try

                End If
            Else
                Label_Temp_Target.Text = "Target Temperature: ?"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the text box of the checked temperature mode, showing a message box on failure.
    ''' Default mode always passes. Absolute values must lie strictly between the bounds: 100–999°F
    ''' or 37–536°C. Offsets use inclusive limits: -99 to 99°F or -50 to 50°C.
    ''' </summary>
    Public Function Validate_Temp() As Boolean
        If Me.RadioButton_Temp_Default.Checked Then
            Return True
        End If
        If Me.RadioButton_Temp_Absolute.Checked Then
            ' Or evaluates both sides, so IsInt runs on the raw text even when it is blank.
            If Not _Public.IsInt(TextBox_Temper_Absolute.Text) Or Trim(TextBox_Temper_Absolute.Text) = "" Then
                MsgBox("The Set temperature must be a number.")
                Return False
            End If
            If Gb_English_Unit Then
                If CDbl(TextBox_Temper_Absolute.Text) > 99 And CDbl(TextBox_Temper_Absolute.Text) < 1000 Then
                    Return True
                Else
                    MsgBox("The Set temperature must be 100-999°F")
                    Return False
                End If
            Else
                ' When the value is out of range here, the message is shown and control leaves the
                ' If and reaches End Function. That returns the Boolean default, False.
                If CDbl(TextBox_Temper_Absolute.Text) > 36 And CDbl(TextBox_Temper_Absolute.Text) < 537 Then
                    Return True
                Else
                    MsgBox("The Set temperature must be 37-536°C")
                End If
            End If

        ElseIf Me.RadioButton_Temp_Relative.Checked Then
            ' Same format check as the absolute box, with its own message.
            If Not _Public.IsInt(TextBox_Temp_Relative.Text) Or Trim(TextBox_Temp_Relative.Text) = "" Then
                MsgBox("The Target temperature based on the Stack temperature must be a number.")
                Return False
            End If
            If Gb_English_Unit Then
                If CInt(TextBox_Temp_Relative.Text) >= -99 And CDbl(TextBox_Temp_Relative.Text) <= 99 Then
                    Return True
                Else
                    MsgBox("The Target temperature based on the Stack temperature must be between -99 and 99°F")
                    Return False
                End If
            Else
                ' The metric limit of ±50 matches the English ±99 in degrees: 50°C of offset
                ' becomes 90°F after the ×1.8 in Button_Apply_Temp_Click.
                If CInt(TextBox_Temp_Relative.Text) >= -50 And CDbl(TextBox_Temp_Relative.Text) <= 50 Then
                    Return True
                Else
                    MsgBox("The Target temperature based on the Stack temperature must bet between -50 and 50°C")
                    Return False
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' When a keystroke leaves non-integer text, the last character is removed. Removing it changes
    ''' Text again, which runs this handler again on the shorter text.
    ''' </summary>
    Private Sub TextBox_Temper_Absolute_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Temper_Absolute.TextChanged
        TextBox_Temper_Absolute.Text = Trim(TextBox_Temper_Absolute.Text)
        If Not _Public.IsInt(TextBox_Temper_Absolute.Text) Then
            TextBox_Temper_Absolute.Text = Strings.Left(TextBox_Temper_Absolute.Text, Len(TextBox_Temper_Absolute.Text) - 1)
        End If
    End Sub

    Private Sub TextBox_Flow_Adj_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Flow_Adj.TextChanged
        TextBox_Flow_Adj.Text = Trim(TextBox_Flow_Adj.Text)
        ' A lone minus sign is let through so that a negative offset can be typed one character at
        ' a time.
        If Len(TextBox_Flow_Adj.Text) = 1 And TextBox_Flow_Adj.Text = "-" Then
            Exit Sub
        End If
        If Not _Public.IsInt(TextBox_Flow_Adj.Text) Then
            TextBox_Flow_Adj.Text = Strings.Left(TextBox_Flow_Adj.Text, Len(TextBox_Flow_Adj.Text) - 1)
        End If
    End Sub
    ''' <summary>
    ''' Checks the typed offset and the estimate the timer last wrote to Label_Est_Flow; the
    ''' estimate is not recomputed here. The offset must be an integer from -998 to 999, and the
    ''' estimate must be 100 to 1999 ccm.
    ''' </summary>
    Public Function Validate_Flow() As Boolean
        Dim i_est As Integer, i_adj As Integer
        Dim s_est As String
        s_est = Trim(Label_Est_Flow.Text)
        ' Keeps the text before the first space, turning "1050 ccm" into "1050".
        s_est = Strings.Left(s_est, InStr(s_est, " ") - 1)
        Try
            i_est = Int(s_est)
        Catch ex As Exception
            MsgBox("Estimate Flow rate error??")
            Return False
        End Try
        Try
            i_adj = CInt(TextBox_Flow_Adj.Text)
        Catch ex As Exception
            MsgBox("Flow Adjust must be a number between -999 to 999")
            Return False
        End Try
        ' An offset can pass this check and still fail the next one. For example, -200 against a
        ' target of 250 gives an estimate of 50, which is too low.
        If i_adj < -998 Or i_adj > 999 Then
            MsgBox("Flow Adjust must be within -998 to 999")
            Return False
        End If
        If i_est < 100 Then
            MsgBox("The Flow_Rate Adjusment is too low (Estimate target flow rate at < 100 ccm).  Please adjust to a different value.")
            Return False
        End If
        If i_est > 1999 Then
            MsgBox("The Flow_Rate Adjusment is too High (Estimate target flow rate at > 1999 ccm).  Please adjust to a different value.")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Sends the flow offset as command 45 once Validate_Flow passes. Negative offsets use the same
    ''' 9999-plus form as the relative temperature, so -50 goes out as 9949 and -998 as 9001.
    ''' </summary>
    Private Sub Button_Apply_Flow_Adj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Apply_Flow_Adj.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Apply_Flow_Adj_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If

        If B_Delay(0) = True Then Exit Sub
        iReturn_Button_Visible = RETURN_BUTTON_VISIBLE_DELAY
        Dim i_adj As Integer
        If Validate_Flow() Then
            ' Parsed again from the box; Validate_Flow has just shown that the text converts.
            i_adj = CInt(TextBox_Flow_Adj.Text)
            If i_adj < 0 Then
                i_adj += 9999
            End If
            Gi_Out_Command = 45
            Gs_OutData = FiveCharStr(i_adj)
            SendBlock(Gi_Out_Command, Gs_OutData, False, "Adjust/Button_Apply_Flow_Adj_Click")

        End If


    End Sub

    ''' <summary>
    ''' Asks the user to confirm the Day, Hr and Min texts, then checks each one. It sends the total
    ''' in minutes as command 51.
    ''' </summary>
    Private Sub Button_New_Test_Duration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_New_Test_Duration.Click
        Dim i_tmp As Integer, i_new As Integer

        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_New_Test_Duration_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If

        ' The confirmation shows the texts before trimming and checking, so a later check can
        ' still reject what the user confirmed.
        If MsgBox("Change the New Remaining Time to:  " & TextBox_Dur_Day.Text & "Day  " & TextBox_Dur_Hr.Text & "Hr  " & TextBox_Dur_Min.Text & "Min?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If
        iReturn_Button_Visible = RETURN_BUTTON_VISIBLE_DELAY
        TextBox_Dur_Day.Text = Trim(TextBox_Dur_Day.Text)
        Try
            i_tmp = CInt(TextBox_Dur_Day.Text)
            ' Only an upper limit is checked. A negative entry passes and lowers the total
            ' computed below.
            If i_tmp > 60 Then
                MsgBox("The Maximum 'Day' is 60.")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("The 'Day' field is not a number.")
            Exit Sub
        End Try
        ' This round-trip check rejects text that CInt accepts but that is not a plain whole
        ' number, such as "1.5" (CInt gives 2), "05" or "+5".
        If CStr(i_tmp) <> TextBox_Dur_Day.Text Then
            MsgBox("The 'Day' field must be a whole number.")
            Exit Sub
        End If
        TextBox_Dur_Hr.Text = Trim(TextBox_Dur_Hr.Text)
        Try
            i_tmp = CInt(TextBox_Dur_Hr.Text)
            If i_tmp > 23 Then
                MsgBox("The Maximum 'Hr' is 23.")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("The 'Hr' field is not a number.")
            Exit Sub
        End Try
        ' Same round-trip check for hours.
        If CStr(i_tmp) <> TextBox_Dur_Hr.Text Then
            MsgBox("The 'Hr' field must be a whole number.")
            Exit Sub
        End If

        TextBox_Dur_Min.Text = Trim(TextBox_Dur_Min.Text)
        Try
            i_tmp = CInt(TextBox_Dur_Min.Text)
            If i_tmp > 59 Then
                MsgBox("The Maximum 'Min' is 59.")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("The 'Min' field is not a number.")
            Exit Sub
        End Try
        ' Same round-trip check for minutes.
        If CStr(i_tmp) <> TextBox_Dur_Min.Text Then
            MsgBox("The 'Min' field must be a whole number.")
            Exit Sub
        End If
        ' Total minutes: 2 days, 3 hours and 15 minutes give 2880 + 180 + 15 = 3075. The largest
        ' accepted entry, 60 days 23 hours 59 minutes, gives 87839.
        i_new = CInt(TextBox_Dur_Day.Text) * 24 * 60
        i_new += CInt(TextBox_Dur_Hr.Text) * 60
        i_new += CInt(TextBox_Dur_Min.Text)

        ' A total of zero or less sends nothing and shows no message.
        If i_new > 0 Then
            Gi_Out_Command = 51
            Gs_OutData = FiveCharStr(i_new)
            SendBlock(Gi_Out_Command, Gs_OutData, False, "Adjust/Button_Apply_Flow_Adj_Click")
        End If
    End Sub

    ''' <summary>
    ''' Sends command 52 with a zero payload, labeled "Toggle Flow Type". The label text is set by
    ''' the timer from Gb_Override_Proportional, not by this click.
    ''' </summary>
    Private Sub Button_Change_Flow_Type_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Change_Flow_Type.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Change_Flow_Type_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If

        If B_Delay(0) = True Then Exit Sub
        iReturn_Button_Visible = RETURN_BUTTON_VISIBLE_DELAY
        Gi_Out_Command = 52
        Gs_OutData = FiveCharStr("0")
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Toggle Flow Type")
    End Sub

    ''' <summary>
    ''' Builds one character per alarm checkbox, "1" when checked and "0" otherwise, in a fixed
    ''' order: Flow_Tol, Vac_Hi, Modbus, Cur_Loop, Trap_Probe_Temp, Chiller_Temp, Aux_Temp. It then
    ''' passes the string to moComm. With only Modbus and Aux_Temp checked, the string is "0010001".
    ''' </summary>
    Private Sub Button_Dis_Act_Alrms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Dis_Act_Alrms.Click
        Dim sAlarm As String

        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Dis_Act_Alrms_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If

        sAlarm = ""
        iReturn_Button_Visible = RETURN_BUTTON_VISIBLE_DELAY
        ' Cleared before sending, because the boxes as they now stand are what gets applied. Boxes
        ' disabled at load still add their Checked value.
        b_Changed_Alarm_Flag = False
        If CheckBox_AL_OR_Flow_Tol.Checked Then
            sAlarm &= "1"
        Else
            sAlarm &= "0"
        End If

        If CheckBox_AL_OR_Vac_Hi.Checked Then
            sAlarm &= "1"
        Else
            sAlarm &= "0"
        End If

        If CheckBox_AL_OR_Modbus.Checked Then
            sAlarm &= "1"
        Else
            sAlarm &= "0"
        End If

        If CheckBox_Gb_AL_OR_Cur_Loop.Checked Then
            sAlarm &= "1"
        Else
            sAlarm &= "0"
        End If

        If CheckBox_AL_OR_Trap_Probe_Temp.Checked Then
            sAlarm &= "1"
        Else
            sAlarm &= "0"
        End If

        If CheckBox_AL_OR_Chiller_Temp.Checked Then
            sAlarm &= "1"
        Else
            sAlarm &= "0"
        End If

        If CheckBox_AL_OR_Aux_Temp.Checked Then
            sAlarm &= "1"
        Else
            sAlarm &= "0"
        End If
        ' There is no B_Delay check or validation here; the string always has seven characters.
        moComm.Send_Disable_Active_Alarms(sAlarm)
    End Sub

    ''' <summary>
    ''' Leaves the screen. If alarm checkboxes changed since Load or the last alarm apply, it first
    ''' asks the user to confirm.
    ''' </summary>
    Private Sub Button_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Return.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Return_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If

        If b_Changed_Alarm_Flag Then
            If MsgBox("Change was made in [Disable Active Alarms] section and was not applied.  Do you want to return to MONITOR screen anyway?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        ' Cleared before Dispose so the rest of the program treats this screen as closed. Close
        ' first ends ShowDialog, so under Mono the monitor gets its input back.
        Gb_Adjust_Screen_Active = False
        Me.Close()
        Me.Dispose()
        Monitor.Focus()
    End Sub

    ''' <summary>
    ''' Toggles help mode. Entering it saves the six action buttons' Enabled and Visible states,
    ''' then turns all of them on so that any of them can be clicked for its help topic. Leaving
    ''' restores the saved states. The timer still rewrites Button_Return.Visible on every tick in
    ''' either mode.
    ''' </summary>
    Private Sub Button_Help_Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Help_Me.Click
        If bHelp_Flag = True Then
            bHelp_Flag = False
            Button_Help_Me.BackColor = Color.Honeydew
            Button_Help_Me.Text = "Help"

            Button_Apply_Temp.Enabled = mButton_Enable(0)
            Button_Apply_Flow_Adj.Enabled = mButton_Enable(1)
            Button_Change_Flow_Type.Enabled = mButton_Enable(2)
            Button_New_Test_Duration.Enabled = mButton_Enable(3)
            Button_Dis_Act_Alrms.Enabled = mButton_Enable(4)
            Button_Return.Enabled = mButton_Enable(5)

            Button_Apply_Temp.Visible = mButton_Visible(0)
            Button_Apply_Flow_Adj.Visible = mButton_Visible(1)
            Button_Change_Flow_Type.Visible = mButton_Visible(2)
            Button_New_Test_Duration.Visible = mButton_Visible(3)
            Button_Dis_Act_Alrms.Visible = mButton_Visible(4)
            Button_Return.Visible = mButton_Visible(5)

        Else
            bHelp_Flag = True
            Button_Help_Me.BackColor = Color.Orange
            Button_Help_Me.Text = "Exit Help"
            Gs_Help = sScreenName & "Button_Help_Me_Click"
            Gb_Screen_Help = True
            ' Saving has to come before the force-on below; otherwise leaving help would restore
            ' everything as enabled and visible.
            mButton_Enable(0) = Button_Apply_Temp.Enabled
            mButton_Enable(1) = Button_Apply_Flow_Adj.Enabled
            mButton_Enable(2) = Button_Change_Flow_Type.Enabled
            mButton_Enable(3) = Button_New_Test_Duration.Enabled
            mButton_Enable(4) = Button_Dis_Act_Alrms.Enabled
            mButton_Enable(5) = Button_Return.Enabled

            mButton_Visible(0) = Button_Apply_Temp.Visible
            mButton_Visible(1) = Button_Apply_Flow_Adj.Visible
            mButton_Visible(2) = Button_Change_Flow_Type.Visible
            mButton_Visible(3) = Button_New_Test_Duration.Visible
            mButton_Visible(4) = Button_Dis_Act_Alrms.Visible
            mButton_Visible(5) = Button_Return.Visible

            Button_Apply_Temp.Enabled = True
            Button_Apply_Flow_Adj.Enabled = True
            Button_Change_Flow_Type.Enabled = True
            Button_New_Test_Duration.Enabled = True
            Button_Dis_Act_Alrms.Enabled = True
            Button_Return.Enabled = True


            Button_Apply_Temp.Visible = True
            Button_Apply_Flow_Adj.Visible = True
            Button_Change_Flow_Type.Visible = True
            Button_New_Test_Duration.Visible = True
            Button_Dis_Act_Alrms.Visible = True
            Button_Return.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck, with no help-mode check. The Default and Relative handlers
    ''' set the text boxes for their own modes.
    ''' </summary>
    Private Sub RadioButton_Temp_Absolute_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Temp_Absolute.CheckedChanged
        TextBox_Temper_Absolute.Enabled = True
        TextBox_Temp_Relative.Enabled = False
    End Sub

    ''' <summary>
    ''' Handles DoubleClick despite its name; Label_Absolute_Click_1 handles the single click with
    ''' the same topic. Label handlers like this one post help whenever clicked, whether or not help
    ''' mode is on.
    ''' </summary>
    Private Sub Label_Absolute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Absolute.DoubleClick

        Gs_Help = sScreenName & "RadioButton_Temp_Absolute_click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Heater_New_Set_Pt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Heater_New_Set_Pt.Click
        Gs_Help = sScreenName & "RadioButton_Temp_Absolute_click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Absolute_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Absolute.Click
        Gs_Help = sScreenName & "RadioButton_Temp_Absolute_click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' Outside help mode the CheckedChanged handler does the work, so this handler does nothing.
    ''' </summary>
    Private Sub RadioButton_Temp_Absolute_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Temp_Absolute.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "RadioButton_Temp_Absolute_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
    End Sub

    Private Sub Label_Flow_Type_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Flow_Type.Click
        Gs_Help = sScreenName & "Override_Porportional_Use_Constant_Flow"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Flow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Flow.Click
        Gs_Help = sScreenName & "Estimate_Target_Flow_Rate"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Est_Flow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Est_Flow.Click
        Gs_Help = sScreenName & "Estimate_Target_Flow_Rate"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Temp_Target_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Temp_Target.Click
        Gs_Help = sScreenName & "Label_Temp_Target_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' In help mode this exits before touching the text boxes, so the radio selection can change
    ''' while the boxes keep their previous enabled states.
    ''' </summary>
    Private Sub RadioButton_Temp_Default_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Temp_Default.CheckedChanged
        If bHelp_Flag Then
            Gs_Help = sScreenName & "RadioButton_Temp_Default_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        TextBox_Temper_Absolute.Enabled = False
        TextBox_Temp_Relative.Enabled = False
    End Sub

    Private Sub Label_Temp_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Temp_Default.Click
        Gs_Help = sScreenName & "RadioButton_Temp_Default_click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Heater_Pro_Setpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Heater_Pro_Setpt.Click
        Gs_Help = sScreenName & "RadioButton_Temp_Default_click"
        Gb_Screen_Help = True
    End Sub

    Private Sub RadioButton_Temp_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Temp_Default.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "RadioButton_Temp_Default_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same help-mode early exit as the Default handler.
    ''' </summary>
    Private Sub RadioButton_Temp_Relative_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Temp_Relative.CheckedChanged
        If bHelp_Flag Then
            Gs_Help = sScreenName & "RadioButton_Temp_Relative_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        TextBox_Temper_Absolute.Enabled = False
        TextBox_Temp_Relative.Enabled = True
    End Sub
    Private Sub RadioButton_Temp_Relative_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Temp_Relative.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "RadioButton_Temp_Relative_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
    End Sub

    Private Sub Label_Heater_Set_Above_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Heater_Set_Above.Click
        Gs_Help = sScreenName & "RadioButton_Temp_Relative_click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Gs_Help = sScreenName & "RadioButton_Temp_Relative_click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Relative_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Relative.Click
        Gs_Help = sScreenName & "RadioButton_Temp_Relative_click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' Handles DoubleClick, so a single click still places the cursor for typing.
    ''' </summary>
    Private Sub TextBox_Temp_Relative_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Temp_Relative.DoubleClick
        Gs_Help = sScreenName & "RadioButton_Temp_Relative_click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Current_Target_Flow_Rate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Current_Target_Flow_Rate.Click
        Gs_Help = sScreenName & "Label_Current_Target_Flow_Rate_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' Shares its topic with Label_Current_Target_Flow_Rate.
    ''' </summary>
    Private Sub Label_Current_Target_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Current_Target.Click
        Gs_Help = sScreenName & "Label_Current_Target_Flow_Rate_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' The flag is set in both branches. A click in help mode still toggles the box, so that change
    ''' also counts as unapplied.
    ''' </summary>
    Private Sub CheckBox_AL_OR_Flow_Tol_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_AL_OR_Flow_Tol.CheckedChanged
        If bHelp_Flag Then
            b_Changed_Alarm_Flag = True
            Gs_Help = sScreenName & "CheckBox_AL_OR_Flow_Tol_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        b_Changed_Alarm_Flag = True
    End Sub

    ''' <summary>
    ''' Click fires together with CheckedChanged; outside help mode only CheckedChanged has an
    ''' effect.
    ''' </summary>
    Private Sub CheckBox_AL_OR_Flow_Tol_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_AL_OR_Flow_Tol.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "CheckBox_AL_OR_Flow_Tol_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The remaining alarm checkboxes follow this same CheckedChanged and Click pattern, each with
    ''' its own help topic.
    ''' </summary>
    Private Sub CheckBox_AL_OR_Vac_Hi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_AL_OR_Vac_Hi.CheckedChanged
        If bHelp_Flag Then
            b_Changed_Alarm_Flag = True
            Gs_Help = sScreenName & "CheckBox_AL_OR_Vac_Hi_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        b_Changed_Alarm_Flag = True
    End Sub

    Private Sub CheckBox_AL_OR_Vac_Hi_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_AL_OR_Vac_Hi.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "CheckBox_AL_OR_Vac_Hi_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
    End Sub

    Private Sub CheckBox_AL_OR_Modbus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_AL_OR_Modbus.CheckedChanged
        If bHelp_Flag Then
            b_Changed_Alarm_Flag = True
            Gs_Help = sScreenName & "CheckBox_AL_OR_Modbus_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        b_Changed_Alarm_Flag = True
    End Sub

    Private Sub CheckBox_AL_OR_Modbus_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_AL_OR_Modbus.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "CheckBox_AL_OR_Modbus_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
    End Sub

    Private Sub CheckBox_Gb_AL_OR_Cur_Loop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Gb_AL_OR_Cur_Loop.CheckedChanged
        If bHelp_Flag Then
            b_Changed_Alarm_Flag = True
            Gs_Help = sScreenName & "CheckBox_Gb_AL_OR_Cur_Loop_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        b_Changed_Alarm_Flag = True
    End Sub

    Private Sub CheckBox_Gb_AL_OR_Cur_Loop_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Gb_AL_OR_Cur_Loop.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "CheckBox_Gb_AL_OR_Cur_Loop_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
    End Sub

    Private Sub CheckBox_AL_OR_Trap_Probe_Temp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_AL_OR_Trap_Probe_Temp.CheckedChanged
        If bHelp_Flag Then
            b_Changed_Alarm_Flag = True
            Gs_Help = sScreenName & "CheckBox_AL_OR_Trap_Probe_Temp_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        b_Changed_Alarm_Flag = True
    End Sub

    Private Sub CheckBox_AL_OR_Trap_Probe_Temp_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_AL_OR_Trap_Probe_Temp.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "CheckBox_AL_OR_Trap_Probe_Temp_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
    End Sub

    Private Sub CheckBox_AL_OR_Chiller_Temp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_AL_OR_Chiller_Temp.CheckedChanged
        If bHelp_Flag Then
            b_Changed_Alarm_Flag = True
            Gs_Help = sScreenName & "CheckBox_AL_OR_Chiller_Temp_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        b_Changed_Alarm_Flag = True
    End Sub

    Private Sub CheckBox_AL_OR_Chiller_Temp_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_AL_OR_Chiller_Temp.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "CheckBox_AL_OR_Chiller_Temp_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
    End Sub
    Private Sub CheckBox_AL_OR_Aux_Temp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_AL_OR_Aux_Temp.CheckedChanged
        If bHelp_Flag Then
            b_Changed_Alarm_Flag = True
            Gs_Help = sScreenName & "CheckBox_AL_OR_Aux_Temp_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        b_Changed_Alarm_Flag = True
    End Sub

    Private Sub CheckBox_AL_OR_Aux_Temp_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_AL_OR_Aux_Temp.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "CheckBox_AL_OR_Aux_Temp_click"
            Gb_Screen_Help = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Both flow-offset labels and a double-click on the offset box post the same help topic.
    ''' </summary>
    Private Sub Label_Add_To_Flow_Rate2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Add_To_Flow_Rate2.Click
        Gs_Help = sScreenName & "Label_Add_to_Flow_Rate_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub TextBox_Flow_Adj_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Flow_Adj.DoubleClick
        Gs_Help = sScreenName & "Label_Add_to_Flow_Rate_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Add_to_Flow_Rate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Add_to_Flow_Rate.Click
        Gs_Help = sScreenName & "Label_Add_to_Flow_Rate_Click"
        Gb_Screen_Help = True
    End Sub
End Class
