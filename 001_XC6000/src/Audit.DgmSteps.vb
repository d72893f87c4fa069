' Event handlers of the Audit form take an operator through a thermocouple ice-bath check and then
' a gamma audit of DGM_A followed by DGM_B. The ice-bath handler compares both sensor readings
' with the typed reference on an absolute scale, records failures in bFail_Flag and reveals the
' stack step. Each DGM Next handler is clicked twice: the first click, while its b_Stage_1 flag is
' set, validates and locks the setup fields, sets the flow rate and starts flow; the second reads
' the end values, computes an audit gamma and grades it against the stored one. A's second click
' hands over to B through Reset_Encoder, Copy_A2B and Confirm_B_Prep, and B's second click closes
' the audit. The steps share state through form flags such as b_DGM_A_Active, b_DGM_B_Active and
' iDGM_Status.
Imports System.IO.Ports
Imports System.Drawing.Color

Partial Public Class Audit
    Inherits System.Windows.Forms.Form

#Region "Ice Bath"
    ''' <summary>
    ''' Checks both DGM thermocouples against the ice-bath reference. The reference and the readings
    ''' both pass through Conv_2Abs0, after Conv_F2C in English units, so the 1.5% band is taken on
    ''' the scale the messages label °K. The step runs once: its button hides itself, and a FAIL
    ''' only flags the audit, it does not stop it.
    ''' </summary>
    Private Sub Button_TC_Ice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_TC_Ice.Click
        Dim TC1 As Single
        Dim TC2 As Single
        Dim dIice_A As Single
        Dim dIice_B As Single

        Dim TC1_L_Pass As Single
        Dim TC1_H_Pass As Single
        Dim TC2_L_Pass As Single
        Dim TC2_H_Pass As Single

        Dim TC1_Pass As Boolean = False
        Dim TC2_Pass As Boolean = False

        Dim sTC1_Fail As String = ""
        Dim sTC2_Fail As String = ""

        ' Cleared before the reference is parsed; a rejected entry turns both back on below.
        b_TC_Active_Ice = False
        TextBox_Ice_A.Enabled = False
        TextBox_Ice_A.BackColor = White

        ' A non-numeric reference aborts before any grading, leaving the result labels hidden and
        ' the button visible so the operator can correct the entry and press again.
        Try
            If Gb_English_Unit Then
                dIice_A = Conv_2Abs0(Conv_F2C(CSng(TextBox_Ice_A.Text)))
            Else
                dIice_A = Conv_2Abs0(CSng(TextBox_Ice_A.Text))
            End If
        Catch excep As Exception
            MsgBox("Reference 'Ice Bath (temperature)' is not a number!")
            TextBox_Ice_A.Enabled = True
            b_TC_Active_Ice = True
            Exit Sub
        End Try

        Try
            If Gb_English_Unit Then
                dIice_B = Conv_2Abs0(Conv_F2C(CSng(TextBox_Ice_A.Text)))
            Else
                dIice_B = Conv_2Abs0(CSng(TextBox_Ice_A.Text))
            End If
        Catch excep As Exception
        End Try


        ' The band is 1.5% either side of the converted reference, and the comparisons below are
        ' strict, so a reading exactly on an edge fails. Example: a reference that converts to
        ' 273.15 gives 4.097 either side, so only 269.05 < TC1 < 277.25 passes.
        TC1_H_Pass = dIice_A + dIice_A * 0.015F
        TC1_L_Pass = dIice_A - dIice_A * 0.015F

        TC2_H_Pass = dIice_B + dIice_B * 0.015F
        TC2_L_Pass = dIice_B - dIice_B * 0.015F

        '-----------------------------------------------------------
        ' Check if sensor #1
        If Gb_English_Unit Then
            ' Readings come from the live display labels and are converted the same way as the
            ' reference, so both sides of each comparison share one scale.
            TC1 = Conv_2Abs0(Conv_F2C(CSng(Label_Ice_A.Text)))
            TC2 = Conv_2Abs0(Conv_F2C(CSng(Label_Ice_B.Text)))
        Else
            TC1 = Conv_2Abs0(CSng(Label_Ice_A.Text))
            TC2 = Conv_2Abs0(CSng(Label_Ice_B.Text))
        End If

        If TC1_L_Pass < TC1 And TC1 < TC1_H_Pass Then
            TC1_Pass = True
        End If

        ' Check if sensor #2
        If TC2_L_Pass < TC2 And TC2 < TC2_H_Pass Then
            TC2_Pass = True
        End If


        Label_TC_Pass_Ice_A.Visible = True
        Label_TC_Pass_Ice_B.Visible = True
        ' Hiding the button makes the ice-bath check a one-shot step within this handler.
        Button_TC_Ice.Visible = False

        ' Only failures change the result labels; bFail_Flag is set here and never cleared in this
        ' handler, so one failed sensor marks the whole audit.
        If (Not TC1_Pass) Then
            Label_TC_Pass_Ice_A.Text = "FAIL"
            bFail_Flag = True
            Label_TC_Pass_Ice_A.ForeColor = Color.Red
        End If
        If (Not TC2_Pass) Then
            Label_TC_Pass_Ice_B.Text = "FAIL"
            bFail_Flag = True
            Label_TC_Pass_Ice_B.ForeColor = Color.Red
        End If

        ' The status box first shows the tolerance; it is overwritten below only when a sensor
        ' failed.
        TextBox_Vac.BackColor = LemonChiffon
        TextBox_Vac.Text = "Maxium variation allowed: +1.5%"
        Refresh()

        ' If a TC FAILed, show the details to the user
        If TC1_Pass And TC2_Pass Then
        Else
            TextBox_Vac.ForeColor = Color.Yellow
            TextBox_Vac.BackColor = Color.Red
            ' The headline names whichever sensors failed, both, A only or B only.
            If Not TC1_Pass And Not TC2_Pass Then
                TextBox_Vac.Text = "DGM_A and DGM_B TCs Fail!" & vbCrLf
            ElseIf Not TC1_Pass Then
                TextBox_Vac.Text = "DGM_A TC Fail!" & vbCrLf
            Else
                TextBox_Vac.Text = "DGM_B TC Fail!" & vbCrLf
            End If
            ' Failure details echo the operator's unit: the absolute limits go back through
            ' Conv_K2C and, for English units, through F = C × 9/5 + 32, so they sit beside the
            ' raw label reading.
            If Not TC1_Pass Then
                If Gb_English_Unit Then
                    sTC1_Fail = "DGM_A: " & Label_Ice_A.Text & "°F (" & Format4One(TC1) & "°K) but the Min-Max allowed are: " & Format4One(Conv_K2C(TC1_L_Pass) * 9.0 / 5.0 + 32.0) & "-" & Format4One(Conv_K2C(TC1_H_Pass) * 9.0 / 5.0 + 32.0) & "°F (" & Format4One(TC1_L_Pass) & "-" & Format4One(TC1_H_Pass) & "°K)" & vbCrLf
                Else
                    sTC1_Fail = "DGM_A: " & Label_Ice_A.Text & "°C (" & Format4One(TC1) & "°K) but the Min-Max allowed are: " & Format4One(Conv_K2C(TC1_L_Pass)) & "-" & Format4One(Conv_K2C(TC1_H_Pass)) & "°C (" & Format4One(TC1_L_Pass) & "-" & Format4One(TC1_H_Pass) & "°K)" & vbCrLf
                End If
            End If
            If Not TC2_Pass Then
                If Gb_English_Unit Then
                    sTC2_Fail = "DGM_B: " & Label_Ice_B.Text & "°F (" & Format4One(TC2) & "°K) but the Min-Max allowed are: " & Format4One(Conv_K2C(TC2_L_Pass) * 9.0 / 5.0 + 32.0) & "-" & Format4One(Conv_K2C(TC2_H_Pass) * 9.0 / 5.0 + 32.0) & "°F (" & Format4One(TC2_L_Pass) & "-" & Format4One(TC2_H_Pass) & "°K)" & vbCrLf
                Else
                    sTC2_Fail = "DGM_B: " & Label_Ice_B.Text & "°C (" & Format4One(TC2) & "°K) but the Min-Max allowed are: " & Format4One(Conv_K2C(TC2_L_Pass)) & "-" & Format4One(Conv_K2C(TC2_H_Pass)) & "°C (" & Format4One(TC2_L_Pass) & "-" & Format4One(TC2_H_Pass) & "°K)" & vbCrLf
                End If
            End If
            TextBox_Vac.Text &= "The absolute temperature measured by the temperature sensor must agree to within +1.5 percent of the temperature measured with the reference sensor." & vbCrLf
            TextBox_Vac.Text &= vbCrLf & sTC1_Fail & sTC2_Fail
        End If

        ' The alert also fires when the barometer step's label is anything other than exactly
        ' "PASSED", yet the audit is allowed to continue either way.
        If TC1_Pass And TC2_Pass And Label_Baro_Pass.Text = "PASSED" Then
        Else
            MsgBox("ALERT: Critial part of the Audit has failed.  You can however, continue with this Audit.")
        End If

        ' Next step: reveal the stack thermocouple controls and instruct the operator.
        Label_Stack.Visible = True
        Label_Stack_.Enabled = True
        Button_Stack.Visible = True

        TextBox_TC.Text = "Now dip the STACK TC located at the end of the probe into the reference Ice Bath and "
        TextBox_TC.Text &= "wait until the temperature has stabilized. Then press the [Next] button to continue."

    End Sub
#End Region

#Region "Copy DGM_A Settings to DGM_B"
    ''' <summary>
    ''' Copies only the setup values (gamma, target flow, volume to test) so DGM_B starts from
    ''' DGM_A's settings; the start readings are left for the operator to enter for B.
    ''' </summary>
    Sub Copy_A2B()
        TextBox_WTM_Gamma_B.Text = TextBox_WTM_Gamma_A.Text
        TextBox_Target_Fl_B.Text = TextBox_Target_Fl_A.Text
        TextBox_Vol2Test_B.Text = TextBox_Vol2Test_A.Text

    End Sub
#End Region

#Region "Button_Next_A"
    ''' <summary>
    ''' Two-stage handler keyed on b_Stage_1_A. The first click validates and locks the five setup
    ''' inputs, sets the flow rate, starts flow and returns; the next click reads the end values,
    ''' computes the audit gamma, grades it within 5% of the stored gamma and offers the hand-over
    ''' to DGM_B.
    ''' </summary>
    Private Sub Button_DGM_Next_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DGM_Next_A.Click
        Dim dTest As Double
        Dim dTemp As Double
        Dim dGauge As Double
        Dim dA As Single
        Dim dB As Single
        Dim dC As Single
        Dim dD As Single
        Dim dE As Double
        Dim dF As Single
        ' Barometric pressure from Label_Baro is converted with Conv_in2mm and cut to a whole
        ' number by Int, e.g. a result of 759.7 gives 759. It is evaluated on every click, stage 1
        ' included.
        Dim dH As Single = CSng(CStr(Int(Conv_in2mm(CDbl(Label_Baro.Text)))))

        If b_Stage_1_A Then
            ' Each field is only test-parsed; the first bad one is named by its label and aborts
            ' with nothing locked or started.
            Try
                dTest = CDbl(TextBox_WTM_Gamma_A.Text)
            Catch excep As Exception
                MsgBox(Label_1_A.Text & " is not a number.")
                Exit Sub
            End Try

            Try
                dTest = CDbl(TextBox_Target_Fl_A.Text)
            Catch excep As Exception
                MsgBox(Label_2_A.Text & " is not a number.")
                Exit Sub
            End Try

            Try
                dTest = CDbl(TextBox_Vol2Test_A.Text)
            Catch excep As Exception
                MsgBox(Label_3_A.Text & " is not a number.")
                Exit Sub
            End Try

            Try
                dTest = CDbl(TextBox_WTM_Start_A.Text)
            Catch excep As Exception
                MsgBox(Label_4_A.Text & " is not a number.")
                Exit Sub
            End Try

            Try
                dTest = CDbl(TextBox_TC_Start_A.Text)
            Catch excep As Exception
                MsgBox(Label_5_A.Text & " is not a number.")
                Exit Sub
            End Try

            ' iDGM_Status moves to 1 here and to 2 once the flow rate has been set, both within
            ' this click.
            iDGM_Status = 1

            TextBox_RFD_Sr_no.BackColor = White
            TextBox_RFD_Sr_no.Enabled = False
            CheckBox_Use_Chiller.Enabled = False

            Button_DGM_Next_A.Visible = False

            b_Stage_1_A = False
            TextBox_DGM_A.Text = "PLEASE WAIT: Auditing DGM_A"
            TextBox_DGM_A.BackColor = Yellow

            TextBox_WTM_Gamma_A.BackColor = White
            TextBox_Target_Fl_A.BackColor = White
            TextBox_Vol2Test_A.BackColor = White
            TextBox_WTM_Start_A.BackColor = White
            TextBox_TC_Start_A.BackColor = White

            TextBox_WTM_Gamma_A.Enabled = False
            TextBox_Target_Fl_A.Enabled = False
            TextBox_Vol2Test_A.Enabled = False
            TextBox_WTM_Start_A.Enabled = False
            TextBox_TC_Start_A.Enabled = False

            Label_CF_1_A.Visible = True
            Label_CF_2_A.Visible = True
            Label_Complete_A.Visible = True

            TextBox_Est_A.Visible = True
            Label_Est_1_A.Visible = True
            Label_Est_2_A.Visible = True


            ' -------------------------------------------
            'Call LabJack to Flow
            b_Flowing_A = True
            ' The rate is passed as the target times 1000 as an integer, e.g. 0.75 gives 750; CInt
            ' rounds to nearest rather than truncating.
            Set_DGM_Calibration_Flow_Rate(CInt(CDbl(TextBox_Target_Fl_A.Text) * 1000))
            iDGM_Status = 2

            TextBox_TC_End_A.Enabled = False
            TextBox_TC_End_A.BackColor = White
            ' Exit keeps stage 2 from running in the same click; b_Stage_1_A is already false, so
            ' the next click goes to stage 2.
            Start_Flow_DGM()
            Exit Sub
        End If

        ' -----------------------
        ' End of Stage 1
        '  Start of Stage 2
        ' -----------------------
        If CheckBox_Use_Chiller.Checked Then
            ' With the chiller in use, the end temperature is the chiller value, replacing
            ' whatever was typed.
            TextBox_TC_End_A.Text = Format4One(Gd_U_TP_Chiller)
        End If

        Try
            dTest = CDbl(TextBox_WTM_End_A.Text)
        Catch excep As Exception
            MsgBox(Label_4_A.Text & "(END) is not a number.")
            Exit Sub
        End Try

        Try
            dTest = CDbl(TextBox_TC_End_A.Text)
        Catch excep As Exception
            MsgBox(Label_5_A.Text & "(END) is not a number.")
            Exit Sub
        End Try

        Button_DGM_Next_A.Visible = False

        TextBox_WTM_End_A.BackColor = White
        TextBox_WTM_End_A.Enabled = False
        TextBox_TC_End_A.BackColor = White
        TextBox_TC_End_A.Enabled = False

        Label_WTM_Total_A.Visible = True
        Label_WTM_TC_Avg_A.Visible = True
        Label_Compute_A.Visible = True

        ' Meter volume is end minus start, e.g. 112.5 − 102.3 = 10.2. The math below re-reads this
        ' label, so it works from the formatted text.
        Label_WTM_Total_A.Text = Format4Four(CDbl(TextBox_WTM_End_A.Text) - CDbl(TextBox_WTM_Start_A.Text))


        dB = CSng(TextBox_TC_Start_A.Text)
        dC = CSng(TextBox_TC_End_A.Text)
        ' Average of the start and end meter temperatures, also re-read from its label below.
        Label_WTM_TC_Avg_A.Text = Format4One((dB + dC) / 2.0)

        b_DGM_A_Active = False

        ' dKelvin offsets the Celsius value to an absolute temperature; English units go through
        ' Conv_F2C first.
        If Gb_English_Unit Then
            dTemp = dKelvin + Conv_F2C(CDbl(Label_DGM_Temp_A.Text))
        Else
            dTemp = dKelvin + CDbl(Label_DGM_Temp_A.Text)
        End If
        dGauge = CDbl(Label_Encoder_A.Text)
        dA = dK3 * CDbl(TextBox_WTM_Gamma_A.Text) * (dGauge * dH / dTemp)

        If Gb_English_Unit Then
            dTemp = dKelvin + Conv_F2C(CDbl(Label_WTM_TC_Avg_A.Text))
        Else
            dTemp = dKelvin + CDbl(Label_WTM_TC_Avg_A.Text)
        End If
        dGauge = CDbl(Label_WTM_Total_A.Text)
        dF = dK3 * CDbl(TextBox_WTM_Gamma_A.Text) * (dGauge * dH / dTemp)
        ' dA comes from the DGM's own temperature and encoder reading, dF from the meter total and
        ' average temperature. Both share dK3, gamma and dH, so dF/dA reduces to (total ×
        ' T_dgm)/(encoder × T_meter). Example: total 10.0, encoder 10.2 and equal temperatures
        ' give 0.9804.
        dD = dF / dA
        Label_Audit_Gamma_A.Text = Format4Four(dD)

        ' The difference is a percentage of the stored gamma: a stored 1.0000 and an audit 0.9804
        ' give 1.96, which is within the limit.
        dE = CDbl(Label_Gamma_A.Text)
        Label_Diff_A.Text = Format4One(100.0 * ((dE - dD) / dE))


        ' The result defaults to PASSED and is overwritten below if the difference is too large.
        Label_DGM_Result_A.Text = "PASSED"
        Label_DGM_Result_A.ForeColor = Green
        Label_DGM_Result_A.Visible = True
        Button_Redo_DGM_A.Visible = True

        ' Grading re-reads the label text, so the displayed rounding decides borderline cases; the
        ' limit of 5 applies to the magnitude and is inclusive.
        dD = CSng(Label_Diff_A.Text)
        If dD < 0 Then
            dD = -dD
        End If

        If dD <= 5.0F Then
            TextBox_TC.Text = "...Passed!..."
            '-----------------------------------------------------------
            ' To DGM_B
            b_DGM_B_Active = True
            ' Hand-over to B: the encoder is reset first so B's reading starts fresh, then the
            ' settings are copied and the B panel is prepared.
            Reset_Encoder()
            Copy_A2B()
            Panel_DGM_B.Visible = True
            TextBox_DGM_B.Visible = True
            Confirm_B_Prep()
        Else
            Label_DGM_Result_A.Text = "FAIL"
            Label_DGM_Result_A.ForeColor = Red
            TextBox_TC.Text = "DGM_A Gamma fail.  The maximum allowed is +5%."
            TextBox_TC.ForeColor = Yellow
            TextBox_TC.BackColor = Red
            Button_DGM_Next_A.Visible = False

            ' On a fail the operator may still go on to DGM_B; answering No leaves both Next
            ' buttons untouched and only the redo button showing.
            If vbYes = MsgBox("DGM_A Failed Audit.  Do you want to test DGM_B anyway?", MsgBoxStyle.YesNo) Then
                b_DGM_B_Active = True
                Reset_Encoder()
                Copy_A2B()
                Panel_DGM_B.Visible = True
                TextBox_DGM_B.Visible = True
                Confirm_B_Prep()
            End If

        End If

        ' The percent sign is appended only after the numeric re-read above, which could not parse
        ' it.
        Label_Diff_A.Text &= "%"

        ' Cleared on both the pass and the fail paths once a full result exists.
        b_Re_Doing_A = False
        Exit Sub
    End Sub
#End Region

#Region "Button_Next_B"
    ''' <summary>
    ''' Same two-stage pattern as DGM_A, keyed on b_Stage_1_B, but its second click ends the audit:
    ''' it reopens DGM_A's panel and both redo buttons, sets b_Got_To_The_End and, on a pass,
    ''' relabels Cancel as "Done!".
    ''' </summary>
    Private Sub Button_DGM_Next_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DGM_Next_B.Click

        Dim dTest As Double
        Dim dTemp As Double
        Dim dGauge As Double
        Dim dA As Single
        Dim dB As Single
        Dim dC As Single
        Dim dD As Single
        Dim dF As Single
        ' Same whole-number barometric value as in DGM_A's handler, evaluated on every click.
        Dim dH As Single = CSng(CStr(Int(Conv_in2mm(CDbl(Label_Baro.Text)))))

        If b_Stage_1_B Then
            Try
                dTest = CDbl(TextBox_WTM_Gamma_B.Text)
            Catch excep As Exception
                MsgBox(Label_1_B.Text & " is not a number.")
                Exit Sub
            End Try

            Try
                dTest = CDbl(TextBox_Target_Fl_B.Text)
            Catch excep As Exception
                MsgBox(Label_2_B.Text & " is not a number.")
                Exit Sub
            End Try

            Try
                dTest = CDbl(TextBox_Vol2Test_B.Text)
            Catch excep As Exception
                MsgBox(Label_3_B.Text & " is not a number.")
                Exit Sub
            End Try

            Try
                dTest = CDbl(TextBox_WTM_Start_B.Text)
            Catch excep As Exception
                MsgBox(Label_4_B.Text & " is not a number.")
                Exit Sub
            End Try

            Try
                dTest = CDbl(TextBox_TC_Start_B.Text)
            Catch excep As Exception
                MsgBox(TextBox_TC_Start_B.Text & " is not a number.")
                Exit Sub
            End Try

            Button_DGM_Next_B.Visible = False

            b_Stage_1_B = False
            TextBox_DGM_B.Text = "PLEASE WAIT: Auditing DGM_B"
            TextBox_DGM_B.BackColor = Yellow

            TextBox_WTM_Gamma_B.BackColor = White
            TextBox_Target_Fl_B.BackColor = White
            TextBox_Vol2Test_B.BackColor = White
            TextBox_WTM_Start_B.BackColor = White
            TextBox_TC_Start_B.BackColor = White

            TextBox_WTM_Gamma_B.Enabled = False
            TextBox_Target_Fl_B.Enabled = False
            TextBox_Vol2Test_B.Enabled = False
            TextBox_WTM_Start_B.Enabled = False
            TextBox_TC_Start_B.Enabled = False

            Label_CF_1_B.Visible = True
            Label_CF_2_B.Visible = True
            Label_Complete_B.Visible = True

            TextBox_Est_B.Visible = True
            Label_Est_1_B.Visible = True
            Label_Est_2_B.Visible = True

            ' -------------------------------------------
            'Call LabJack to Flow
            b_Flowing_B = True
            Set_DGM_Calibration_Flow_Rate(CInt(CDbl(TextBox_Target_Fl_B.Text) * 1000))
            ' For B only status 4 is set; A's first stage uses 1 and then 2.
            iDGM_Status = 4

            TextBox_TC_End_B.Enabled = False
            TextBox_TC_End_B.BackColor = White
            Start_Flow_DGM()
            Exit Sub
        End If

        ' -----------------------
        ' End of Stage 1
        '  Start of Stage 2
        ' -----------------------
        If CheckBox_Use_Chiller.Checked Then
            ' Unlike A, without the chiller the end temperature box is unlocked here. If it is
            ' still empty, the parse below fails and returns with the Next button still visible,
            ' so the operator can type the value and click again.
            TextBox_TC_End_B.Text = Format4One(Gd_U_TP_Chiller)
            TextBox_TC_End_B.Enabled = False
        Else
            TextBox_TC_End_B.Enabled = True
            TextBox_TC_End_B.BackColor = Yellow
        End If

        Try
            dTest = CDbl(TextBox_WTM_End_B.Text)
        Catch excep As Exception
            MsgBox(Label_4_B.Text & "(END) is not a number.")
            Exit Sub
        End Try

        Try
            dTest = CDbl(TextBox_TC_End_B.Text)
        Catch excep As Exception
            MsgBox(TextBox_TC_Start_B.Text & "(END) is not a number.")
            Exit Sub
        End Try

        Button_DGM_Next_B.Visible = False

        TextBox_WTM_End_B.BackColor = White
        TextBox_WTM_End_B.Enabled = False

        Label_WTM_Total_B.Visible = True
        Label_WTM_TC_Avg_B.Visible = True
        Label_Compute_B.Visible = True

        ' Volume and average temperature are formatted and then re-read by the gamma math, exactly
        ' as for DGM_A.
        Label_WTM_Total_B.Text = Format4Four(CDbl(TextBox_WTM_End_B.Text) - CDbl(TextBox_WTM_Start_B.Text))


        dB = CSng(TextBox_TC_Start_B.Text)
        dC = CSng(TextBox_TC_End_B.Text)
        Label_WTM_TC_Avg_B.Text = Format4One((dB + dC) / 2.0)


        b_DGM_B_Active = False

        If Gb_English_Unit Then
            dTemp = dKelvin + Conv_F2C(CDbl(Label_DGM_Temp_B.Text))
        Else
            dTemp = dKelvin + CDbl(Label_DGM_Temp_B.Text)
        End If
        dGauge = CDbl(Label_Encoder_B.Text)
        dA = dK3 * CDbl(TextBox_WTM_Gamma_B.Text) * (dGauge * dH / dTemp)

        If Gb_English_Unit Then
            dTemp = dKelvin + Conv_F2C(CDbl(Label_WTM_TC_Avg_B.Text))
        Else
            dTemp = dKelvin + CDbl(Label_WTM_TC_Avg_B.Text)
        End If
        dGauge = CDbl(Label_WTM_Total_B.Text)
        dF = dK3 * CDbl(TextBox_WTM_Gamma_B.Text) * (dGauge * dH / dTemp)
        ' dF/dA reduces to (total × T_dgm)/(encoder × T_meter), since dK3, gamma and dH cancel.
        dD = dF / dA
        Label_Audit_Gamma_B.Text = Format4Four(dD)

        ' Same percentage-of-stored-gamma formula as for A, reading the stored gamma label twice.
        Label_Diff_B.Text = Format4One(100.0 * ((CDbl(Label_Gamma_B.Text) - dD) / CDbl(Label_Gamma_B.Text)))

        Label_DGM_Result_B.Text = "PASSED"
        Label_DGM_Result_B.ForeColor = Green
        Label_DGM_Result_B.Visible = True
        Button_Redo_DGM_B.Visible = True
        ' Both redo buttons and DGM_A's panel become available once B has a result.
        Button_Redo_DGM_A.Visible = True
        Panel_DGM_A.Enabled = True

        dD = CSng(Label_Diff_B.Text)
        If dD < 0 Then
            dD = -dD
        End If

        ' Enable cancel and let them leave ....
        If dD <= 5.0F Then
            Button_Cancel.Text = "Done!"
        Else
            ' A failed B keeps Cancel's text unchanged and shows FAIL in red.
            Label_DGM_Result_B.Text = "FAIL"
            Label_DGM_Result_B.Visible = True
            Label_DGM_Result_B.ForeColor = Red
        End If

        ' Set whether B passed or failed.
        b_Got_To_The_End = True
        ' Appended after the numeric re-read above, for the same reason as in DGM_A's handler.
        Label_Diff_B.Text &= "%"

        b_Re_Doing_B = False

    End Sub
#End Region


End Class
