' Partial form class for a live test-run monitor screen. On load it fills the setpoint boxes and
' labels from global run state, and Min_Max_Ranges turns profile fields into target, minimum and
' maximum bands for the chiller and trap probe. Each action handler does one of two things: when
' help mode is on it only records a help key; otherwise it passes the B_Delay(0) gate and then
' sends commands through moComm or SendBlock. Validate_Flow and Validate_Temp must return True
' before a setpoint is sent. Do_Alarm refreshes the alarm flags and recolors the five readout
' labels, so toggling b_Alarm_Blinker_Enabled between calls makes alarmed readouts flash.
Partial Public Class Monitor_B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When True, every handler that checks it stores the screen name plus its own name in Gs_Help
    ''' and sets Gb_Screen_Help instead of acting.
    ''' </summary>
    Dim bHelp_Flag As Boolean
    Dim sScreenName As String

    ''' <summary>
    ''' Alarm colors show only while this is True, so flipping it between Do_Alarm calls blinks the
    ''' alarmed labels.
    ''' </summary>
    Dim b_Alarm_Blinker_Enabled As Boolean
    ''' <summary>
    ''' Button_end's back color as captured in Monitor_B_Load, held in an untyped variable.
    ''' </summary>
    Dim oOld_Color

    ''' <summary>
    ''' Both bands are center plus or minus an offset taken from member 1 of a profile field. In
    ''' metric mode the offsets are spans, so they are scaled by 5/9 with no 32 offset, while
    ''' absolute targets go through Conv_F2C.
    ''' </summary>
    Sub Min_Max_Ranges()
        ' Any conversion failure ends the method quietly. Labels set before the failure keep their
        ' new text and the rest keep their old text.
        Try
            Dim iChill As Integer
            Dim iChiller_Target As Integer
            Dim iTarget_Trap As Integer

            If Gb_English_Unit Then
                ' Int(x + 0.5) rounds positive values to the nearest whole number, e.g. 39.6
                ' becomes 40.
                iChill = Int(Gs_Profile(80) + 0.5) 'Variation %
                iChiller_Target = Int(Gs_Profile(81) + 0.5) 'Chiller Target
            Else
                iChill = Int(Conv_F2C(CDbl(Gs_Profile(80))) + 0.5) 'Variation %
                iChiller_Target = Int(Conv_F2C(CDbl(Gs_Profile(81))) + 0.5) 'Chiller Target
            End If

            If Gb_English_Unit Then
                iTarget_Trap = Int(CDbl(Get_Member(Gs_Profile(47), 1))) 'Target as + degF
            Else
                ' Span conversion, e.g. an offset of 18 gives 18*5/9 = 10, plus 0.5, truncated to
                ' 10. With a chiller target of 40 the labels then read max 50 and min 30.
                iTarget_Trap = Int((Get_Member(Gs_Profile(47), 1) * 5 / 9) + 0.5) 'Target as + degC
            End If

            Label_Chiller_Target.Text = CStr(iChiller_Target)
            Label_Chiller_Max.Text = CStr(iChiller_Target + iTarget_Trap)
            Label_Chiller_Min.Text = CStr(iChiller_Target - iTarget_Trap)

            Dim iVar_Percent As Integer 'TrapProbe % Variation

            If Gb_English_Unit Then
                iVar_Percent = Int(CDbl(Get_Member(Gs_Profile(46), 1))) 'TrapProbe % Variation
            Else
                ' 0.5555555555555556 is 5/9, the same span scaling used for the trap offset.
                iVar_Percent = Int(Get_Member(Gs_Profile(46), 1) * 0.5555555555555556 + 0.5) 'TrapProbe % Variation
            End If


            If Gb_English_Unit Then
                Label_Heater_Target.Text = CStr(Gi_Heat_Target_Temp_)
            Else
                Label_Heater_Target.Text = CStr(Int(Conv_F2C(Gi_Heat_Target_Temp_) + 0.5))
            End If

            ' Reads back the label just written, so the band centers on the rounded heater target
            ' in the displayed unit, e.g. 250 with a variation of 10 gives 260 and 240.
            Label_TrapProbe_Max.Text = CStr(CInt(Label_Heater_Target.Text) + iVar_Percent)
            Label_TrapProbe_Min.Text = CStr(CInt(Label_Heater_Target.Text) - iVar_Percent)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Marks the screen as active; Button_end_Click and the early-end path in Button_End_Run_Click
    ''' clear the flag again.
    ''' </summary>
    Private Sub Monitor_B_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i_Temp As Integer
        Dim bStandard As Boolean

        Gb_Monitor_B_Active = True

        i_Temp = 0

        If Gb_AP_Auto_Pause_Enabled Then
            Label_Auto_Pause.Visible = True
        Else
            Label_Auto_Pause.Visible = False
            ' With the auto-pause label hidden, the alarm-delay label moves to a fixed position.
            Label_Alarm_Delay.Location = New Point(550, 468)
        End If

        ' The flow box shows the absolute target, which is the moving target plus the current
        ' adjustment, and Button_Flow_Click later sends the difference back.
        TextBox_Adj_Flow.Text = CStr(Gi_Moving_Target_Mass_Flow + Gi_Flow_Target_Adj_)

        If Gb_English_Unit Then
            TextBox_Temper_Absol.Text = CStr(Gi_Heat_Target_Temp_)
        Else
            TextBox_Temper_Absol.Text = CStr(Int(Conv_F2C(Gi_Heat_Target_Temp_) + 0.5))
        End If

        Gd_DGM_A_Gamma = CDbl(Gs_DGM_A_Gamma)
        Gd_DGM_B_Gamma = CDbl(Gs_DGM_B_Gamma)

        ' Non-numeric firmware text falls back to 0, which counts as below 99 on the next line.
        Try
            i_Temp = CInt(Gs_FirmwareVer)
        Catch ex As Exception
            i_Temp = 0
        End Try

        ' Both statements after Then belong to the single-line If, so both labels hide together.
        If (i_Temp < 99) Then Label_Actual.Visible = False : Label_Actual_Samp.Visible = False

        ' The same Gi_Inbound(27) value decides in Button_End_Run_Click whether ending just closes
        ' the screen.
        If Gi_Inbound(27) = 0 Then Gb_First_into_Monitor_Scr = True

        Label_Version.Text = "Ver: " & Gs_SoftwareVer & "-" & Gs_FirmwareVer

        oOld_Color = Button_end.BackColor

        Label_ProfileName.Text = Gs_Profile_Name
        Label_Slot.Text = CStr(Gi_Slot_Number)

        If Gs_Profile(71) = "Constant" Then
            bStandard = False
        Else
            bStandard = True
        End If
        Me.Refresh()


        Get_Test_Start_Date_Time()
    End Sub

    ''' <summary>
    ''' The button caption selects the action. "Post-Leak Test" opens the leak test, "Run" or
    ''' "Resume" goes to Process_Button_Run_Pause, and any other caption asks to confirm a pause.
    ''' </summary>
    Private Sub Button_Run_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Run.Click
        Dim vReturn As String
        Dim vmsgbox As String

        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Run_Click"
            Gb_Screen_Help = True

        Else
            ' A True result from B_Delay(0) drops the click; every action handler here except
            ' Button_Why_Paused_Click starts with this gate.
            If (B_Delay(0)) Then
                Exit Sub
            End If

            Button_Run.Enabled = False
            iRunButtonDelay = 8  'about 8 sec.

            Button_End_Run.Enabled = False
            If Button_Run.Text = "Post-Leak Test" Then
                ' The timer is stopped and the leak-test result cleared before the modal Leak_Test
                ' opens; this form stays disabled while the dialog shows.
                Timer1.Enabled = False
                Gb_LeakTest_Passed = False

                Dim x As New Leak_Test
                x.StartPosition = FormStartPosition.CenterScreen
                Me.Enabled = False
                x.ShowDialog()
                Dispose(True)
                Exit Sub
            End If

            If Button_Run.Text = "Run" Or Button_Run.Text = "Resume" Then

                ' go to start/resume button click
                Process_Button_Run_Pause()

            Else
                ' Button2 (No) is the default, so pressing Enter returns to the monitor without
                ' pausing.
                vmsgbox = MessageBox.Show("----------- Please Select -----------" & vbNewLine & "[YES] PAUSE the current test" & vbNewLine & "[NO] Return to the Monitor Screen", "Confirm Test PAUSE", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If vmsgbox = vbYes Then
                    b_Skip_Pause_Screen_Once = True

                    ' The caption changes before the mode command and is not restored if the
                    ' command fails, so the next click takes the resume path.
                    Button_Run.Text = "Resume"
                    vReturn = moComm.Set_Mode(2)

                    If vReturn <> "OK" Then MsgBox("Monitor/Button_Run_Click_4 - Unable to Set_Mode(Gi_MODE_PAUSE): " & vReturn, MsgBoxStyle.OkOnly)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' With the "Abort Test" caption, confirming clears the run, closes the link and ends the whole
    ''' program; any other caption ends only the current test, keeping its data.
    ''' </summary>
    Private Sub Button_End_Run_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_End_Run.Click

        Dim sReturn, sMsgBox As String

        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_End_Run_Click"
            Gb_Screen_Help = True

        Else
            If (B_Delay(0)) Then
                Exit Sub
            End If

            If (Button_End_Run.Text = "Abort Test") Then
                sMsgBox = (MsgBox("WARNING:" & vbNewLine & "This will Abort the current test run and END PROGRAM." & vbNewLine & "Do you want to END TEST anyway?", vbYesNo))
                If sMsgBox = vbYes Then
                    B_Delay(30)
                    If (sReturn <> "OK") Then
                        Clear_Current_Run()
                        moComm.Close()
                        End
                    End If
                End If
            Else
                sMsgBox = (MsgBox("WARNING:" & vbNewLine & "Selecting [YES] will immediately end this test and collected data will be save." & vbNewLine & "Do you want to END TEST anyway?", vbYesNo))
                If sMsgBox = vbYes Then
                    ' When Gi_Inbound(27) is 0 the screen just closes. Otherwise mode 3 is set and
                    ' End_Early is called, and only End_Early's reply is checked because it
                    ' overwrites sReturn.
                    If Gi_Inbound(27) = 0 Then
                        Gb_Monitor_B_Active = False
                        Me.Dispose()
                    Else
                        B_Delay(30)
                        sReturn = moComm.Set_Mode(3)
                        sReturn = moComm.End_Early()
                        If (sReturn <> "OK") Then
                            MsgBox("Unable to End Test Early - Monitor/Button_End_Run_Click: " & sReturn)
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes the screen without sending any command, clearing the active flag before disposal and
    ''' then handing focus to Form1.
    ''' </summary>
    Private Sub Button_end_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_end.Click
        Gb_Monitor_B_Active = False
        Me.Dispose()
        Form1.Focus()
    End Sub

    ''' <summary>
    ''' Both parse calls run first so the Gb_Al_* flags are current. Each label turns red on white
    ''' only while its alarm and the blinker are both set, and otherwise gets its own normal colors.
    ''' </summary>
    Sub Do_Alarm()
        Parse_Alarm_Bits()
        Parse_Alarm_Bits_H()

        If Gb_Al_Vac_A And b_Alarm_Blinker_Enabled Then
            Label_Vac_A_Current.BackColor = Color.Red
            Label_Vac_A_Current.ForeColor = Color.White
        Else
            Label_Vac_A_Current.BackColor = Color.LemonChiffon
            Label_Vac_A_Current.ForeColor = Color.DarkGreen
        End If

        If Gb_Al_Vac_B And b_Alarm_Blinker_Enabled Then
            Label_Vac_B_Current.BackColor = Color.Red
            Label_Vac_B_Current.ForeColor = Color.White
        Else
            Label_Vac_B_Current.BackColor = Color.Honeydew
            Label_Vac_B_Current.ForeColor = Color.DarkGreen
        End If

        If Gb_Al_TC_Trap And b_Alarm_Blinker_Enabled Then
            Label_Internal_1_Current.BackColor = Color.Red
            Label_Internal_1_Current.ForeColor = Color.White
        Else
            Label_Internal_1_Current.BackColor = Color.LemonChiffon
            Label_Internal_1_Current.ForeColor = Color.Blue
        End If

        If Gb_Al_TC_Probe And b_Alarm_Blinker_Enabled Then
            Label_Probe_Current.BackColor = Color.Red
            Label_Probe_Current.ForeColor = Color.White
        Else
            Label_Probe_Current.BackColor = Color.Honeydew
            Label_Probe_Current.ForeColor = Color.Blue
        End If

        If Gb_Al_TC_Chiller And b_Alarm_Blinker_Enabled Then
            Label_Chiller_Current.BackColor = Color.Red
            Label_Chiller_Current.ForeColor = Color.White
        Else
            Label_Chiller_Current.BackColor = Color.LemonChiffon
            Label_Chiller_Current.ForeColor = Color.Teal
        End If
    End Sub

    Private Sub Button_Flow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Flow.Click
        Dim iFlowMoving As Integer

        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Apply_Flow_Adj_Click"
            Gb_Screen_Help = True

        Else
            If (B_Delay(0)) Then
                Exit Sub
            End If

            If Validate_Flow() Then
                iFlowMoving = CInt(TextBox_Adj_Flow.Text)

                ' The controller receives the change from the moving target, not the absolute
                ' value typed in.
                Dim tempFlow As Integer = iFlowMoving - Gi_Moving_Target_Mass_Flow

                ' A negative difference is wrapped by adding 9999, e.g. 800 typed against a target
                ' of 1000 gives -200, which is sent as 9799 with no minus sign in the
                ' five-character field.
                If tempFlow < 0 Then tempFlow = tempFlow + 9999

                Gi_Out_Command = CStr(45)
                Gs_OutData = FiveCharStr(CStr(tempFlow))

                SendBlock(CInt(Gi_Out_Command), Gs_OutData, False, "Adjust/Button_Apply_Flow_Adj_Click")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order: the text must parse, then it must fall between 200 and 2000 inclusive.
    ''' The first failure shows its message and returns False.
    ''' </summary>
    Function Validate_Flow() As Boolean

        Dim Flow_Adjust_Var As Integer
        Dim Integer_Portion As Integer
        Dim FlowAdjustmentString As String

        FlowAdjustmentString = Trim(TextBox_Adj_Flow.Text)
        Try
            ' Int truncates the parsed text toward minus infinity, and text that doesn't parse
            ' falls into the Catch.
            Integer_Portion = CInt(Int(FlowAdjustmentString))
        Catch eErr As Exception
            MsgBox("Estimate Flow rate error??")
            Validate_Flow = False
            Exit Function
        End Try

        Try
            Flow_Adjust_Var = CInt(TextBox_Adj_Flow.Text)
        Catch eErr As Exception
            MsgBox("Flow Adjust must be a number between -999 to 999")
            Validate_Flow = False
            Exit Function
        End Try

        If (Flow_Adjust_Var < 200) Or (Flow_Adjust_Var > 2000) Then
            MsgBox("Flow Adjust must be 200 to 2000")

            Validate_Flow = False
            Exit Function
        End If

        If (Integer_Portion < 100) Then
            MsgBox("The Flow_Rate Adjusment is too low (Estimate target flow rate at < 100 ccm).  Please adjust to a different value.")
            Validate_Flow = False
            Exit Function
        End If

        Validate_Flow = True
    End Function

    Private Sub Button_Apply_Temp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Apply_Temp.Click

        Dim Temperature_Adj As Integer
        Dim sString As String

        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Apply_Temp_Click"
            Gb_Screen_Help = True
        Else
            If (B_Delay(0)) Then
                Exit Sub
            End If

            ' Validate_Temp has already confirmed integer text, so CInt cannot fail here.
            If Validate_Temp() Then
                Temperature_Adj = CInt(TextBox_Temper_Absol.Text)

                ' English values are already °F; metric entries go through Conv_C2F, so command 15
                ' always carries °F.
                If Gb_English_Unit Then
                Else
                    Temperature_Adj = Conv_C2F(Temperature_Adj)
                End If

                Gi_Out_Command = CStr(15)
                Gs_OutData = FiveCharStr(CStr(Temperature_Adj))

                SendBlock(CInt(Gi_Out_Command), Gs_OutData, False, "Adjust/RadioButton_Temp_Absolute.Checked")

            End If
        End If

    End Sub

    Function Validate_Temp() As Boolean

        ' Blank or non-integer text is rejected first, so the CDbl calls below only see integer
        ' text.
        If Not (IsInt(TextBox_Temper_Absol.Text)) Or Trim(TextBox_Temper_Absol.Text) = "" Then
            MsgBox("The Set temperature must be a number.")
            Validate_Temp = False

        ElseIf Gb_English_Unit Then 'limits of displayed temperature
            ' The strict bounds accept 100 through 999 inclusive.
            If (CDbl(TextBox_Temper_Absol.Text) > 99) And (CDbl(TextBox_Temper_Absol.Text) < 1000) Then

                Validate_Temp = True
            Else
                MsgBox("The Set temperature must be 100-999°F")
                Validate_Temp = False
            End If
        Else
            ' Accepts 37 through 536 °C, roughly the same span as the °F limits: 37 °C is about 99
            ' °F and 536 °C about 997 °F.
            If (CDbl(TextBox_Temper_Absol.Text) > 36) And (CDbl(TextBox_Temper_Absol.Text) < 537) Then

                Validate_Temp = True
            Else
                MsgBox("The Set temperature must be 37-536°C")
                Validate_Temp = False
            End If
        End If
    End Function

    ''' <summary>
    ''' Opens Test_Paused as a centered modal dialog, without the help-mode check or the B_Delay
    ''' gate.
    ''' </summary>
    Private Sub Button_Why_Paused_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Why_Paused.Click
        Dim x As New Test_Paused
        x.StartPosition = FormStartPosition.CenterScreen
        x.Focus()
        x.ShowDialog()
    End Sub

End Class
