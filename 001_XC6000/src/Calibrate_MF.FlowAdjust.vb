' Copies measured ADC readings into the target fields and nudges one of two trackbars toward a
' target ADC, one unit per allowed call, throttled by a shared delay counter. Two routines compute
' a new target ADC: a fixed percent step, or a straight line through the previous and latest (ADC,
' flow) points. Both write into the target textbox for li_Flow_Num, set li_Stage to M_START and
' read or update li_* fields shared with the rest of the class.
Option Explicit On

Partial Public Class Calibrate_MF
    Inherits System.Windows.Forms.Form

    '*******************************************************************************************

    Private Sub Button_Trans_ADC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Trans_ADC.Click
        ' Readings 1 to 10 of the chosen set (A or B) go one slot up, into targets 2 to 11; target
        ' 1 is left unchanged.
        If RadioButton_A.Checked = True Then
            TextBox_Target_ADC_2.Text = TextBox_Mass_A_ADC_1.Text
            TextBox_Target_ADC_3.Text = TextBox_Mass_A_ADC_2.Text
            TextBox_Target_ADC_4.Text = TextBox_Mass_A_ADC_3.Text
            TextBox_Target_ADC_5.Text = TextBox_Mass_A_ADC_4.Text

            TextBox_Target_ADC_6.Text = TextBox_Mass_A_ADC_5.Text
            TextBox_Target_ADC_7.Text = TextBox_Mass_A_ADC_6.Text
            TextBox_Target_ADC_8.Text = TextBox_Mass_A_ADC_7.Text
            TextBox_Target_ADC_9.Text = TextBox_Mass_A_ADC_8.Text

            TextBox_Target_ADC_10.Text = TextBox_Mass_A_ADC_9.Text
            TextBox_Target_ADC_11.Text = TextBox_Mass_A_ADC_10.Text
        Else
            TextBox_Target_ADC_2.Text = TextBox_Mass_B_ADC_1.Text
            TextBox_Target_ADC_3.Text = TextBox_Mass_B_ADC_2.Text
            TextBox_Target_ADC_4.Text = TextBox_Mass_B_ADC_3.Text
            TextBox_Target_ADC_5.Text = TextBox_Mass_B_ADC_4.Text

            TextBox_Target_ADC_6.Text = TextBox_Mass_B_ADC_5.Text
            TextBox_Target_ADC_7.Text = TextBox_Mass_B_ADC_6.Text
            TextBox_Target_ADC_8.Text = TextBox_Mass_B_ADC_7.Text
            TextBox_Target_ADC_9.Text = TextBox_Mass_B_ADC_8.Text

            TextBox_Target_ADC_10.Text = TextBox_Mass_B_ADC_9.Text
            TextBox_Target_ADC_11.Text = TextBox_Mass_B_ADC_10.Text
        End If
    End Sub
    Sub Maintain_ADC_A(ByVal i_Flow_Num As Integer)
        Dim iDiffADCTarget As Integer
        Dim iDiffADCTested As Integer
        Dim iAdjust As Integer

        ' A nonzero delay means a step happened recently, so the call does nothing; otherwise the
        ' wait is rearmed at 10.
        If i_Adjust_Delay_100ms <> 0 Then Exit Sub
        i_Adjust_Delay_100ms = 10

        iDiffADCTarget = CInt(TextBox_Target_ADC_(i_Flow_Num).Text)
        iDiffADCTested = Gi_Inbound(2)
        ' Closer readings wait longer: a difference of 7 gives 15, and a difference of 3 passes
        ' both tests and gives 20.
        If Math.Abs(iDiffADCTarget - iDiffADCTested) < 10 Then i_Adjust_Delay_100ms = i_Adjust_Delay_100ms + 5
        If Math.Abs(iDiffADCTarget - iDiffADCTested) < 5 Then i_Adjust_Delay_100ms = i_Adjust_Delay_100ms + 5

        ' The trackbar moves exactly one unit toward the target; equal readings step down.
        If iDiffADCTarget > iDiffADCTested Then
            iAdjust = TrackBar_Por_A.Value + 1
        Else
            iAdjust = TrackBar_Por_A.Value - 1
        End If

        ' A step that would land on 0 or 1000 or beyond is dropped, keeping the value within 1 to
        ' 999.
        If iAdjust <= 0 Or iAdjust >= 1000 Then Exit Sub

        ' Exceptions from setting Value or from Control_Por_A are swallowed, so a failed step
        ' leaves no trace.
        Try
            TrackBar_Por_A.Value = iAdjust
            Control_Por_A()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same as Maintain_ADC_A, but reads Gi_Inbound(3) and drives TrackBar_Por_B.
    ''' </summary>
    Sub Maintain_ADC_B(ByVal i_Flow_Num As Integer)
        Dim iDiffADCTarget As Integer
        Dim iDiffADCTested As Integer
        Dim iAdjust As Integer

        If i_Adjust_Delay_100ms <> 0 Then Exit Sub
        i_Adjust_Delay_100ms = 10

        iDiffADCTarget = CInt(TextBox_Target_ADC_(i_Flow_Num).Text)
        iDiffADCTested = Gi_Inbound(3)
        If Math.Abs(iDiffADCTarget - iDiffADCTested) < 10 Then i_Adjust_Delay_100ms = i_Adjust_Delay_100ms + 5
        If Math.Abs(iDiffADCTarget - iDiffADCTested) < 5 Then i_Adjust_Delay_100ms = i_Adjust_Delay_100ms + 5

        If iDiffADCTarget > iDiffADCTested Then
            iAdjust = TrackBar_Por_B.Value + 1
        Else
            iAdjust = TrackBar_Por_B.Value - 1
        End If

        If iAdjust <= 0 Or iAdjust >= 1000 Then Exit Sub

        Try
            TrackBar_Por_B.Value = iAdjust
            Control_Por_B()
        Catch ex As Exception

        End Try
    End Sub

    Sub Adjust_Flow_via_percent()
        Dim li_Calc_Adc As Integer

        ' Up 2% when the last flow is below target, otherwise down 2%: a previous ADC of 1000
        ' gives 1020 or 980.
        li_Flow_Value_Previous = li_Last_Flow_Rate
        If li_Flow_Value_Previous < li_Flow_Target_x Then
            li_Calc_Adc = CInt(li_ADC_Value_Previous * 1.02)
        Else
            li_Calc_Adc = CInt(li_ADC_Value_Previous * 0.98)
        End If

        ' Floor of the reference label plus 100: with a label of 400, a computed 450 becomes 500.
        If li_Calc_Adc < CInt(Label_ADC_(1 + iOffset).Text) + 100 Then
            li_Calc_Adc = CInt(Label_ADC_(1 + iOffset).Text) + 100
        End If
        TextBox_Target_ADC_(li_Flow_Num).Text = CStr(li_Calc_Adc)
        li_Stage = M_START

        Log_Events("------------- % -----------------")
        Log_Events("                   li_ADC_Value_Previous: " & li_ADC_Value_Previous)
        Log_Events("li_Last_Tested_ADC_Val/li_Last_Flow_Rate: " & UniformLen(CStr(li_Last_Tested_ADC_Val), 6) & UniformLen(CStr(li_Last_Flow_Rate), 6))
        Log_Events("                              Target ADC: " & li_Calc_Adc)
        li_Trans_From_Adjust_By_Percent = li_Calc_Adc

    End Sub
    Sub Adjust_Flow_via_slope(ByVal sTemp As String)
        Dim li_Calc_Adc As Integer
        Dim d_Slope As Double
        Dim d_Y_Intercept As Double

        ' Equal flows would divide by zero, so the slope is set to -1 to force the percent
        ' fallback.
        If li_Last_Flow_Rate - li_Flow_Value_Previous = 0 Then
            d_Slope = -1
        Else
            ' ADC change per flow unit between the two points: (1000, 50) to (1100, 60) gives 10.
            d_Slope = (li_Last_Tested_ADC_Val - li_ADC_Value_Previous) / (li_Last_Flow_Rate - li_Flow_Value_Previous)
        End If

        ' With slope 10, the intercept is 1000 - 10*50 = 500, and a target flow of 70 yields 1200;
        ' a result of zero or less becomes 500.
        If d_Slope > 0 Then
            li_Flow_Target_x = CInt(Label_Target_(li_Flow_Num).Text)
            d_Y_Intercept = li_ADC_Value_Previous - d_Slope * li_Flow_Value_Previous
            li_Calc_Adc = CInt(d_Slope * li_Flow_Target_x + d_Y_Intercept)

            If li_Calc_Adc <= 0 Then li_Calc_Adc = 500
        Else
            ' A negative or undefined slope falls back to a 1% step, half the size used in
            ' Adjust_Flow_via_percent.
            If li_Flow_Value_Previous < li_Flow_Target_x Then
                li_Calc_Adc = CInt(li_ADC_Value_Previous * 1.01)
            Else
                li_Calc_Adc = CInt(li_ADC_Value_Previous * 0.99)
            End If
        End If

        ' Same floor as the percent routine, applied after either branch.
        If li_Calc_Adc < CInt(Label_ADC_(1 + iOffset).Text) + 100 Then
            li_Calc_Adc = CInt(Label_ADC_(1 + iOffset).Text) + 100
        End If

        ' Counts slope adjustments; nothing here resets it.
        i_Loop_Counter = i_Loop_Counter + 1
        Log_Events("-------------- " & sTemp & "-------------------")
        Log_Events("                                Loop Counter: " & i_Loop_Counter)
        Log_Events("                            li_Flow_Target_x: " & li_Flow_Target_x)
        Log_Events("li_ADC_Value_Previous/li_Flow_Value_Previous: " & UniformLen(CStr(li_ADC_Value_Previous), 6) & UniformLen(CStr(li_Flow_Value_Previous), 6))
        Log_Events("    li_Last_Tested_ADC_Val/li_Last_Flow_Rate: " & UniformLen(CStr(li_Last_Tested_ADC_Val), 6) & UniformLen(CStr(li_Last_Flow_Rate), 6))
        Log_Events("                                     d_Slope: " & Format4Four(d_Slope))
        Log_Events("                                 y_Intercept: " & Format4One(d_Y_Intercept))
        Log_Events("                                  Target ADC: " & li_Calc_Adc)
        TextBox_Target_ADC_(li_Flow_Num).Text = CStr(li_Calc_Adc)

        ' The previous point moves to the current flow label and last tested ADC, so the next call
        ' fits a line between this point and the next measurement.
        li_Flow_Value_Previous = CInt(Label_FR_(li_Flow_Num + iOffset).Text)
        li_ADC_Value_Previous = li_Last_Tested_ADC_Val
        li_Stage = M_START
    End Sub
End Class
