' Runs a mass-flow calibration form: a connect handler opens the serial port and unlocks the
' controls, and a timer tick acts as the main loop. Each tick counts down shared step counters
' that stagger Por and pump commands one device per tick. It also blinks the done panel and
' gathers serial text into a buffer, handing one line-terminated chunk per tick to
' Process_Inbound. The parsed inbound arrays then feed the Por, volume, temperature, barometer and
' ADC displays, and Measuring_RFD runs last. Nearly all tick work is skipped until the port has
' opened.
Option Explicit On


Partial Public Class Calibrate_MF
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Connect_RFD.Click
        ' USE RS--232 DLL to open COM PORT

        If Not RadioButton_A.Checked And Not RadioButton_B.Checked Then
            MsgBox("You MUST select the Mass-Flow for channel [A] or [B] ")
            Exit Sub
        End If

        Try
            ' Opens with 8 data bits, no parity and one stop bit at the configured baud; if Open
            ' throws, b_USB_Connected stays False and the timer stays idle.
            USB.Open(TextBox_Comm.Text, CInt(Gl_RFD_BAUD), 8, Rs232.DataParity.Parity_None, Rs232.DataStopBit.StopBit_1, 1024)


            b_USB_Connected = True

            ' Disabling connect prevents a second Open on the same port.
            Button_Connect_RFD.Enabled = False

            Call Enable_Things()
            Application.DoEvents()
            Application.DoEvents()

            Button_Trans_ADC.Visible = True
            Button_ReCal_Flow.Visible = True
            Button_Start.Visible = True
            Button_Save_End.Visible = True
        Catch ex As Exception
            MsgBox("Unable to open port [" & TextBox_Comm.Text & "]: " & ex.Message)
        End Try

    End Sub

    Public Sub Enable_Things()

        TextBox_Gd_DGM_Index_Multiplier.Enabled = True
        Panel_Main.Enabled = True
        Panel_Mass_Flow.Enabled = True
        Panel_Vales.Enabled = True

    End Sub
    Public Sub Disable_Things()

        ' The RFD panel stays enabled while the rest of the form is locked.
        Panel_RFD.Enabled = True

        TextBox_Gd_DGM_Index_Multiplier.Enabled = False
        Panel_Main.Enabled = False
        Panel_Mass_Flow.Enabled = False
        Panel_Vales.Enabled = False

        Button_Connect_RFD.Enabled = False

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' ********** THIS IS THE MAIN TIMING LOOP *****************
        Static iFix_Volume_Display As Integer = 0

        Static iRFD_Done_Toggle As Integer = 0


        If i_Adjust_Delay_100ms > 0 Then
            i_Adjust_Delay_100ms -= 1
        End If


        ' iSer_Timeout still counts down while disconnected; everything below needs an open port.
        If b_USB_Connected = False Then
            If iSer_Timeout > 0 Then
                iSer_Timeout -= 1
            End If
            Exit Sub
        End If

        ' ********** THIS IS THE MAIN TIMING LOOP *****************
        Label_Por_A.Text = Format4One(Gi_Inbound(25) / 10) & "%"
        Label_Por_B.Text = Format4One(Gi_Inbound(26) / 10) & "%"

        If b_Panel_Done = True Then
            ' The counter cycles 1 to 7 then 0; the panel is hidden on 4, 5 and 6 and shown on the
            ' other five counts, so it blinks over eight ticks.
            iRFD_Done_Toggle += 1
            If iRFD_Done_Toggle > 7 Then iRFD_Done_Toggle = 0
            If iRFD_Done_Toggle > 3 And iRFD_Done_Toggle < 7 Then

                Panel_Done.Visible = False
                TextBox_Gd_DGM_Index_Multiplier.Enabled = False
                TextBox_Gamma.Enabled = False

            Else
                Panel_Done.Visible = True
                TextBox_Gd_DGM_Index_Multiplier.Enabled = True
                TextBox_Gamma.Enabled = True


            End If
            Label_Progress.Visible = False
        Else
            Label_Progress.Visible = True
        End If

        If b_Auto_Exit = True Then
            ' Waits for the message to close, then clears the flag so the ending sequence starts
            ' only once.
            If Gb_Msg_Closed Then
                b_Auto_Exit = False
                Call Start_Ending_Process()

            End If
        End If


        ' Setting this to 4 starts one device per tick: Por A now, Por B next, then pump A, then
        ' pump B.
        If iAuto_Start_Pumps_n_Valves > 0 Then
            Select Case iAuto_Start_Pumps_n_Valves
                Case 4
                    TrackBar_Por_A.Value = 500
                    Call Control_Por_A()

                Case 3
                    TrackBar_Por_B.Value = 500
                    Call Control_Por_B()
                Case 2
                    TrackBar_Pump_A.Value = 99
                    Call Control_Pump_A()
                Case 1
                    TrackBar_Pump_B.Value = 99
                    Call Control_Pump_B()
            End Select

            iAuto_Start_Pumps_n_Valves -= 1

        End If


        Try
            If iPump_Off_Process > 0 Then
                ' This runs in the same order as the start sequence, but the valves go to
                ' 20 and the pumps go to 0.
                Select Case iPump_Off_Process

                    Case 4
                        TrackBar_Por_A.Value = 20
                        Call Control_Por_A()
                    Case 3
                        TrackBar_Por_B.Value = 20
                        Call Control_Por_B()

                    Case 2
                        TrackBar_Pump_A.Value = 0
                        Call Control_Pump_A()
                    Case 1
                        TrackBar_Pump_B.Value = 0
                        Call Control_Pump_B()

                End Select
            End If
        Catch ex As Exception

        End Try

        ' Decremented outside the Try, so a failing control call does not stall the sequence.
        If iPump_Off_Process > 0 Then iPump_Off_Process -= 1

        Try
            If iEnding_Process > 0 Then
                Select Case iEnding_Process

                    Case 4
                        TrackBar_Por_A.Value = 20
                        Call Control_Por_A()

                    Case 3
                        TrackBar_Por_B.Value = 20
                        Call Control_Por_B()

                    Case 2
                        TrackBar_Pump_A.Value = 0
                        Call Control_Pump_A()

                    Case 1
                        TrackBar_Pump_B.Value = 0
                        Call Control_Pump_B()

                End Select
            End If
        Catch ex As Exception

        End Try

        ' With 1 left, pump B is switched off and Exit_Mod runs on that same tick.
        If iEnding_Process > 0 Then
            iEnding_Process -= 1
            If iEnding_Process = 0 Then
                Call Exit_Mod()

            End If

        End If

        If RadioButton_Sel_RFD.Checked Then
            Panel_RFD.Visible = True
        Else
            Panel_RFD.Visible = False
        End If

        If i_Turn_Off_Pumps > 0 Then
            ' At 4 pump A is re-sent with its current trackbar value; counts 3 and 2 only delay
            ' before pump B is set to 0 at 1.
            If i_Turn_Off_Pumps = 4 Then Call Control_Pump_A()
            If i_Turn_Off_Pumps = 1 Then
                TrackBar_Pump_B.Value = 0
                Call Control_Pump_B()
            End If
            i_Turn_Off_Pumps -= 1
        End If
        '**********


        If RadioButton_Fine.Checked Then
            d_StepSize = 1
        Else
            d_StepSize = 10
        End If

        If b_Yellow_Bar Then
            Panel_HL.Visible = True
        End If
        If b_USB_Connected Then
            If USB.InBufferCount > 0 Then
                USB.Read(USB.InBufferCount)


                ' Appending lets a line split across ticks be rebuilt.
                sRFD_In &= USB.InputStreamString


            End If
        End If


        If sRFD_In <> "" Then TextBox_Debug.Text = sRFD_In
        ' Only the first line feed is handled per tick; Process_Inbound gets the whole buffer, and
        ' the text after that line feed waits for later ticks.
        If InStr(sRFD_In, vbLf) Then
            Process_Inbound(sRFD_In)
            sRFD_In = Mid(sRFD_In, InStr(sRFD_In, vbLf) + 1)
        End If


        ' A reading of 2000 with multiplier 1 and gamma 1 gives 2.0.
        f_Vol_4_Display = Gs_Inbound(0) * d_DGM_Index_Multiplier * d_Gamma / 1000


        ' Scaled by pressure over absolute temperature; both come from an earlier block-type-1
        ' update, since they are refreshed below.
        Label_Volume.Text = Format4Three(dK3 * (f_Vol_4_Display * f_Baro / f_RFD_Temperature))

        If Gi_Inbound_Block_Type = 1 Then

            ' A zero auxiliary temperature counts as missing, and f_RFD_Temperature keeps its last
            ' value.
            If Gd_U_TP_Aux = 0 Then
                Label_Aux_Temp_C.Text = "? °C"
                Label_Aux_Temp_F.Text = "? °F"
            Else
                Label_Aux_Temp_C.Text = Format4One(Conv_F2C(Gd_U_TP_Aux) + 0.5) & " °C"
                f_RFD_Temperature = Conv_F2C(Gd_U_TP_Aux) + dKelvin
                Label_Aux_Temp_F.Text = Format4One(Gd_U_TP_Aux + 0.5) & " °F"
            End If


            Dim Type_Pressure As Double = Gd_U_Baro
            Type_Pressure = Conv_in2mm(Type_Pressure)
            Label_Baro_mm.Text = Int(Type_Pressure + 0.5) & " mm"
            ' Int(x + 0.5) rounds to the nearest mm: 759.97 becomes Int(760.47) = 760.
            f_Baro = Int(Type_Pressure + 0.5)
            Label_Baro_in.Text = Format4Two(Gd_U_Baro) & " in"

            TextBox_Mass_A.Text = Gi_Inbound(2)
            TextBox_Mass_B.Text = Gi_Inbound(3)

            ' Index 2 holds channel A's ADC and index 3 channel B's, matching the two textboxes
            ' above.
            If RadioButton_A.Checked Then
                i_Current_ADC = Gi_Inbound(2)
            Else
                i_Current_ADC = Gi_Inbound(3)
            End If


        End If


        ' Runs after inbound parsing, so measurement sees this tick's values.
        If b_Measuring Then
            Call Measuring_RFD()

        End If

    End Sub


End Class
