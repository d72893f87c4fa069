' Runs the setup stage of a three-target gas flow calibration form. The Start handler checks the
' three flow targets and the time or volume value in TextBox_TV. On success it sets iOp_Sequence
' to 1, captions Button_1 to Button_3 with the targets, locks the targets and the meter ID and
' Gamma fields, and opens the start readings for run 1 only. Each Disable_Inputs routine closes
' one run: it hides that run's button, locks its six start fields and sets that run's
' Validate_Delay counter to 2. The methods share state only through control properties and
' form-level fields, and none returns a value.
Partial Public Class Cal_Gas_Flow
    Inherits System.Windows.Forms.Form

    Private Sub Button_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Start.Click

        ' Each check stops at the first failure, leaves a red message in Label_Status and changes
        ' nothing else on the form, so the technician can correct the value and press Start again.
        ' A target that is not a number gets its own message, as the checks below compare the
        ' text directly against numbers.
        If Not IsNumeric(TextBox_Target_1.Text) Or Not IsNumeric(TextBox_Target_2.Text) Or Not IsNumeric(TextBox_Target_3.Text) Then

            Label_Status.Text = "Flow Targets must be numbers."
            Label_Status.ForeColor = Color.Red
            Exit Sub

        End If

        ' Comparing Text with a number makes VB convert the string to Double at run time, and the
        ' IsNumeric check above keeps that conversion from throwing. With the next check, a target
        ' is accepted from 0.1 to 5 inclusive: 5 passes and 5.001 fails.
        If TextBox_Target_1.Text < 0.1 Then

            Label_Status.Text = "Flow Target_1 must be greater .100L"
            Label_Status.ForeColor = Color.Red
            Exit Sub

        End If

        If TextBox_Target_1.Text > 5 Then

            Label_Status.Text = "Flow Target_1 must be less than 5.000L"
            Label_Status.ForeColor = Color.Red
            Exit Sub

        End If

        If TextBox_Target_2.Text < 0.1 Then

            Label_Status.Text = "Flow Target_2 must be greater .100L"
            Label_Status.ForeColor = Color.Red
            Exit Sub

        End If

        If TextBox_Target_2.Text > 5 Then

            Label_Status.Text = "Flow Target_2 must be less than 5.000L"
            Label_Status.ForeColor = Color.Red
            Exit Sub

        End If

        If TextBox_Target_3.Text < 0.1 Then

            Label_Status.Text = "Flow Target_3 must be greater .100L"
            Label_Status.ForeColor = Color.Red
            Exit Sub

        End If

        If TextBox_Target_3.Text > 5 Then

            Label_Status.Text = "Flow Target_3 must be less than 5.000L"
            Label_Status.ForeColor = Color.Red
            Exit Sub

        End If

        ' These two checks require strictly rising targets, Target_1 < Target_2 < Target_3. For
        ' example, 0.5, 1.0, 2.0 passes, while 1.0 followed by 1.0 stops here because equal values
        ' fail the >= test.
        If CDbl(TextBox_Target_1.Text) >= CDbl(TextBox_Target_2.Text) Then

            Label_Status.Text = "Flow Target_1 must be greater than Flow Target_2."
            Label_Status.ForeColor = Color.Red
            Exit Sub

        End If

        If CDbl(TextBox_Target_2.Text) >= CDbl(TextBox_Target_3.Text) Then

            Label_Status.Text = "Flow Target_2 must be greater than Flow Target_3."
            Label_Status.ForeColor = Color.Red
            Exit Sub

        End If

        ' When the box is checked, TextBox_TV holds a time in minutes; when it is clear, it holds
        ' a volume in liters with a different range.
        If CheckBox_Time_Mode.Checked = True Then

            Try
                ' CDbl throws on text it cannot convert, and the Catch turns that into the message
                ' below and an early exit.
                Dim iVal As Double = CDbl(TextBox_TV.Text)

            Catch ex As Exception

                Label_Status.Text = "Calibrate Time must be a number."
                Label_Status.ForeColor = Color.Red
                Exit Sub

            End Try

            ' Accepts 1 up to but not including 120 minutes: 1 and 119.9 pass, while 0.5 and 120
            ' fail.
            If TextBox_TV.Text < 1 Or TextBox_TV.Text >= 120 Then

                Label_Status.Text = "Calibrate Time must be greater than 1 and less than 120 Minutes."
                Label_Status.ForeColor = Color.Red
                Exit Sub

            End If

        Else

            Try
                Dim iVal As Double = CDbl(TextBox_TV.Text)

            Catch ex As Exception

                Label_Status.Text = "Calibrate Volume must be a number."
                Label_Status.ForeColor = Color.Red
                Exit Sub

            End Try
            ' Accepts values strictly between 0 and 100 liters, so both 0 and 100 are rejected.
            If TextBox_TV.Text <= 0 Or TextBox_TV.Text >= 100 Then

                Label_Status.Text = "Calibrate Volume must be greater than 0 and less than 100 liters."
                Label_Status.ForeColor = Color.Red
                Exit Sub

            End If
        End If

        ' This point is reached only when every check has passed. The prompt names the first
        ' button by its target, matching the caption that Button_1 gets below.
        Label_Status.Text = "Fill in the next set of required fields, then press the [" + Trim$(TextBox_Target_1.Text) + "]  button to start the calibration."
        Label_Status.ForeColor = Msg1_Color

        ' Marks the first calibration run as the current step.
        iOp_Sequence = 1

        TextBox_TV.Enabled = True
        TextBox_TV.BackColor = Active_Color

        ' Trim$ strips the padding, so a Target_2 of " 1.5 " gives the caption "Cal 1.5". Of the
        ' three buttons, only Button_1 is made visible here.
        Button_1.Text = "Cal " + Trim$(TextBox_Target_1.Text)
        Button_2.Text = "Cal " + Trim$(TextBox_Target_2.Text)
        Button_3.Text = "Cal " + Trim$(TextBox_Target_3.Text)

        Button_1.Visible = True

        ' Locking the accepted targets keeps them matching the captions just set on the run
        ' buttons.
        TextBox_Target_1.Enabled = False
        TextBox_Target_1.BackColor = BG_Color_A

        TextBox_Target_2.Enabled = False
        TextBox_Target_2.BackColor = BG_Color_A

        TextBox_Target_3.Enabled = False
        TextBox_Target_3.BackColor = BG_Color_A

        ' Both the plain and the underscore-suffixed start fields of run 1 are opened for entry,
        ' while the fields of runs 2 and 3 are left as they were.
        TextBox_DGM_Vol_Start_1.Enabled = True
        TextBox_DGM_Vol_Start_1.BackColor = Active_Color

        TextBox_WTM_Vol_Start_1.Enabled = True
        TextBox_WTM_Vol_Start_1.BackColor = Active_Color

        TextBox_WTM_Temp_Start_1.Enabled = True
        TextBox_WTM_Temp_Start_1.BackColor = Active_Color

        TextBox_DGM_Vol_Start_1_.Enabled = True
        TextBox_DGM_Vol_Start_1_.BackColor = Active_Color

        TextBox_WTM_Vol_Start_1_.Enabled = True
        TextBox_WTM_Vol_Start_1_.BackColor = Active_Color

        TextBox_WTM_Temp_Start_1_.Enabled = True
        TextBox_WTM_Temp_Start_1_.BackColor = Active_Color

        ' The meter ID and Gamma fields are locked here; the B variants are painted BG_Color_B
        ' rather than BG_Color_A.
        TextBox_WTM_ID.Enabled = False
        TextBox_WTM_ID.BackColor = BG_Color_A

        TextBox_WTM_Gamma.Enabled = False
        TextBox_WTM_Gamma.BackColor = BG_Color_A

        TextBox_WTM_ID_A.Enabled = False
        TextBox_WTM_ID_A.BackColor = BG_Color_A

        TextBox_WTM_ID_B.Enabled = False
        TextBox_WTM_ID_B.BackColor = BG_Color_B

        TextBox_WTM_Gamma_A.Enabled = False
        TextBox_WTM_Gamma_A.BackColor = BG_Color_A

        TextBox_WTM_Gamma_B.Enabled = False
        TextBox_WTM_Gamma_B.BackColor = BG_Color_B

        ' Start hides itself, so this handler cannot run again until something shows the button,
        ' and Exit becomes available.
        Button_Exit.Visible = True
        Button_Start.Visible = False

        CheckBox_Time_Mode.Enabled = True

    End Sub

    ''' <summary>
    ''' Closes run 1: sets Validate_Delay_1 to 2, hides Button_1 and locks the six start fields. The
    ''' plain fields are painted BG_Color_A and the underscore-suffixed ones BG_Color_B.
    ''' </summary>
    Sub Disable_Inputs_1()

        Validate_Delay_1 = 2

        Button_1.Visible = False

        TextBox_DGM_Vol_Start_1.Enabled = False
        TextBox_DGM_Vol_Start_1.BackColor = BG_Color_A

        TextBox_WTM_Vol_Start_1.Enabled = False
        TextBox_WTM_Vol_Start_1.BackColor = BG_Color_A

        TextBox_WTM_Temp_Start_1.Enabled = False
        TextBox_WTM_Temp_Start_1.BackColor = BG_Color_A

        TextBox_DGM_Vol_Start_1_.Enabled = False
        TextBox_DGM_Vol_Start_1_.BackColor = BG_Color_B

        TextBox_WTM_Vol_Start_1_.Enabled = False
        TextBox_WTM_Vol_Start_1_.BackColor = BG_Color_B

        TextBox_WTM_Temp_Start_1_.Enabled = False
        TextBox_WTM_Temp_Start_1_.BackColor = BG_Color_B

    End Sub

    ''' <summary>
    ''' Applies the same steps as Disable_Inputs_1 to run 2's delay counter, button and start
    ''' fields.
    ''' </summary>
    Sub Disable_Inputs_2()

        Validate_Delay_2 = 2

        Button_2.Visible = False

        TextBox_DGM_Vol_Start_2.Enabled = False
        TextBox_DGM_Vol_Start_2.BackColor = BG_Color_A

        TextBox_WTM_Vol_Start_2.Enabled = False
        TextBox_WTM_Vol_Start_2.BackColor = BG_Color_A

        TextBox_WTM_Temp_Start_2.Enabled = False
        TextBox_WTM_Temp_Start_2.BackColor = BG_Color_A

        TextBox_DGM_Vol_Start_2_.Enabled = False
        TextBox_DGM_Vol_Start_2_.BackColor = BG_Color_B

        TextBox_WTM_Vol_Start_2_.Enabled = False
        TextBox_WTM_Vol_Start_2_.BackColor = BG_Color_B

        TextBox_WTM_Temp_Start_2_.Enabled = False
        TextBox_WTM_Temp_Start_2_.BackColor = BG_Color_B

    End Sub

    ''' <summary>
    ''' Applies the same steps as Disable_Inputs_1 to run 3's delay counter, button and start
    ''' fields.
    ''' </summary>
    Sub Disable_Inputs_3()

        Validate_Delay_3 = 2

        Button_3.Visible = False

        TextBox_DGM_Vol_Start_3.Enabled = False
        TextBox_DGM_Vol_Start_3.BackColor = BG_Color_A

        TextBox_WTM_Vol_Start_3.Enabled = False
        TextBox_WTM_Vol_Start_3.BackColor = BG_Color_A

        TextBox_WTM_Temp_Start_3.Enabled = False
        TextBox_WTM_Temp_Start_3.BackColor = BG_Color_A

        TextBox_DGM_Vol_Start_3_.Enabled = False
        TextBox_DGM_Vol_Start_3_.BackColor = BG_Color_B

        TextBox_WTM_Vol_Start_3_.Enabled = False
        TextBox_WTM_Vol_Start_3_.BackColor = BG_Color_B

        TextBox_WTM_Temp_Start_3_.Enabled = False
        TextBox_WTM_Temp_Start_3_.BackColor = BG_Color_B

    End Sub

End Class
