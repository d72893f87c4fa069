Option Strict Off
Option Explicit On

Partial Public Class Calibrations
	Inherits System.Windows.Forms.Form

	Private Sub Calibrations_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Any console type other than 1 gets the XC-30B title.
        If Gi_Console_Type = 1 Then Me.Text = "XC6000: Calibration | Screen 1 of 2" Else Me.Text = "XC-30B: Calibration | Screen 1 of 2"

        Label_Msg.Text = ""
		CheckBox_Restore_TC_Only.Checked = False

        ' Update_Local commits the pending DGM multiplier: it starts as the stored one, as
        ' Calibrations2 seeds it, so a save from this screen alone keeps it.
        Gd_DGM_Index_Multiplier_Temp = Gd_DGM_Index_Multiplier

		'  If you are debugging, skip the warning message and use your free will....
		If Gb_Console_Debug_Mode Then
			TextBox_Protect.Text = "enable"
			CheckBox_Reset_Exit.Checked = False
		End If

		'  This way all the buttons can be disabled at once and they also each call
		'    this Button_Click subroutine
		TC_Buttons = ControlArrayUtils.getControlArray(Me, "Button", "")
		' The point buttons index TextBox_TC from 1, one box per group of 11 buttons.
		TextBox_TC = ControlArrayUtils.getControlArray(Me, "TextBox_TC", "")

        '----------------------------
        '  Code for old Hardware calibration (CPU-A prior to version 91)
        ' If not, use the new calibration screen code
        '  Disable the calibration points for TC temp calibrations.

		If CInt(Gs_FirmwareVer) < 91 Then
            ' Firmware below 91 uses the old TC calibration and the point boxes are locked.
            ' Fill_in_Cal_Temps still fills them, and Validate_ still requires them to be
            ' ascending integers.
            Old_TC_Cal()
			TextBox_Calib_pt_1.Enabled = False
            TextBox_Calib_pt_2.Enabled = False
            TextBox_Calib_pt_3.Enabled = False
            TextBox_Calib_pt_4.Enabled = False
            TextBox_Calib_pt_5.Enabled = False
            TextBox_Calib_pt_6.Enabled = False
            TextBox_Calib_pt_7.Enabled = False
            TextBox_Calib_pt_8.Enabled = False
            TextBox_Calib_pt_9.Enabled = False
            TextBox_Calib_pt_10.Enabled = False
            TextBox_Calib_pt_11.Enabled = False
        End If
        '------------------------
        '  Loop through all the buttons and make an active-event call for the test RUN
		mButtons = ControlArrayUtils.getControlArray(Me, "Button", "")

		' Only indexes 1 to 88 are wired. That is 88 = 8 × 11 buttons, which matches the
		' 11-per-row grouping used in TC_Button_Click_Handler.
		For iLoop As Integer = 1 To 88
			AddHandler mButtons(iLoop).Click, AddressOf TC_Button_Click_Handler
		Next iLoop

		' TC_Cal_Pts is read from index 1 to 11, one entry per point box.
		Fill_in_Cal_Temps()

		' These labels copy the trackbar values once, at load.
		Label_Pump_A.Text = TrackBar_Pump_A.Value
		Label_Pump_B.Text = TrackBar_Pump_B.Value
		Label_Por_A.Text = TrackBar_Por_A.Value
		Label_Por_B.Text = TrackBar_Por_B.Value


        ' These five arrays are read by the same index from 0 to 10. Label i names row i for both
        ' channels, so they must stay aligned.
        mMF_Label = ControlArrayUtils.getControlArray(Me, "Label_MF_", "")
        mMF_A_ADC = ControlArrayUtils.getControlArray(Me, "TextBox_Mass_A_ADC_", "")
        ' The array named mMF_A_Sccm holds the "TextBox_Mass_A_sccm_" boxes. mMF_B_Sccm works the
        ' same way for channel B.
        mMF_A_Sccm = ControlArrayUtils.getControlArray(Me, "TextBox_Mass_A_sccm_", "")
        mMF_B_ADC = ControlArrayUtils.getControlArray(Me, "TextBox_Mass_B_ADC_", "")
        mMF_B_Sccm = ControlArrayUtils.getControlArray(Me, "TextBox_Mass_B_sccm_", "")

        ' Under Option Strict Off any nonzero value counts as True. In this file only this branch
        ' sets b_Enable, which the point buttons and Save both require.
        If Gi_Inbound(27) Then
            ' Inbound(27) = 1 --> LPM set to DEBUG LEVEL 2
            '-- If CPUA LPM in debug level 2,
            ' then allow calibrations.
            b_Enable = True
            Read_Only_Mode()
        End If

    End Sub

    Sub Fill_in_Cal_Temps()
        TextBox_Calib_pt_1.Text = TC_Cal_Pts(1)
        TextBox_Calib_pt_2.Text = TC_Cal_Pts(2)
        TextBox_Calib_pt_3.Text = TC_Cal_Pts(3)
        TextBox_Calib_pt_4.Text = TC_Cal_Pts(4)
        TextBox_Calib_pt_5.Text = TC_Cal_Pts(5)
        TextBox_Calib_pt_6.Text = TC_Cal_Pts(6)
        TextBox_Calib_pt_7.Text = TC_Cal_Pts(7)
        TextBox_Calib_pt_8.Text = TC_Cal_Pts(8)
        TextBox_Calib_pt_9.Text = TC_Cal_Pts(9)
        TextBox_Calib_pt_10.Text = TC_Cal_Pts(10)
        TextBox_Calib_pt_11.Text = TC_Cal_Pts(11)
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------'
    '           MODULE: XC6000 Calibrations
    '         FUNCTION: Private Sub TC_Button_Click_Handler(sender As Object, e As System.EventArgs)
    '           INPUTS: sender:  TC button clicked
    '                   e:       not much interest in these parameters
    '          PURPOSE: Copy the text box contents to the button's text value.
    '-----------------------------------------------------------------------------------------------------------------------'
    '  Created:  02/26/02
    'Revisions:
    '-----------------------------------------------------------------------------------------------------------------------'
    ' Overview:  When you click on one of the TC test #, copy the contents of the textbox ("current measured temp")
    '  into the button's text value.
    '-----------------------------------------------------------------------------------------------------------------------'
    Private Sub TC_Button_Click_Handler(ByVal sender As Object, ByVal e As System.EventArgs)
		Dim iButton As Integer

        ' Unless b_Enable was set at load, the point buttons keep their handlers but do nothing.
        If b_Enable = False Then Exit Sub

        ' The button number is the part of the control name after "Button", so this handler only
        ' works for controls named "Button" followed by digits.
        iButton = CInt(Microsoft.VisualBasic.Right(sender.name, Len(sender.name) - Len("Button")))
		iButton = iButton - 1

        ' Int floors the quotient, so each run of 11 buttons maps to one TextBox_TC entry. For
        ' example, Button11 gives 10/11 = 0.909, which floors to 0, so it uses TextBox_TC(1).
        ' Button12 gives 11/11 = 1, so it uses TextBox_TC(2). CInt rounds instead of flooring, so
        ' it would move Button7 to Button11 onto the next box.
        sender.text = TextBox_TC(Int(iButton / 11) + 1).Text

        NotSaved()
    End Sub

    '-----------------------------------------------------------------------------------------------------------------------'
    Function Validate_() As Boolean
        '-----------------------------------------------------------------------------------------------------------------------'
        Dim iTemp As Double
        Dim iCAL_Count() As Integer

        ' trim all the text
        TextBox_DGM_A_Gamma.Text = Trim(TextBox_DGM_A_Gamma.Text)
        TextBox_DGM_B_Gamma.Text = Trim(TextBox_DGM_B_Gamma.Text)

        ' Check the DGM Gamma Value for A and B - make sure that the entered value is within the range of 0.8 and 1.2
        ' Also don't let a user submit a new DGM Gamma value of 0 and make the DGM not reflect what the user
        ' sees on screen.
        If TextBox_DGM_A_Gamma.Text = "" Then
            MsgBox("The DGM_Gamma for A side cannot be blank.")
            Return False
        Else
            Try
                iTemp = CDbl(TextBox_DGM_A_Gamma.Text)

            Catch Excep As Exception
                MsgBox("The DGM_Gamma for A must be a number between 0.8 and 1.2")
                Return False
            End Try

            ' Both ends are inclusive: 0.8 and 1.2 are accepted.
            If (iTemp > 1.2) Or (iTemp < 0.8) Then
                MsgBox("The DGM_Gamma for A must be a number between 0.8 and 1.2")
                Return False
            End If

            ' Make sure that the User doesn't save a Gamma Value of 0
            If (iTemp = 0) Then
                MsgBox("The DGM_Gamma for A cannot be 0.")
                Return False
            End If
        End If

        If TextBox_DGM_B_Gamma.Text = "" Then
            MsgBox("The DGM_Gamma for B side cannot be blank.")
            Return False
        Else
            Try
                iTemp = CDbl(TextBox_DGM_B_Gamma.Text)

            Catch Excep As Exception
                MsgBox("The DGM_Gamma for B must be a number between 0.8 and 1.2")
                Return False
            End Try

            If (iTemp > 1.2) Or (iTemp < 0.8) Then
                MsgBox("The DGM_Gamma for B must be a number between 0.8 and 1.2")
                Return False
            End If

            ' Make sure that the User doesn't save a Gamma Value of 0
            If (iTemp = 0) Then
                MsgBox("The DGM_Gamma for B cannot be 0.")
                Return False
            End If
        End If

        ' Check the values for Vacuum A and B... Lo value cannot be greater than the Hi value
        If TextBox_Vac_A_Lo_inHg.Text = "" Then
            MsgBox("The Value for the Vacuum_A Lo cannot be blank.")
            Return False
        Else
            Try
                iTemp = CDbl(TextBox_Vac_A_Lo_inHg.Text)
            Catch Excep As Exception
                MsgBox("The Value for the Vacuum_A Lo must be a number (0-50)")
                Return False
            End Try

            ' Make sure the value is not > 50
            If (iTemp > 50) Then
                MsgBox("The Value for the Vacuum_A Lo must be less than 50")
                Return False
            End If

            ' Make sure the value isn't < 0
            If iTemp < 0 Then
                MsgBox("The Value for the Vacuum_A Lo cannot be less than 0.")
                Return False
            End If
        End If

        If TextBox_Vac_A_Hi_inHg.Text = "" Then
            MsgBox("The Value for the Vacuum_A Hi cannot be blank.")
            Return False
        Else
            Try
                iTemp = CDbl(TextBox_Vac_A_Hi_inHg.Text)
            Catch Excep As Exception
                MsgBox("The Value for the Vacuum_A Hi must be a number (0-50)")
                Return False
            End Try

            ' Make sure the value is not > 50
            If (iTemp > 50) Then
                MsgBox("The Value for the Vacuum_A Hi must be less than 50")
                Return False
            End If

            ' Make sure the value isn't < 0
            If iTemp < 0 Then
                MsgBox("The Value for the Vacuum_A Hi cannot be less than 0.")
                Return False
            End If
        End If

        ' Make sure that the Vacuum value for Hi isn't less than the Lo value.
        If CDbl(TextBox_Vac_A_Hi_inHg.Text) < CDbl(TextBox_Vac_A_Lo_inHg.Text) Then
            ' Both texts already parsed above, so converting them again here cannot throw.
            MsgBox("The Value for the Vacuum_A Hi cannot be less than Vacuum_A Lo.")
            Return False
        End If

        If TextBox_Vac_B_Lo_inHg.Text = "" Then
            MsgBox("The Value for the Vacuum_B Lo cannot be blank.")
            Return False
        Else
            Try
                iTemp = CDbl(TextBox_Vac_B_Lo_inHg.Text)
            Catch Excep As Exception
                MsgBox("The Value for the Vacuum_B Lo must be a number (0-50)")
                Return False
            End Try

            ' Make sure the value is not > 50
            If (iTemp > 50) Then
                MsgBox("The Value for the Vacuum_B Lo must be less than 50")
                Return False
            End If

            ' Make sure the value isn't < 0
            If iTemp < 0 Then
                MsgBox("The Value for the Vacuum_B Lo cannot be less than 0.")
                Return False
            End If
        End If

        If TextBox_Vac_B_Hi_inHg.Text = "" Then
            MsgBox("The Value for the Vacuum_B Hi cannot be blank.")
            Return False
        Else
            Try
                iTemp = CDbl(TextBox_Vac_B_Hi_inHg.Text)
            Catch Excep As Exception
                MsgBox("The Value for the Vacuum_B Hi must be a number (0-50)")
                Return False
            End Try

            ' Make sure the value is not > 50
            If (iTemp > 50) Then
                MsgBox("The Value for the Vacuum_B Hi must be less than 50")
                Return False
            End If

            ' Make sure the value isn't < 0
            If iTemp < 0 Then
                MsgBox("The Value for the Vacuum_B Hi cannot be less than 0.")
                Return False
            End If
        End If

        ' Make sure that the Vacuum value for Hi isn't less than the Lo value.
        If CDbl(TextBox_Vac_B_Hi_inHg.Text) < CDbl(TextBox_Vac_B_Lo_inHg.Text) Then
            MsgBox("The Value for the Vacuum_B Hi cannot be less than Vacuum_B Lo.")
            Return False
        End If

        Validate_ = True


        '  Make sure that each calibration point is all integers and that they are
        '  continuous.
        ' The loop below (looping through the 11 TC calibration points) checks
        ' to make sure that the calibration points are in ascending order.  This
        ' check makes sure that there are 2 calibration points - one hi and one low
        ' such that the hi point has a larger temp value than the low point.  This prohibits
        ' the user from entering calibration points that are in the wrong order.
        ReDim iCAL_Count(11)

        ' Each point is only checked for being a number here. The ascending check follows once all
        ' 11 have passed.
        If Not TC_Cal_Validation(TextBox_Calib_pt_1.Text, 1) Then
            Return False
        End If

        If Not TC_Cal_Validation(TextBox_Calib_pt_2.Text, 2) Then
            Return False
        End If

        If Not TC_Cal_Validation(TextBox_Calib_pt_3.Text, 3) Then
            Return False
        End If

        If Not TC_Cal_Validation(TextBox_Calib_pt_4.Text, 4) Then
            Return False
        End If

        If Not TC_Cal_Validation(TextBox_Calib_pt_5.Text, 5) Then
            Return False
        End If

        If Not TC_Cal_Validation(TextBox_Calib_pt_6.Text, 6) Then
            Return False
        End If

        If Not TC_Cal_Validation(TextBox_Calib_pt_7.Text, 7) Then
            Return False
        End If

        If Not TC_Cal_Validation(TextBox_Calib_pt_8.Text, 8) Then
            Return False
        End If

        If Not TC_Cal_Validation(TextBox_Calib_pt_9.Text, 9) Then
            Return False
        End If

        If Not TC_Cal_Validation(TextBox_Calib_pt_10.Text, 10) Then
            Return False
        End If

        If Not TC_Cal_Validation(TextBox_Calib_pt_11.Text, 11) Then
            Return False
        End If


        ' Determine if the calibration points are in ascending order.
        iCAL_Count(0) = CInt(TextBox_Calib_pt_1.Text)
        iCAL_Count(1) = CInt(TextBox_Calib_pt_2.Text)
        iCAL_Count(2) = CInt(TextBox_Calib_pt_3.Text)
        iCAL_Count(3) = CInt(TextBox_Calib_pt_4.Text)
        iCAL_Count(4) = CInt(TextBox_Calib_pt_5.Text)
        iCAL_Count(5) = CInt(TextBox_Calib_pt_6.Text)
        iCAL_Count(6) = CInt(TextBox_Calib_pt_7.Text)
        iCAL_Count(7) = CInt(TextBox_Calib_pt_8.Text)
        iCAL_Count(8) = CInt(TextBox_Calib_pt_9.Text)
        iCAL_Count(9) = CInt(TextBox_Calib_pt_10.Text)
        iCAL_Count(10) = CInt(TextBox_Calib_pt_11.Text)

        ' The order must be strictly ascending: two equal neighbouring points, such as 100 and
        ' 100, are rejected.
        For iLoop As Integer = 0 To 9
            If iCAL_Count(iLoop) >= iCAL_Count(iLoop + 1) Then
                MsgBox("The thermocouple calibration point #" & iLoop + 1 & " and #" & iLoop + 2 & " are not in ascending order.")
                Return False
            End If
        Next iLoop

        ' Make sure that the mass flow values for both A & B are present and
        ' are numbers and are in ascending order
        ' -+- Text Box is BLANK --ZZZ
        For iLoop As Integer = 0 To 10
            ' All 22 boxes are checked for blanks first, so a blank box is reported before any
            ' number-format error.
            If (Trim(mMF_A_ADC(iLoop).Text) = "") Or (Trim(mMF_A_Sccm(iLoop).Text) = "") Then
                MsgBox("Mass Flow value at '" & mMF_Label(iLoop).Text & "' [CH A] can't be blank.")
                Return False
            End If
        Next iLoop

        ' Text Box is BLANK --ZZZ
        For iLoop As Integer = 0 To 10
            If (Trim(mMF_B_ADC(iLoop).Text) = "") Or (Trim(mMF_B_Sccm(iLoop).Text) = "") Then
                MsgBox("Mass Flow value at '" & mMF_Label(iLoop).Text & "' [CH B] can't be blank.")
                Return False
            End If
        Next iLoop

        '  In ascending order?
        For iLoop As Integer = 0 To 9
            ' ADC and sccm values must each be strictly ascending across the 11 rows of a channel.
            ' A value that will not convert to Integer lands in the Catch.
            Try
                '  Try the value to see if it is an integer.
                If CInt(mMF_A_ADC(iLoop).Text) >= CInt(mMF_A_ADC(iLoop + 1).Text) Then
                    MsgBox("Mass Flow ADC value at '" & mMF_Label(iLoop).Text & "' [CH A] must be less than the next value.")
                    Return False
                End If
            Catch Except As Exception
                MsgBox("Mass Flow value at '" & mMF_Label(iLoop).Text & "' [CH A] is NOT a number.")
                Return False
            End Try

            Try                                                                                         '  Is the next value > than this value?
                If CInt(mMF_A_Sccm(iLoop).Text) >= CInt(mMF_A_Sccm(iLoop + 1).Text) Then
                    MsgBox("Mass Flow ADC value at '" & mMF_Label(iLoop).Text & "' [CH A]  must be less than the next value.")
                    Return False
                End If

            Catch Except As Exception
                MsgBox("Mass Flow value at '" & mMF_Label(iLoop).Text & "' [CH A] is NOT a number.")
                Return False
            End Try
        Next iLoop

        '  Is this value>= than the next value?
        For iLoop As Integer = 0 To 9
            Try
                '  Try the value to see if it is an integer.
                If CInt(mMF_B_ADC(iLoop).Text) >= CInt(mMF_B_ADC(iLoop + 1).Text) Then
                    MsgBox("Mass Flow ADC value at '" & mMF_Label(iLoop).Text & "' [CH B]  must be less than the next value.")
                    Return False
                End If
            Catch Except As Exception
                MsgBox("Mass Flow value at '" & mMF_Label(iLoop).Text & "' [CH B] is NOT a number.")
                Return False
            End Try

            Try                                                                                         '  Is the next value > than this value?
                If CInt(mMF_B_Sccm(iLoop).Text) >= CInt(mMF_B_Sccm(iLoop + 1).Text) Then
                    MsgBox("Mass Flow ADC value at '" & mMF_Label(iLoop).Text & "' [CH B]  must be less than the next value.")
                    Return False
                End If
            Catch Except As Exception
                MsgBox("Mass Flow value at '" & mMF_Label(iLoop).Text & "' [CH B] is NOT a number.")
                Return False
            End Try
        Next iLoop

        '  Everything looks OK so far...
        Return True

    End Function
    ''' <summary>
    ''' This checks only that the text converts to Integer. iNumber is used just to name the point
    ''' in the message.
    ''' </summary>
    Function TC_Cal_Validation(ByVal sTemp As String, ByVal iNumber As Integer) As Boolean

        Dim iTemp As Integer

        ' Determine if each Calibration point text box has an integer in it
        Try
            ' CInt also accepts decimal text and rounds it, so "12.5" passes and is later compared
            ' as 12.
            iTemp = CInt(sTemp)


        Catch Excep As Exception
            MsgBox("The thermocouple calibration point #" & iNumber & " is not a number.")
            Return False
        End Try

        Return True
    End Function
    Private Sub Button_Save_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Save.Click
        '-------------------------------------------------------------------------------
        '  Revisions:   03/24/02
        '-------------------------------------------------------------------------------
        If b_Enable = False Then Exit Sub

        If B_Delay(0) Then Exit Sub
        Dim oD As New Delay

        Dim sStatus As String
        Dim iLoop As Integer

        iLoop = 3

        '-----------------------------------------------
        If Validate_() = False Then Exit Sub

        ' Mechanical(False) and b_Saving are set before the first serial call, so no edits happen
        ' while the upload is in progress.
        Mechanical(False)

        '--- Added not to allow changes while saving cal
        b_Saving = True
        ' This runs after Validate_, so only values that passed the checks reach Update_Local.
        Update_Local()
        '-------------------------------------
        Label_Msg.Text = "Saving..."
        Set_CPU_to_Manual_Mode()
        oD.T100ms(3)

        ' The console is put in manual mode and the queue is waited on before the large-block
        ' request is sent.
        Queue_Wait2Send()
        '---------------------
        ' Force the console into a LARGEBLOCK waiting mode. Module_Communication subroutine, "Set_CPU_to_Accept_LargeBlock()"
        sStatus = moComm.Set_CPU_to_Accept_LargeBlock("Calibrations.vb/Button_Save_Click_1")
        ' A non-OK status is only shown and the sequence carries on. The same holds for the send
        ' and move calls below. A non-OK flash status ends the save.
        If sStatus = "OK" Then
        Else
            MsgBox(sStatus)
        End If
        '-----------------


        oD.T100ms(3)


        '  Hopefully, the console is setup to Accept a large block of data...
        Send_Cal_Values()

        '----------------------

        ' Call the Verify_LBlock_OK subroutine.  When the LPM software is put into a Large Block mode
        ' to receive a large number of serial bytes, it must return a status byte of 0.  Then the
        ' LPM code must return a second byte that is a checksum of all the serial data.
        ' If the checksum sums correctly then the return value when called from Verify_LBlock_OK will be
        ' "OK".  If a value other than 0 is returned to the LPM software or if the checksums don't sum up
        ' correctly Verify_LBlock_OK will report an error and immediately exit.
        ' NOTE:  There is an Open_Errfile subroutine that is called at application startup and if an error
        ' is detected at this point a .trc file will be written at the software directory level and an
        ' error screen will be displayed.
        ' NOTE: Setup_RS232 subroutine in mod_Comm REQUIRES  system parameters to be PRE-set ***BEFORE***
        ' calling the LBlock subroutine.
        '  The EXE program will receive from the CPUA software:  "RKO interrupt mask" reset OK
        sStatus = moComm.Verify_LBlock_OK("Calibrations.vb/Button_Save_Click_2")
        If sStatus = "OK" Then
        Else
            MsgBox(sStatus)
        End If

        ' Check the checksum return - Verify_LBlock_OK routine puts the checksum in Inbound(REPLY_DATA)
        If Gs_Inbound_Reply_Data <> "00000" Then
            Gs_Error_LastSender = "Checksum should be 0, but came back as " & Gs_Inbound_Reply_Data
            ErrorScreen("Unable to send LargeBlock data to CPU: Checksum Failure")
            b_Saving = False
            NotSaved()
            Set_CPU_to_Auto_Mode()
            Mechanical(True)
            Exit Sub
        End If
        oD.T100ms(3)

        '-----------------------------------------
        ' Move the large block transmission from the Incoming 20K buffer to the CPUs
        ' SDRAM.

        Gs_Inbound_Reply_Data = ""
        ' The reply field is cleared just above, so the "00000" left by the checksum step cannot
        ' pass the check that follows this move.
        sStatus = moComm.Move_Large_Block_2_Calib("Calibration/Button_Save_Click_3")
        If sStatus = "OK" Then
        Else
            MsgBox(sStatus)
        End If

        ' If checksum routine failed, jump out
        If Gs_Inbound_Reply_Data <> "00000" Then
            Gs_Error_LastSender = "Unable to move uploaded data to SDRAM location"
            ErrorScreen("Unable to send LargeBlock data to CPU: (see below)")
            b_Saving = False
            NotSaved()
            Set_CPU_to_Auto_Mode()
            Mechanical(True)
            Exit Sub
        End If


        '-------------------------------------------
        ' FLASH
        ' Write data into the FLASH chips
        oD.T100ms(3)

        ' Clear the message queue clear-to-send flag
        Gb_Message_Queue_CTS = False

        sStatus = moComm.Save_Calibrated_2_Flash("Calibrations.vb/Button_Save_Click_4")
        If sStatus = "OK" Then
        Else
            MsgBox(sStatus)
            b_Saving = False
            NotSaved()
            Set_CPU_to_Auto_Mode()
            Mechanical(True)
            Exit Sub
        End If

        Label_Msg.ForeColor = System.Drawing.Color.LimeGreen
        ' "Saved" is shown only when Save_Calibrated_2_Flash returned "OK", because a non-OK
        ' status leaves the routine above.
        Label_Msg.Text = "Saved"

        ' The changed flag is cleared only after the flash call has returned.
        Gb_Calibaration_Changed = False

        Set_CPU_to_Auto_Mode()

        ' The serial numbers are copied without any checks. Only the gamma values were validated
        ' above.
        Gs_Console_Serial_Number = Trim(TextBox_Console_SN.Text)
        Gs_DGM_A_Serial_Number = Trim(TextBox_DGM_A_SN.Text)
        Gs_DGM_B_Serial_Number = Trim(TextBox_DGM_B_SN.Text)

        Gs_DGM_A_Gamma = Trim(TextBox_DGM_A_Gamma.Text)
        Gs_DGM_B_Gamma = Trim(TextBox_DGM_B_Gamma.Text)

        b_Saving = False
        oD = Nothing
        ' This line is reached only when both reply checks and the flash write passed. The early
        ' exits above clear b_Saving, restore auto mode and make this call themselves.
        Mechanical(True)
    End Sub
End Class
