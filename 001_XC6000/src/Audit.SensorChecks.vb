' Runs the sensor-check stages of a guided audit form: a two-click vacuum check for each sample
' side, thermocouple checks of the stack and chiller probes against an ice-bath reference, the
' hand-off into the dry gas meter stages, redo handlers for either meter, and assembly of a
' tab-separated audit record. Each handler moves the operator on by revealing the next panel,
' button and instruction text, so the screen sequence depends on which controls earlier handlers
' left visible or enabled. Form-level flags such as b_Chiller_Done, b_Got_To_The_End and
' iDGM_Status carry progress between handlers. The shared _Public module supplies unit settings,
' conversions, live readings and pump control.
Option Strict Off
Option Explicit On
Partial Public Class Audit
	Inherits System.Windows.Forms.Form


	''' <summary>
	''' Two-step handler driven by the Static iCase, which keeps its value between clicks. The first
	''' click starts the pump and opens the yellow reference box. The second click validates the
	''' operator's gauge value, stops the pump and grades the console's own side A reading. After
	''' step 2 the button is hidden, so it is not clicked again in this sequence.
	''' </summary>
	Private Sub Button_Vac_A_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Vac_A.Click
        Static iCase As Short = 1
		Dim ef_Limit As Double
		Dim if_Vac_Ref_A As Double
		Dim if_Dif_Vac_A As Double
		
		' The allowed gap between gauge and console is one inch, expressed in whichever unit the
		' readings are shown in, so it is converted when metric units are active.
		If _Public.Gb_English_Unit Then
			ef_Limit = 1
		Else
            ef_Limit = _Public.Conv_in2cm(1)
		End If
		
		Select Case iCase
			Case 1
                ' Flow must be running while the operator waits for the gauge to settle; it stays
                ' on until the second click stops it.
                _Public.Start_Flow_DGM()
                TextBox_Vac.Text = "Wait until the Vacuum Gauge reading has stabilized, then enter the value from the Vacuum Gauge in the yellow box."
                TextBox_Vac.Text = TextBox_Vac.Text + "  Then press the [Next] button to continue."
                Button_Vac_A.Text = "Next"
                _Public.Set_DGM_Calibration_Flow_Rate(1000)
				TextBox_Vac_Ref_A.Enabled = True 'Enable the TextBox to enter the Reference Vacuum for A.
				TextBox_Vac_Ref_A.BackColor = System.Drawing.Color.Yellow
                ' iCase advances only here, so any early exit in step 2 leaves it at 2 and the
                ' operator can correct the box and click again.
                iCase = 2
			Case 2
				Try 
					' CDbl throws on empty or non-numeric text, which lands in the Catch. The
					' range limits are inclusive, so 0 and 30.0 in (or 76.2 cm) are accepted and
					' negatives are rejected.
					if_Vac_Ref_A = CDbl(TextBox_Vac_Ref_A.Text)
					If _Public.Gb_English_Unit Then
						If if_Vac_Ref_A < 0 Or if_Vac_Ref_A > 30 Then
							MsgBox("Vacuum for side A must be a number between 0-30.0in")
							Exit Sub
						End If
					Else 
						If if_Vac_Ref_A < 0 Or if_Vac_Ref_A > 76.2 Then
							MsgBox("Vacuum for side A must be a number between 0-76.2cm")
							Exit Sub
						End If
					End If
				Catch Exep As System.Exception
					MsgBox("Vacuum for side A must be a number")
					Exit Sub
				End Try 
				
                ' In metric mode the label shows the console reading converted and then truncated
                ' by Int to whole centimetres, so a converted 45.9 is displayed, and later
                ' compared, as 45.
                _Public.Stop_Flow_DGM()
                If _Public.Gb_English_Unit Then
                    Label_Vac_A.Text = _Public.Format4Two(_Public.Gd_U_Vac_A)
                Else
                    Label_Vac_A.Text = Int(_Public.Conv_in2cm(_Public.Gd_U_Vac_A))
                End If

				
				Button_Vac_A.Visible = False
				TextBox_Vac_Ref_A.BackColor = System.Drawing.Color.White
				TextBox_Vac_Ref_A.Enabled = False 
				Label_Vac_A.Visible = True
				' The gap is measured against the label text rather than the raw reading, so in
				' metric mode the truncated value is what gets graded. Example in inches:
				' reference 20.0 and console 18.5 give a gap of 1.5, above the limit of 1, so the
				' label reads Out of Tolerance. Within tolerance, the label keeps whatever text it
				' already had.
				if_Dif_Vac_A = CDbl(TextBox_Vac_Ref_A.Text) - CDbl(Label_Vac_A.Text)
				If if_Dif_Vac_A < 0 Then if_Dif_Vac_A = - if_Dif_Vac_A 
				If if_Dif_Vac_A > ef_Limit Then
					Label_Vac_PassFail_A.Text = "Out of Tolerance"
                    Label_Vac_PassFail_A.ForeColor = Out_of_Tol
                End If
                ' The minimum-vacuum test runs after the tolerance test and overwrites its text,
                ' so a low reading always reports Fail Min. Vac. For example, console 15.5 in with
                ' reference 15.0 is within tolerance but still fails because 15.5 is below 16. The
                ' metric branch tests the untruncated converted value against 41.
                If _Public.Gb_English_Unit Then
                    If _Public.Gd_U_Vac_A < 16 Then
                        Label_Vac_PassFail_A.Text = " Fail Min. Vac. "
                        Label_Vac_PassFail_A.ForeColor = Out_of_Tol
                    End If
                Else
                    If _Public.Conv_in2cm(_Public.Gd_U_Vac_A) < 41 Then
                        Label_Vac_PassFail_A.Text = " Fail Min. Vac. "
                        Label_Vac_PassFail_A.ForeColor = Out_of_Tol
                    End If
                End If
                ' Revealing the B-side entry box and button is what lets the operator move on; the
                ' B handler keeps its own separate Static step counter.
                Label_Vac_PassFail_A.Visible = True
                Label_Vac_Console.Visible = True
                TextBox_Vac_Ref_B.Visible = True
                Button_Vac_B.Visible = True

                TextBox_Vac.BackColor = System.Drawing.Color.Beige
                TextBox_Vac.Text = "Now for the B side: connect the Vacuum Gauge to the Sample_B_In port and then press the [Start Pump] button to continue."


        End Select 
		
	End Sub

    ''' <summary>
    ''' Mirrors the side A handler with its own Static iCase, then closes the vacuum section and
    ''' opens the thermocouple ice-bath stage.
    ''' </summary>
    Private Sub Button_Vac_B_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Vac_B.Click
        Static iCase As Short = 1
        Dim ef_limit As Double

        Dim if_Dif_Vac_B As Double
        Dim if_Vac_Ref_B As Double
        ef_limit = 1.0 ' +/- 1 inch
        If _Public.Gb_English_Unit Then
            ef_limit = 1.0 '+/- 1 inch
        Else
            ef_limit = _Public.Conv_in2cm(1.0)
        End If


        Select Case iCase
            Case 1
                _Public.Start_Flow_DGM()
                TextBox_Vac.Text = "Wait until the Vacuum Gauge reading has stabilized, then enter the value from the Vacuum Gauge in the yellow box."
                TextBox_Vac.Text = TextBox_Vac.Text + "  Then press the [Next] button to continue."
                Button_Vac_B.Text = "Next" 'Change button_vac_B text to 'Next'
                TextBox_Vac_Ref_B.Enabled = True
                TextBox_Vac_Ref_B.BackColor = System.Drawing.Color.Yellow
                iCase = 2
            Case 2

                Try
                    ' The validation matches side A: a Catch or an out-of-range value exits with
                    ' iCase still at 2, so the click can be retried.
                    if_Vac_Ref_B = CDbl(TextBox_Vac_Ref_B.Text)
                    If _Public.Gb_English_Unit Then
                        If if_Vac_Ref_B < 0 Or if_Vac_Ref_B > 30 Then
                            MsgBox("Vacuum for side B must be a number between 0-30.0in")
                            Exit Sub
                        End If
                    Else
                        If if_Vac_Ref_B < 0 Or if_Vac_Ref_B > 76.2 Then
                            MsgBox("Vacuum for side B must be a number between 0-76.2cm")
                            Exit Sub
                        End If
                    End If
                Catch e As System.Exception
                    MsgBox("Vacuum for side B must be a number")
                    Exit Sub
                End Try

                _Public.Stop_Flow_DGM()
                TextBox_Vac.Visible = False
                If _Public.Gb_English_Unit Then
                    Me.Label_Vac_B.Text = _Public.Format4Two(_Public.Gd_U_Vac_B)
                Else
                    Me.Label_Vac_B.Text = Int(_Public.Conv_in2cm(_Public.Gd_U_Vac_B))
                End If

                Button_Vac_B.Visible = False
                TextBox_Vac_Ref_B.BackColor = System.Drawing.Color.White
                Label_Vac_B.Visible = True
                ' As on side A, the gap is measured against the displayed label value, and the
                ' minimum-vacuum check below can replace the Out of Tolerance text.
                if_Dif_Vac_B = CDbl(TextBox_Vac_Ref_B.Text) - CDbl(Label_Vac_B.Text)
                If if_Dif_Vac_B < 0 Then if_Dif_Vac_B = -if_Dif_Vac_B
                If if_Dif_Vac_B > ef_limit Then
                    Label_Vac_PassFail_B.Text = "Out of Tolerance"
                    Label_Vac_PassFail_B.ForeColor = Out_of_Tol
                End If
                If _Public.Gb_English_Unit Then
                    If _Public.Gd_U_Vac_B < 16 Then
                        Label_Vac_PassFail_B.Text = " Fail Min. Vac. "
                        Label_Vac_PassFail_B.ForeColor = Out_of_Tol
                    End If
                Else
                    If _Public.Conv_in2cm(_Public.Gd_U_Vac_B) < 41 Then
                        Label_Vac_PassFail_B.Text = " Fail Min. Vac. "
                        Label_Vac_PassFail_B.ForeColor = Out_of_Tol
                    End If
                End If
                Label_Vac_PassFail_B.Visible = True
                Label_Vac_Console.Visible = True

                TextBox_Vac.Visible = False 'Disable the vacuum TextBox to enter data.

                TextBox_Vac_Ref_B.Enabled = False 'Disable the B entry box



                ' From here the screen switches to the thermocouple stage. The TC panel and
                ' ice-bath button appear, and both b_TC_Active_Ice and b_TC_Active_Amb are raised
                ' for the handlers of that stage.
                TextBox_Baro_TC_Comment.Enabled = False 'disable the box describing the end of the Vacuum test
                Panel_TC.Visible = True
                Button_TC_Ice.Visible = True
                TextBox_Vac.BackColor = System.Drawing.Color.LemonChiffon
                TextBox_Vac.ForeColor = System.Drawing.Color.OrangeRed
                TextBox_TC.Visible = True

                b_TC_Active_Ice = True

                TextBox_TC.Text = "Please remove the Thermocouples from both Dry Gas Meters (DGMs) and place them in the "
                TextBox_TC.Text = TextBox_TC.Text + "ice bath and wait for the temperatures to stabilize.  "
                TextBox_TC.Text = TextBox_TC.Text + "Read the temperature on the reference thermometer and record it in the yellow text box, "
                TextBox_TC.Text = TextBox_TC.Text + "then press the [Next] button to continue."
                b_TC_Active_Amb = True
        End Select

    End Sub

    ''' <summary>
    ''' Grades the chiller thermocouple against the ice-bath reference already entered for the stack
    ''' check, using a band of plus or minus 1.5 percent of the absolute reference. A failure blocks
    ''' the audit only when CheckBox_Use_Chiller is checked; otherwise both pass and fail continue
    ''' to Next_to_DGM.
    ''' </summary>
    Private Sub Button_Chiller_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Chiller.Click
        Dim b_Fail_1 As Boolean = False
        b_Chiller_Done = True
        Button_Chiller.Visible = False

        Dim rf_tp1, rf_tp2, rf_tp3, rf_tp_chiller As Double

        ' Both branches convert to absolute temperature before the percentage is applied. In
        ' English mode the typed Fahrenheit value and the live reading are first converted to
        ' Celsius. For an absolute reference of 273.15, the band runs from about 269.05 to 277.25.
        If _Public.Gb_English_Unit Then
            rf_tp2 = _Public.Conv_2Abs0(_Public.Conv_F2C(TextBox_Ice_A.Text)) 'Reference temperature from A and B side ice baths.
            rf_tp3 = rf_tp2 + rf_tp2 * 0.015F 'We ask for 1.5% of the temperature in Kelvin.
            rf_tp1 = rf_tp2 - rf_tp2 * 0.015F
            rf_tp_chiller = _Public.Conv_2Abs0(_Public.Conv_F2C(_Public.Gd_U_TP_Chiller))       'Current Chiller temperature.
        Else
            rf_tp2 = _Public.Conv_2Abs0(TextBox_Ice_A.Text)
            rf_tp3 = rf_tp2 + rf_tp2 * 0.015F
            rf_tp1 = rf_tp2 - rf_tp2 * 0.015F
            rf_tp_chiller = _Public.Conv_2Abs0(_Public.Gd_U_TP_Chiller)
        End If

        Label_TC_Pass_Chiller.Visible = True

        ' Both bounds are strict, so a reading exactly on a band edge counts as a failure.
        If rf_tp1 < rf_tp_chiller And rf_tp_chiller < rf_tp3 Then
            b_Fail_1 = False
        Else
            b_Fail_1 = True
        End If

        If b_Fail_1 = True Then
            b_Chiller_Fail = True
            Label_TC_Pass_Chiller.Text = "Out of Tolerance"
            Label_TC_Pass_Chiller.ForeColor = Out_of_Tol

            ' When the chiller is chosen as the reference-flow temperature source, a failed
            ' chiller probe stops here. Next_to_DGM is not called, so this handler does not open
            ' the meter stage.
            If CheckBox_Use_Chiller.Checked = True Then
                Label_TC_Pass_Chiller.Text = "FAIL"
                TextBox_TC.Text = "Critical part of the Audit has failed.  You selected to use the Chiller TC for the input temperature for the *RFD.  This requires that the Chiller TC to pass the Audit, which it didn't.  Sorry, the Audit cannot continue."
                MsgBox("ALERT: Critical part of the Audit has failed.  You selected to use the Chiller TC for the input temperature for the *RFD.  This requires that the Chiller TC to pass the Audit, which it didn't.  Sorry, the Audit cannot continue.")

            Else
                Next_to_DGM()
            End If
        Else
            Next_to_DGM()

        End If

    End Sub

    ''' <summary>
    ''' Grades the stack thermocouple against the ice-bath reference with the same 1.5 percent
    ''' absolute band as the chiller check, then sets up the chiller step.
    ''' </summary>
    Private Sub Button_Stack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Stack.Click

        Dim rf_tp1, rf_tp2, rf_tp3, rf_tp_stack As Double


        b_Stack_Done = True
        Button_Stack.Visible = False


        If _Public.Gb_English_Unit Then
            rf_tp2 = _Public.Conv_2Abs0(_Public.Conv_F2C(TextBox_Ice_A.Text)) 'Reference temperature from A and B side ice baths.
            rf_tp3 = rf_tp2 + rf_tp2 * 0.015F 'We ask for 1.5% of the temperature in Kelvin.
            rf_tp1 = rf_tp2 - rf_tp2 * 0.015F
            rf_tp_stack = _Public.Conv_2Abs0(_Public.Conv_F2C(_Public.Gd_U_TP_Stack)) 'Current Stack temperature.
        Else
            rf_tp2 = _Public.Conv_2Abs0(TextBox_Ice_A.Text)
            rf_tp3 = rf_tp2 + rf_tp2 * 0.015F
            rf_tp1 = rf_tp2 - rf_tp2 * 0.015F
            rf_tp_stack = _Public.Conv_2Abs0(_Public.Gd_U_TP_Stack)
        End If

        Button_Stack.TabStop = True

        ' The empty pass branch leaves the label's existing text; only a reading outside the
        ' strict band writes Out of Tolerance.
        If rf_tp1 < rf_tp_stack And rf_tp_stack < rf_tp3 Then
        Else
            Label_TC_Pass_Stack.Text = "Out of Tolerance"
            Label_TC_Pass_Stack.ForeColor = Out_of_Tol
        End If
        Label_TC_Pass_Stack.Visible = True
        CheckBox_Use_Chiller.Visible = True
        ' Locking the reference box keeps the ice-bath value fixed, so the chiller check that
        ' follows compares against the same number the stack was graded on.
        TextBox_Ice_A.Enabled = False
        Label_Chiller.Visible = True
        Button_Chiller.Visible = True
        Label_Chiller_.Enabled = True
        TextBox_TC.Text = "Please connect the Cal-kit TC connector (or TC pigtail) to the CHILLER Thermocouple port on the back of the XC6000.  "
        TextBox_TC.Text = TextBox_TC.Text + "Then place the other end of the TC in the same reference Ice Bath.  "
        TextBox_TC.Text = TextBox_TC.Text + "Once the temperature has stabilized, press the [Next] button to continue."
        ' The checkbox is revealed here so the operator can choose the chiller option before
        ' pressing the chiller button, whose handler reads it.
        MsgBox("The next step is the CHILLER TC Audit: you have the OPTION to use the Chiller TC as the the temperature input " _
            + "for the *RFD in the next section of the Audit.  Selecting this option requires the Chiller TC to pass the Audit.")
        
    End Sub

    ''' <summary>
    ''' Moves the audit from the sensor checks into the side A dry gas meter stage. It is reached
    ''' from the chiller handler and from the side A redo. It sets b_Chiller_Done itself, so the
    ''' flag is set whichever path led here.
    ''' </summary>
    Public Sub Next_to_DGM()
        
        b_Chiller_Done = True

        TextBox_TC.Visible = False

        'Begin the preparation for the RFD Audit
        Label_RFD_Model_Sr.Visible = True
        TextBox_RFD_Sr_no.Visible = True

        'Get rid of Vac display and text
        TextBox_Vac.Enabled = False
        TextBox_Vac.Visible = False

        'Begin the preparation for the DGM_A audit

        Reset_Encoder()

        'Make the DGM_A area visible
        Panel_DGM_A.Visible = True

        'Initialize the selection to "DGM_A"
        b_DGM_A_Active = True

        'Make the flow meter DGM_A visible and the text area for the instructions
        TextBox_Vac.Visible = False
        TextBox_DGM_A.Visible = True
        ' status = 1 to begin the DGM_A process
        iDGM_Status = 1


        ' iDGM_Status is now 1, the side A starting state. Confirm_B_Prep later sets 3 for side B,
        ' and the redo handlers set the same values again.
        MsgBox("DGM_A Audit: Please connect the Reference Flow Device (*RFD) to the Sample_A_In port on the back of the console.")

    End Sub


    ''' <summary>
    ''' Prompts the operator to move the reference flow device to side B and sets iDGM_Status to 3,
    ''' the side B state. While b_Got_To_The_End is set it does nothing, which is why the side B
    ''' redo clears that flag before calling it.
    ''' </summary>
    Public Sub Confirm_B_Prep()

        If b_Got_To_The_End Then
            Exit Sub
        End If

        MsgBox("Now for the DGM_B Audit: Please connect the Reference Flow Device (*RFD) to the Sample_B_In port on the back of the console.")
        TextBox_DGM_Msg_A.Enabled = False

        iDGM_Status = 3
    End Sub

    ''' <summary>
    ''' Any edit to the barometric entry enables its button, including an edit that leaves the box
    ''' empty.
    ''' </summary>
    Private Sub TextBox_Baro_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox_Baro.TextChanged
        Button_Baro.Enabled = True
    End Sub

    Private Sub TextBox_Ice_A_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox_Ice_A.TextChanged
        Button_TC_Ice.Enabled = True
    End Sub

    ''' <summary>
    ''' Typing the flow device serial number locks TextBox_TC_Comment, so the thermocouple comment
    ''' cannot be edited once the meter stage has begun.
    ''' </summary>
    Private Sub TextBox_RFD_Sr_no_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox_RFD_Sr_no.TextChanged
        TextBox_TC_Comment.Enabled = False
    End Sub

    ''' <summary>
    ''' The first change to the side A end-of-run reading reveals the end temperature box and the
    ''' Next button. TextChanged fires on every keystroke, so these lines run repeatedly but only
    ''' set the same values.
    ''' </summary>
    Private Sub TextBox_WTM_End_A_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox_WTM_End_A.TextChanged
        TextBox_TC_End_A.Visible = True
        Button_DGM_Next_A.Visible = True
        TextBox_DGM_Msg_A.Enabled = True
    End Sub

    ''' <summary>
    ''' With the chiller option on, the side B end temperature is filled from the live chiller
    ''' reading and locked, and it is refreshed on each keystroke in the end-reading box. Otherwise
    ''' the operator types it into the yellow box.
    ''' </summary>
    Private Sub TextBox_WTM_End_B_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox_WTM_End_B.TextChanged
        TextBox_TC_End_B.Visible = True
        Button_DGM_Next_B.Visible = True
        TextBox_DGM_Msg_B.Enabled = True

        ' SPECIAL CHANGE 4/4/2011
        If CheckBox_Use_Chiller.Checked Then
            TextBox_TC_End_B.Text = _Public.Format4One(_Public.Gd_U_TP_Chiller)
            TextBox_TC_End_B.Enabled = False
        Else
            TextBox_TC_End_B.Enabled = True
            TextBox_TC_End_B.BackColor = System.Drawing.Color.Yellow
        End If
    End Sub


    ''' <summary>
    ''' Builds one tab-separated audit record from the form, with each field trimmed and followed by
    ''' a tab, so the record ends with a trailing tab. The column order is fixed by the sequence
    ''' below, so inserting or reordering a field shifts every later column. The last field is 1
    ''' when the chiller was used as the temperature source and 0 otherwise.
    ''' </summary>
    Private Sub Button_Save_Audit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Save_Audit.Click
        Dim s_Audit As String = ""
        s_Audit = s_Audit + Trim(Label_Title.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_Version.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_Name.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Date.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_Baro.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Baro.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Baro_Pass.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_Vac_Ref_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Vac_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Vac_PassFail_A.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_Vac_Ref_B.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Vac_B.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Vac_PassFail_B.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_Ice_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Ice_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_TC_Pass_Ice_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Ice_B.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_TC_Pass_Ice_B.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Chiller.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_TC_Pass_Chiller.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Stack.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_TC_Pass_Stack.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_RFD_Sr_no.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_SR_A.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_WTM_Gamma_A.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_Target_Fl_A.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_Vol2Test_A.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_WTM_Start_A.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_TC_Start_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_DGM_Temp2_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_DGM_Temp_A.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_WTM_End_A.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_TC_End_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Encoder_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_WTM_Total_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_WTM_TC_Avg_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Gamma_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Audit_Gamma_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Diff_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_DGM_Result_A.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_SR_B.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_WTM_Gamma_B.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_Target_Fl_B.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_Vol2Test_B.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_WTM_Start_B.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_TC_Start_B.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_DGM_Temp2_B.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_DGM_Temp_B.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_WTM_End_B.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_TC_End_B.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Encoder_B.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_WTM_Total_B.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_WTM_TC_Avg_B.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Gamma_B.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Audit_Gamma_B.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_Diff_B.Text) + vbTab
        s_Audit = s_Audit + Trim(Label_DGM_Result_B.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_Baro_TC_Comment.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_TC_Comment.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_DGM_Msg_A.Text) + vbTab
        s_Audit = s_Audit + Trim(TextBox_DGM_Msg_B.Text) + vbTab
        If CheckBox_Use_Chiller.Checked Then
            s_Audit = s_Audit + Trim("1") + vbTab
        Else
            s_Audit = s_Audit + Trim("0") + vbTab
        End If
    End Sub

    ''' <summary>
    ''' Re-opens side B after confirmation. b_Got_To_The_End is cleared before Confirm_B_Prep is
    ''' called, because that method exits early while the flag is set and would otherwise skip both
    ''' the prompt and the switch to iDGM_Status 3.
    ''' </summary>
    Private Sub Button_Redo_DGM_B_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Redo_DGM_B.Click
        If MsgBoxResult.No = MsgBox("Are you sure that you want to re-audit DGM_B?", MsgBoxStyle.YesNo) Then
            Exit Sub
        End If
        b_Re_Doing_B = True
        b_Got_To_The_End = False

        TextBox_DGM_B.BackColor = System.Drawing.Color.LemonChiffon
        TextBox_DGM_B.ForeColor = System.Drawing.Color.OrangeRed
        'Initialize the selection to "DGM_B"
        b_DGM_B_Active = True
        Reset_Encoder()
        Copy_A2B()
        'Make the flow meter DGM_B visible and the text area visible
        Panel_DGM_B.Visible = True
        TextBox_DGM_B.Visible = True

        Confirm_B_Prep()
        Button_Redo_DGM_A.Visible = False
        ' Side A is frozen and its redo button hidden while B is being redone.
        Panel_DGM_A.Enabled = False

        b_Stage_1_B = True
        TextBox_WTM_Gamma_B.Enabled = True
        TextBox_Target_Fl_B.Enabled = True
        TextBox_Vol2Test_B.Enabled = True
        TextBox_WTM_Start_B.Enabled = True
        TextBox_TC_Start_B.Enabled = True

        ' The result labels go back to their -?- placeholders, and the inputs return to yellow and
        ' enabled, so the run starts again from stage one with the encoder count at 0.
        Label_Audit_Gamma_B.Text = "-?-"
        Label_Diff_B.Text = "-?-"
        Label_DGM_Result_B.Text = ""


        Button_DGM_Next_B.Visible = True
        TextBox_WTM_End_B.Visible = False
        TextBox_WTM_End_B.Enabled = True
        TextBox_TC_End_B.Visible = False
        TextBox_TC_End_B.Enabled = True
        Label_Compute_B.Visible = False
        Label_WTM_Total_B.Visible = False
        Label_WTM_TC_Avg_B.Visible = False

        TextBox_WTM_Gamma_B.BackColor = System.Drawing.Color.Yellow
        TextBox_Target_Fl_B.BackColor = System.Drawing.Color.Yellow
        TextBox_Vol2Test_B.BackColor = System.Drawing.Color.Yellow
        TextBox_WTM_Start_B.BackColor = System.Drawing.Color.Yellow
        TextBox_TC_Start_B.BackColor = System.Drawing.Color.Yellow
        TextBox_WTM_End_B.BackColor = System.Drawing.Color.Yellow
        TextBox_TC_End_B.BackColor = System.Drawing.Color.Yellow


        Label_Encoder_B.Text = CStr(0)
        ' Status 3, together with b_Flowing_B true and b_Stop_Issued_B false, puts the side B run
        ' into its flowing state with no stop yet requested.
        iDGM_Status = 3
        Label_Per_B.Visible = True
        b_Flowing_B = True
        b_Stop_Issued_B = False

    End Sub

    ''' <summary>
    ''' Re-opens side A after confirmation. The side B panel and its text are cleared and hidden
    ''' during the A rerun.
    ''' </summary>
    Private Sub Button_Redo_DGM_A_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Redo_DGM_A.Click
        If MsgBoxResult.No = MsgBox("Are you sure that you want to re-audit DGM_A?", MsgBoxStyle.YesNo) Then
            Exit Sub
        End If
        b_Re_Doing_A = True
        TextBox_DGM_B.BackColor = System.Drawing.Color.LemonChiffon
        TextBox_DGM_B.ForeColor = System.Drawing.Color.OrangeRed
        TextBox_DGM_B.Text = ""
        Button_Redo_DGM_A.Visible = False
        TextBox_DGM_B.Visible = False
        Panel_DGM_B.Visible = False

        'Begin the preparation for the DGM_A audit
        b_Stage_1_A = True

        'Enable the FlowRate WTM start stop controls
        TextBox_WTM_Gamma_A.Enabled = True
        TextBox_Target_Fl_A.Enabled = True
        TextBox_Vol2Test_A.Enabled = True
        TextBox_WTM_Start_A.Enabled = True
        TextBox_TC_Start_A.Enabled = True

        Label_Audit_Gamma_A.Text = "-?-"
        Label_Diff_A.Text = "-?-"
        Label_DGM_Result_A.Text = ""


        Button_DGM_Next_A.Visible = True
        TextBox_WTM_End_A.Visible = False
        TextBox_WTM_End_A.Enabled = True
        TextBox_TC_End_A.Visible = False
        TextBox_TC_End_A.Enabled = True
        Label_Compute_A.Visible = False
        Label_WTM_Total_A.Visible = False
        Label_WTM_TC_Avg_A.Visible = False


        TextBox_WTM_Gamma_A.BackColor = System.Drawing.Color.Yellow
        TextBox_Target_Fl_A.BackColor = System.Drawing.Color.Yellow
        TextBox_Vol2Test_A.BackColor = System.Drawing.Color.Yellow
        TextBox_WTM_Start_A.BackColor = System.Drawing.Color.Yellow
        TextBox_TC_Start_A.BackColor = System.Drawing.Color.Yellow
        TextBox_WTM_End_A.BackColor = System.Drawing.Color.Yellow
        TextBox_TC_End_A.BackColor = System.Drawing.Color.Yellow

        ' Next_to_DGM reshows the side A panel, sets iDGM_Status to 1 and prompts for the side A
        ' connection. The lines after it reset the encoder label and the flow flags for a fresh
        ' run.
        Next_to_DGM()

        Label_Encoder_A.Text = CStr(0)
        iDGM_Status = 1

        Label_Per_A.Visible = True
        b_Flowing_A = True
        b_Stop_Issued_A = False

    End Sub

    ''' <summary>
    ''' Toggles help mode. Entering it publishes a lookup key, made of sScreenName plus this
    ''' handler's name, in _Public.Gs_Help and raises Gb_Screen_Help. Leaving it resets only the
    ''' flag and the button's look, without clearing those shared values.
    ''' </summary>
    Private Sub Button_Help_Me_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Help_Me.Click
        If bHelp_Flag = True Then
            bHelp_Flag = False
            Button_Help_Me.BackColor = System.Drawing.Color.Honeydew
            Button_Help_Me.Text = "Help"
        Else
            bHelp_Flag = True
            Button_Help_Me.BackColor = System.Drawing.Color.Orange
            Button_Help_Me.Text = "Exit Help"

            _Public.Gs_Help = sScreenName + "Button_Help_Me_Click"
            _Public.Gb_Screen_Help = True
        End If
    End Sub


End Class
