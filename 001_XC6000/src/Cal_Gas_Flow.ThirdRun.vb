Partial Public Class Cal_Gas_Flow

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Computes stage 2 results for the bottom controls from the DGM, the encoder and the WTM. All
    ''' three volumes use the same WTM gamma and barometric reading.
    ''' </summary>
    Sub Compute_2_B()
        Dim dResult As Double
        Dim dTempT1 As Double
        Dim dTempRT2 As Double

        't1, Kelvin
        If Gb_English_Unit Then
            dTempT1 = CDbl(dKelvin + Conv_F2C(CDbl(Label_DGM_Temp_End_2_.Text))) 'Convert F to C then C to K
        Else
            dTempT1 = CDbl(dKelvin + CDbl(Label_DGM_Temp_End_2_.Text)) 'Convert C to K
        End If

        'rt2 in L
        dTempRT2 = (CDbl(TextBox_DGM_Vol_End_2_.Text) - CDbl(TextBox_DGM_Vol_Start_2_.Text))

        'DGM standard volume in liters
        dResult = dK3 * CDbl(TextBox_WTM_Gamma_B.Text) * (dTempRT2 * (CDbl(Label_Baro.Text)) / dTempT1)
        ' Standard volume is dK3 × gamma × volume × Baro / Kelvin. With gamma 1.0, 10 L, Baro
        ' 29.92 and 293.15 K, the part after dK3 is about 1.0206. An empty or non-numeric box
        ' makes CDbl throw.
        Label_DGM_Std_Vol_2_.Text = Format4Four(dResult)

        't1, Kelvin

        If Gb_English_Unit Then
            dTempT1 = CDbl(dKelvin + Conv_F2C(CDbl(Label_DGM_Temp_End_2_.Text))) 'Convert F to C then C to K
        Else
            dTempT1 = CDbl(dKelvin + CDbl(Label_DGM_Temp_End_2_.Text)) 'Convert C to K
        End If

        'rt2 in L

        dTempRT2 = CDbl(Label_Encoder_Vol_End_2_.Text)

        'Encoder Standard Volume in liters
        dResult = dK3 * CDbl(TextBox_WTM_Gamma_B.Text) * (dTempRT2 * (CDbl(Label_Baro.Text)) / dTempT1)
        ' The encoder volume is its end reading alone, with no start value subtracted. The DGM end
        ' temperature is used for it as well.
        Label_Encoder_Std_Vol_2_.Text = Format4Four(dResult)


        't1, Kelvin

        If Gb_English_Unit Then
            ' This block must stay last, because dTempT1 set here is passed to
            ' Compute_WTM_FlowRate below, rounded by CInt to whole Kelvin with halves going to
            ' even (293.5 gives 294, 292.5 gives 292).
            dTempT1 = CDbl(dKelvin + Conv_F2C(CDbl(TextBox_WTM_Temp_End_2_.Text))) 'Convert F to C then C to K
        Else
            dTempT1 = CDbl(dKelvin + CDbl(TextBox_WTM_Temp_End_2_.Text)) 'Convert C to K
        End If

        'rt2 in L

        dTempRT2 = (CDbl(TextBox_WTM_Vol_End_2_.Text) - CDbl(TextBox_WTM_Vol_Start_2_.Text))

        'WTM standard volume in liters
        dResult = dK3 * CDbl(TextBox_WTM_Gamma_B.Text) * (dTempRT2 * (CDbl(Label_Baro.Text)) / dTempT1)
        Label_WTM_Std_Vol_2_.Text = Format4Four(dResult)

        'Calculate Gamma
        Label_DGM_Gamma_2_.Text = Format4Four(CDbl(Label_WTM_Std_Vol_2_.Text) / CDbl(Label_DGM_Std_Vol_2_.Text))
        ' Both ratios re-parse the four-place label texts, so they use the rounded volumes. For
        ' example, WTM 10.0500 over 10.0000 gives 1.0050. The standard volume labels above must be
        ' filled first.
        Label_Encoder_Gamma_2_.Text = Format4Four(CDbl(Label_WTM_Std_Vol_2_.Text) / CDbl(Label_Encoder_Std_Vol_2_.Text))

        'QC(dr) the standard WTM flow rate in Liters / min
        Label_Std_WTM_Flow_Rate_2_.Text = Format4Two(Compute_WTM_FlowRate(TextBox_WTM_Vol_Start_2_.Text, TextBox_WTM_Vol_End_2_.Text, iElapse_2, CInt(dTempT1)))

        'QC(MFS)r the mass flow rate difference between standard WTM and MRS
        Label_MFS_Error_2_.Text = Format4Two(Compute_MFS_Error(Label_WTM_Std_Vol_2_.Text, Label_Encoder_Std_Vol_2_.Text))

    End Sub


    ''' <summary>
    ''' Button_3 steps through states by its caption. A caption containing "Re-test" clears stage 3
    ''' for a new run. Exactly "Compute " plus the trimmed target validates the end fields and
    ''' computes. Any other caption validates the start fields and starts flow.
    ''' </summary>
    Private Sub Button_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_3.Click 'Compute Button

        ' Both early exits return before b_ButtonBusy is set, so they leave it as it was.
        If Not_OK() Then Exit Sub

        'Protect against Diaper switching buttons
        If B_Delay(0) Then
            Exit Sub
        End If
        'Set Flag to protect against button clatter
        b_ButtonBusy = True

        ' Only a validated compute branch shows these again. A failed start or end validation
        ' returns with them still hidden.
        Button_Recomp1.Visible = False
        Button_Recomp2.Visible = False
        Button_Recomp3.Visible = False
        Button_Get_From_2.Visible = False
        Button_1.Visible = False
        Button_2.Visible = False
        Disable_Inputs_1()
        Disable_Inputs_2()

        If InStr(Button_3.Text, "Re-test") <> 0 Then 'Used if stop button has been pressed once re-test

            'Clear screen
            Panel_Save.Visible = False
            Panel_Name.Visible = False

            'Clear top data
            Label_Time_End_3.Text = ""

            Label_DGM_Temp_Start_3.Text = ""
            Label_DGM_Temp_End_3.Text = ""
            TextBox_DGM_Vol_Start_3.Text = ""
            TextBox_DGM_Vol_End_3.Text = ""
            Label_Encoder_Vol_Start_3.Text = ""
            Label_Encoder_Vol_End_3.Text = ""

            TextBox_WTM_Vol_Start_3.Text = ""
            TextBox_WTM_Vol_End_3.Text = ""
            TextBox_WTM_Temp_Start_3.Text = ""
            TextBox_WTM_Temp_End_3.Text = ""

            'Clear bottom data
            Label_Time_End_3_.Text = ""

            Label_DGM_Temp_Start_3_.Text = ""
            Label_DGM_Temp_End_3_.Text = ""
            TextBox_DGM_Vol_Start_3_.Text = ""
            TextBox_DGM_Vol_End_3_.Text = ""
            Label_Encoder_Vol_Start_3_.Text = ""
            Label_Encoder_Vol_End_3_.Text = ""

            TextBox_WTM_Vol_Start_3_.Text = ""
            TextBox_WTM_Vol_End_3_.Text = ""
            TextBox_WTM_Temp_Start_3_.Text = ""
            TextBox_WTM_Temp_End_3_.Text = ""


            'Enable Entry Screen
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


            ' This caption does not contain "Re-test" and differs from "Compute ...", so the next
            ' press takes the start path.
            Button_3.Text = "Cal " & Trim(TextBox_Target_3.Text)

            'Reposition data.
            Clear_Bottom_3()

            Label_Mass_Flow_Avg_3.Text = ""
            Label_Elapsed_3.Text = ""

            Label_Mass_Flow_Avg_3_.Text = ""
            Label_Elapsed_3_.Text = ""

            'Reset end OK flag
            bCompleted_3 = False

            iOp_Sequence = 5

            Refresh()

            'Reset Flag to protect against button clatter
            b_ButtonBusy = False

            ' This branch returns before the shared Refresh at the end, so it refreshes and clears
            ' b_ButtonBusy itself.
            Exit Sub

        End If

        ' The caption is compared with TextBox_Target_3 as it reads now. If the box was edited
        ' after the caption was set, the press takes the start path instead of computing.
        If Button_3.Text <> "Compute " & Trim(TextBox_Target_3.Text) Then
            'Start pump and flow

            If Validate_Screen_3_Start() Then

                'Clear values in encoder volume up
                Label_Encoder_Vol_Start_3.Text = "-0-"
                Label_Encoder_Vol_Start_3_.Text = "-0-"


                ' The encoder is reset before Start_Flow_DGM so it counts only this run. The
                ' target is sent in mL: 1.5 gives 1500. CInt rounds halves to even, so 0.0025
                ' gives 2.
                iOp_Sequence = 6
                Label_End_3.Text = "Running"
                Label_End_3.ForeColor = Color.Red
                Label_End_3_.Text = "Running"
                Label_End_3_.ForeColor = Color.Red

                'Reset Encoder
                Reset_Encoder()

                'Set Flow Number
                Set_DGM_Calibration_Flow_Rate(CInt(CDbl(TextBox_Target_3.Text) * 1000)) ' Convert close to value to L in mL


                'Start flow
                Start_Flow_DGM()

                'Disable boxes to prevent unwanted overwrite during calc
                TextBox_DGM_Vol_Start_3.Enabled = False
                TextBox_DGM_Vol_Start_3.BackColor = BG_Color_A
                TextBox_WTM_Vol_Start_3.Enabled = False
                TextBox_WTM_Vol_Start_3.BackColor = BG_Color_A
                TextBox_WTM_Temp_Start_3.Enabled = False
                TextBox_WTM_Temp_Start_3.BackColor = BG_Color_A

                TextBox_DGM_Vol_Start_3_.Enabled = False
                TextBox_DGM_Vol_Start_3_.BackColor = BG_Color_A
                TextBox_WTM_Vol_Start_3_.Enabled = False
                TextBox_WTM_Vol_Start_3_.BackColor = BG_Color_A
                TextBox_WTM_Temp_Start_3_.Enabled = False
                TextBox_WTM_Temp_Start_3_.BackColor = BG_Color_A

                TextBox_TV.Enabled = False
                TextBox_TV.BackColor = BG_Color_A

                CheckBox_Time_Mode.Enabled = False
            End If

        Else 'One test has been completed

            'Validate, Set up for second time setup
            If Validate_Screen_3_End() Then

                'Allow for re-test
                Button_3.Visible = True
                Button_Recomp1.Visible = True
                Button_Recomp2.Visible = True
                Button_Recomp3.Visible = True

                'Compute Second Stage
                Compute_3_A()
                ' Compute_3_A fills the top set of results and Compute_3_B the bottom set. Both
                ' use iElapse_3 for the flow rate.
                Compute_3_B()

                Button_3.Visible = True

                'Disable boxes to prevent unwanted overwrite during calc
                TextBox_DGM_Vol_Start_3.Enabled = False
                TextBox_DGM_Vol_Start_3.BackColor = BG_Color_A
                TextBox_WTM_Vol_Start_3.Enabled = False
                TextBox_WTM_Vol_Start_3.BackColor = BG_Color_A
                TextBox_WTM_Temp_Start_3.Enabled = False
                TextBox_WTM_Temp_Start_3.BackColor = BG_Color_A

                TextBox_DGM_Vol_Start_3_.Enabled = False
                TextBox_DGM_Vol_Start_3_.BackColor = BG_Color_A
                TextBox_WTM_Vol_Start_3_.Enabled = False
                TextBox_WTM_Vol_Start_3_.BackColor = BG_Color_A
                TextBox_WTM_Temp_Start_3_.Enabled = False
                TextBox_WTM_Temp_Start_3_.BackColor = BG_Color_A

                TextBox_DGM_Vol_End_3.Enabled = False
                TextBox_DGM_Vol_End_3.BackColor = BG_Color_A
                TextBox_WTM_Vol_End_3.Enabled = False
                TextBox_WTM_Vol_End_3.BackColor = BG_Color_A
                TextBox_WTM_Temp_End_3.Enabled = False
                TextBox_WTM_Temp_End_3.BackColor = BG_Color_A

                TextBox_DGM_Vol_End_3_.Enabled = False
                TextBox_DGM_Vol_End_3_.BackColor = BG_Color_A
                TextBox_WTM_Vol_End_3_.Enabled = False
                TextBox_WTM_Vol_End_3_.BackColor = BG_Color_A
                TextBox_WTM_Temp_End_3_.Enabled = False
                TextBox_WTM_Temp_End_3_.BackColor = BG_Color_A

                Label_Status.Text = "Fill in the next set of required fields, then press the [" & Trim(TextBox_Target_3.Text) & "]  button to start the calibration."
                Label_Status.ForeColor = Msg1_Color


                ' The start path disables TextBox_TV; it is enabled again only here, after a
                ' compute.
                TextBox_TV.Enabled = True
                TextBox_TV.BackColor = Active_Color


                'Reset Encoder
                Reset_Encoder()


                'Set button label to re-run
                Button_3.Text = "Re-test"
                Button_Recomp3.Visible = True

                'Display Save screen at end of compute cycle
                Panel_Save.Visible = True
                Panel_Name.Visible = True

            End If


        End If

        Refresh()

        'Reset Flag to protect against button clatter
        b_ButtonBusy = False

    End Sub

    ''' <summary>
    ''' Checks that the six typed start fields of both meter sets are not blank, treating whitespace
    ''' as blank. Non-numeric text passes here and fails later when converted.
    ''' </summary>
    Public Function Validate_Screen_3_Start() As Boolean

        ' Every failed check overwrites Gs_Msg, so with several blanks the dialog names only the
        ' last one in check order, with DGM-B last.
        Validate_Screen_3_Start = True

        'Check to see if six locations are filled
        If Trim(TextBox_WTM_Temp_Start_3.Text) = "" Then
            If Gb_English_Unit Then
                Gs_Msg = "Please enter Wet Test Meter_A (WTM) Starting Temperature (in F°)"
            Else
                Gs_Msg = "Please enter Wet Test Meter_A (WTM) Starting Temperature (in C°)"
            End If
            Validate_Screen_3_Start = False
        End If

        If Trim(TextBox_WTM_Temp_Start_3_.Text) = "" Then
            If Gb_English_Unit Then
                Gs_Msg = "Please enter Wet Test Meter_B (WTM) Starting Temperature (in F°)"
            Else
                Gs_Msg = "Please enter Wet Test Meter_B (WTM) Starting Temperature (in C°)"
            End If
            Validate_Screen_3_Start = False
        End If

        If Trim(TextBox_WTM_Vol_Start_3.Text) = "" Then
            Gs_Msg = "Please enter Wet Test Meter_A (WTM) Starting Volume"
            Validate_Screen_3_Start = False
        End If

        If Trim(TextBox_WTM_Vol_Start_3_.Text) = "" Then
            Gs_Msg = "Please enter Wet Test Meter_B (WTM) Starting Volume"
            Validate_Screen_3_Start = False
        End If


        'Scenario 2 Only
        If Trim(TextBox_DGM_Vol_Start_3.Text) = "" Then
            Gs_Msg = "Please enter Dry Gas Meter " & vbCrLf & " (DGM-A) Starting Volume"
            Validate_Screen_3_Start = False
        End If


        If Trim(TextBox_DGM_Vol_Start_3_.Text) = "" Then
            Gs_Msg = "Please enter Dry Gas Meter " & vbCrLf & " (DGM-B) Starting Volume"
            Validate_Screen_3_Start = False
        End If


        'Dialog box if problem
        If Not Validate_Screen_3_Start Then
            Gs_Msg2 = "Click OK to continue"
            Gb_Msg_OK_Flag = True
            Dim Msg As New Msg()
            Msg.StartPosition = FormStartPosition.CenterScreen
            ' The form stays disabled while the modal Msg dialog is open and is enabled again once
            ' it closes.
            Me.Enabled = False
            Msg.ShowDialog()
            Me.Enabled = True
        End If

    End Function

    ''' <summary>
    ''' Checks only the six typed end fields. The DGM end temperatures and encoder end volumes are
    ''' labels and are not checked here, though Compute_3_A and Compute_3_B convert them.
    ''' </summary>
    Public Function Validate_Screen_3_End() As Boolean

        ' As in the start check, each failed field overwrites Gs_Msg, so only the last blank one
        ' is named.
        Validate_Screen_3_End = True

        'Check to see if six locations are filled
        If Trim(TextBox_WTM_Temp_End_3.Text) = "" Then
            If Gb_English_Unit Then
                Gs_Msg = "Please enter Wet Test Meter_A (WTM) Ending Temperature (in F°)"
            Else
                Gs_Msg = "Please enter Wet Test Meter_A (WTM) Ending Temperature (in C°)"
            End If
            Validate_Screen_3_End = False
        End If

        If Trim(TextBox_WTM_Temp_End_3_.Text) = "" Then
            If Gb_English_Unit Then
                Gs_Msg = "Please enter Wet Test Meter_B (WTM) Ending Temperature (in F°)"
            Else
                Gs_Msg = "Please enter Wet Test Meter_B (WTM) Ending Temperature (in C°)"
            End If
            Validate_Screen_3_End = False
        End If

        If Trim(TextBox_WTM_Vol_End_3.Text) = "" Then
            Gs_Msg = "Please enter Wet Test Meter_A (WTM) Ending Volume"
            Validate_Screen_3_End = False
        End If

        If Trim(TextBox_WTM_Vol_End_3_.Text) = "" Then
            Gs_Msg = "Please enter Wet Test Meter_B (WTM) Ending Volume"
            Validate_Screen_3_End = False
        End If

        If Trim(TextBox_DGM_Vol_End_3.Text) = "" Then
            Gs_Msg = "Please enter Dry Gas Meter " & vbCrLf & "(DGM-A) Ending Volume"
            Validate_Screen_3_End = False
        End If

        If Trim(TextBox_DGM_Vol_End_3_.Text) = "" Then
            Gs_Msg = "Please enter Dry Gas Meter " & vbCrLf & "(DGM-B) Ending Volume"
            Validate_Screen_3_End = False
        End If


        'Dialog box if problem

        If Not Validate_Screen_3_End Then
            Gs_Msg2 = "Click OK to continue"
            Gb_Msg_OK_Flag = True
            Dim Msg As New Msg()
            Msg.StartPosition = FormStartPosition.CenterScreen
            Me.Enabled = False
            Msg.ShowDialog()
            Me.Enabled = True
        End If


    End Function

    ''' <summary>
    ''' Computes stage 3 results for the top controls (names without a trailing underscore) from the
    ''' DGM, the encoder and the WTM.
    ''' </summary>
    Sub Compute_3_A()
        Dim dResult As Double
        Dim dTempT1 As Double
        Dim dTempRT2 As Double


        't1, Kelvin
        If Gb_English_Unit Then
            dTempT1 = CDbl(dKelvin + Conv_F2C(CDbl(Label_DGM_Temp_End_3.Text))) 'Convert F to C then C to K
        Else
            dTempT1 = CDbl(dKelvin + CDbl(Label_DGM_Temp_End_3.Text)) 'Convert C to K
        End If

        'rt2 in L
        dTempRT2 = (CDbl(TextBox_DGM_Vol_End_3.Text) - CDbl(TextBox_DGM_Vol_Start_3.Text))

        'DGM standard volume in liters
        dResult = dK3 * CDbl(TextBox_WTM_Gamma_A.Text) * (dTempRT2 * (CDbl(Label_Baro.Text)) / dTempT1)
        Label_DGM_Std_Vol_3.Text = Format4Four(dResult)

        't1, Kelvin

        If Gb_English_Unit Then
            dTempT1 = CDbl(dKelvin + Conv_F2C(CDbl(Label_DGM_Temp_End_3.Text))) 'Convert F to C then C to K
        Else
            dTempT1 = CDbl(dKelvin + CDbl(Label_DGM_Temp_End_3.Text)) 'Convert C to K
        End If

        'rt2 in L

        dTempRT2 = CDbl(Label_Encoder_Vol_End_3.Text)

        'Encoder Standard Volume in liters
        dResult = dK3 * CDbl(TextBox_WTM_Gamma_A.Text) * (dTempRT2 * (CDbl(Label_Baro.Text)) / dTempT1)
        ' No start value is subtracted because Button_3_Click calls Reset_Encoder before flow
        ' starts and shows the encoder start as "-0-".
        Label_Encoder_Std_Vol_3.Text = Format4Four(dResult)

        't1, Kelvin

        If Gb_English_Unit Then
            ' This block must stay last, because dTempT1 set here is passed to
            ' Compute_WTM_FlowRate below, rounded by CInt to whole Kelvin.
            dTempT1 = CDbl(dKelvin + Conv_F2C(CDbl(TextBox_WTM_Temp_End_3.Text))) 'Convert F to C then C to K
        Else
            dTempT1 = CDbl(dKelvin + CDbl(TextBox_WTM_Temp_End_3.Text)) 'Convert C to K
        End If

        'rt2 in L

        dTempRT2 = (CDbl(TextBox_WTM_Vol_End_3.Text) - CDbl(TextBox_WTM_Vol_Start_3.Text))

        'WTM standard volume in liters
        dResult = dK3 * CDbl(TextBox_WTM_Gamma_A.Text) * (dTempRT2 * (CDbl(Label_Baro.Text)) / dTempT1)
        Label_WTM_Std_Vol_3.Text = Format4Four(dResult)

        'Calculate Gamma
        Label_DGM_Gamma_3.Text = Format4Four(CDbl(Label_WTM_Std_Vol_3.Text) / CDbl(Label_DGM_Std_Vol_3.Text))
        ' Both ratios re-parse the four-place label texts set above, so they divide rounded
        ' volumes.
        Label_Encoder_Gamma_3.Text = Format4Four(CDbl(Label_WTM_Std_Vol_3.Text) / CDbl(Label_Encoder_Std_Vol_3.Text))

        'QC(dr) the standard WTM flow rate in Liters / min
        Label_Std_WTM_Flow_Rate_3.Text = Format4Two(Compute_WTM_FlowRate(TextBox_WTM_Vol_Start_3.Text, TextBox_WTM_Vol_End_3.Text, iElapse_3, CInt(dTempT1)))

        'QC(MFS)r the mass flow rate difference between standard WTM and MRS
        Label_MFS_Error_3.Text = Format4Two(Compute_MFS_Error(Label_WTM_Std_Vol_3.Text, Label_Encoder_Std_Vol_3.Text))

    End Sub

    ''' <summary>
    ''' Computes stage 3 results for the bottom controls (names ending in an underscore), with the
    ''' same steps as Compute_3_A.
    ''' </summary>
    Sub Compute_3_B()
        Dim dResult As Double
        Dim dTempT1 As Double
        Dim dTempRT2 As Double


        't1, Kelvin
        If Gb_English_Unit Then
            dTempT1 = CDbl(dKelvin + Conv_F2C(CDbl(Label_DGM_Temp_End_3_.Text))) 'Convert F to C then C to K
        Else
            dTempT1 = CDbl(dKelvin + CDbl(Label_DGM_Temp_End_3_.Text)) 'Convert C to K
        End If

        'rt2 in L

        dTempRT2 = (CDbl(TextBox_DGM_Vol_End_3_.Text) - CDbl(TextBox_DGM_Vol_Start_3_.Text))

        'DGM standard volume in liters
        dResult = dK3 * CDbl(TextBox_WTM_Gamma_B.Text) * (dTempRT2 * (CDbl(Label_Baro.Text)) / dTempT1)
        Label_DGM_Std_Vol_3_.Text = Format4Four(dResult)

        't1, Kelvin

        If Gb_English_Unit Then
            dTempT1 = CDbl(dKelvin + Conv_F2C(CDbl(Label_DGM_Temp_End_3_.Text))) 'Convert F to C then C to K
        Else
            dTempT1 = CDbl(dKelvin + CDbl(Label_DGM_Temp_End_3_.Text)) 'Convert C to K
        End If

        'rt2 in L

        dTempRT2 = CDbl(Label_Encoder_Vol_End_3_.Text)

        'Encoder Standard Volume in liters
        dResult = dK3 * CDbl(TextBox_WTM_Gamma_B.Text) * (dTempRT2 * (CDbl(Label_Baro.Text)) / dTempT1)
        ' No start value is subtracted because Button_3_Click calls Reset_Encoder before flow
        ' starts and shows the encoder start as "-0-".
        Label_Encoder_Std_Vol_3_.Text = Format4Four(dResult)


        't1, Kelvin
        If Gb_English_Unit Then
            ' This block must stay last, because dTempT1 set here is passed to
            ' Compute_WTM_FlowRate below, rounded by CInt to whole Kelvin.
            dTempT1 = CDbl(dKelvin + Conv_F2C(CDbl(TextBox_WTM_Temp_End_3_.Text))) 'Convert F to C then C to K
        Else
            dTempT1 = CDbl(dKelvin + CDbl(TextBox_WTM_Temp_End_3_.Text)) 'Convert C to K
        End If

        'rt2 in L

        dTempRT2 = (CDbl(TextBox_WTM_Vol_End_3_.Text) - CDbl(TextBox_WTM_Vol_Start_3_.Text))

        'WTM standard volume in liters
        dResult = dK3 * CDbl(TextBox_WTM_Gamma_B.Text) * (dTempRT2 * (CDbl(Label_Baro.Text)) / dTempT1)
        Label_WTM_Std_Vol_3_.Text = Format4Four(dResult)

        'Calculate Gamma
        Label_DGM_Gamma_3_.Text = Format4Four(CDbl(Label_WTM_Std_Vol_3_.Text) / CDbl(Label_DGM_Std_Vol_3_.Text))
        ' Both ratios re-parse the four-place label texts set above, so they divide rounded
        ' volumes.
        Label_Encoder_Gamma_3_.Text = Format4Four(CDbl(Label_WTM_Std_Vol_3_.Text) / CDbl(Label_Encoder_Std_Vol_3_.Text))

        'QC(dr) the standard WTM flow rate in Liters / min
        Label_Std_WTM_Flow_Rate_3_.Text = Format4Two(Compute_WTM_FlowRate(TextBox_WTM_Vol_Start_3_.Text, TextBox_WTM_Vol_End_3_.Text, iElapse_3, CInt(dTempT1)))

        'QC(MFS)r the mass flow rate difference between standard WTM and MRS
        Label_MFS_Error_3_.Text = Format4Two(Compute_MFS_Error(Label_WTM_Std_Vol_3_.Text, Label_Encoder_Std_Vol_3_.Text))

    End Sub

End Class
