' Checks and stores the entries of a calibration form, and tracks whether those entries have been
' saved while showing live readings. Validate_Page reads the text boxes one section at a time into
' shared globals, such as Gi_Calibrated_Values slots, the trap and probe heater tables, the Delta
' P and barometric points, and the external flow and moisture endpoints. When a section fails, it
' shows a message and returns False. Sections parsed before the failure keep the globals they
' already wrote. The capture buttons copy a live reading into a calibration box, and each entry
' box's TextChanged handler calls NotSaved. Timer_Cal2 refreshes the readings, switches the
' voltage or current controls, and shows Label_Msg while b_Saved is False.
#Region " Namespaces "

Imports System.Math

#End Region

Partial Public Class Calibrations2
    Inherits System.Windows.Forms.Form

#Region " Validate Page "
    ''' <summary>
    ''' Runs the sections in a fixed order and stops at the first one that fails. Globals are
    ''' written as each section parses, so a False result can leave earlier sections updated while
    ''' later ones keep their old values. Validate_Page never sets b_Saved itself.
    ''' </summary>
    Public Function Validate_Page() As Boolean
        Dim b_OK As Boolean
        Dim ii As Integer
        Dim ij As Integer
        Dim id As Integer
        Dim dDGM_Pause As Double

        Try
            ' The text is converted implicitly to Double, and non-numeric text throws into the
            ' Catch below. The value is then split into slots 174 to 176: the whole part, the next
            ' four decimals, and four more decimals rounded by the +0.5. Example: 1.23456789 gives
            ' 174 = 1, then 0.23456789 × 10000 = 2345.6789 gives 175 = 2345, then 0.6789 × 10000 +
            ' 0.5 = 6789.5 gives 176 = 6789.
            dDGM_Pause = TextBox_Gd_DGM_Index_Multiplier.Text
            Gd_DGM_Index_Multiplier_Temp = dDGM_Pause
            Gi_Calibrated_Values(173) = 9999
            ' Int rounds toward negative infinity, so a negative entry such as -1.5 stores -2 here
            ' and leaves a positive remainder of 0.5 for the decimal slots.
            Gi_Calibrated_Values(174) = Int(dDGM_Pause)
            dDGM_Pause = dDGM_Pause - Gi_Calibrated_Values(174)
            dDGM_Pause = dDGM_Pause * 10000
            Gi_Calibrated_Values(175) = Int(dDGM_Pause)
            dDGM_Pause = dDGM_Pause - Gi_Calibrated_Values(175)
            dDGM_Pause = dDGM_Pause * 10000 + 0.5
            Gi_Calibrated_Values(176) = Int(dDGM_Pause)
        Catch ex As Exception
            MsgBox("DGM cm3/Pause is not a number")
            Return False
        End Try

        Try

            ' CInt rounds to the nearest integer, with halves going to the even number, so "250.5"
            ' becomes 250 and passes. Only point #8, index 7, is capped. The strictly increasing
            ' check further down then keeps every earlier trap point below it as well.
            id = CInt(TextBox_Trap_Dif_7.Text)
            If id > 250 Then
                MsgBox("The Delta_(°F), #8, for the Trap cannot exceed 250")
                Return False
            End If
        Catch ex As Exception
            ' This Catch does not return. A non-numeric point #8 therefore reaches CInt again in
            ' the table section below. That shows a second, generic message and returns False
            ' there.
            MsgBox("The Delta_(°F), #8, for the Trap is not a number.")
        End Try

        Try
            id = CInt(TextBox_Probe_Dif_7.Text)
            If id > 250 Then
                MsgBox("The Delta_(°F), #8, for the Probe cannot exceed 250")
                Return False
            End If
        Catch ex As Exception
            MsgBox("The Delta_(°F), #8, for the Probe is not a number.")
        End Try

        Try
            ' All 32 heater boxes are parsed inside one Try, and each array entry is overwritten
            ' as soon as its box converts. A failure partway through leaves the arrays holding a
            ' mix of new and old values.
            Gi_Trap_Dif(0) = CInt(TextBox_Trap_Dif_0.Text)
            Gi_Trap_Dif(1) = CInt(TextBox_Trap_Dif_1.Text)
            Gi_Trap_Dif(2) = CInt(TextBox_Trap_Dif_2.Text)
            Gi_Trap_Dif(3) = CInt(TextBox_Trap_Dif_3.Text)
            Gi_Trap_Dif(4) = CInt(TextBox_Trap_Dif_4.Text)
            Gi_Trap_Dif(5) = CInt(TextBox_Trap_Dif_5.Text)
            Gi_Trap_Dif(6) = CInt(TextBox_Trap_Dif_6.Text)
            Gi_Trap_Dif(7) = CInt(TextBox_Trap_Dif_7.Text)

            Gi_Trap_Pwr(0) = CInt(TextBox_Trap_Pwr_0.Text)
            Gi_Trap_Pwr(1) = CInt(TextBox_Trap_Pwr_1.Text)
            Gi_Trap_Pwr(2) = CInt(TextBox_Trap_Pwr_2.Text)
            Gi_Trap_Pwr(3) = CInt(TextBox_Trap_Pwr_3.Text)
            Gi_Trap_Pwr(4) = CInt(TextBox_Trap_Pwr_4.Text)
            Gi_Trap_Pwr(5) = CInt(TextBox_Trap_Pwr_5.Text)
            Gi_Trap_Pwr(6) = CInt(TextBox_Trap_Pwr_6.Text)
            Gi_Trap_Pwr(7) = CInt(TextBox_Trap_Pwr_7.Text)

            Gi_Probe_Dif(0) = CInt(TextBox_Probe_Dif_0.Text)
            Gi_Probe_Dif(1) = CInt(TextBox_Probe_Dif_1.Text)
            Gi_Probe_Dif(2) = CInt(TextBox_Probe_Dif_2.Text)
            Gi_Probe_Dif(3) = CInt(TextBox_Probe_Dif_3.Text)
            Gi_Probe_Dif(4) = CInt(TextBox_Probe_Dif_4.Text)
            Gi_Probe_Dif(5) = CInt(TextBox_Probe_Dif_5.Text)
            Gi_Probe_Dif(6) = CInt(TextBox_Probe_Dif_6.Text)
            Gi_Probe_Dif(7) = CInt(TextBox_Probe_Dif_7.Text)

            Gi_Probe_Pwr(0) = CInt(TextBox_Probe_Pwr_0.Text)
            Gi_Probe_Pwr(1) = CInt(TextBox_Probe_Pwr_1.Text)
            Gi_Probe_Pwr(2) = CInt(TextBox_Probe_Pwr_2.Text)
            Gi_Probe_Pwr(3) = CInt(TextBox_Probe_Pwr_3.Text)
            Gi_Probe_Pwr(4) = CInt(TextBox_Probe_Pwr_4.Text)
            Gi_Probe_Pwr(5) = CInt(TextBox_Probe_Pwr_5.Text)
            Gi_Probe_Pwr(6) = CInt(TextBox_Probe_Pwr_6.Text)
            Gi_Probe_Pwr(7) = CInt(TextBox_Probe_Pwr_7.Text)
            ' The banner is hidden only once every table box has parsed. The next timer tick sets
            ' its visibility again from b_Saved.
            Label_Msg.Visible = False
        Catch ex As Exception
            MsgBox("Error: one of the field is not a number.")
            Return False
        End Try

        ' Each table must be strictly increasing from index 0 to 7. Example: 10, 20, 20 fails at
        ' ii = 2 because 20 >= 20, and Exit For stops at that first offending pair.
        b_OK = True
        ij = Gi_Trap_Dif(0)
        For ii = 1 To 7
            If ij >= Gi_Trap_Dif(ii) Then
                b_OK = False
                Exit For
            Else
                ij = Gi_Trap_Dif(ii)
            End If
        Next
        If Not b_OK Then
            MsgBox("Error: The fields in the Heat Adj./Trap/Delta MUST be increasing with respect to the previous value.")
            Return False
        End If

        ' b_OK is not reset before this loop. It is always True here, because a False result from
        ' the trap Delta loop has already returned.
        ij = Gi_Trap_Pwr(0)
        For ii = 1 To 7
            If ij >= Gi_Trap_Pwr(ii) Then
                b_OK = False
                Exit For
            Else
                ij = Gi_Trap_Pwr(ii)
            End If
        Next
        If Not b_OK Then
            MsgBox("Error: The fields in the Heat Adj./Trap/Max_Pwr_% MUST be increasing with respect to the previous value.")
            Return False
        End If

        ' The probe tables get the same strictly increasing checks as the trap tables, each with
        ' its own message.
        b_OK = True
        ij = Gi_Probe_Dif(0)
        For ii = 1 To 7
            If ij >= Gi_Probe_Dif(ii) Then
                b_OK = False
                Exit For
            Else
                ij = Gi_Probe_Dif(ii)
            End If
        Next
        If Not b_OK Then
            MsgBox("Error: The fields in the Heat Adj./Probe/Delta MUST be increasing with respect to the previous value.")
            Return False
        End If

        ' Same strict check on the probe power column. A tie or a drop at any index rejects the
        ' whole page.
        ij = Gi_Probe_Pwr(0)
        For ii = 1 To 7
            If ij >= Gi_Probe_Pwr(ii) Then
                b_OK = False
                Exit For
            Else
                ij = Gi_Probe_Pwr(ii)
            End If
        Next
        If Not b_OK Then
            MsgBox("Error: The fields in the Heat Adj./Probe/Max_Pwr_% MUST be increasing with respect to the previous value.")
            Return False
        End If

        ' The checkbox is stored here as the string "1" or "0".
        ' CheckBox_Single_Heater_CheckedChanged separately keeps the Boolean Gb_Single_Heater_
        ' current on every toggle, so the two globals can differ until this method runs.
        If CheckBox_Single_Heater.Checked Then
            Gs_Single_Heater = "1"
        Else
            Gs_Single_Heater = "0"
        End If

        Try
            ' The ADC counts go through CInt and the inH2O values through CDbl, giving two points,
            ' Lo and Hi, that each pair a count with a pressure. All four boxes must convert, or
            ' none of the later sections are read.
            Gi_DeltaP_Lo_ADC_ = CInt(TextBox_DeltaP_Lo_ADC.Text)
            Gf_DeltaP_Lo_inH2O_ = CDbl(TextBox_DeltaP_Lo_inH2O.Text)
            Gi_DeltaP_Hi_ADC_ = CInt(TextBox_DeltaP_Hi_ADC.Text)
            Gf_DeltaP_Hi_inH2O_ = CDbl(TextBox_DeltaP_Hi_inH2O.Text)

        Catch ex As Exception
            MsgBox("Error: One of the field in the Delta_P section is not a valid number.")
            Return False
        End Try

        Try
            Gi_Baro_ADC_ = CInt(TextBox_Baro_ADC.Text)
            ' This is an implicit conversion to whatever type the global has, unlike the explicit
            ' CInt and CDbl calls around it. Whether non-numeric text reaches the Catch depends on
            ' that type.
            Gf_Baro_inHg100_ = TextBox_Baro_inHg.Text

        Catch ex As Exception
            MsgBox("Error: One of the field in the Barometric Pressure section is not a valid number.")
            Return False
        End Try


        Try
            ' Both the voltage pair and the current pair are parsed whichever mode the timer has
            ' enabled. A disabled box must therefore still hold an integer, or the whole section
            ' fails.
            Gi_Ext_Flow_0V_ = CInt(TextBox_Flow_Voltage_1.Text)
            Gi_Ext_Flow_10V_ = CInt(TextBox_Flow_Voltage_10.Text)
            Gi_Ext_Flow_4mA_ = CInt(TextBox_Flow_Current_4.Text)
            Gi_Ext_Flow_20mA_ = CInt(TextBox_Flow_Current_20.Text)

        Catch ex As Exception
            MsgBox("Error: One of the field in the External Inputs/Flow Rate section is not a valid number.")
            Return False
        End Try

        Try
            ' The moisture endpoints follow the same rules as the flow endpoints: all four are
            ' required whichever input mode is active.
            Gi_Ext_Mac_0V_ = CInt(TextBox_MAC_Voltage_1.Text)
            Gi_Ext_Mac_10V_ = CInt(TextBox_MAC_Voltage_10.Text)
            Gi_Ext_Mac_4mA_ = CInt(TextBox_MAC_Current_4.Text)
            Gi_Ext_Mac_20mA_ = CInt(TextBox_MAC_Current_20.Text)

        Catch ex As Exception
            MsgBox("Error: One of the field in the External Inputs/Moisture section is not a valid number.")
            Return False
        End Try

        ' The Modbus ASCII option is kept as 1 or 0 in slot 161. Unlike the checks above, this
        ' step cannot fail.
        If CheckBox_Modbus_ASCII.Checked Then
            Gi_Calibrated_Values(161) = 1
        Else
            Gi_Calibrated_Values(161) = 0
        End If

        ' True is reached only after every section has parsed and both table checks have passed.
        Return True
    End Function
#End Region

#Region " Button Minimum Code "
    Private Sub Button_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Clears b_Saved, which the timer turns into a visible banner on its next tick. While
    ''' iNot_Save_Delay is above zero, each tick sets b_Saved back to True, so NotSaved calls made
    ''' in that window do not leave the banner up.
    ''' </summary>
    Public Sub NotSaved()
        b_Saved = False
    End Sub
    Private Sub Button_HeaterLED_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Gi_Out_Command = 48
        Gs_OutData = "1111" ' this will turn OFF the LED on the XC602
        SendBlock(Gi_Out_Command, Gs_OutData, True, "Maintenance/Button_REBOOT_Click")
    End Sub
#End Region

#Region " Delta P "
    ''' <summary>
    ''' Copies the live Delta P reading, filled from Gi_Inbound(4) by the timer, into the Lo point.
    ''' That box's own TextChanged handler also calls NotSaved, and a repeated call has no further
    ''' effect.
    ''' </summary>
    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Delta_P_LO.Click
        TextBox_DeltaP_Lo_ADC.Text = TextBox_Delta_P.Text
        NotSaved()
    End Sub

    ''' <summary>
    ''' Captures the same live Delta P reading as the Hi point. The Lo and Hi values are both taken
    ''' from TextBox_Delta_P at the moment each button is pressed.
    ''' </summary>
    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Delta_P_HI.Click
        TextBox_DeltaP_Hi_ADC.Text = TextBox_Delta_P.Text
        NotSaved()
    End Sub

#End Region

#Region " Baro "
    ''' <summary>
    ''' Captures the live barometric reading, filled from Gi_Inbound(5), into the ADC box. The
    ''' matching inHg value is typed by hand into TextBox_Baro_inHg.
    ''' </summary>
    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Baro.Click
        TextBox_Baro_ADC.Text = TextBox_Baro.Text
        NotSaved()
    End Sub
#End Region

    ''' <summary>
    ''' Updates the Boolean global immediately on every toggle. The string form Gs_Single_Heater is
    ''' written only by Validate_Page.
    ''' </summary>
    Private Sub CheckBox_Single_Heater_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Single_Heater.CheckedChanged
        If CheckBox_Single_Heater.Checked Then
            Gb_Single_Heater_ = True
        Else
            Gb_Single_Heater_ = False
        End If
        NotSaved()
    End Sub


    ''' <summary>
    ''' Sends command 48 with data "1111" and then hides the button. No code in this file shows the
    ''' button again while the form is open.
    ''' </summary>
    Private Sub Button_HeaterLED_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_HeaterLED.Click
        Gi_Out_Command = 48
        Gs_OutData = "1111" ' this will turn OFF the LED on the XC602
        SendBlock(Gi_Out_Command, Gs_OutData, True, "Maintenance/Button_REBOOT_Click")
        Button_HeaterLED.Visible = False
    End Sub

    ''' <summary>
    ''' Gb_End stops the whole process with End on the next tick, skipping any further form code.
    ''' The display boxes it refreshes have no TextChanged handlers here, so live updates never mark
    ''' the page unsaved.
    ''' </summary>
    Private Sub Timer_Cal2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Cal2.Tick
        If Gb_End Then End
        ' Delta P and Baro are refreshed only when the last inbound block was of type 1. Flow and
        ' MAC are written again unconditionally just below, so they update on every tick.
        If Gi_Inbound_Block_Type = 1 Then
            TextBox_Flow.Text = CStr(Gi_External_Flow_Input_ADC)
            TextBox_MAC.Text = CStr(Gi_External_MAC_Input_ADC)
            TextBox_Delta_P.Text = CStr(Gi_Inbound(4))
            TextBox_Baro.Text = CStr(Gi_Inbound(5))
        End If
        ' Counts down a grace period in ticks. Example: with iNot_Save_Delay = 3, the next three
        ' ticks force b_Saved to True and leave the counter at 0, after which NotSaved takes
        ' effect again.
        If iNot_Save_Delay > 0 Then
            b_Saved = True
            iNot_Save_Delay = iNot_Save_Delay - 1
        End If
        TextBox_Flow.Text = CStr(Gi_External_Flow_Input_ADC)
        TextBox_MAC.Text = CStr(Gi_External_MAC_Input_ADC)
        ' One relay flag drives both inputs. When energized, the 4 mA and 20 mA controls are
        ' enabled and the voltage controls are disabled for flow and for moisture; otherwise the
        ' reverse. Only Label_Flow gets a text change.
        If Gb_Ext_Flow_Relay_Energized Then
            Label_Flow.Text = "Current"
            Button_Flow_1.Enabled = False
            Button_Flow_10.Enabled = False
            TextBox_Flow_Voltage_1.Enabled = False
            TextBox_Flow_Voltage_10.Enabled = False
            ' oDisabled_Color and oEnabled_Color are cast to Color here, so they must hold Color
            ' values or the cast throws on every tick.
            Label_Flow_Voltage.ForeColor = CType(oDisabled_Color, System.Drawing.Color)
            Button_Flow_4.Enabled = True
            Button_Flow_20.Enabled = True
            TextBox_Flow_Current_4.Enabled = True
            TextBox_Flow_Current_20.Enabled = True
            Label_Flow_Current.ForeColor = CType(oEnabled_Color, System.Drawing.Color)

            Button_MAC_1.Enabled = False
            Button_MAC_10.Enabled = False
            TextBox_MAC_Voltage_1.Enabled = False
            TextBox_MAC_Voltage_10.Enabled = False
            Label_MAC_Voltage.ForeColor = CType(oDisabled_Color, System.Drawing.Color)
            Button_MAC_4.Enabled = True
            Button_MAC_20.Enabled = True
            TextBox_MAC_Current_4.Enabled = True
            TextBox_MAC_Current_20.Enabled = True
            Label_MAC_Current.ForeColor = CType(oEnabled_Color, System.Drawing.Color)
        Else
            Label_Flow.Text = "Voltage"
            Button_Flow_1.Enabled = True
            Button_Flow_10.Enabled = True
            TextBox_Flow_Voltage_1.Enabled = True
            TextBox_Flow_Voltage_10.Enabled = True
            Label_Flow_Voltage.ForeColor = CType(oEnabled_Color, System.Drawing.Color)
            Button_Flow_4.Enabled = False
            Button_Flow_20.Enabled = False
            TextBox_Flow_Current_4.Enabled = False
            TextBox_Flow_Current_20.Enabled = False
            Label_Flow_Current.ForeColor = CType(oDisabled_Color, System.Drawing.Color)

            Button_MAC_1.Enabled = True
            Button_MAC_10.Enabled = True
            TextBox_MAC_Voltage_1.Enabled = True
            TextBox_MAC_Voltage_10.Enabled = True
            Label_MAC_Voltage.ForeColor = CType(oEnabled_Color, System.Drawing.Color)
            Button_MAC_4.Enabled = False
            Button_MAC_20.Enabled = False
            TextBox_MAC_Current_4.Enabled = False
            TextBox_MAC_Current_20.Enabled = False
            Label_MAC_Current.ForeColor = CType(oDisabled_Color, System.Drawing.Color)
        End If
        ' The banner follows b_Saved as it stands after the countdown above. A NotSaved call
        ' therefore shows up within one tick, unless the countdown is still running.
        If b_Saved Then
            Label_Msg.Visible = False
        Else
            Label_Msg.Visible = True
        End If

    End Sub

#Region " Flow "
    ''' <summary>
    ''' The four flow capture buttons copy the live ADC text from TextBox_Flow into a calibration
    ''' point. The timer enables only the two buttons that match the current mode.
    ''' </summary>
    Private Sub Button_Flow_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Flow_1.Click
        TextBox_Flow_Voltage_1.Text = TextBox_Flow.Text
        NotSaved()
    End Sub

    Private Sub Button_Flow_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Flow_10.Click
        TextBox_Flow_Voltage_10.Text = TextBox_Flow.Text
        NotSaved()
    End Sub

    Private Sub Button_Flow_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Flow_4.Click
        TextBox_Flow_Current_4.Text = TextBox_Flow.Text
        NotSaved()
    End Sub

    Private Sub Button_Flow_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Flow_20.Click
        TextBox_Flow_Current_20.Text = TextBox_Flow.Text
        NotSaved()
    End Sub


    ''' <summary>
    ''' Editing a flow voltage point marks the page unsaved. So do the capture buttons, which set
    ''' the same text and trigger this handler as well.
    ''' </summary>
    Private Sub TextBox_Flow_Voltage_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Flow_Voltage_1.TextChanged
        NotSaved()
    End Sub
#End Region

#Region " MAC "
    ''' <summary>
    ''' The moisture capture buttons mirror the flow ones, taking the live value from TextBox_MAC,
    ''' which the timer fills from Gi_External_MAC_Input_ADC.
    ''' </summary>
    Private Sub Button_MAC_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MAC_1.Click
        TextBox_MAC_Voltage_1.Text = TextBox_MAC.Text
        NotSaved()
    End Sub

    Private Sub Button_MAC_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MAC_10.Click
        TextBox_MAC_Voltage_10.Text = TextBox_MAC.Text
        NotSaved()
    End Sub

    Private Sub Button_MAC_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MAC_4.Click
        TextBox_MAC_Current_4.Text = TextBox_MAC.Text
        NotSaved()
    End Sub

    Private Sub Button_MAC_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MAC_20.Click
        TextBox_MAC_Current_20.Text = TextBox_MAC.Text
        NotSaved()
    End Sub


#End Region

    ''' <summary>
    ''' The remaining flow and moisture endpoint boxes have TextChanged handlers that only call
    ''' NotSaved.
    ''' </summary>
    Private Sub TextBox_Flow_Voltage_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Flow_Voltage_10.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Flow_Current_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Flow_Current_4.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Flow_Current_20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Flow_Current_20.TextChanged
        NotSaved()
    End Sub


    Private Sub TextBox_MAC_Voltage_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_MAC_Voltage_1.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_MAC_Voltage_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_MAC_Voltage_10.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_MAC_Current_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_MAC_Current_4.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_MAC_Current_20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_MAC_Current_20.TextChanged
        NotSaved()
    End Sub


    ''' <summary>
    ''' Either barometric box marks the page unsaved, whether it was typed into or filled by the
    ''' Baro capture button.
    ''' </summary>
    Private Sub TextBox_Baro_ADC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Baro_ADC.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Baro_inHg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Baro_inHg.TextChanged
        NotSaved()
    End Sub


    ''' <summary>
    ''' All four Delta P boxes mark the page unsaved on any change.
    ''' </summary>
    Private Sub TextBox_DeltaP_Hi_ADC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DeltaP_Hi_ADC.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_DeltaP_Lo_ADC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DeltaP_Lo_ADC.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_DeltaP_Lo_inH2O_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DeltaP_Lo_inH2O.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_DeltaP_Hi_inH2O_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DeltaP_Hi_inH2O.TextChanged
        NotSaved()
    End Sub

    ''' <summary>
    ''' Each of the 32 heater table boxes, trap and probe Delta and power points 0 to 7, has its own
    ''' TextChanged handler that only calls NotSaved.
    ''' </summary>
    Private Sub TextBox_Trap_Dif_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Dif_0.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Dif_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Dif_1.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Dif_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Dif_2.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Dif_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Dif_3.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Dif_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Dif_4.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Dif_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Dif_5.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Dif_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Dif_6.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Dif_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Dif_7.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Pwr_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Pwr_0.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Pwr_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Pwr_1.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Pwr_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Pwr_2.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Pwr_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Pwr_3.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Pwr_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Pwr_4.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Pwr_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Pwr_5.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Pwr_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Pwr_6.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Trap_Pwr_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Trap_Pwr_7.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Dif_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Dif_0.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Dif_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Dif_1.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Dif_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Dif_2.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Dif_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Dif_3.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Dif_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Dif_4.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Dif_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Dif_5.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Dif_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Dif_6.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Dif_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Dif_7.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Pwr_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Pwr_0.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Pwr_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Pwr_1.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Pwr_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Pwr_2.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Pwr_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Pwr_3.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Pwr_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Pwr_4.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Pwr_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Pwr_5.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Pwr_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Pwr_6.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Probe_Pwr_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Pwr_7.TextChanged
        NotSaved()
    End Sub

    ''' <summary>
    ''' A change to the multiplier box marks the page unsaved. The value itself is parsed and split
    ''' only in Validate_Page.
    ''' </summary>
    Private Sub TextBox_Gd_DGM_Index_Multiplier_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Gd_DGM_Index_Multiplier.TextChanged
        NotSaved()
    End Sub

    Private Sub Button_Return_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Return.Click
        ' The unsaved test reads Label_Msg, not b_Saved, so a change made since the last timer
        ' tick closes without the prompt.
        ' Close ends the modal loop first: a modal form only disposed leaves the other forms
        ' disabled under Mono.
        If Label_Msg.Visible Then
            ' Answering No leaves the form open with its edits and its banner still shown.
            If MsgBoxResult.Yes = MsgBox("Changes were not saved. Do you want to discard changes?", MsgBoxStyle.YesNo) Then
                Me.Close()
                Me.Dispose()
            End If
        Else
            ' With no banner visible, the form closes without asking.
            Me.Close()
            Me.Dispose()
        End If
    End Sub
End Class
