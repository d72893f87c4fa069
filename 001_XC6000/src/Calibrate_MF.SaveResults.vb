' Manages the mass-flow calibration screen. The radio buttons choose side A or B and set iOffset
' to 0 or 11, which maps rows 1–11 onto the side's label indexes (1–11 or 12–22). Transfer copies
' each row's measured ADC and flow-rate readings from those labels into the side's text boxes. On
' save, Commit_Changes writes the boxes into fixed slots of Gi_Calibrated_Values, rolling back on
' bad input, before Save_RFD_Data runs and the ending process is flagged. The file also nudges the
' POR trackbars (sending commands 32 and 34), resets the form after a test run, and scans serial
' ports for a device that answers with a marker string.
Option Explicit On

Imports Microsoft.Win32.Registry

Partial Public Class Calibrate_MF
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads the text boxes from the calibration table, the inverse of Commit_Changes. Rows 0–5 of
    ''' each column use one contiguous block of slots and rows 6–10 use a second block, so a new row
    ''' needs a slot in each method.
    ''' </summary>
    Sub Fill_in_Mass_Values()
        'move values to the text boxes


        TextBox_Mass_A_ADC_0.Text = Gi_Calibrated_Values(97)
        TextBox_Mass_A_ADC_1.Text = Gi_Calibrated_Values(98)
        TextBox_Mass_A_ADC_2.Text = Gi_Calibrated_Values(99)
        TextBox_Mass_A_ADC_3.Text = Gi_Calibrated_Values(100)
        TextBox_Mass_A_ADC_4.Text = Gi_Calibrated_Values(101)
        TextBox_Mass_A_ADC_5.Text = Gi_Calibrated_Values(102)
        ' Rows 6–10 of A's ADC column come from slots 140–144, not from the slots right after 102.
        TextBox_Mass_A_ADC_6.Text = Gi_Calibrated_Values(140)
        TextBox_Mass_A_ADC_7.Text = Gi_Calibrated_Values(141)
        TextBox_Mass_A_ADC_8.Text = Gi_Calibrated_Values(142)
        TextBox_Mass_A_ADC_9.Text = Gi_Calibrated_Values(143)
        TextBox_Mass_A_ADC_10.Text = Gi_Calibrated_Values(144)

        ' The first sccm box is always shown as 0 and is not read from slot 103. Commit_Changes
        ' writes this box back to slot 103, so a load-then-save stores 0 there unless the user
        ' edits the box.
        TextBox_Mass_A_sccm_0.Text = 0
        TextBox_Mass_A_sccm_1.Text = Gi_Calibrated_Values(104)
        TextBox_Mass_A_sccm_2.Text = Gi_Calibrated_Values(105)
        TextBox_Mass_A_sccm_3.Text = Gi_Calibrated_Values(106)
        TextBox_Mass_A_sccm_4.Text = Gi_Calibrated_Values(107)
        TextBox_Mass_A_sccm_5.Text = Gi_Calibrated_Values(108)
        TextBox_Mass_A_sccm_6.Text = Gi_Calibrated_Values(145)
        TextBox_Mass_A_sccm_7.Text = Gi_Calibrated_Values(146)
        TextBox_Mass_A_sccm_8.Text = Gi_Calibrated_Values(147)
        TextBox_Mass_A_sccm_9.Text = Gi_Calibrated_Values(148)
        TextBox_Mass_A_sccm_10.Text = Gi_Calibrated_Values(149)

        TextBox_Mass_B_ADC_0.Text = Gi_Calibrated_Values(109)
        TextBox_Mass_B_ADC_1.Text = Gi_Calibrated_Values(110)
        TextBox_Mass_B_ADC_2.Text = Gi_Calibrated_Values(111)
        TextBox_Mass_B_ADC_3.Text = Gi_Calibrated_Values(112)
        TextBox_Mass_B_ADC_4.Text = Gi_Calibrated_Values(113)
        TextBox_Mass_B_ADC_5.Text = Gi_Calibrated_Values(114)
        TextBox_Mass_B_ADC_6.Text = Gi_Calibrated_Values(150)
        TextBox_Mass_B_ADC_7.Text = Gi_Calibrated_Values(151)
        TextBox_Mass_B_ADC_8.Text = Gi_Calibrated_Values(152)
        TextBox_Mass_B_ADC_9.Text = Gi_Calibrated_Values(153)
        TextBox_Mass_B_ADC_10.Text = Gi_Calibrated_Values(154)

        ' As with side A, slot 115 is not loaded; saving writes this 0 back into it.
        TextBox_Mass_B_sccm_0.Text = 0
        TextBox_Mass_B_sccm_1.Text = Gi_Calibrated_Values(116)
        TextBox_Mass_B_sccm_2.Text = Gi_Calibrated_Values(117)
        TextBox_Mass_B_sccm_3.Text = Gi_Calibrated_Values(118)
        TextBox_Mass_B_sccm_4.Text = Gi_Calibrated_Values(119)
        TextBox_Mass_B_sccm_5.Text = Gi_Calibrated_Values(120)
        TextBox_Mass_B_sccm_6.Text = Gi_Calibrated_Values(155)
        TextBox_Mass_B_sccm_7.Text = Gi_Calibrated_Values(156)
        TextBox_Mass_B_sccm_8.Text = Gi_Calibrated_Values(157)
        TextBox_Mass_B_sccm_9.Text = Gi_Calibrated_Values(158)
        TextBox_Mass_B_sccm_10.Text = Gi_Calibrated_Values(159)


    End Sub



    ''' <summary>
    ''' Writes every box back into the table in order. If a CInt throws partway through, the earlier
    ''' slots are already overwritten, which is why the caller works from a copy. CInt rounds halves
    ''' to even, so "12.5" is stored as 12 and "13.5" as 14.
    ''' </summary>
    Private Sub Commit_Changes()

        ' CInt throws on empty or non-numeric text; Button_Save_End_Click then restores the table
        ' from its copy.
        Gi_Calibrated_Values(97) = CInt(TextBox_Mass_A_ADC_0.Text)
        Gi_Calibrated_Values(98) = CInt(TextBox_Mass_A_ADC_1.Text)
        Gi_Calibrated_Values(99) = CInt(TextBox_Mass_A_ADC_2.Text)
        Gi_Calibrated_Values(100) = CInt(TextBox_Mass_A_ADC_3.Text)
        Gi_Calibrated_Values(101) = CInt(TextBox_Mass_A_ADC_4.Text)
        Gi_Calibrated_Values(102) = CInt(TextBox_Mass_A_ADC_5.Text)
        Gi_Calibrated_Values(140) = CInt(TextBox_Mass_A_ADC_6.Text)
        Gi_Calibrated_Values(141) = CInt(TextBox_Mass_A_ADC_7.Text)
        Gi_Calibrated_Values(142) = CInt(TextBox_Mass_A_ADC_8.Text)
        Gi_Calibrated_Values(143) = CInt(TextBox_Mass_A_ADC_9.Text)
        Gi_Calibrated_Values(144) = CInt(TextBox_Mass_A_ADC_10.Text)

        ' This is the only place slot 103 is set from the screen; Fill_in_Mass_Values never shows
        ' it.
        Gi_Calibrated_Values(103) = CInt(TextBox_Mass_A_sccm_0.Text)
        Gi_Calibrated_Values(104) = CInt(TextBox_Mass_A_sccm_1.Text)
        Gi_Calibrated_Values(105) = CInt(TextBox_Mass_A_sccm_2.Text)
        Gi_Calibrated_Values(106) = CInt(TextBox_Mass_A_sccm_3.Text)
        Gi_Calibrated_Values(107) = CInt(TextBox_Mass_A_sccm_4.Text)
        Gi_Calibrated_Values(108) = CInt(TextBox_Mass_A_sccm_5.Text)
        Gi_Calibrated_Values(145) = CInt(TextBox_Mass_A_sccm_6.Text)
        Gi_Calibrated_Values(146) = CInt(TextBox_Mass_A_sccm_7.Text)
        Gi_Calibrated_Values(147) = CInt(TextBox_Mass_A_sccm_8.Text)
        Gi_Calibrated_Values(148) = CInt(TextBox_Mass_A_sccm_9.Text)
        Gi_Calibrated_Values(149) = CInt(TextBox_Mass_A_sccm_10.Text)

        Gi_Calibrated_Values(109) = CInt(TextBox_Mass_B_ADC_0.Text)
        Gi_Calibrated_Values(110) = CInt(TextBox_Mass_B_ADC_1.Text)
        Gi_Calibrated_Values(111) = CInt(TextBox_Mass_B_ADC_2.Text)
        Gi_Calibrated_Values(112) = CInt(TextBox_Mass_B_ADC_3.Text)
        Gi_Calibrated_Values(113) = CInt(TextBox_Mass_B_ADC_4.Text)
        Gi_Calibrated_Values(114) = CInt(TextBox_Mass_B_ADC_5.Text)
        Gi_Calibrated_Values(150) = CInt(TextBox_Mass_B_ADC_6.Text)
        Gi_Calibrated_Values(151) = CInt(TextBox_Mass_B_ADC_7.Text)
        Gi_Calibrated_Values(152) = CInt(TextBox_Mass_B_ADC_8.Text)
        Gi_Calibrated_Values(153) = CInt(TextBox_Mass_B_ADC_9.Text)
        Gi_Calibrated_Values(154) = CInt(TextBox_Mass_B_ADC_10.Text)

        Gi_Calibrated_Values(115) = CInt(TextBox_Mass_B_sccm_0.Text)
        Gi_Calibrated_Values(116) = CInt(TextBox_Mass_B_sccm_1.Text)
        Gi_Calibrated_Values(117) = CInt(TextBox_Mass_B_sccm_2.Text)
        Gi_Calibrated_Values(118) = CInt(TextBox_Mass_B_sccm_3.Text)
        Gi_Calibrated_Values(119) = CInt(TextBox_Mass_B_sccm_4.Text)
        Gi_Calibrated_Values(120) = CInt(TextBox_Mass_B_sccm_5.Text)
        Gi_Calibrated_Values(155) = CInt(TextBox_Mass_B_sccm_6.Text)
        Gi_Calibrated_Values(156) = CInt(TextBox_Mass_B_sccm_7.Text)
        Gi_Calibrated_Values(157) = CInt(TextBox_Mass_B_sccm_8.Text)
        Gi_Calibrated_Values(158) = CInt(TextBox_Mass_B_sccm_9.Text)
        Gi_Calibrated_Values(159) = CInt(TextBox_Mass_B_sccm_10.Text)


    End Sub



    ''' <summary>
    ''' With a connection, the exit is only flagged, through Gb_Exit and the ending counter. Without
    ''' one, End stops the whole application at once, with no form cleanup.
    ''' </summary>
    Private Sub Button_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_End.Click

        If (b_USB_Connected) Then
            Gb_Exit = True
            Start_Ending_Process()
        Else
            End
        End If


    End Sub





    ''' <summary>
    ''' The order matters: Transfer refreshes the boxes from the latest readings, Commit_Changes
    ''' validates them into the table, and only after a clean commit are the update flags set and
    ''' the data saved.
    ''' </summary>
    Private Sub Button_Save_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save_End.Click

        Transfer()
        MsgBox("The new Mass-Flow calibrated values will be updated in the Calibration Screen.  You STILL have to [save] in the Calibration Screen.")

        ' The clone is taken before any slot is written, so it holds the last good table.
        Dim saved_values As Array = Gi_Calibrated_Values.Clone()
        Try
            Commit_Changes()
        Catch ex As Exception
            ' Copying the clone back undoes the slots Commit_Changes had already written before
            ' the failing box.
            Array.Copy(saved_values, Gi_Calibrated_Values, saved_values.Length)
            Panel_Mass_Flow.Enabled = True
            MsgBox("Every calibration box must hold a whole number. The calibrated values were not changed.")
            Exit Sub
        End Try
        ' These flags are set only after a full commit, so the table a reader sees through them is
        ' never half-written.
        Gb_Exit = True
        Gb_Update_Mass_Flow_Values = True


        Call Save_RFD_Data()
        Start_Ending_Process()

    End Sub


    ''' <summary>
    ''' Only sets iEnding_Process to 4; nothing in this routine closes the form or the port
    ''' directly.
    ''' </summary>
    Private Sub Start_Ending_Process()

        iEnding_Process = 4

    End Sub

    Private Sub Exit_Mod()

        ' The port is closed before the form is disposed. Close ends the modal loop first: a modal
        ' form only disposed leaves the other forms disabled under Mono.
        USB.Close()
        Close()
        Dispose()
    End Sub

    ''' <summary>
    ''' Resets the labels of the currently selected side to ".". With iOffset 11 the loop touches
    ''' indexes 12–22, so iOffset must be set before the call.
    ''' </summary>
    Sub Clear_Olds()

        Dim e As Integer

        For e = 1 To 11

            Label_Compl_(e + iOffset).Text = "."
            Label_ADC_(e + iOffset).Text = "."
            Label_Vol_(e + iOffset).Text = "."
            Label_FR_(e + iOffset).Text = "."
            Label_Time_(e + iOffset).Text = "."
            Label_Progress.Text = "."

        Next e

    End Sub

    ''' <summary>
    ''' CheckedChanged fires when the button is unchecked as well as when it is checked. Each
    ''' handler therefore also runs when Do_End_Test_Run clears the selection.
    ''' </summary>
    Private Sub RadioButton_A_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_A.CheckedChanged

        ' Transfer compares against this exact text to pick the side, so the two strings must stay
        ' identical.
        Button_Transfer.Text = "Transfer to A >>>>"
        If (b_USB_Connected) Then Call Enable_Things()
        Button_Connect_RFD.Enabled = True

        iOffset = 0
        Enable_A(True)
        Enable_B(False)

        ' This is a one-shot flag set by Do_End_Test_Run. The single event raised by clearing the
        ' checked button consumes it, so the finished results stay on screen.
        If (b_Skip_Clear_Old) Then

            b_Skip_Clear_Old = False
        Else
            Clear_Olds()
        End If

        b_Panel_Done = False

    End Sub

    Private Sub RadioButton_B_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_B.CheckedChanged

        Button_Transfer.Text = "Transfer to B >>>>"
        If (b_USB_Connected) Then Call Enable_Things()
        Button_Connect_RFD.Enabled = True

        iOffset = 11
        Enable_B(True) 'turn the boxes on - must do before "clear" works
        Enable_A(False)
        If (b_Skip_Clear_Old) Then
            b_Skip_Clear_Old = False
        Else
            Clear_Olds()
        End If
        b_Panel_Done = False
    End Sub

    Private Sub Button_Transfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Transfer.Click

        Transfer()

    End Sub


    ''' <summary>
    ''' Copies each row's measured ADC and flow readings into the selected side's boxes. Box index
    ''' e−1 maps rows 1–11 onto boxes 0–10. A row is copied only when both of its labels pass
    ''' Is_a_Number; any other row keeps its previous box contents.
    ''' </summary>
    Sub Transfer()

        Call Disable_Things() 'avoid confusion during transfer...until user either does sccm cal or restart the mf cal
        'I chnged my mind! - I want them to connect to RFD whenevr they want....even after transfer but before g esccm cal...
        '....you want this so they can see how bad the adc value is.

        Dim e As Integer

        If (Button_Transfer.Text = "Transfer to A >>>>") Then

            'REmember...the sccm is the [commanded] value...not really the actual mass flow volume.

            For e = 1 To 11
                ' For side A the ADC label is indexed without iOffset. This matches the flow label
                ' only because the A radio handler sets iOffset to 0 whenever this button text is
                ' set.
                If (Is_a_Number(Label_ADC_(e).Text) And Is_a_Number(Label_FR_(e + iOffset).Text)) Then
                    TextBox_Mass_A_ADC_(e - 1).Text = Label_ADC_(e).Text
                    ' When the first target label is gold, the commanded flow is scaled by 0.95
                    ' and 0.5 is added before CInt. For example, "100" gives 95.5, which rounds to
                    ' 96, and "200" gives 190.5, which rounds to 190, because halves round to
                    ' even.
                    If Label_Target_(1).BackColor = Color.Gold Then
                        Try
                            TextBox_Mass_A_sccm_(e - 1).Text = CInt(CDbl(Label_FR_(e + iOffset).Text) * 0.95 + 0.5)
                        Catch ex As Exception
                            TextBox_Mass_A_sccm_(e - 1).Text = Label_FR_(e + iOffset).Text
                        End Try
                    Else
                        TextBox_Mass_A_sccm_(e - 1).Text = Label_FR_(e + iOffset).Text
                    End If
                End If
            Next e


        Else
            For e = 1 To 11
                If ((Is_a_Number(Label_ADC_(e + iOffset).Text)) And (Is_a_Number(Label_FR_(e + iOffset).Text))) Then
                    TextBox_Mass_B_ADC_(e - 1).Text = Label_ADC_(e + iOffset).Text
                    If Label_Target_(1).BackColor = Color.Gold Then
                        If Label_Target_(1).BackColor = Color.Gold Then
                            Try
                                TextBox_Mass_B_sccm_(e - 1).Text = CInt(CDbl(Label_FR_(e + iOffset).Text) * 0.95 + 0.5)
                            Catch ex As Exception
                                TextBox_Mass_B_sccm_(e - 1).Text = Label_FR_(e + iOffset).Text
                            End Try
                        Else
                            TextBox_Mass_B_sccm_(e - 1).Text = Label_FR_(e + iOffset).Text
                        End If
                    Else
                        TextBox_Mass_B_sccm_(e - 1).Text = Label_FR_(e + iOffset).Text
                    End If
                End If
            Next e


        End If

    End Sub

    ''' <summary>
    ''' Clears A's checkboxes 2–11 and leaves checkbox 1 as it is; the B handler does the same for
    ''' 13–22, leaving 12.
    ''' </summary>
    Private Sub Button_Clr_Checkboxes_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clr_Checkboxes_A.Click

        For i_clr As Integer = 2 To 11
            CheckBox_(i_clr).Checked = False
        Next i_clr
    End Sub

    Private Sub Button_Clr_Checkboxes_B_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clr_Checkboxes_B.Click

        For i_clr As Integer = 13 To 22
            CheckBox_(i_clr).Checked = False
        Next i_clr
    End Sub

    ''' <summary>
    ''' Enables or disables the controls of rows 1–11. Enable_B does the same for rows 12–22, which
    ''' is the same +11 layout that iOffset uses.
    ''' </summary>
    Sub Enable_A(ByVal b_what2do As Boolean)
        Dim iC As Integer
        For iC = 1 To 11

            CheckBox_(iC).Enabled = b_what2do
            Label_Compl_(iC).Enabled = b_what2do
            Label_ADC_(iC).Enabled = b_what2do
            Label_Vol_(iC).Enabled = b_what2do
            Label_Time_(iC).Enabled = b_what2do
            Label_FR_(iC).Enabled = b_what2do

        Next iC


    End Sub

    Sub Enable_B(ByVal b_what2do As Boolean)
        Dim iC As Integer
        For iC = 12 To 22

            CheckBox_(iC).Enabled = b_what2do
            Label_Compl_(iC).Enabled = b_what2do
            Label_ADC_(iC).Enabled = b_what2do
            Label_Vol_(iC).Enabled = b_what2do
            Label_Time_(iC).Enabled = b_what2do
            Label_FR_(iC).Enabled = b_what2do


        Next iC

    End Sub

    ''' <summary>
    ''' Raises A's POR by d_StepSize from the trackbar's current value, caps it at 1000, and sends
    ''' the result to the device. For example, a bar at 990 with a step of 25 gives 1015, which is
    ''' stored as 1000. Turning the ReCal button red marks that the flow calibration no longer
    ''' matches.
    ''' </summary>
    Private Sub Button_Por_A_Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Por_A_Up.Click

        Button_ReCal_Flow.ForeColor = Color.Red
        d_Por_A = TrackBar_Por_A.Value
        d_Por_A += d_StepSize
        If (d_Por_A > 1000.0) Then
            TrackBar_Por_A.Value = 1000
        Else
            TrackBar_Por_A.Value = d_Por_A
        End If

        ' Command 32 carries A's POR value and 34 carries B's. The value sent is the clamped
        ' trackbar value, not d_Por_A.
        Gi_Out_Command = 32
        Gs_OutData = FiveCharStr(TrackBar_Por_A.Value)
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/Button_Por_A_Up_Click")


    End Sub

    Private Sub Button_Por_B_Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Por_B_Up.Click

        Button_ReCal_Flow.ForeColor = Color.Red
        d_Por_B = TrackBar_Por_B.Value
        d_Por_B += d_StepSize

        If (d_Por_B > 1000.0) Then
            TrackBar_Por_B.Value = 1000
        Else
            TrackBar_Por_B.Value = d_Por_B
        End If

        Gi_Out_Command = 34
        Gs_OutData = FiveCharStr(TrackBar_Por_B.Value)
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/Button_Por_B_Up_Click")

    End Sub

    Private Sub Button_Por_A_Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Por_A_Down.Click

        Button_ReCal_Flow.ForeColor = Color.Red
        d_Por_A = TrackBar_Por_A.Value
        d_Por_A -= d_StepSize
        ' The downward steps stop at 200 instead of 1000, so every value sent lies between 200 and
        ' 1000.
        If (d_Por_A < 200.0) Then
            TrackBar_Por_A.Value = 200
        Else
            TrackBar_Por_A.Value = d_Por_A
        End If

        Gi_Out_Command = 32
        Gs_OutData = FiveCharStr(TrackBar_Por_A.Value)
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/Button_Por_A_Down_Click")


    End Sub

    Private Sub Button_Por_B_Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Por_B_Down.Click

        Button_ReCal_Flow.ForeColor = Color.Red

        d_Por_B = TrackBar_Por_B.Value
        d_Por_B -= d_StepSize

        If (d_Por_B < 200.0) Then
            TrackBar_Por_B.Value = 200
        Else
            TrackBar_Por_B.Value = d_Por_B
        End If

        Gi_Out_Command = 34
        Gs_OutData = FiveCharStr(TrackBar_Por_B.Value)
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/Button_Por_B_Down_Click")

    End Sub

    ''' <summary>
    ''' Returns the form to its idle state after a run. It parks the active side's POR at 300,
    ''' clears the side selection without wiping the results, re-enables both sides, zeroes the pump
    ''' bars, and arms the pump-off and pump-stop counters.
    ''' </summary>
    Sub Do_End_Test_Run()

        b_Yellow_Bar = False
        b_Measuring = False
        Panel_HL.Visible = False

        b_First_Time_Only = -1
        Button_Start.Enabled = True

        ' The checked side must be read here, before both radio buttons are cleared below.
        If RadioButton_A.Checked Then
            TrackBar_Por_A.Value = 300
            Call Control_Por_A()
        Else
            TrackBar_Por_B.Value = 300
            Call Control_Por_B()
        End If
        Panel_HL.Location = New Point(0, 67)

        ' This must be set before the unchecking, because unchecking raises the CheckedChanged
        ' handler that reads and clears the flag.
        b_Skip_Clear_Old = True
        RadioButton_A.Checked = False
        RadioButton_B.Checked = False

        Label_Progress.Text = "Done!"
        b_Panel_Done = True
        iPump_Off_Process = 4

        Button_Start.Visible = True


        Enable_A(True)
        Enable_B(True)

        ' The pump and POR labels are refreshed from the trackbars because setting a trackbar
        ' value here does not update its label.
        TrackBar_Pump_A.Value = 0
        TrackBar_Pump_B.Value = 0
        Label_Pump_A.Text = TrackBar_Pump_A.Value
        Label_Pump_B.Text = TrackBar_Pump_B.Value
        Label_Por_A.Text = TrackBar_Por_A.Value
        Label_Por_B.Text = TrackBar_Por_B.Value


        i_Turn_Off_Pumps = 5

    End Sub

    ''' <summary>
    ''' Acknowledges the red marker set by the POR buttons: it requests a redone flow calibration
    ''' and restores the button's colour.
    ''' </summary>
    Private Sub Button_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ReCal_Flow.Click

        b_Redo_Flow_Cal = True
        Button_ReCal_Flow.ForeColor = Color.Black


    End Sub

    ''' <summary>
    ''' Tries COM ports 1–128 at 115200 baud, 8 data bits, no parity and 1 stop bit. It returns the
    ''' first port whose incoming text contains "&gt;WTM_001", or 0 if no port answers.
    ''' </summary>
    Private Function Scan4Comport() As Integer

        Dim i_comport_found As Integer

        Dim b_Found_Comm As Boolean = False

        Dim i_dont_exceed As Integer
        Dim sReceived As String = ""
        Dim i_dont_check As Integer = 0
        ' Over serial, the port already assigned to Gi_XC6000_Comm_Port is skipped. Over TCP,
        ' i_dont_check stays 0, which no port number in 1–128 matches, so every port is tried.
        If (Not bTCP_Connection) Then i_dont_check = Gi_XC6000_Comm_Port
        For i_comport_found = 1 To 128
            If (i_comport_found <> i_dont_check) Then
                Try


                    mRS232.Open(i_comport_found, 115200, 8, Rs232.DataParity.Parity_None, Rs232.DataStopBit.StopBit_1, 1024)
                    ' The wait for each port ends only when the marker arrives or iSer_Timeout
                    ' reaches zero. This routine never lowers iSer_Timeout itself.
                    iSer_Timeout = 10
                    sReceived = sReceived & mRS232.InputStreamString
                    Do While (iSer_Timeout <> 0)
                        If (Gb_End) Then
                            End
                        End If
                        If (mRS232.InBufferCount > 0) Then
                            mRS232.Read(mRS232.InBufferCount)
                            sReceived = sReceived & mRS232.InputStreamString

                            If (InStr(sReceived, ">WTM_001") <> 0) Then
                                b_Found_Comm = True
                                Exit Do

                            End If


                        End If
                        ' DoEvents keeps the form responsive while the loop waits and lets other
                        ' events run, including any that change iSer_Timeout or Gb_End.
                        Application.DoEvents()
                    Loop
                    If (b_Found_Comm) Then
                        mRS232.Close()
                        Return i_comport_found
                    End If

                Catch ex As Exception
                End Try
                ' A port that fails to open throws into the empty Catch, and the scan simply moves
                ' on to the next number.
                mRS232.Close()
            End If
        Next

        Return 0

    End Function


End Class
