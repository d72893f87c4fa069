' Drives the first of three calibration points on a gas-flow calibration form, with a single
' button that cycles through start, compute and re-test stages. The operator enters readings for
' two wet test meters (A and B, the unsuffixed and underscore-suffixed controls). These are
' checked alongside dry gas meter and encoder values. Button_1_Click validates the entries, starts
' flow on the first press, and on the compute press converts volumes to standard conditions,
' derives gamma ratios, flow rate and percent error, then opens point 2's inputs. Results pass
' between steps as label text that later steps parse back with CDbl, so labels must be filled
' before they are read. A validation failure shows a modal Msg dialog whose text is taken from
' Gs_Msg.
Option Strict Off
Option Explicit On
Imports System.IO.Ports
Imports System
Imports System.Text
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Cal_Gas_Flow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The branch is chosen from the button caption: a caption containing "Re-test" resets point 1,
    ''' any caption other than "Compute &lt;target&gt;" starts a run, and "Compute &lt;target&gt;"
    ''' finishes and computes.
    ''' </summary>
    Private Sub Button_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_1.Click
        ' These guards return before b_ButtonBusy is set, so an early exit leaves the busy flag
        ' unchanged.
        If B_Delay(0) Then Exit Sub
        If Not_OK() Then Exit Sub
        ' Held True while the click is handled and cleared on both paths that reach the end of the
        ' handler.
        b_ButtonBusy = True
        Button_Recomp1.Visible = False
        Button_Recomp2.Visible = False
        Button_Recomp3.Visible = False
        ' The inputs of points 2 and 3 are locked while point 1 is being worked on.
        Disable_Inputs_2()
        Disable_Inputs_3()
        ' InStr returns the match position, and Option Strict Off treats any nonzero position as
        ' True, so "Re-test" anywhere in the caption selects this branch.
        If InStr(Button_1.Text, "Re-test") Then
            Label_Time_End_1.Text = "" : Label_DGM_Temp_Start_1.Text = "" : Label_DGM_Temp_End_1.Text = ""
            TextBox_DGM_Vol_Start_1.Text = "" : TextBox_DGM_Vol_End_1.Text = "" : Label_Encoder_Vol_Start_1.Text = "" : Label_Encoder_Vol_End_1.Text = ""
            TextBox_WTM_Vol_Start_1.Text = "" : TextBox_WTM_Vol_End_1.Text = "" : TextBox_WTM_Temp_Start_1.Text = "" : TextBox_WTM_Temp_End_1.Text = ""
            Label_Time_End_1_.Text = "" : Label_DGM_Temp_Start_1_.Text = "" : Label_DGM_Temp_End_1_.Text = "" : TextBox_DGM_Vol_Start_1_.Text = ""
            TextBox_DGM_Vol_End_1_.Text = "" : Label_Encoder_Vol_Start_1_.Text = "" : Label_Encoder_Vol_End_1_.Text = "" : TextBox_WTM_Vol_Start_1_.Text = ""
            TextBox_WTM_Vol_End_1_.Text = "" : TextBox_WTM_Temp_Start_1_.Text = "" : TextBox_WTM_Temp_End_1_.Text = ""
            ' Only the start inputs are re-enabled for both sides; the end inputs keep their
            ' current state.
            TextBox_DGM_Vol_Start_1.BackColor = Active_Color : TextBox_DGM_Vol_Start_1.Enabled = True : TextBox_WTM_Vol_Start_1.BackColor = Active_Color : TextBox_WTM_Vol_Start_1.Enabled = True
            TextBox_WTM_Temp_Start_1.BackColor = Active_Color : TextBox_WTM_Temp_Start_1.Enabled = True
            TextBox_DGM_Vol_Start_1_.BackColor = Active_Color : TextBox_DGM_Vol_Start_1_.Enabled = True
            TextBox_WTM_Vol_Start_1_.BackColor = Active_Color : TextBox_WTM_Vol_Start_1_.Enabled = True
            TextBox_WTM_Temp_Start_1_.BackColor = Active_Color : TextBox_WTM_Temp_Start_1_.Enabled = True
            ' For a target of " 10 " the caption becomes "Cal 10", which differs from "Compute
            ' 10", so the next click takes the start branch.
            Button_1.Text = "Cal " & Trim(TextBox_Target_1.Text)
            Clear_Bottom_1()
            Label_Mass_Flow_Avg_1.Text = "" : Label_Elapsed_1.Text = "" : Label_Mass_Flow_Avg_1_.Text = "" : Label_Elapsed_1_.Text = ""
            ' iOp_Sequence 1 marks the reset state; the start branch sets it to 2.
            bCompleted_1 = False : iOp_Sequence = 1
            Me.Refresh()
            b_ButtonBusy = False
            Exit Sub
        End If
        ' This is an exact string match against the trimmed target, so target "5" requires the
        ' caption "Compute 5" to reach the compute branch.
        If Button_1.Text <> "Compute " & Trim(TextBox_Target_1.Text) Then
            If Validate_Screen_1_Start() = True Then
                ' The start labels show "-0-" because Compute_1_A reads the encoder volume from
                ' the end label alone, never as an end-minus-start difference.
                Label_Encoder_Vol_Start_1.Text = "-0-" : Label_Encoder_Vol_Start_1_.Text = "-0-" : iOp_Sequence = 2
                Label_End_1.Text = "Running" : Label_End_1.ForeColor = Color.Red
                Label_End_1_.Text = "Running" : Label_End_1_.ForeColor = Color.Red
                Reset_Encoder()
                ' The target is multiplied by 1000 before it is sent, so 2.5 is passed as 2500;
                ' CDbl throws if the target box is not numeric.
                Set_DGM_Calibration_Flow_Rate(CDbl(TextBox_Target_1.Text) * 1000)
                Start_Flow_DGM()
                ' Start readings are locked once flow begins so they cannot change after the run
                ' has started.
                TextBox_DGM_Vol_Start_1.Enabled = False : TextBox_DGM_Vol_Start_1.BackColor = BG_Color_A
                TextBox_WTM_Vol_Start_1.Enabled = False : TextBox_WTM_Vol_Start_1.BackColor = BG_Color_A
                TextBox_WTM_Temp_Start_1.Enabled = False : TextBox_WTM_Temp_Start_1.BackColor = BG_Color_A
                TextBox_DGM_Vol_Start_1_.Enabled = False : TextBox_DGM_Vol_Start_1_.BackColor = BG_Color_A
                TextBox_WTM_Vol_Start_1_.Enabled = False : TextBox_WTM_Vol_Start_1_.BackColor = BG_Color_A
                TextBox_WTM_Temp_Start_1_.Enabled = False : TextBox_WTM_Temp_Start_1_.BackColor = BG_Color_A
                TextBox_TV.Enabled = False : TextBox_TV.BackColor = BG_Color_A
                CheckBox_Time_Mode.Enabled = False
            End If
        ElseIf Validate_Screen_1_End() = True Then
            ' The A side runs first; Compute_1_A writes result labels and then reads them back for
            ' its gamma and error values.
            Compute_1_A()
            Compute_1_B()
            ' The button for the next point and recompute for point 1 are shown; recompute for
            ' points 2 and 3 appears only if those points are already done.
            Button_2.Visible = True
            Button_Recomp1.Visible = True
            If b_Done_2 Then Button_Recomp2.Visible = True
            If b_Done_3 Then Button_Recomp3.Visible = True
            TextBox_DGM_Vol_Start_1.Enabled = False : TextBox_DGM_Vol_Start_1.BackColor = BG_Color_A
            TextBox_WTM_Vol_Start_1.Enabled = False : TextBox_WTM_Vol_Start_1.BackColor = BG_Color_A
            TextBox_WTM_Temp_Start_1.Enabled = False : TextBox_WTM_Temp_Start_1.BackColor = BG_Color_A
            TextBox_DGM_Vol_Start_1_.Enabled = False : TextBox_DGM_Vol_Start_1_.BackColor = BG_Color_A
            TextBox_WTM_Vol_Start_1_.Enabled = False : TextBox_WTM_Vol_Start_1_.BackColor = BG_Color_A
            TextBox_WTM_Temp_Start_1_.Enabled = False : TextBox_WTM_Temp_Start_1_.BackColor = BG_Color_A
            TextBox_DGM_Vol_End_1.Enabled = False : TextBox_DGM_Vol_End_1.BackColor = BG_Color_A
            TextBox_WTM_Vol_End_1.Enabled = False : TextBox_WTM_Vol_End_1.BackColor = BG_Color_A
            TextBox_WTM_Temp_End_1.Enabled = False : TextBox_WTM_Temp_End_1.BackColor = BG_Color_A
            TextBox_DGM_Vol_End_1_.Enabled = False : TextBox_DGM_Vol_End_1_.BackColor = BG_Color_A
            TextBox_WTM_Vol_End_1_.Enabled = False : TextBox_WTM_Vol_End_1_.BackColor = BG_Color_A
            TextBox_WTM_Temp_End_1_.Enabled = False : TextBox_WTM_Temp_End_1_.BackColor = BG_Color_A
            ' Point 2's start inputs are opened for the next calibration point.
            TextBox_DGM_Vol_Start_2.Enabled = True : TextBox_DGM_Vol_Start_2.BackColor = Active_Color
            TextBox_WTM_Vol_Start_2.Enabled = True : TextBox_WTM_Vol_Start_2.BackColor = Active_Color
            TextBox_WTM_Temp_Start_2.Enabled = True : TextBox_WTM_Temp_Start_2.BackColor = Active_Color
            TextBox_DGM_Vol_Start_2_.Enabled = True : TextBox_DGM_Vol_Start_2_.BackColor = Active_Color
            TextBox_WTM_Vol_Start_2_.Enabled = True : TextBox_WTM_Vol_Start_2_.BackColor = Active_Color
            TextBox_WTM_Temp_Start_2_.Enabled = True : TextBox_WTM_Temp_Start_2_.BackColor = Active_Color
            Label_Status.Text = "Fill in the next set of required fields, then press the [" & Trim(TextBox_Target_2.Text) & "]  button to start the calibration."
            Label_Status.ForeColor = Msg1_Color
            TextBox_TV.Enabled = True : TextBox_TV.BackColor = Active_Color
            ' The encoder is reset again so that point 2's encoder volume begins fresh.
            Reset_Encoder()
            ' The caption "Re-test" routes the next click to the reset branch.
            Button_1.Text = "Re-test"
        End If
        Me.Refresh()
        b_ButtonBusy = False
    End Sub

    ''' <summary>
    ''' Blanks point 1's computed result labels for both sides so that stale results are not shown
    ''' after a reset.
    ''' </summary>
    Public Sub Clear_Bottom_1()
        Label_Std_WTM_Flow_Rate_1.Text = "" : Label_MFS_Error_1.Text = ""
        Label_DGM_Std_Vol_1.Text = "" : Label_Encoder_Std_Vol_1.Text = "" : Label_WTM_Std_Vol_1.Text = "" : Label_DGM_Gamma_1.Text = "" : Label_Encoder_Gamma_1.Text = ""
        Label_Std_WTM_Flow_Rate_1_.Text = "" : Label_MFS_Error_1_.Text = ""
        Label_DGM_Std_Vol_1_.Text = "" : Label_Encoder_Std_Vol_1_.Text = "" : Label_WTM_Std_Vol_1_.Text = "" : Label_DGM_Gamma_1_.Text = "" : Label_Encoder_Gamma_1_.Text = ""
    End Sub
    ''' <summary>
    ''' Blanks the listed result labels of point 2 for both sides.
    ''' </summary>
    Public Sub Clear_Bottom_2()
        Label_Std_WTM_Flow_Rate_2.Text = "" : Label_MFS_Error_2.Text = ""
        Label_DGM_Std_Vol_2.Text = "" : Label_WTM_Std_Vol_2.Text = "" : Label_DGM_Gamma_2.Text = "" : Label_Encoder_Gamma_2.Text = ""
        Label_Std_WTM_Flow_Rate_2_.Text = "" : Label_MFS_Error_2_.Text = ""
        Label_DGM_Std_Vol_2_.Text = "" : Label_WTM_Std_Vol_2_.Text = "" : Label_DGM_Gamma_2_.Text = "" : Label_Encoder_Gamma_2_.Text = ""
    End Sub
    ''' <summary>
    ''' Blanks point 3's computed result labels for both sides.
    ''' </summary>
    Public Sub Clear_Bottom_3()
        Label_Std_WTM_Flow_Rate_3.Text = "" : Label_MFS_Error_3.Text = ""
        Label_DGM_Std_Vol_3.Text = "" : Label_Encoder_Std_Vol_3.Text = "" : Label_WTM_Std_Vol_3.Text = "" : Label_DGM_Gamma_3.Text = "" : Label_Encoder_Gamma_3.Text = ""
        Label_Std_WTM_Flow_Rate_3_.Text = "" : Label_MFS_Error_3_.Text = ""
        Label_DGM_Std_Vol_3_.Text = "" : Label_Encoder_Std_Vol_3_.Text = "" : Label_WTM_Std_Vol_3_.Text = "" : Label_DGM_Gamma_3_.Text = "" : Label_Encoder_Gamma_3_.Text = ""
    End Sub

    ''' <summary>
    ''' Checks only that each required field is non-blank after Trim, not that it is numeric. Each
    ''' failure overwrites Gs_Msg, so the last failing check wins: with both the WTM_A temperature
    ''' and the technician ID empty, the technician message is shown.
    ''' </summary>
    Function Validate_Screen_1_Start() As Boolean
        Dim bReturn As Boolean = True

        If Trim(TextBox_WTM_Temp_Start_1.Text) = "" Then
            ' Chr(176) adds a degree sign, and the unit letter follows Gb_English_Unit.
            If Gb_English_Unit Then
                Gs_Msg = "Please enter Wet Test Meter_A (WTM) Starting Temperature (in F" & Chr(176) & ")"
            Else
                Gs_Msg = "Please enter Wet Test Meter_A (WTM) Starting Temperature (in C" & Chr(176) & ")"
            End If
            bReturn = False
        End If
        If Trim(TextBox_WTM_Temp_Start_1_.Text) = "" Then
            If Gb_English_Unit Then
                Gs_Msg = "Please enter Wet Test Meter_B(WTM) Starting Temperature (in F" & Chr(176) & ")"
            Else
                Gs_Msg = "Please enter Wet Test Meter_B (WTM) Starting Temperature (in C" & Chr(176) & ")"
            End If
            bReturn = False
        End If
        If Trim(TextBox_WTM_Vol_Start_1.Text) = "" Then
            Gs_Msg = "Please enter Wet Test Meter_A (WTM) Starting Volume"
            bReturn = False
        End If
        If Trim(TextBox_WTM_Vol_Start_1_.Text) = "" Then
            Gs_Msg = "Please enter Wet Test Meter_B (WTM) Starting Volume"
            bReturn = False
        End If
        If Trim(TextBox_DGM_Vol_Start_1.Text) = "" Then
            Gs_Msg = "Please enter Dry Gas Meter " & vbCrLf & " (DGM-A) Starting Volume"
            bReturn = False
        End If
        If Trim(TextBox_DGM_Vol_Start_1_.Text) = "" Then
            Gs_Msg = "Please enter Dry Gas Meter " & vbCrLf & " (DGM-B) Starting Volume"
            bReturn = False
        End If

        If Trim(TextBox_WTM_Gamma_A.Text) = "" Then
            Gs_Msg = "Please enter the Wet Test Meter_A (WTM) Gamma Value"
            bReturn = False
        End If
        If Trim(TextBox_WTM_Gamma_B.Text) = "" Then
            Gs_Msg = "Please enter the Wet Test Meter_B (WTM) Gamma Value"
            bReturn = False
        End If
        If Trim(TextBox_WTM_ID_A.Text) = "" Then
            Gs_Msg = "Please enter the Wet Test Meter_A (WTM) ID Number"
            bReturn = False
        End If
        If Trim(TextBox_WTM_ID_B.Text) = "" Then
            Gs_Msg = "Please enter the Wet Test Meter_B (WTM) ID Number"
            bReturn = False
        End If
        If Trim(TextBox_Technician.Text) = "" Then
            Gs_Msg = "Please enter Technician ID"
            bReturn = False
        End If
        ' Returns before any dialog is built when every check passed.
        If bReturn = True Then Return True

        Gs_Msg2 = "Click OK to continue"
        Gb_Msg_OK_Flag = True
        Dim pMsgBox As New Msg
        pMsgBox.StartPosition = FormStartPosition.CenterScreen
        ' The form is disabled while the modal Msg dialog is open and re-enabled once it closes.
        Me.Enabled = False
        pMsgBox.ShowDialog()
        Me.Enabled = True
        Return False
    End Function
    Function Validate_Screen_1_End() As Boolean
        Dim bReturn As Boolean = True

        ' While Validate_Delay_1 is True, validation fails silently with no message shown.
        If Validate_Delay_1 Then Return False

        If Trim(TextBox_WTM_Temp_End_1.Text) = "" Then
            If Gb_English_Unit Then
                Gs_Msg = "Please enter Wet Test Meter_A (WTM) Ending Temperature (in F" & Chr(176) & ")"
            Else
                Gs_Msg = "Please enter Wet Test Meter_A (WTM) Ending Temperature (in C" & Chr(176) & ")"
            End If
            bReturn = False
        End If
        If Trim(TextBox_WTM_Temp_End_1_.Text) = "" Then
            If Gb_English_Unit Then
                Gs_Msg = "Please enter Wet Test Meter_B (WTM) Ending Temperature (in F" & Chr(176) & ")"
            Else
                Gs_Msg = "Please enter Wet Test Meter_B (WTM) Ending Temperature (in C" & Chr(176) & ")"
            End If
            bReturn = False
        End If
        If Trim(TextBox_WTM_Vol_End_1.Text) = "" Then
            Gs_Msg = "Please enter Wet Test Meter_A (WTM) Ending Volume"
            bReturn = False
        End If
        If Trim(TextBox_WTM_Vol_End_1_.Text) = "" Then
            Gs_Msg = "Please enter Wet Test Meter_B (WTM) Ending Volume"
            bReturn = False
        End If
        If Trim(TextBox_DGM_Vol_End_1.Text) = "" Then
            Gs_Msg = "Please enter Dry Gas Meter " & vbCrLf & "(DGM-A) Ending Volume"
            bReturn = False
        End If
        If Trim(TextBox_DGM_Vol_End_1_.Text) = "" Then
            Gs_Msg = "Please enter Dry Gas Meter " & vbCrLf & "(DGM-B) Ending Volume"
            bReturn = False
        End If
        If bReturn = True Then Return True

        Gs_Msg2 = "Click OK to continue"
        Gb_Msg_OK_Flag = True
        Dim pMsgBox As New Msg
        pMsgBox.StartPosition = FormStartPosition.CenterScreen
        Me.Enabled = False
        pMsgBox.ShowDialog()
        Me.Enabled = True
        Return False
    End Function
    ''' <summary>
    ''' Each standard volume is computed as dK3 × WTM_A gamma × volume × barometer / absolute
    ''' temperature. For example, with gamma 1.0, volume 10, barometer 29.92 and 293.15 K, the
    ''' volume term is 299.2 / 293.15 ≈ 1.0206, times dK3.
    ''' </summary>
    Sub Compute_1_A()
        Dim dReturn As Double
        Dim dTemp As Double
        Dim dVol As Double
        'Dry Gas Meter_A
        If Gb_English_Unit Then
            ' In English units the Fahrenheit reading is converted through Conv_F2C before dKelvin
            ' is added; CSng narrows the value to Single first.
            dTemp = dKelvin + Conv_F2C(CSng(Label_DGM_Temp_End_1.Text))
        Else
            dTemp = dKelvin + CDbl(Label_DGM_Temp_End_1.Text)
        End If
        ' The dry gas meter volume is the end reading minus the start reading.
        dVol = CDbl(TextBox_DGM_Vol_End_1.Text) - CDbl(TextBox_DGM_Vol_Start_1.Text)
        dReturn = dK3 * CDbl(TextBox_WTM_Gamma_A.Text) * (dVol * CDbl(Label_Baro.Text) / dTemp)
        Label_DGM_Std_Vol_1.Text = Format4Four(dReturn)
        ' Encoder Counter_A
        If Gb_English_Unit Then
            dTemp = dKelvin + Conv_F2C((Label_DGM_Temp_End_1.Text))
        Else
            dTemp = dKelvin + CDbl(Label_DGM_Temp_End_1.Text)
        End If
        ' The encoder uses the DGM end temperature and its end volume directly, because its start
        ' value was reset.
        dVol = CDbl(Label_Encoder_Vol_End_1.Text)
        dReturn = dK3 * CDbl(TextBox_WTM_Gamma_A.Text) * (dVol * CDbl(Label_Baro.Text) / dTemp)
        Label_Encoder_Std_Vol_1.Text = Format4Four(dReturn)
        ' Wet Test Meter_A
        If Gb_English_Unit Then
            ' After this block dTemp holds the WTM absolute temperature, which is the value later
            ' passed to Compute_WTM_FlowRate.
            dTemp = dKelvin + Conv_F2C((TextBox_WTM_Temp_End_1.Text))
        Else
            dTemp = dKelvin + CDbl(TextBox_WTM_Temp_End_1.Text)
        End If
        dVol = CDbl(TextBox_WTM_Vol_End_1.Text) - CDbl(TextBox_WTM_Vol_Start_1.Text)
        dReturn = dK3 * CDbl(TextBox_WTM_Gamma_A.Text) * (dVol * CDbl(Label_Baro.Text) / dTemp)
        Label_WTM_Std_Vol_1.Text = Format4Four(dReturn)
        ' Compute Gamma_A
        Label_DGM_Gamma_1.Text = Format4Four(CDbl(Label_WTM_Std_Vol_1.Text) / CDbl(Label_DGM_Std_Vol_1.Text))
        ' Both gammas divide the WTM standard volume by the meter's standard volume, parsed from
        ' the Format4Four label text, so they use the displayed precision; WTM 1.0206 over encoder
        ' 1.0000 gives 1.0206.
        Label_Encoder_Gamma_1.Text = Format4Four(CDbl(Label_WTM_Std_Vol_1.Text) / CDbl(Label_Encoder_Std_Vol_1.Text))
        ' Compute Flow rate in liters per Minute Wet Test Meter
        Label_Std_WTM_Flow_Rate_1.Text = Format4Two(Compute_WTM_FlowRate(TextBox_WTM_Vol_Start_1.Text, TextBox_WTM_Vol_End_1.Text, iElapse_1, dTemp))
        ' Compute MFS Error in Percent
        Label_MFS_Error_1.Text = Format4Two(Compute_MFS_Error(Label_WTM_Std_Vol_1.Text, Label_Encoder_Std_Vol_1.Text))
    End Sub

    ''' <summary>
    ''' The elapsed value is divided by 60 using floating division: start 0, end 10 and iElapse 300
    ''' give 10 / 5 = 2 per minute before the dK3 × barometer / temperature correction. dTemp is
    ''' declared Integer, so a Double such as 293.65 arrives rounded to 294.
    ''' </summary>
    Function Compute_WTM_FlowRate(ByVal sWTM_Vol_Start As String, ByVal sWTM_Vol_End As String, ByVal iElapse As Integer, ByVal dTemp As Integer) As Double
        Dim dReturn As Double = (CDbl(sWTM_Vol_End) - CDbl(sWTM_Vol_Start)) / (iElapse / 60)

        dReturn = dReturn * dK3 * (CDbl(Label_Baro.Text) / dTemp)
        Return dReturn
    End Function
    ''' <summary>
    ''' The result is the percent by which the encoder standard volume differs from the WTM standard
    ''' volume, relative to the WTM value: WTM 1.0206 and encoder 1.0000 give 100 × 0.0206 / 1.0206
    ''' ≈ 2.02, which is positive when the encoder reads lower.
    ''' </summary>
    Function Compute_MFS_Error(ByVal sWTM_Std_Vol As String, ByVal sEncoder_Std_Vol As String) As Double
        Dim dReturn As Double
        dReturn = 100 * ((CDbl(sWTM_Std_Vol) - CDbl(sEncoder_Std_Vol)) / CDbl(sWTM_Std_Vol))
        Return dReturn
    End Function

End Class
