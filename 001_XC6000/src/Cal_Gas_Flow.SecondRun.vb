' Runs the second pass of a gas-flow calibration form and computes standard volumes, gammas, flow
' rates and error values for two meter sets: A, whose controls have plain names, and B, whose
' names end in an underscore. Button_2_Click is a three-state handler keyed on its own caption. A
' start press validates the start fields, resets the encoder, sets the DGM flow rate and starts
' gas. A "Compute" press validates the end fields, runs Compute_2_A then Compute_2_B, and opens
' the start of run 3; a "Re-test" press clears run 2 and sets iOp_Sequence back to 3. All inputs
' are read straight from control text, so each one must hold a number CDbl or CSng can parse.
Option Strict Off
Option Explicit On
Partial Public Class Cal_Gas_Flow
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Computes run 1 results for meter set B from the on-screen readings, using gamma B and the
    ''' barometric pressure in Label_Baro. The three standard-volume blocks write labels that the
    ''' gamma, flow-rate and error steps below read back, so their order must be kept.
    ''' </summary>
    Sub Compute_1_B()
        Dim dTemp As Double
        Dim dVolDiff As Double
        Dim dStdVol As Double

        'DGM Calculation
        If Gb_English_Unit Then
            ' In English units the Fahrenheit reading goes through Conv_F2C as a Single before
            ' dKelvin is added, so the temperature carries Single precision rather than Double.
            dTemp = dKelvin + Conv_F2C(CSng(Label_DGM_Temp_End_1_.Text))
        Else
            dTemp = dKelvin + CDbl(Label_DGM_Temp_End_1_.Text)
        End If
        ' Metered volume is end minus start; an end below the start gives a negative standard
        ' volume and negative gammas.
        dVolDiff = CDbl(TextBox_DGM_Vol_End_1_.Text) - CDbl(TextBox_DGM_Vol_Start_1_.Text)
        ' The standard volume grows with the volume difference and the pressure and shrinks as
        ' absolute temperature rises: doubling dVolDiff doubles dStdVol for the same readings.
        dStdVol = (dK3 * CDbl(TextBox_WTM_Gamma_B.Text)) * (dVolDiff * CDbl(Label_Baro.Text) / dTemp) ' Ti * Gamma * Vi * (Pa / Ti)
        Label_DGM_Std_Vol_1_.Text = Format4Four(dStdVol)

        'Encoder Calculation
        If Gb_English_Unit Then
            ' The encoder block reuses the DGM end temperature, so this gives the same dTemp as
            ' the DGM block.
            dTemp = dKelvin + Conv_F2C(CSng(Label_DGM_Temp_End_1_.Text))
        Else
            dTemp = dKelvin + CDbl(Label_DGM_Temp_End_1_.Text)
        End If
        ' The end reading alone is the volume, because the start branch of the click handler
        ' resets the encoder and shows "-0-" as its start.
        dVolDiff = CDbl(Label_Encoder_Vol_End_1_.Text)
        dStdVol = (dK3 * CDbl(TextBox_WTM_Gamma_B.Text)) * (dVolDiff * CDbl(Label_Baro.Text) / dTemp) ' Ti * Gamma * Vi * (Pa / Ti)
        Label_Encoder_Std_Vol_1_.Text = Format4Four(dStdVol)

        'WTM calculation
        If Gb_English_Unit Then
            ' Only the WTM block uses its own temperature field, and dTemp keeps this value for
            ' the flow-rate call below.
            dTemp = dKelvin + Conv_F2C(CSng(TextBox_WTM_Temp_End_1_.Text))
        Else
            dTemp = dKelvin + CDbl(TextBox_WTM_Temp_End_1_.Text)
        End If
        dVolDiff = CDbl(TextBox_WTM_Vol_End_1_.Text) - CDbl(TextBox_WTM_Vol_Start_1_.Text)
        dStdVol = (dK3 * CDbl(TextBox_WTM_Gamma_B.Text)) * (dVolDiff * CDbl(Label_Baro.Text) / dTemp) ' Ti * Gamma * Vi * (Pa / Ti)
        Label_WTM_Std_Vol_1_.Text = Format4Four(dStdVol)

        'Gamma
        Label_DGM_Gamma_1_.Text = Format4Four(CDbl(Label_WTM_Std_Vol_1_.Text) / CDbl(Label_DGM_Std_Vol_1_.Text))
        ' Each gamma divides the WTM standard volume by the meter's, read back from label text, so
        ' the four-decimal rounded values are used: 1.0200 / 1.0000 gives 1.0200. A zero divisor
        ' in Double division gives Infinity or NaN rather than an exception.
        Label_Encoder_Gamma_1_.Text = Format4Four(CDbl(Label_WTM_Std_Vol_1_.Text) / CDbl(Label_Encoder_Std_Vol_1_.Text))

        ' dTemp still holds the WTM absolute temperature here, and CInt rounds it half to even
        ' before the call, so 293.5 and 294.5 both become 294. The error line below also reads the
        ' rounded WTM and encoder label values.
        Label_Std_WTM_Flow_Rate_1_.Text = Format4Two(Compute_WTM_FlowRate(TextBox_WTM_Vol_Start_1_.Text, TextBox_WTM_Vol_End_1_.Text, iElapse_1, CInt(dTemp))) 'Use absolute temp
        'Totalizer Calculation
        Label_MFS_Error_1_.Text = Format4Two(Compute_MFS_Error(Label_WTM_Std_Vol_1_.Text, Label_Encoder_Std_Vol_1_.Text))

    End Sub
    ''' <summary>
    ''' Chooses its action from Button_2's caption and the run 2 target text. With target "2.5",
    ''' "Re-test" resets, "Compute 2.5" finishes, and any other caption, such as "Cal 2.5", starts.
    ''' </summary>
    Private Sub Button_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_2.Click
        ' If B_Delay(0) or Not_OK() returns True, the click is dropped before b_ButtonBusy is set.
        If B_Delay(0) Then Exit Sub
        If Not_OK() Then Exit Sub
        ' Every path after this point clears b_ButtonBusy again, either just before the Re-test
        ' exit or at the end of the handler.
        b_ButtonBusy = True

        ' Controls for runs 1 and 3 are hidden or disabled on every press. Only the finish branch
        ' shows some of them again, so a failed start validation leaves them hidden.
        Button_Recomp1.Visible = False
        Button_Recomp2.Visible = False
        Button_Recomp3.Visible = False
        Button_Get_From_1.Visible = False
        Button_1.Visible = False
        Button_3.Visible = False
        Disable_Inputs_1()
        Disable_Inputs_3()

        ' Under Option Strict Off, InStr's nonzero position converts to True, so "Re-test"
        ' anywhere in the caption matches.
        If InStr(Button_2.Text, "Re-test") Then

            're-enable edit boxes
            Label_Time_End_2.Text = ""
            Label_DGM_Temp_Start_2.Text = ""
            Label_DGM_Temp_End_2.Text = ""
            TextBox_DGM_Vol_Start_2.Text = ""
            TextBox_DGM_Vol_End_2.Text = ""
            Label_Encoder_Vol_Start_2.Text = ""
            Label_Encoder_Vol_End_2.Text = ""
            TextBox_WTM_Vol_Start_2.Text = ""
            TextBox_WTM_Vol_End_2.Text = ""
            TextBox_WTM_Temp_Start_2.Text = ""
            TextBox_WTM_Temp_End_2.Text = ""

            Label_Time_End_2_.Text = ""
            Label_DGM_Temp_Start_2_.Text = ""
            Label_DGM_Temp_End_2_.Text = ""
            TextBox_DGM_Vol_Start_2_.Text = ""
            TextBox_DGM_Vol_End_2_.Text = ""
            Label_Encoder_Vol_Start_2_.Text = ""
            Label_Encoder_Vol_End_2_.Text = ""
            TextBox_WTM_Vol_Start_2_.Text = ""
            TextBox_WTM_Vol_End_2_.Text = ""
            TextBox_WTM_Temp_Start_2_.Text = ""
            TextBox_WTM_Temp_End_2_.Text = ""

            'default is not active... turn on editing
            TextBox_DGM_Vol_Start_2.BackColor = Active_Color
            TextBox_DGM_Vol_Start_2.Enabled = True
            TextBox_WTM_Vol_Start_2.BackColor = Active_Color
            TextBox_WTM_Vol_Start_2.Enabled = True
            TextBox_WTM_Temp_Start_2.BackColor = Active_Color
            TextBox_WTM_Temp_Start_2.Enabled = True

            TextBox_DGM_Vol_Start_2_.BackColor = Active_Color
            TextBox_DGM_Vol_Start_2_.Enabled = True
            TextBox_WTM_Vol_Start_2_.BackColor = Active_Color
            TextBox_WTM_Vol_Start_2_.Enabled = True
            TextBox_WTM_Temp_Start_2_.BackColor = Active_Color
            TextBox_WTM_Temp_Start_2_.Enabled = True
            ' The new caption no longer matches "Compute <target>", so the next press takes the
            ' start branch.
            Button_2.Text = "Cal " & Trim(TextBox_Target_2.Text)

            Clear_Bottom_2()

            Label_Mass_Flow_Avg_2.Text = ""
            Label_Elapsed_2.Text = ""
            Label_Mass_Flow_Avg_2_.Text = ""
            Label_Elapsed_2_.Text = ""

            bCompleted_2 = False
            ' The Re-test branch exits here and skips the shared refresh at the end of the
            ' handler, so it refreshes and clears the busy flag itself.
            iOp_Sequence = 3 ' we can test again back at start test point
            Me.Refresh()
            b_ButtonBusy = False
            Exit Sub
        End If
        ' The caption is compared with the trimmed target text, so changing TextBox_Target_2
        ' between presses changes which branch runs.
        If Button_2.Text <> "Compute " & Trim(TextBox_Target_2.Text) Then 'Not end yet
            If Validate_Screen_2_Start() Then
                ' "-0-" marks the encoder start for both sets; the computations use only the
                ' encoder end reading.
                Label_Encoder_Vol_Start_2.Text = "-0-"
                Label_Encoder_Vol_Start_2_.Text = "-0-"
                iOp_Sequence = 4
                Label_End_2.Text = "Running"
                Label_End_2.ForeColor = System.Drawing.Color.Red
                Label_End_2_.Text = "Running"
                Label_End_2_.ForeColor = System.Drawing.Color.Red
                Reset_Encoder()
                ' The target is scaled by 1000 and rounded to an integer, so "2.5" sends 2500 and
                ' "2.5004" also sends 2500.
                Set_DGM_Calibration_Flow_Rate(CInt(CDbl(TextBox_Target_2.Text) * 1000#))

                'Start gas flowing
                Start_Flow_DGM()

                TextBox_DGM_Vol_Start_2.Enabled = False
                TextBox_DGM_Vol_Start_2.BackColor = BG_Color_A
                TextBox_WTM_Vol_Start_2.Enabled = False
                TextBox_WTM_Vol_Start_2.BackColor = BG_Color_A
                TextBox_WTM_Temp_Start_2.Enabled = False
                TextBox_WTM_Temp_Start_2.BackColor = BG_Color_A
                TextBox_DGM_Vol_Start_2_.Enabled = False
                TextBox_DGM_Vol_Start_2_.BackColor = BG_Color_A
                TextBox_WTM_Vol_Start_2_.Enabled = False
                TextBox_WTM_Vol_Start_2_.BackColor = BG_Color_A
                TextBox_WTM_Temp_Start_2_.Enabled = False
                TextBox_WTM_Temp_Start_2_.BackColor = BG_Color_A
                ' TextBox_TV and the time-mode checkbox stay locked while gas flows. TextBox_TV is
                ' enabled again after a successful finish; the time mode stays as chosen at Start.
                TextBox_TV.Enabled = False
                TextBox_TV.BackColor = BG_Color_A
                CheckBox_Time_Mode.Enabled = False
            End If
        ElseIf Validate_Screen_2_End() Then
            ' Recompute for run 1 and the run 1 button become available again. Recompute for run 3
            ' appears only if b_Done_3 is True.
            Button_1.Visible = True
            Button_Recomp1.Visible = True
            If b_Done_3 Then 'if test 3 has been done, need to be able to get results to 1 and 2
                Button_Recomp3.Visible = True
            End If
            ' Set A is computed before set B. Both must succeed before any run 2 box is locked or
            ' run 3 is opened.
            Compute_2_A()
            Compute_2_B()
            Button_2.Visible = True
            'disable edit boxes
            TextBox_DGM_Vol_Start_2.Enabled = False
            TextBox_DGM_Vol_Start_2.BackColor = BG_Color_A
            TextBox_WTM_Vol_Start_2.Enabled = False
            TextBox_WTM_Vol_Start_2.BackColor = BG_Color_A
            TextBox_WTM_Temp_Start_2.Enabled = False
            TextBox_WTM_Temp_Start_2.BackColor = BG_Color_A
            TextBox_DGM_Vol_Start_2_.Enabled = False
            TextBox_DGM_Vol_Start_2_.BackColor = BG_Color_A
            TextBox_WTM_Vol_Start_2_.Enabled = False
            TextBox_WTM_Vol_Start_2_.BackColor = BG_Color_A
            TextBox_WTM_Temp_Start_2_.Enabled = False
            TextBox_WTM_Temp_Start_2_.BackColor = BG_Color_A
            TextBox_DGM_Vol_End_2.Enabled = False
            TextBox_DGM_Vol_End_2.BackColor = BG_Color_A
            TextBox_WTM_Vol_End_2.Enabled = False
            TextBox_WTM_Vol_End_2.BackColor = BG_Color_A
            TextBox_WTM_Temp_End_2.Enabled = False
            TextBox_WTM_Temp_End_2.BackColor = BG_Color_A
            TextBox_DGM_Vol_End_2_.Enabled = False
            TextBox_DGM_Vol_End_2_.BackColor = BG_Color_A
            TextBox_WTM_Vol_End_2_.Enabled = False
            TextBox_WTM_Vol_End_2_.BackColor = BG_Color_A
            TextBox_WTM_Temp_End_2_.Enabled = False
            TextBox_WTM_Temp_End_2_.BackColor = BG_Color_A

            'let start of test 3 be enabled
            TextBox_DGM_Vol_Start_3.Enabled = True
            TextBox_DGM_Vol_Start_3.BackColor = Active_Color
            TextBox_WTM_Vol_Start_3.Enabled = True
            TextBox_WTM_Vol_Start_3.BackColor = Active_Color
            TextBox_WTM_Temp_Start_3.Enabled = True
            TextBox_WTM_Temp_Start_3.BackColor = Active_Color
            TextBox_DGM_Vol_Start_3_.Enabled = True
            TextBox_DGM_Vol_Start_3_.BackColor = Active_Color
            TextBox_WTM_Vol_Start_3_.Enabled = True
            TextBox_WTM_Vol_Start_3_.BackColor = Active_Color
            TextBox_WTM_Temp_Start_3_.Enabled = True
            TextBox_WTM_Temp_Start_3_.BackColor = Active_Color
            Label_Status.Text = "Fill in the next set of required fields, then press the [" & Trim(TextBox_Target_3.Text) & "] " & " button to start the calibration."
            Label_Status.ForeColor = Msg1_Color
            ' TextBox_TV is unlocked only on this successful finish, matching the lock set at
            ' Start.
            TextBox_TV.Enabled = True
            TextBox_TV.BackColor = Active_Color
            ' The encoder is reset again after the results have been read, so the next run starts
            ' from zero.
            Reset_Encoder()
            ' The "Re-test" caption sends the next press into the reset branch, and Recompute for
            ' run 2 becomes visible.
            Button_2.Text = "Re-test"
            Button_Recomp2.Visible = True
        End If

        Me.Refresh()
        b_ButtonBusy = False
    End Sub
    ''' <summary>
    ''' Returns False if any run 2 start field for either meter set is blank or only whitespace. It
    ''' does not check that the text is numeric.
    ''' </summary>
    Function Validate_Screen_2_Start() As Boolean
        Validate_Screen_2_Start = True
        ' Every failing check overwrites Gs_Msg, so the dialog names only the last missing field
        ' in check order. If both the WTM_A temperature and the DGM-A volume are blank, the
        ' message asks for DGM-A.
        If Trim(TextBox_WTM_Temp_Start_2.Text) = "" Then
            If Gb_English_Unit Then
                Gs_Msg = "Please enter Wet Test Meter_A (WTM) Starting Temperature (in F°)"
            Else
                Gs_Msg = "Please enter Wet Test Meter_A (WTM) Starting Temperature (in C°)"
            End If
            Validate_Screen_2_Start = False
        End If
        If Trim(TextBox_WTM_Temp_Start_2_.Text) = "" Then
            If Gb_English_Unit Then
                Gs_Msg = "Please enter Wet Test Meter_B (WTM) Starting Temperature (in F°)"
            Else
                Gs_Msg = "Please enter Wet Test Meter_B (WTM) Starting Temperature (in C°)"
            End If
            Validate_Screen_2_Start = False
        End If
        If Trim(TextBox_WTM_Vol_Start_2.Text) = "" Then
            Gs_Msg = "Please enter Wet Test Meter_A (WTM) Starting Volume"
            Validate_Screen_2_Start = False
        End If
        If Trim(TextBox_WTM_Vol_Start_2_.Text) = "" Then
            Gs_Msg = "Please enter Wet Test Meter_B (WTM) Starting Volume"
            Validate_Screen_2_Start = False
        End If

        If Trim(TextBox_DGM_Vol_Start_2.Text) = "" Then
            Gs_Msg = "Please enter Dry Gas Meter " & vbCrLf & " (DGM-A) Starting Volume"
            Validate_Screen_2_Start = False
        End If

        If Trim(TextBox_DGM_Vol_Start_2_.Text) = "" Then
            Gs_Msg = "Please enter Dry Gas Meter " & vbCrLf & " (DGM-B) Starting Volume"
            Validate_Screen_2_Start = False
        End If

        ' On success the function returns without showing a dialog or touching Gs_Msg2 or
        ' Gb_Msg_OK_Flag.
        If Validate_Screen_2_Start Then Exit Function

        ' Gs_Msg2 and Gb_Msg_OK_Flag are set before the Msg dialog is created.
        Gs_Msg2 = "Click OK to continue"
        Gb_Msg_OK_Flag = True
        Dim frmDialog As New Msg
        frmDialog.StartPosition = Windows.Forms.FormStartPosition.CenterScreen
        ' The form stays disabled while the modal dialog is open and is re-enabled when it closes;
        ' the function then returns False.
        Me.Enabled = False
        frmDialog.ShowDialog()
        Me.Enabled = True
        Exit Function
    End Function
    ''' <summary>
    ''' Same pattern as the start check, applied to the six run 2 end fields.
    ''' </summary>
    Function Validate_Screen_2_End() As Boolean
        Validate_Screen_2_End = True

        ' When Validate_Delay_2 returns True, the result is False with no message or dialog from
        ' this function, and no fields are checked.
        If Validate_Delay_2 Then
            Validate_Screen_2_End = False
            Exit Function
        End If

        If Trim(TextBox_WTM_Temp_End_2.Text) = "" Then
            If Gb_English_Unit Then
                Gs_Msg = "Please enter Wet Test Meter_A (WTM) Ending Temperature (in F°)"
            Else
                Gs_Msg = "Please enter Wet Test Meter_A (WTM) Ending Temperature (in C°)"
            End If
            Validate_Screen_2_End = False
        End If

        If Trim(TextBox_WTM_Temp_End_2_.Text) = "" Then
            If Gb_English_Unit Then
                Gs_Msg = "Please enter Wet Test Meter_B (WTM) Ending Temperature (in F°)"
            Else
                Gs_Msg = "Please enter Wet Test Meter_B (WTM) Ending Temperature (in C°)"
            End If
            Validate_Screen_2_End = False
        End If
        If Trim(TextBox_WTM_Vol_End_2.Text) = "" Then
            Gs_Msg = "Please enter Wet Test Meter_A (WTM) Ending Volume"
            Validate_Screen_2_End = False
        End If

        If Trim(TextBox_WTM_Vol_End_2_.Text) = "" Then
            Gs_Msg = "Please enter Wet Test Meter_B (WTM) Ending Volume"
            Validate_Screen_2_End = False
        End If

        If Trim(TextBox_DGM_Vol_End_2.Text) = "" Then
            Gs_Msg = "Please enter Dry Gas Meter " & vbCrLf & "(DGM-A) Ending Volume"
            Validate_Screen_2_End = False
        End If
        If Trim(TextBox_DGM_Vol_End_2_.Text) = "" Then
            Gs_Msg = "Please enter Dry Gas Meter " & vbCrLf & "(DGM-B) Ending Volume"
            Validate_Screen_2_End = False
        End If
        ' As at the start, only the last missing field's message reaches the dialog.
        If Validate_Screen_2_End Then Exit Function

        Gs_Msg2 = "Click OK to continue"
        Gb_Msg_OK_Flag = True
        Dim frmDialog As New Msg
        frmDialog.StartPosition = Windows.Forms.FormStartPosition.CenterScreen
        Me.Enabled = False
        frmDialog.ShowDialog()
        Me.Enabled = True
        Exit Function
    End Function
    ''' <summary>
    ''' Run 2 counterpart of Compute_1_B for meter set A. It uses TextBox_WTM_Gamma_A and the
    ''' plain-named controls, with the same order of steps and the same read-back of rounded label
    ''' values.
    ''' </summary>
    Sub Compute_2_A()
        Dim dTemp As Double
        Dim dVolDiff As Double
        Dim dStdVol As Double

        'DGM1 Calculation
        If Gb_English_Unit Then
            dTemp = dKelvin + Conv_F2C(CSng(Label_DGM_Temp_End_2.Text))
        Else
            dTemp = dKelvin + CDbl(Label_DGM_Temp_End_2.Text)
        End If
        dVolDiff = CDbl(TextBox_DGM_Vol_End_2.Text) - CDbl(TextBox_DGM_Vol_Start_2.Text)
        ' With equal volume differences and temperatures, the DGM and WTM standard volumes match,
        ' and the DGM gamma comes out as 1.0000.
        dStdVol = (dK3 * CDbl(TextBox_WTM_Gamma_A.Text)) * (dVolDiff * CDbl(Label_Baro.Text) / dTemp) ' Ti * Gamma * Vi * (Pa / Ti)
        Label_DGM_Std_Vol_2.Text = Format4Four(dStdVol)

        'Encoder Calculation
        If Gb_English_Unit Then
            dTemp = dKelvin + Conv_F2C(CSng(Label_DGM_Temp_End_2.Text))
        Else
            dTemp = dKelvin + CDbl(Label_DGM_Temp_End_2.Text)
        End If
        ' As in run 1, the encoder end reading is the whole volume and the DGM end temperature is
        ' used.
        dVolDiff = CDbl(Label_Encoder_Vol_End_2.Text)
        dStdVol = (dK3 * CDbl(TextBox_WTM_Gamma_A.Text)) * (dVolDiff * CDbl(Label_Baro.Text) / dTemp) ' Ti * Gamma * Vi * (Pa / Ti)
        Label_Encoder_Std_Vol_2.Text = Format4Four(dStdVol)

        'WTM calculation
        If Gb_English_Unit Then
            dTemp = dKelvin + Conv_F2C(CSng(TextBox_WTM_Temp_End_2.Text))
        Else
            dTemp = dKelvin + CDbl(TextBox_WTM_Temp_End_2.Text)
        End If
        dVolDiff = CDbl(TextBox_WTM_Vol_End_2.Text) - CDbl(TextBox_WTM_Vol_Start_2.Text)
        dStdVol = (dK3 * CDbl(TextBox_WTM_Gamma_A.Text)) * (dVolDiff * CDbl(Label_Baro.Text) / dTemp) ' Ti * Gamma * Vi * (Pa / Ti)
        Label_WTM_Std_Vol_2.Text = Format4Four(dStdVol)

        'Gamma
        Label_DGM_Gamma_2.Text = Format4Four(CDbl(Label_WTM_Std_Vol_2.Text) / CDbl(Label_DGM_Std_Vol_2.Text))
        Label_Encoder_Gamma_2.Text = Format4Four(CDbl(Label_WTM_Std_Vol_2.Text) / CDbl(Label_Encoder_Std_Vol_2.Text))

        ' iElapse_2 provides the run 2 elapsed time. dTemp is again the WTM absolute temperature,
        ' rounded by CInt.
        Label_Std_WTM_Flow_Rate_2.Text = Format4Two(Compute_WTM_FlowRate(TextBox_WTM_Vol_Start_2.Text, TextBox_WTM_Vol_End_2.Text, iElapse_2, CInt(dTemp))) 'Use absolute temp
        'Totalizer Calculation
        Label_MFS_Error_2.Text = Format4Two(Compute_MFS_Error(Label_WTM_Std_Vol_2.Text, Label_Encoder_Std_Vol_2.Text))

    End Sub
End Class
