' Drives a flow-calibration run as a staged state machine: each call to Measuring_RFD does one
' step, and form-level fields such as li_Stage, li_Seq_Delay, li_Flow_Num and
' li_Adjust_Sample_Target hold its position between calls. For each flow point it starts the
' selected pump and steps the selected Por trackbar one unit at a time until the mass reading
' reaches the point's target. It then waits for that reading to settle and collects inbound volume
' and ADC samples until the test volume is reached. The done stage checks the resulting flow rate
' against a target window and either repeats the point through percent- or slope-based adjustment
' or moves on to the next point, ending the run after point 11. A button handler raises all
' targets by 5 percent and puts them back on a second press, and Max_Pump reports whether the
' selected channel's Por value has reached 1000.
Imports System
Imports System.Math
Imports System.IO.Ports
Imports System.Threading

Partial Public Class Calibrate_MF
  Inherits System.Windows.Forms.Form

  ' Calculate Flow Rate.

  '****************************
  ' Variables to support "FLOW" tab.

  ' Measure RFD.


  Sub Measuring_RFD()
    ' This is the main machine setting SUB.

    Dim ls_Adj_Msg As String

    ls_Adj_Msg = ""

    ' An unchecked box for the current point sends the state straight to the done stage. This runs
    ' before the exit check, so the stage change stays in place even when Gb_Exit ends this call.
    If CheckBox_(li_Flow_Num + iOffset).Checked = False Then
      li_Stage = M_MF_DONE_STAGE
    End If

    If Gb_Exit = True Then
      Exit Sub
    End If

    ' li_Sequence cycles from 0 to 9, one value per call, so these settings are re-applied once
    ' every ten calls. On 1 the Por trackbar of the channel that is not selected is held at 550.
    ' On 5, with channel B selected, pump A is held at 100. Each Control_ call runs only when the
    ' value actually changes.
    Select Case li_Sequence
      Case 1
        If RadioButton_A.Checked Then
          If TrackBar_Por_B.Value <> 550 Then
            TrackBar_Por_B.Value = 550
            Control_Por_B()
          End If
        Else
          If TrackBar_Por_A.Value <> 550 Then
            TrackBar_Por_A.Value = 550
            Control_Por_A()
          End If
        End If

      Case 5
        If RadioButton_A.Checked = False Then
          If TrackBar_Pump_A.Value <> 100 Then
            TrackBar_Pump_A.Value = 100
            Control_Pump_A()
          End If
        End If
    End Select

    li_Sequence = li_Sequence + 1
    If li_Sequence > 9 Then
      li_Sequence = 0
    End If


    Dim d_temp As Double

    Dim temp_d1 As Double
    Dim temp_in_1 As Int32
    Dim temp_in_2 As Int32

    Dim bl_Stable As Boolean


    Select Case li_Stage

      Case M_START

          ' ADJUST_INT marks the first pass over a point. The user's test volume is saved in
          ' li_Saved_pt_Vol and replaced by the DGM capacity for the percent-based pass; the done
          ' stage restores it once the flow lands in its window.
          If li_Adjust_Sample_Target = ADJUST_INT Then
            li_Saved_pt_Vol = CInt(TextBox_Test_Vol_(li_Flow_Num).Text)

            TextBox_Test_Vol_(li_Flow_Num).Text = TextBox_DGM_Capacity.Text
            TextBox_Test_Vol_(li_Flow_Num).BackColor = System.Drawing.Color.Gray
            TextBox_Test_Vol_(li_Flow_Num).ForeColor = System.Drawing.Color.White

            li_Adjust_Sample_Target = ADJUST_BY_PERCENT
            ls_Adj_Msg = ""

            Panel_HL.BackColor = System.Drawing.Color.Yellow
            Log_Events("________________________________________________") ' Event Log.

            i_Loop_Counter = 0

          End If


          Label_Progress.Text = "START"

          ' Moves the highlight panel down one row per point; with li_Flow_Num 3 it sits at
          ' i_HL_YLOC + 2 * i_HL_DIST.
          i_YLoc = i_HL_YLOC + i_HL_DIST * (li_Flow_Num - 1)
          Panel_HL.Location = New System.Drawing.Point(0, i_YLoc)

          ' The target that the mass reading is steered toward below is read from the point's
          ' Target_ADC textbox.
          li_Flow_Target = CInt(TextBox_Target_ADC_(li_Flow_Num).Text)

          ' Only the first point after b_First_Time_Only is set gets its Por preset to 400. Later
          ' points start from wherever the previous point left the trackbar.
          If b_First_Time_Only <> 0 Then
            ' Improve starting condition.
            b_First_Time_Only = 0
            If RadioButton_A.Checked Then
              TrackBar_Por_A.Value = 400
              Control_Por_A()
            Else
              TrackBar_Por_B.Value = 400
              Control_Por_B()
            End If
          End If


          ' li_Seq_Delay counts calls, so 10 gives a short pause before the pump is started.
          li_Seq_Delay = 10

          li_Stage = M_START_PUMP


      Case M_START_PUMP

        Label_Progress.Text = "WAIT_PUMP_STBL"

        If li_Seq_Delay > 0 Then
          li_Seq_Delay = li_Seq_Delay - 1
        Else

          If RadioButton_A.Checked Then
            TrackBar_Pump_A.Value = 100
            Control_Pump_A()
          Else
            TrackBar_Pump_B.Value = 100
            Control_Pump_B()
          End If

          li_Seq_Delay = 80                             ' Start the Mass_Flow to settle. (8 second.)
          li_Stage = M_START_PUMP_WAIT
        End If

      Case M_START_PUMP_WAIT

        Label_Progress.Text = "WAIT_PUMP_STBL"

        If li_Seq_Delay > 0 Then
          li_Seq_Delay = li_Seq_Delay - 1
        Else
          li_Stage = M_GET_TO_FLOW_TARGET_1ST
        End If


      Case M_GET_TO_FLOW_TARGET_1ST

        Label_Progress.Text = "Get to flow target_1"

        If RadioButton_A.Checked Then
          temp_in_1 = CInt(TextBox_Mass_A.Text)
        Else
          temp_in_1 = CInt(TextBox_Mass_B.Text)
        End If

        ' Coarse tuning ends when the reading is within 9 of target (difference strictly under 10)
        ' or Por is already at 1000, so a target the hardware can't reach does not stall this
        ' stage.
        If (Abs(temp_in_1 - li_Flow_Target) < 10) Or (Max_Pump() = True) Then
          li_Stage = M_MF_STABL_1ST
          li_Seq_Delay = 2
        Else

          ' Get flow rate to the flow target.
          If li_Seq_Delay > 0 Then
            li_Seq_Delay = li_Seq_Delay - 1
          ElseIf li_Seq_Delay = 0 Then

            ' Each adjustment arms a pause that grows as the error shrinks, so large errors get
            ' quick steps and near misses wait longer for the flow to respond. The checks run in
            ' order and the last true one wins: an error of 150 sets 10 then 20 and ends at 20, an
            ' error of 40 ends at 30, and an error of 300 or more keeps 2.
            li_Seq_Delay = 2

            If li_Flow_Target >= temp_in_1 Then
              ' Slow down the flow rate.
              If (li_Flow_Target - temp_in_1) > 0 Then
                If (li_Flow_Target - temp_in_1) < 300 Then li_Seq_Delay = 10
                If (li_Flow_Target - temp_in_1) < 200 Then li_Seq_Delay = 20
                If (li_Flow_Target - temp_in_1) < 100 Then li_Seq_Delay = 25
                If (li_Flow_Target - temp_in_1) < 50 Then li_Seq_Delay = 30
                Label_Progress.Text = Label_Progress.Text + "+"
              End If
              ' When the reading is below target, the Por trackbar rises by one unit per
              ' adjustment, capped at 1000.
              If temp_in_1 < li_Flow_Target Then
                Label_Progress.Text = Label_Progress.Text + "+"
                If RadioButton_A.Checked Then
                  temp_in_2 = TrackBar_Por_A.Value + 1
                  If temp_in_2 > 1000 Then temp_in_2 = 1000
                  TrackBar_Por_A.Value = temp_in_2
                  Control_Por_A()
                Else
                  temp_in_2 = TrackBar_Por_B.Value + 1
                  If temp_in_2 > 1000 Then temp_in_2 = 1000
                  TrackBar_Por_B.Value = temp_in_2
                  Control_Por_B()
                End If
              End If
            Else
              ' Speed Up
              If (temp_in_1 - li_Flow_Target) > 0 Then
                If (temp_in_1 - li_Flow_Target) < 300 Then li_Seq_Delay = 10
                If (temp_in_1 - li_Flow_Target) < 200 Then li_Seq_Delay = 20
                If (temp_in_1 - li_Flow_Target) < 100 Then li_Seq_Delay = 25
                If (temp_in_1 - li_Flow_Target) < 50 Then li_Seq_Delay = 30
                Label_Progress.Text = Label_Progress.Text + "-"
              End If
              ' When the reading is above target, the trackbar falls by one unit per adjustment,
              ' floored at 100.
              If temp_in_1 > li_Flow_Target Then
                Label_Progress.Text = Label_Progress.Text + "-"
                If RadioButton_A.Checked Then
                  temp_in_2 = TrackBar_Por_A.Value
                  temp_in_2 = temp_in_2 - 1
                  If temp_in_2 < 100 Then temp_in_2 = 100
                  TrackBar_Por_A.Value = temp_in_2
                  Control_Por_A()
                Else
                  temp_in_2 = TrackBar_Por_B.Value - 1
                  If temp_in_2 < 100 Then temp_in_2 = 100
                  TrackBar_Por_B.Value = temp_in_2
                  Control_Por_B()
                End If
              End If
            End If
          End If
        End If


      Case M_MF_STABL_1ST
        Label_Progress.Text = "MF_STABL"
        If li_Seq_Delay > 0 Then
          li_Seq_Delay = li_Seq_Delay - 1
        Else

          Label_Progress.Text = "MF_STABL_2"

          ' Clears the ADC and flow accumulators and the second tracking; sampling adds to these
          ' sums later.
          l_Sum = 0
          l_Flow_Sum = 0
          i_Sum_Count = 0

          li_Second_Old = Now().Second
          li_Second_Time = 0

          li_Stage = M_MF_DELAY_SAMP
        End If

      Case M_MF_DELAY_SAMP
        If li_Second_Old <> Now().Second Then
          li_Second_Old = Now().Second
          li_Second_Time = li_Second_Time + 1
        End If

        ' Whatever the check above did, the second reference is refreshed and the elapsed count
        ' zeroed, so this stage passes on to the fine approach in a single call.
        li_Second_Old = Now().Second

        li_Second_Time = 0

        li_Stage = M_GET_TO_FLOW_TARGET_2ND

      Case M_GET_TO_FLOW_TARGET_2ND

        Label_Progress.Text = "Get to flow target_2"

        If RadioButton_A.Checked Then
          temp_in_1 = CInt(TextBox_Mass_A.Text)
        Else
          temp_in_1 = CInt(TextBox_Mass_B.Text)
        End If

        ' Unlike the first approach, this stage exits only once the reading is strictly above
        ' target (or Por is at 1000), so it finishes by approaching from below. li_Seq_Delay is
        ' zeroed because the next stage reuses it as an elapsed-call counter for its timeout.
        If (temp_in_1 > li_Flow_Target) Or (Max_Pump() = True) Then
          li_Stage = M_MF_STABL_2ND
          li_Seq_Delay = 0
        Else

          ' Get flow rate to the flow target.
          If li_Seq_Delay > 0 Then
            li_Seq_Delay = li_Seq_Delay - 1
          ElseIf li_Seq_Delay = 0 Then

            li_Seq_Delay = 2

            ' With the reading exactly at target, neither inner branch moves the trackbar; only
            ' the 2-call pause is armed.
            If li_Flow_Target >= temp_in_1 Then
              ' Slow down the flow rate.
              If (li_Flow_Target - temp_in_1) > 0 Then
                If (li_Flow_Target - temp_in_1) < 300 Then li_Seq_Delay = 10
                If (li_Flow_Target - temp_in_1) < 200 Then li_Seq_Delay = 20
                If (li_Flow_Target - temp_in_1) < 100 Then li_Seq_Delay = 25
                If (li_Flow_Target - temp_in_1) < 50 Then li_Seq_Delay = 30
                Label_Progress.Text = Label_Progress.Text + "+"
              End If
              If temp_in_1 < li_Flow_Target Then
                Label_Progress.Text = Label_Progress.Text + "+"
                If RadioButton_A.Checked Then
                  temp_in_2 = TrackBar_Por_A.Value + 1
                  If temp_in_2 > 1000 Then temp_in_2 = 1000
                  TrackBar_Por_A.Value = temp_in_2
                  Control_Por_A()
                Else
                  temp_in_2 = TrackBar_Por_B.Value + 1
                  If temp_in_2 > 1000 Then temp_in_2 = 1000
                  TrackBar_Por_B.Value = temp_in_2
                  Control_Por_B()
                End If
              End If
            Else
              ' Speed Up
              If (temp_in_1 - li_Flow_Target) > 0 Then
                If (temp_in_1 - li_Flow_Target) < 300 Then li_Seq_Delay = 10
                If (temp_in_1 - li_Flow_Target) < 200 Then li_Seq_Delay = 20
                If (temp_in_1 - li_Flow_Target) < 100 Then li_Seq_Delay = 25
                If (temp_in_1 - li_Flow_Target) < 50 Then li_Seq_Delay = 30
                Label_Progress.Text = Label_Progress.Text + "-"
              End If
              If temp_in_1 > li_Flow_Target Then
                Label_Progress.Text = Label_Progress.Text + "-"
                If RadioButton_A.Checked Then
                  temp_in_2 = TrackBar_Por_A.Value
                  temp_in_2 = temp_in_2 - 1
                  If temp_in_2 < 100 Then temp_in_2 = 100
                  TrackBar_Por_A.Value = temp_in_2
                  Control_Por_A()
                Else
                  temp_in_2 = TrackBar_Por_B.Value - 1
                  If temp_in_2 < 100 Then temp_in_2 = 100
                  TrackBar_Por_B.Value = temp_in_2
                  Control_Por_B()
                End If
              End If
            End If
          End If
        End If


      Case M_MF_STABL_2ND

        ' The selected channel's Maintain_ADC routine runs for the current point on every call,
        ' both while waiting here and during sampling.
        If RadioButton_A.Checked Then
          ' ADC is not to the flow rate, patch ADC to material flow.
          Maintain_ADC_A(li_Flow_Num)

        Else
          Maintain_ADC_B(li_Flow_Num)
        End If


        Try
          ' Shows the seconds left before the forced timeout, counting ten calls as one second;
          ' Max_Wait 30 with li_Seq_Delay 120 shows 18. If Max_Wait can't be parsed, only this
          ' label update is skipped.
          Label_Progress.Text = "-" & Format4One(CDbl(TextBox_Max_Wait.Text) - (li_Seq_Delay / 10)) & " WAIT for ADC to Stbl."
        Catch ex As Exception
        End Try

        ' Collect last 50 flow rate data.
        If RadioButton_A.Checked Then
          ' i_Flow_Hist is a ring buffer written at i_Flow_Hist_Index, which wraps to 0 at
          ' iFLOW_HIST_COUNT.
          i_Flow_Hist(i_Flow_Hist_Index) = CInt(TextBox_Mass_A.Text)
        Else
          i_Flow_Hist(i_Flow_Hist_Index) = CInt(TextBox_Mass_B.Text)
        End If

        i_Flow_Hist_Index = i_Flow_Hist_Index + 1
        If i_Flow_Hist_Index = iFLOW_HIST_COUNT Then i_Flow_Hist_Index = 0

        ' Calc mean value.
        temp_in_1 = 0
        ' The mean covers every slot in the buffer, not only the slots written during this stage.
        d_temp = 0
        Do While temp_in_1 < iFLOW_HIST_COUNT
          d_temp = d_temp + i_Flow_Hist(temp_in_1)
          temp_in_1 = temp_in_1 + 1
        Loop
        d_temp = d_temp / iFLOW_HIST_COUNT

        ' Calc Jitter.
        bl_Stable = True
        ' The flow counts as stable only if every sample is within 3 of the mean. With a mean of
        ' 500.2, a sample of 504 is 3.8 away and blocks the move to sampling.
        temp_in_1 = 0
        Do While temp_in_1 < iFLOW_HIST_COUNT
          temp_d1 = i_Flow_Hist(temp_in_1) - d_temp

          If temp_d1 < 0 Then
            temp_d1 = -temp_d1
          End If
          If temp_d1 > 3 Then
            bl_Stable = False
          End If
          temp_in_1 = temp_in_1 + 1
        Loop

        If bl_Stable = True Or Max_Pump() Then
          li_Stage = M_MF_INIT
        End If

        Try
          ' li_Seq_Delay / 10 is floating division, so with Max_Wait 30 the 301st call (30.1)
          ' starts sampling even if the flow never settled. An unparsable Max_Wait turns this
          ' timeout off.
          If CDbl(TextBox_Max_Wait.Text) < li_Seq_Delay / 10 Then
            li_Stage = M_MF_INIT
          End If
        Catch ex As Exception
        End Try

        li_Seq_Delay = li_Seq_Delay + 1


      Case M_MF_INIT

        ' Records the baseline of the cumulative count in Gs_Inbound(0) and restarts the seconds
        ' count. Sampled volume is always the difference from this baseline.
        ll_Vol_Start = CLng(Gs_Inbound(0))
        li_Stage = M_MF_SAMPLING
        ldt_Time_Start = Now()
        li_Second_Old = Now().Second
        li_Second_Time = 0

      Case M_MF_SAMPLING

        ' Calculate FLOW RATE.

        If RadioButton_A.Checked Then
          ' ADC_IS not to the flow rate, patch ADC to material flow.
          Maintain_ADC_A(li_Flow_Num)
        Else
          Maintain_ADC_B(li_Flow_Num)
        End If

        ' Second changed.
        If li_Second_Old <> Now().Second Then
          ' Elapsed time rises by one whenever the clock's second field differs from the last
          ' value seen, so at most one second is counted per call.
          li_Second_Old = Now().Second
          li_Second_Time = li_Second_Time + 1
        End If

        ' The done stage sets b_Redo_Flow_Cal, so the first sampling call after an adjustment
        ' re-bases the volume and the timer here.
        If b_Redo_Flow_Cal = True Then
          b_Redo_Flow_Cal = False
          ll_Vol_Start = CLng(Gs_Inbound(0))
          li_Second_Time = 0
        End If

        Label_Time_(li_Flow_Num + iOffset).Text = li_Second_Time

        ' ll_Vol_Total is real time will be changed.  flow volume.

        ll_Vol_Total = CLng(CDbl(Gs_Inbound(0)) - ll_Vol_Start)

        ' f_Vol scales the count difference by d_DGM_Index_Multiplier and d_Gamma, then divides by
        ' 1000.
        f_Vol = ll_Vol_Total * d_DGM_Index_Multiplier * d_Gamma / 1000.0

        Try
          Label_Progress.Text = "SAMPLING...." & ls_Adj_Msg & "   " & CStr(i_Progress) & "/" & CStr(li_Loop)

          ' The volume and flow-rate labels are recomputed only when the displayed seconds change,
          ' so once per counted second. Flow rate is volume per minute: a volume of 2000 after 30
          ' seconds gives 2000 / (30 / 60) = 4000. Both results add 0.5 before Int so that halves
          ' round up.
          If ls_Update_flow <> Label_Time_(li_Flow_Num + iOffset).Text Then
            ls_Update_flow = Label_Time_(li_Flow_Num + iOffset).Text

            ' Traditional DGM flow calculator.
            Label_Vol_(li_Flow_Num + iOffset).Text = CStr(Int(1000 * (dK3 * (f_Vol * f_Baro / f_RFD_Temperature)) + 0.5))
            ' iReal_Vol_2_Test leaves out d_Gamma and the temperature and pressure correction. It
            ' is the scaled volume that the test-volume check below compares.
            iReal_Vol_2_Test = ll_Vol_Total * d_DGM_Index_Multiplier

            Label_FR_(li_Flow_Num + iOffset).Text = CStr(Int(CDbl(Label_Vol_(li_Flow_Num + iOffset).Text) / (CDbl(Label_Time_(li_Flow_Num + iOffset).Text) / 60) + 0.5))
          End If

        Catch ex As Exception
          Label_Progress.Text = "SAMPLING...." & ls_Adj_Msg & "   " & CStr(i_Progress) & "/" & CStr(li_Loop)
        End Try


        Try
          ' Shows the rounded average ADC over the samples collected so far, or Error! when there
          ' are none yet.
          If i_Sum_Count > 0 Then
            temp_in_2 = CInt(Int(l_Sum / i_Sum_Count + 0.5))

            Label_ADC_(li_Flow_Num + iOffset).Text = CStr(Int(l_Sum / i_Sum_Count + 0.5))

          Else
            Label_ADC_(li_Flow_Num + iOffset).Text = "Error!"
          End If

          Label_Compl_(li_Flow_Num + iOffset).Text = "100"
        Catch ex As Exception
        End Try


        ' Parameters.
        temp_in_1 = CInt(TextBox_Test_Vol_(li_Flow_Num).Text)

        Try
          ' Shows the completion percentage of the test volume; 1500 of 3000 gives 50. It replaces
          ' the 100 written just above unless the division or formatting fails.
          Label_Compl_(li_Flow_Num + iOffset).Text = Format4One(100.0 * (iReal_Vol_2_Test / temp_in_1))
        Catch ex As Exception
        End Try


        Try
          ' Stop when volume is reached.
          If iReal_Vol_2_Test < temp_in_1 Then
            ' An ADC value is added only when Gi_Stat_ADC_Block_Good has changed since the last
            ' one taken, so each new block counts once, and only if i_Current_ADC is positive. The
            ' flow sum takes Gs_Inbound(1) at the same time.
            If li_Stat_ADC_Block_Good_Old = Gi_Stat_ADC_Block_Good Then
              ' Same ADC still, don't save
            Else
              li_Stat_ADC_Block_Good_Old = Gi_Stat_ADC_Block_Good
              ' Save current ADC for every result.
              If i_Current_ADC > 0 Then
                l_Sum = l_Sum + i_Current_ADC
                l_Flow_Sum = l_Flow_Sum + Gs_Inbound(1)
                i_Sum_Count = i_Sum_Count + 1
              End If
            End If
          Else
            ' Reaching the test volume, or any conversion error in this block, ends sampling for
            ' the point.
            li_Stage = M_MF_DONE_STAGE
          End If
        Catch ex As Exception
          li_Stage = M_MF_DONE_STAGE
        End Try

      Case M_MF_DONE_STAGE

        Dim temp_in_3 As Int32
        Dim temp_in_4 As Int32

        ' The pass window is exclusive: with a target of 1000 and an allowed range of 20, flow
        ' rates from 981 to 1019 pass, while 980 and 1020 fail.
        li_Flow_Target_x = CInt(Label_Target_(li_Flow_Num).Text)

        temp_in_3 = CInt(Label_Target_(li_Flow_Num).Text) + CInt(TextBox_Allowed_Range_(li_Flow_Num).Text)
        temp_in_4 = CInt(Label_Target_(li_Flow_Num).Text) - CInt(TextBox_Allowed_Range_(li_Flow_Num).Text)

        Try
          ' If the tested ADC or the measured flow rate can't be parsed, the point is given up and
          ' the state returns to M_START for the next point. After point 11 the run wraps to point
          ' 2 and the test run ends.
          li_Last_Tested_ADC_Val = CInt(TextBox_Target_ADC_(li_Flow_Num).Text)
          li_Last_Flow_Rate = CInt(Label_FR_(li_Flow_Num + iOffset).Text)
        Catch ex As Exception
          li_Stage = M_START
          li_Flow_Num = li_Flow_Num + 1
          If li_Flow_Num = 12 Then
            li_Flow_Num = 2
            Do_End_Test_Run()
          End If
        End Try


        ' Makes the next sampling pass re-base its volume and timer, and clears the accumulators
        ' so the next measurement averages only its own samples.
        b_Redo_Flow_Cal = True

        l_Sum = 0
        l_Flow_Sum = 0
        i_Sum_Count = 0

        ' Adjust flow.
        Select Case li_Adjust_Sample_Target

          ' This is the first result for a point, measured with the test volume set to the DGM
          ' capacity. If it lands in the window, the saved test volume is restored and the same
          ' point restarts at M_START for the actual measurement. Otherwise
          ' Adjust_Flow_via_percent handles it, and the next result is judged by slope.
          Case ADJUST_BY_PERCENT                '  Cal by flow target. If the target is not reached, then adjust the table.

            li_ADC_Value_Previous = CInt(TextBox_Target_ADC_(li_Flow_Num).Text)

            i_Progress = 1

            li_Adjust_Sample_Target = ADJUST_BY_SLOPE                       ' To be analyzed for proper adjustment on next cycle.

            If (li_Last_Flow_Rate > temp_in_4) And (li_Last_Flow_Rate < temp_in_3) Then

              li_Adjust_Sample_Target = ADJUST_DO_THE_ACTUAL                     ' lock LOC flow cal, because flow target was reached.
              i_Progress = 3

              Panel_HL.BackColor = System.Drawing.Color.OrangeRed

              TextBox_Test_Vol_(li_Flow_Num).Text = li_Saved_pt_Vol

              TextBox_Test_Vol_(li_Flow_Num).BackColor = System.Drawing.Color.Bisque
              TextBox_Test_Vol_(li_Flow_Num).ForeColor = System.Drawing.Color.SaddleBrown

              ls_Adj_Msg = "Actual"
              li_Stage = M_START
              Exit Sub
            End If

            ' Flow Rate did not reach Flow target.

            Adjust_Flow_via_percent()

            Exit Sub


          Case ADJUST_BY_SLOPE
            i_Progress = 2
            ' A positive li_Trans_From_Adjust_By_Percent replaces the last tested ADC once and is
            ' then cleared.
            If li_Trans_From_Adjust_By_Percent > 0 Then
              'Last time we might have the right ADC_A but the flow is not at the right flow
              'rate, and the DGM volume is not reached, but since we know that the same
              'ADC value will not work again, if we never started the flow till the DGM reach
              'its volume test at the same ADC as the first go, so we have to find a way to
              'map the location of the ADC value rather than starting the ADC from the first
              li_Last_Tested_ADC_Val = li_Trans_From_Adjust_By_Percent
              li_Trans_From_Adjust_By_Percent = 0
            End If
            ' li_Loop counts the slope attempts for this point and appears after i_Progress in the
            ' sampling text. It is reset only when the point passes its actual measurement.
            li_Loop = li_Loop + 1

            If (li_Last_Flow_Rate > temp_in_4) And (li_Last_Flow_Rate < temp_in_3) Then

              li_Adjust_Sample_Target = ADJUST_DO_THE_ACTUAL                     ' lock LOC flow cal, because flow target was reached.
              i_Progress = 3

              TextBox_Test_Vol_(li_Flow_Num).BackColor = System.Drawing.Color.Bisque
              TextBox_Test_Vol_(li_Flow_Num).ForeColor = System.Drawing.Color.SaddleBrown
              TextBox_Test_Vol_(li_Flow_Num).Text = li_Saved_pt_Vol

              Panel_HL.BackColor = System.Drawing.Color.OrangeRed

              ls_Adj_Msg = "Actual"
              li_Stage = M_START
              Exit Sub
            End If

            Adjust_Flow_via_slope("Loc. Target")

            Exit Sub


          Case ADJUST_DO_THE_ACTUAL
            ' The actual measurement must also land in the window before the point is finished. On
            ' success the mode returns to ADJUST_INT for the next point, and the run ends after
            ' point 11; otherwise slope adjustment continues in this mode.
            If (li_Last_Flow_Rate > temp_in_4) And (li_Last_Flow_Rate < temp_in_3) Then

              li_Loop = 0

              li_Adjust_Sample_Target = ADJUST_INT
              li_Stage = M_START
              li_Flow_Num = li_Flow_Num + 1

              If li_Flow_Num = 12 Then
                li_Flow_Num = 2
                Do_End_Test_Run()
              End If

            Else

              Adjust_Flow_via_slope("Actual")

            End If

        End Select

    End Select

  End Sub


  Private Sub Button_5per_Stack_Gas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_5per_Stack_Gas.Click

    ' Raise the flow targets by 5 percent; pressing again restores the saved targets.

    Static ls_Save(12) As String
    Dim i_Num As Int32

    ' The gold back colour of the first target label holds the toggle state: gold means the
    ' targets are currently raised, so the saved texts are put back.
    If Label_Target_(1).BackColor = Color.Gold Then
      For i_Num = 1 To 11
        Label_Target_(i_Num).Text = ls_Save(i_Num)
        Label_Target_(i_Num).BackColor = Color.Transparent
      Next

    Else
      For i_Num = 1 To 11
        ' ls_Save is Static, so the original texts survive between clicks. A target of 810 becomes
        ' 810 * 1.05 + 0.5 = 851.
        ls_Save(i_Num) = Label_Target_(i_Num).Text
        Label_Target_(i_Num).Text = CInt(CDbl(Label_Target_(i_Num).Text) * 1.05 + 0.5)
        Label_Target_(i_Num).BackColor = Color.Gold
      Next

    End If

  End Sub


  ''' <summary>
  ''' Returns True when the selected channel's d_Por value equals 1000, the same ceiling the
  ''' stepping code clamps the Por trackbars to. The approach and settling stages use this to stop
  ''' waiting when no more output is available.
  ''' </summary>
  Function Max_Pump() As Boolean
    ' Check to see is the tracktor is already at 100%
    If RadioButton_A.Checked Then
      If d_Por_A = 1000 Then Return True Else Return False
    Else
      If d_Por_B = 1000 Then Return True Else Return False
    End If
  End Function


  Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    ' This li_Loop is a local that hides the form-level field of the same name, so these
    ' assignments leave the sampling counter alone. The handler's only effect outside itself is
    ' the DoEvents call.
    Dim li_Loop As Int32

    li_Loop = 12
    Application.DoEvents()


    li_Loop = 1


  End Sub

End Class
