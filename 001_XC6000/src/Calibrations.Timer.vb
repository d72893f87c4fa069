' Runs the calibration screen: it fills its text boxes and some shared globals from numbered slots
' of Gi_Calibrated_Values, then drives the screen from a timer. On its first tick, Timer1_Tick
' sends command 1 with "Man" and then calls Fill_in_Fields. Later ticks copy live readings and
' flagged updates into the boxes, count ticks to re-enable controls, and check TextBox_Protect for
' entered passwords. Edits and flagged updates call NotSaved, which sets Label_Msg to "not saved";
' the timer enables Button_Save only while that text is shown. Slider and button handlers send
' pump and por percentages through SendBlock.
Partial Public Class Calibrations
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Points 0–5 of each mass-flow table come from a contiguous run of slots, and points 6–10 come
    ''' from a second run starting at 140. Vacuum pressures are stored as hundredths, so a slot
    ''' holding 2950 shows as 29.5 inHg. Several text boxes filled here have TextChanged handlers
    ''' that call NotSaved, so a caller must clear Label_Msg afterwards if a fresh load should not
    ''' read as unsaved.
    ''' </summary>
    Sub Fill_in_Fields()
        Call Fill_In_TCs()
        If Gs_Single_Heater = "1" Then Gb_Single_Heater_ = True Else Gb_Single_Heater_ = False
        TextBox_Vac_A_Lo_ADC.Text = CStr(Gi_Calibrated_Values(89))
        TextBox_Vac_A_Lo_inHg.Text = CStr(Gi_Calibrated_Values(90) / 100)
        TextBox_Vac_A_Hi_ADC.Text = CStr(Gi_Calibrated_Values(91))
        TextBox_Vac_A_Hi_inHg.Text = CStr(Gi_Calibrated_Values(92) / 100)

        TextBox_Vac_B_Lo_ADC.Text = CStr(Gi_Calibrated_Values(93))
        TextBox_Vac_B_Lo_inHg.Text = CStr(Gi_Calibrated_Values(94) / 100)
        TextBox_Vac_B_Hi_ADC.Text = CStr(Gi_Calibrated_Values(95))
        TextBox_Vac_B_Hi_inHg.Text = CStr(Gi_Calibrated_Values(96) / 100)

        'DGM_A flow 
        TextBox_Mass_A_ADC_0.Text = CStr(Gi_Calibrated_Values(97))
        TextBox_Mass_A_ADC_1.Text = CStr(Gi_Calibrated_Values(98))
        TextBox_Mass_A_ADC_2.Text = CStr(Gi_Calibrated_Values(99))
        TextBox_Mass_A_ADC_3.Text = CStr(Gi_Calibrated_Values(100))
        TextBox_Mass_A_ADC_4.Text = CStr(Gi_Calibrated_Values(101))
        TextBox_Mass_A_ADC_5.Text = CStr(Gi_Calibrated_Values(102))
        TextBox_Mass_A_ADC_6.Text = CStr(Gi_Calibrated_Values(140))
        TextBox_Mass_A_ADC_7.Text = CStr(Gi_Calibrated_Values(141))
        TextBox_Mass_A_ADC_8.Text = CStr(Gi_Calibrated_Values(142))
        TextBox_Mass_A_ADC_9.Text = CStr(Gi_Calibrated_Values(143))
        TextBox_Mass_A_ADC_10.Text = CStr(Gi_Calibrated_Values(144))

        TextBox_Mass_A_sccm_0.Text = CStr(0)
        TextBox_Mass_A_sccm_1.Text = CStr(Gi_Calibrated_Values(104))
        TextBox_Mass_A_sccm_2.Text = CStr(Gi_Calibrated_Values(105))
        TextBox_Mass_A_sccm_3.Text = CStr(Gi_Calibrated_Values(106))
        TextBox_Mass_A_sccm_4.Text = CStr(Gi_Calibrated_Values(107))
        TextBox_Mass_A_sccm_5.Text = CStr(Gi_Calibrated_Values(108))
        TextBox_Mass_A_sccm_6.Text = CStr(Gi_Calibrated_Values(145))
        TextBox_Mass_A_sccm_7.Text = CStr(Gi_Calibrated_Values(146))
        TextBox_Mass_A_sccm_8.Text = CStr(Gi_Calibrated_Values(147))
        TextBox_Mass_A_sccm_9.Text = CStr(Gi_Calibrated_Values(148))
        TextBox_Mass_A_sccm_10.Text = CStr(Gi_Calibrated_Values(149))

        'DGM_B flow
        TextBox_Mass_B_ADC_0.Text = CStr(Gi_Calibrated_Values(109))
        TextBox_Mass_B_ADC_1.Text = CStr(Gi_Calibrated_Values(110))
        TextBox_Mass_B_ADC_2.Text = CStr(Gi_Calibrated_Values(111))
        TextBox_Mass_B_ADC_3.Text = CStr(Gi_Calibrated_Values(112))
        TextBox_Mass_B_ADC_4.Text = CStr(Gi_Calibrated_Values(113))
        TextBox_Mass_B_ADC_5.Text = CStr(Gi_Calibrated_Values(114))
        TextBox_Mass_B_ADC_6.Text = CStr(Gi_Calibrated_Values(150))
        TextBox_Mass_B_ADC_7.Text = CStr(Gi_Calibrated_Values(151))
        TextBox_Mass_B_ADC_8.Text = CStr(Gi_Calibrated_Values(152))
        TextBox_Mass_B_ADC_9.Text = CStr(Gi_Calibrated_Values(153))
        TextBox_Mass_B_ADC_10.Text = CStr(Gi_Calibrated_Values(154))

        TextBox_Mass_B_sccm_0.Text = CStr(0)
        TextBox_Mass_B_sccm_1.Text = CStr(Gi_Calibrated_Values(116))
        TextBox_Mass_B_sccm_2.Text = CStr(Gi_Calibrated_Values(117))
        TextBox_Mass_B_sccm_3.Text = CStr(Gi_Calibrated_Values(118))
        TextBox_Mass_B_sccm_4.Text = CStr(Gi_Calibrated_Values(119))
        TextBox_Mass_B_sccm_5.Text = CStr(Gi_Calibrated_Values(120))
        TextBox_Mass_B_sccm_6.Text = CStr(Gi_Calibrated_Values(155))
        TextBox_Mass_B_sccm_7.Text = CStr(Gi_Calibrated_Values(156))
        TextBox_Mass_B_sccm_8.Text = CStr(Gi_Calibrated_Values(157))
        TextBox_Mass_B_sccm_9.Text = CStr(Gi_Calibrated_Values(158))
        TextBox_Mass_B_sccm_10.Text = CStr(Gi_Calibrated_Values(159))

        TextBox_Console_SN.Text = Trim(Gs_Console_Serial_Number)
        TextBox_DGM_A_SN.Text = Trim(Gs_DGM_A_Serial_Number)
        TextBox_DGM_B_SN.Text = Trim(Gs_DGM_B_Serial_Number)
        TextBox_DGM_A_Gamma.Text = Trim(Gs_DGM_A_Gamma)
        TextBox_DGM_B_Gamma.Text = Trim(Gs_DGM_B_Gamma)

        Label_Console_RTC_ID.Text = Trim(Gs_Unique_RTC_ROM_ID)

        ' The DeltaP, barometer and external flow/Mac values go only into globals, not into text
        ' boxes; the inH2O and inHg values are scaled down from hundredths in the same way as
        ' vacuum.
        Gi_DeltaP_Lo_ADC_ = Gi_Calibrated_Values(121)
        Gf_DeltaP_Lo_inH2O_ = Gi_Calibrated_Values(122) / 100
        Gi_DeltaP_Hi_ADC_ = Gi_Calibrated_Values(123)
        Gf_DeltaP_Hi_inH2O_ = Gi_Calibrated_Values(124) / 100


        Gi_Baro_ADC_ = Gi_Calibrated_Values(125)
        Gf_Baro_inHg100_ = Gi_Calibrated_Values(126) / 100

        Gi_Ext_Flow_0V_ = Gi_Calibrated_Values(127)
        Gi_Ext_Flow_10V_ = Gi_Calibrated_Values(128)
        Gi_Ext_Flow_4mA_ = Gi_Calibrated_Values(129)
        Gi_Ext_Flow_20mA_ = Gi_Calibrated_Values(130)

        Gi_Ext_Mac_0V_ = Gi_Calibrated_Values(131)
        Gi_Ext_Mac_10V_ = Gi_Calibrated_Values(132)
        Gi_Ext_Mac_4mA_ = Gi_Calibrated_Values(133)
        Gi_Ext_Mac_20mA_ = Gi_Calibrated_Values(134)

        TextBox_User_Assigned_Name.Text = Gs_User_Assigned_Console_Name

        ' The totalizer is treated as present only when slot 160 holds exactly
        ' Gi_TOTALIZER_PRESENT_VALUE; any other value clears the flag.
        If Gi_Calibrated_Values(160) = Gi_TOTALIZER_PRESENT_VALUE Then Gb_Totalizer_Present = True Else Gb_Totalizer_Present = False
    End Sub

    Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Static b_Do_Once As Boolean = True

        ' End stops the whole program at once, with no further form events or cleanup in this
        ' handler.
        If Gb_End Then End

        ' Another part of the program sets this flag; clearing it after the copy makes the gamma
        ' values load and mark unsaved once per request instead of on every tick.
        If Gb_Transfer_Gamma_Values Then
            TextBox_DGM_A_Gamma.Text = Gs_DGM_A_Gamma
            TextBox_DGM_B_Gamma.Text = Gs_DGM_B_Gamma
            NotSaved()
            Me.Refresh()
            Gb_Transfer_Gamma_Values = False
        End If
        ' The title is only changed when a user-assigned console name exists; console type 1 gets
        ' one model label and every other type gets the other.
        If b_OneTime Then
            b_OneTime = False
            If Gs_User_Assigned_Console_Name <> "" Then
                If Gi_Console_Type = 1 Then
                    Me.Text = "XC6000: Calibration | Screen 1 of 2"
                Else
                    Me.Text = "XC-30B: Calibration | Screen 1 of 2"
                End If
            End If
        End If

        ' The valve check boxes stay disabled while this tick counter is above zero and are
        ' re-enabled on the tick that brings it to exactly zero.
        If i_Valves_Action_Delay > 0 Then
            i_Valves_Action_Delay = i_Valves_Action_Delay - 1
            If i_Valves_Action_Delay = 0 Then
                CheckBox_Val_A.Enabled = True

                CheckBox_Val_B.Enabled = True
            End If
        End If

        ' The fine/coarse choice is re-read every tick, so d_StepSize follows the radio button
        ' within one tick.
        If RadioButton_Fine.Checked Then
            d_StepSize = 0.1
        Else
            d_StepSize = 1
        End If

        ' Fill_in_Fields runs after the manual-mode command is sent. Label_Msg is cleared only
        ' after the fill, because filling the vacuum and sccm boxes fires their TextChanged
        ' handlers, which would otherwise leave "not saved" showing on a fresh load.
        If b_Do_Once Then
            b_Do_Once = False
            Gi_Out_Command = 1
            Gs_OutData = "Man"
            SendBlock(Gi_Out_Command, Gs_OutData, True, "Calibration/Timer1_Tick")
            Call Fill_in_Fields()
            Label_Msg.Text = ""
        End If

        ' Calibrate_MF's Commit Changes wrote new mass-flow slots: refill the mass boxes from them
        ' (the slot layout of Fill_in_Fields), after the first fill so that the mark stays when
        ' this screen opens after the commit.
        If Gb_Update_Mass_Flow_Values Then
            For i As Integer = 0 To 5
                mMF_A_ADC(i).Text = CStr(Gi_Calibrated_Values(97 + i))
                mMF_A_Sccm(i).Text = CStr(Gi_Calibrated_Values(103 + i))
                mMF_B_ADC(i).Text = CStr(Gi_Calibrated_Values(109 + i))
                mMF_B_Sccm(i).Text = CStr(Gi_Calibrated_Values(115 + i))
            Next i
            For i As Integer = 6 To 10
                mMF_A_ADC(i).Text = CStr(Gi_Calibrated_Values(134 + i))
                mMF_A_Sccm(i).Text = CStr(Gi_Calibrated_Values(139 + i))
                mMF_B_ADC(i).Text = CStr(Gi_Calibrated_Values(144 + i))
                mMF_B_Sccm(i).Text = CStr(Gi_Calibrated_Values(149 + i))
            Next i
            NotSaved()
            Me.Refresh()
            Gb_Update_Mass_Flow_Values = False
        End If

        ' Only inbound blocks of type 1 are shown: elements 8–15 go to the eight TC boxes, and
        ' elements 0–3 go to the live vacuum and mass readings.
        If Gi_Inbound_Block_Type = 1 Then
            TextBox_TC1.Text = CStr(Gi_Inbound(8))
            TextBox_TC2.Text = CStr(Gi_Inbound(9))
            TextBox_TC3.Text = CStr(Gi_Inbound(10))
            TextBox_TC4.Text = CStr(Gi_Inbound(11))
            TextBox_TC5.Text = CStr(Gi_Inbound(12))
            TextBox_TC6.Text = CStr(Gi_Inbound(13))
            TextBox_TC7.Text = CStr(Gi_Inbound(14))
            TextBox_TC8.Text = CStr(Gi_Inbound(15))

            TextBox_Vac_A.Text = CStr(Gi_Inbound(0))
            TextBox_Vac_B.Text = CStr(Gi_Inbound(1))
            TextBox_Mass_A.Text = CStr(Gi_Inbound(2))
            TextBox_Mass_B.Text = CStr(Gi_Inbound(3))
        End If

        ' Button_Save.Enabled is derived from Label_Msg each tick, so anything that sets or clears
        ' the "not saved" text also controls the Save button.
        If Trim(Label_Msg.Text) = "not saved" Then Button_Save.Enabled = True Else Button_Save.Enabled = False
        ' With the matching password, points 6–10 are extrapolated from point 5 in equal steps.
        ' The step is one sixth of the gap from point 5 to 8192. Example: ADC_5 = 5000 gives (8192
        ' − 5000) / 6 = 532, so ADC_6–10 become 5532, 6064, 6596, 7128, 7660, and sccm points 6–10
        ' become 1100–1900 in steps of 200.
        If b_OneTime_Temp_HI_Flow Then
            If TextBox_Protect.Text = s_Password_Temp_HI_Flow Then
                Dim d_A As Integer
                Dim d_B As Integer
                Try
                    ' Assigning the Double quotient to an Integer rounds it. A non-numeric ADC_5
                    ' throws here, before any box is written, and the empty Catch leaves the
                    ' one-time flag set so the fill is tried again on later ticks.
                    d_A = (8192 - CDbl(TextBox_Mass_A_ADC_5.Text)) / 6
                    d_B = (8192 - CDbl(TextBox_Mass_B_ADC_5.Text)) / 6

                    TextBox_Mass_A_sccm_6.Text = 1100
                    TextBox_Mass_A_sccm_7.Text = 1300
                    TextBox_Mass_A_sccm_8.Text = 1500
                    TextBox_Mass_A_sccm_9.Text = 1700
                    TextBox_Mass_A_sccm_10.Text = 1900

                    TextBox_Mass_B_sccm_6.Text = 1100
                    TextBox_Mass_B_sccm_7.Text = 1300
                    TextBox_Mass_B_sccm_8.Text = 1500
                    TextBox_Mass_B_sccm_9.Text = 1700
                    TextBox_Mass_B_sccm_10.Text = 1900

                    TextBox_Mass_A_ADC_6.Text = CDbl(TextBox_Mass_A_ADC_5.Text) + d_A

                    TextBox_Mass_A_ADC_7.Text = CDbl(TextBox_Mass_A_ADC_6.Text) + d_A
                    TextBox_Mass_A_ADC_8.Text = CDbl(TextBox_Mass_A_ADC_7.Text) + d_A
                    TextBox_Mass_A_ADC_9.Text = CDbl(TextBox_Mass_A_ADC_8.Text) + d_A
                    TextBox_Mass_A_ADC_10.Text = CDbl(TextBox_Mass_A_ADC_9.Text) + d_A


                    TextBox_Mass_B_ADC_6.Text = CDbl(TextBox_Mass_B_ADC_5.Text) + d_B
                    TextBox_Mass_B_ADC_7.Text = CDbl(TextBox_Mass_B_ADC_6.Text) + d_B
                    TextBox_Mass_B_ADC_8.Text = CDbl(TextBox_Mass_B_ADC_7.Text) + d_B
                    TextBox_Mass_B_ADC_9.Text = CDbl(TextBox_Mass_B_ADC_8.Text) + d_B
                    TextBox_Mass_B_ADC_10.Text = CDbl(TextBox_Mass_B_ADC_9.Text) + d_B
                    ' The flag is cleared only after every box has been written, so the
                    ' extrapolation happens once per form instance.
                    b_OneTime_Temp_HI_Flow = False
                Catch ex As Exception
                End Try
            End If
        End If

        ' The password is cleared before the message box is shown so that the next tick does not
        ' match it and show the list again.
        If TextBox_Protect.Text = s_Password_TC_Help Then
            
            TextBox_Protect.Text = ""
            Me.Refresh()
            MsgBox("---- Please keep *THIS* command a secret! ----" & vbCrLf & _
                   "----       These are case sensitive      ----" & vbCrLf & _
                   vbCrLf & _
                   "stat - export the internal log values to file.  NOTE: This must be done ONCE." & vbCrLf & _
                   "Console - change the console serial number" & vbCrLf & _
                   "DGM - change the serial number of DGM_A and DGM_B" & vbCrLf & _
                   "Gamma - change the gamma(s)for DGM_A and DGM_B" & vbCrLf & _
                   "enable - enable the modification of the calibration table" & vbCrLf & _
                   "upgrade - allow for console flow rate to go up to 2L/min" & vbCrLf)

        End If

        ' Clearing the box first means one Console_Stat window opens per entry of the password;
        ' the window is shown modeless, so this screen keeps ticking.
        If TextBox_Protect.Text = s_Password_Stat Then
            TextBox_Protect.Text = ""
            Me.Refresh()
            Dim o_Console_Stat As New Console_Stat
            o_Console_Stat.StartPosition = FormStartPosition.CenterScreen
            o_Console_Stat.Show()
        End If

        ' The password must stay in the box while this counter runs down one step per tick; any
        ' other text resets it to PW_DELAY. Once enabled, the box is not disabled again here, even
        ' after the text changes.
        If TextBox_Protect.Text = s_Password_Console_Serial Then
            If i_Password_Console_Serial_Delay > 0 Then
                i_Password_Console_Serial_Delay = i_Password_Console_Serial_Delay - 1
            Else
                TextBox_Console_SN.Enabled = True
            End If
        Else
            i_Password_Console_Serial_Delay = PW_DELAY
        End If

        ' This works like the console serial check above: DGM_A and DGM_B serial boxes unlock
        ' together after the same tick delay.
        If TextBox_Protect.Text = s_Password_DGM_Serial Then
            If i_Password_DGM_Serial_Delay > 0 Then
                i_Password_DGM_Serial_Delay = i_Password_DGM_Serial_Delay - 1
            Else
                TextBox_DGM_A_SN.Enabled = True
                TextBox_DGM_B_SN.Enabled = True
            End If
        Else
            i_Password_DGM_Serial_Delay = PW_DELAY
        End If

        ' This works like the serial checks above, with its own counter for the two gamma boxes.
        If TextBox_Protect.Text = s_Password_Gamma Then
            If i_Password_Gamma_Delay > 0 Then
                i_Password_Gamma_Delay = i_Password_Gamma_Delay - 1
            Else
                TextBox_DGM_A_Gamma.Enabled = True
                TextBox_DGM_B_Gamma.Enabled = True
            End If
        Else
            i_Password_Gamma_Delay = PW_DELAY
        End If

        ' A calibration change flagged elsewhere marks the screen unsaved; the text check avoids
        ' resetting the label on every tick.
        If Gb_Calibaration_Changed And Trim(Label_Msg.Text) <> "not saved" Then NotSaved()
        ' b_Enable is never reset in this handler, so after one match the warnings stay visible
        ' even after the password text is removed.
        If TextBox_Protect.Text = s_Password_Enable Then
            b_Enable = True
            Button_Second_Screen.Visible = True
        End If
        If b_Enable Then
            Label_Warning1.Visible = True
            Label_Warning2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Command 31 drives pump A; the same command and scaling are used by the pump A up and down
    ''' buttons.
    ''' </summary>
    Private Sub TrackBar_Pump_A_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_Pump_A.Scroll
        Gi_Out_Command = 31
        ' The slider percent is multiplied by 10 before FiveCharStr formats it for command
        ' 31.
        Gs_OutData = FiveCharStr(CStr(TrackBar_Pump_A.Value * 10))
        Label_Pump_A.Text = CStr(TrackBar_Pump_A.Value) & "%"
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/TrackBar_Pump_A_Scroll")
    End Sub

    Private Sub TrackBar_Pump_B_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_Pump_B.Scroll
        Gi_Out_Command = 33
        Gs_OutData = FiveCharStr(CStr(TrackBar_Pump_B.Value * 10))

        ' Command 33 is the pump B counterpart of command 31, with the same ×10 scaling.
        Label_Pump_B.Text = CStr(TrackBar_Pump_B.Value) & "%"
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/TrackBar_Pump_B_Scroll")
    End Sub

    ''' <summary>
    ''' Command 32 sends the por A percentage, which is also kept in d_Por_A. As with the pumps, the
    ''' slider percent is multiplied by ten, so 45% is formatted from "450".
    ''' </summary>
    Private Sub TrackBar_Por_A_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_Por_A.Scroll
        Gi_Out_Command = 32
        Gs_OutData = FiveCharStr(CStr(TrackBar_Por_A.Value * 10))
        Label_Por_A.Text = CStr(TrackBar_Por_A.Value) & "%"
        d_Por_A = TrackBar_Por_A.Value
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/TrackBar_Por_A_Scroll")
    End Sub

    ''' <summary>
    ''' Command 34 is the por B counterpart of command 32, and the value is kept in d_Por_B.
    ''' </summary>
    Private Sub TrackBar_Por_B_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_Por_B.Scroll
        Gi_Out_Command = 34
        Gs_OutData = FiveCharStr(CStr(TrackBar_Por_B.Value * 10))
        Label_Por_B.Text = CStr(TrackBar_Por_B.Value) & "%"
        d_Por_B = TrackBar_Por_B.Value
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/TrackBar_Por_B_Scroll")
    End Sub

    ''' <summary>
    ''' While b_Saving is set, text changes made during a save do not mark the screen unsaved; the
    ''' Save button then follows the label on the next tick.
    ''' </summary>
    Sub NotSaved()
        If Not b_Saving Then
            Label_Msg.Text = "not saved"
            Label_Msg.ForeColor = Color.OrangeRed
        End If
    End Sub
   
    ''' <summary>
    ''' Of the A-table sccm boxes, only points 1 and 5 are wired to NotSaved; typing in the other
    ''' points does not mark the screen unsaved.
    ''' </summary>
    Private Sub TextBox_Mass_A_Lo_sccm_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_sccm_1.TextChanged
        NotSaved()
    End Sub
   
    Private Sub TextBox_Mass_A_Hi_sccm_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_sccm_5.TextChanged
        NotSaved()
    End Sub
   
    ''' <summary>
    ''' Points 1 and 5 of the B table are wired to NotSaved in the same way as the A table.
    ''' </summary>
    Private Sub TextBox_Mass_B_Lo_sccm_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_sccm_1.TextChanged
        NotSaved()
    End Sub
   
    Private Sub TextBox_Mass_B_Hi_sccm_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_sccm_5.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_DeltaP_Lo_inH2O_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NotSaved()
    End Sub
    Private Sub TextBox_DeltaP_Hi_inH2O_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NotSaved()
    End Sub
  
    Private Sub TextBox_Baro_inHg_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        NotSaved()
    End Sub
   
    ''' <summary>
    ''' The four vacuum inHg boxes mark unsaved on any text change, including the ones made by
    ''' Fill_in_Fields.
    ''' </summary>
    Private Sub TextBox_Vac_A_Lo_inHg_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Vac_A_Lo_inHg.TextChanged
        NotSaved()
    End Sub
   
    Private Sub TextBox_Vac_A_Hi_inHg_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Vac_A_Hi_inHg.TextChanged
        NotSaved()
    End Sub
   
    Private Sub TextBox_Vac_B_Lo_inHg_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Vac_B_Lo_inHg.TextChanged
        NotSaved()
    End Sub
   
    Private Sub TextBox_Vac_B_Hi_inHg_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Vac_B_Hi_inHg.TextChanged
        NotSaved()
    End Sub
   
    Private Sub Button_Clear_DGM_Counters_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        moComm.ClearDGM_Counters()
    End Sub
   
    ''' <summary>
    ''' Setting TrackBar.Value in code does not raise Scroll, so this handler repeats the slider's
    ''' command 31 send itself. The value is clamped to 100 and the send happens even when already
    ''' at the limit.
    ''' </summary>
    Private Sub Button_Pump_A_Up_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Pump_A_Up.Click
        Dim i As Integer
        i = TrackBar_Pump_A.Value + 1
        If i > 100 Then TrackBar_Pump_A.Value = 100 Else TrackBar_Pump_A.Value = i
        Gi_Out_Command = 31
        Gs_OutData = FiveCharStr(CStr(TrackBar_Pump_A.Value * 10))
        Label_Pump_A.Text = CStr(TrackBar_Pump_A.Value) & "%"
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/Button_Pump_A_Up_Click")
    End Sub
   
    ''' <summary>
    ''' This is the down-step twin of the up button; the value is clamped at 0, and command 31 is
    ''' still sent at the limit.
    ''' </summary>
    Private Sub Button_Pump_A_Down_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Pump_A_Down.Click
        Dim i As Integer
        i = TrackBar_Pump_A.Value - 1
        If i < 0 Then TrackBar_Pump_A.Value = 0 Else TrackBar_Pump_A.Value = i
        Gi_Out_Command = 31
        Gs_OutData = FiveCharStr(CStr(TrackBar_Pump_A.Value * 10))
        Label_Pump_A.Text = CStr(TrackBar_Pump_A.Value) & "%"
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/Button_Pump_A_Down_Click")
    End Sub
End Class
