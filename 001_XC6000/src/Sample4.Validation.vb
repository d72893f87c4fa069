' Checks and stores the alarm settings page of a multi-page profile editor built on a Windows
' Forms form. Validate_Alarm_Screen goes through the alarm groups in a fixed order. It trims each
' text box in place and range-checks it for the current unit system. Once a group passes, it joins
' that group's fields into one comma-terminated string in Gs_Profile slots 42 to 50, always in
' inches and °F. Sample4_Load reads the same slots back with Get_Member and converts to
' centimetres and °C when metric is selected, so the field order must match on both sides. The
' navigation buttons validate, call SaveInfo and then open the next or previous page modally or
' simply close.
Option Explicit On

Imports System.io
Imports System.Math
Imports VB = Microsoft.VisualBasic

Partial Public Class Sample4
    Inherits System.Windows.Forms.Form

    '********************************************************
    'ROUTINE: Validate_Alarm_Screen
    'USE: Verify input of alarm settings.
    'INPUT: Global Values.
    'RETURN: False if invalid.
    '********************************************************
    Public Function Validate_Alarm_Screen() As Boolean

        ' Scratch integer reused by every check. The function stops at the first failure:
        ' ErrorScreen is shown and False returned. Slots for groups already passed in this call
        ' have been rewritten, while slots for later groups keep their old text.
        Dim idummy As Integer

        '***************************
        'FLOW CONFIGURATION
        '***************************
        TextBox_Flow_Tol.Text = Trim(TextBox_Flow_Tol.Text)
        ' Trim writes back into the control, so the text stored in the profile carries no
        ' surrounding spaces. CInt is reached only after Is_an_Int has accepted the text.
        If Is_an_Int(TextBox_Flow_Tol.Text) = True Then
            idummy = CInt(TextBox_Flow_Tol.Text)
            ' Flow tolerance accepts 5 through 25 inclusive: 25 passes, 26 fails this test and 4
            ' fails the next one.
            If idummy > 25 Then
                ErrorScreen("Proportional/Constant Flow Tolerance: must be less than or equal to 25.")
                Return (False)
            End If
            If idummy < 5 Then
                ErrorScreen("Proportional/Constant Flow Tolerance: cannot be less than 5.")
                Return (False)
            End If
        Else
            ErrorScreen("Proportional/Constant Flow Tolerance: must be a whole number (no decimal).")
            Return (False)
        End If
        TextBox_Flow_Delay.Text = Trim(TextBox_Flow_Delay.Text)
        ' Delay and reset fields here and in every later group accept 0 through 3600 inclusive.
        ' The lower test rejects only negatives, so 0 passes and 3601 fails.
        If Is_an_Int(TextBox_Flow_Delay.Text) = True Then
            idummy = CInt(TextBox_Flow_Delay.Text)
            If idummy < 0 Then
                ErrorScreen("Proportional/Constant Flow DELAY: must be > 0.")
                Return (False)
            End If
            If idummy > 3600 Then
                ErrorScreen("Proportional/Constant Flow DELAY: must not exceed " & 3600)
                Return (False)
            End If
        Else
            ErrorScreen("Proportional/Constant Flow DELAY: must be a whole number (no decimal).")
            Return (False)
        End If
        TextBox_Flow_Reset.Text = Trim(TextBox_Flow_Reset.Text)
        If Is_an_Int(TextBox_Flow_Reset.Text) = True Then
            idummy = CInt(TextBox_Flow_Reset.Text)
            If idummy < 0 Then
                ErrorScreen("Proportional/Constant Flow RESET: must be > 0.")
                Return (False)
            End If
            If idummy > 3600 Then
                ErrorScreen("Proportional/Constant Flow RESET: must not exceed " & 3600)
                Return (False)
            End If
        Else
            ErrorScreen("Proportional/Constant Flow RESET: must be a whole number (no decimal).")
            Return (False)
        End If
        ' Slot 42 layout is tolerance, delay, reset, action, each followed by a comma.
        ' Sample4_Load reads them back as members 1 to 4. The action text is copied from the combo
        ' box without any check.
        Gs_Profile(42) = TextBox_Flow_Tol.Text & "," & TextBox_Flow_Delay.Text & "," & TextBox_Flow_Reset.Text & "," & ComboBox_Flow_Action.Text & ","

        '***************************
        'VACCUM LEVEL
        '***************************
        TextBox_Vac_Hi.Text = Trim(TextBox_Vac_Hi.Text)
        If Is_an_Int(TextBox_Vac_Hi.Text) = True Then
            idummy = CInt(TextBox_Vac_Hi.Text)
            ' Vacuum bounds depend on the unit flag: 5 to 25 inches, or 12 to 63 cm, both
            ' inclusive. The number is checked as entered, before any conversion.
            If Gb_English_Unit = True Then
                If idummy > 25 Then
                    ErrorScreen("High Vacuum Level: must be less than 25 in.")
                    Return (False)
                End If
                If idummy < 5 Then
                    ErrorScreen("High Vacuum Level: must be more than 5 in.")
                    Return (False)
                End If
            Else
                If idummy > 63 Then
                    ErrorScreen("High Vacuum Level: must be less than 63 cm.")
                    Return (False)
                End If
                If idummy < 12 Then
                    ErrorScreen("High Vacuum Level: must be more than 12 cm")
                    Return (False)
                End If
            End If
        Else
            ErrorScreen("High Vacuum Level: must be a whole number (no decimal).")
            Return (False)
        End If
        TextBox_Vac_Delay.Text = Trim(TextBox_Vac_Delay.Text)
        If Is_an_Int(TextBox_Vac_Delay.Text) = True Then
            idummy = CInt(TextBox_Vac_Delay.Text)
            If idummy < 0 Then
                ErrorScreen("High Vacuum Level DELAY: must be > 0.")
                Return (False)
            End If
            If idummy > 3600 Then
                ErrorScreen("High Vacuum Level DELAY: must not exceed " & 3600)
                Return (False)
            End If
        Else
            ErrorScreen("High Vacuum Level DELAY: must be a whole number (no decimal).")
            Return (False)
        End If
        TextBox_Vac_Reset.Text = Trim(TextBox_Vac_Reset.Text)
        If Is_an_Int(TextBox_Vac_Reset.Text) = True Then
            idummy = CInt(TextBox_Vac_Reset.Text)
            If idummy < 0 Then
                ErrorScreen("High Vacuum Level RESET: must be > 0.")
                Return (False)
            End If
            If idummy > 3600 Then
                ErrorScreen("High Vacuum Level RESET: must not exceed " & 3600)
                Return (False)
            End If
        Else
            ErrorScreen("High Vacuum Level RESET: must be a whole number (no decimal).")
            Return (False)
        End If
        ' Slot 43 holds inches whatever the unit flag, so only the first member differs between
        ' the branches. A profile saved under one unit system is shown converted under the other.
        If Gb_English_Unit = True Then
            Gs_Profile(43) = TextBox_Vac_Hi.Text & "," & TextBox_Vac_Delay.Text & "," & TextBox_Vac_Reset.Text & "," & ComboBox_Vac_Action.Text & ","
        Else
            ' The metric value goes through Conv_cm2in and gains 0.5 before Format4Two, so
            ' Sample4_Load can take Int of it to get the half-up rounded inch.
            Gs_Profile(43) = Format4Two(Conv_cm2in(CDbl(TextBox_Vac_Hi.Text)) + 0.5) & "," & TextBox_Vac_Delay.Text & "," & TextBox_Vac_Reset.Text & "," & ComboBox_Vac_Action.Text & ","
        End If
        '***************************
        'MODBUS
        '***************************
        TextBox_Modbus.Text = Trim(TextBox_Modbus.Text)
        ' Modbus idle delay and its reset use the 0 to 3600 range. Slot 44 has no tolerance
        ' member, so it carries three fields where slots 42 and 43 carry four.
        If Is_an_Int(TextBox_Modbus.Text) = True Then
            idummy = CInt(TextBox_Modbus.Text)
            If idummy > 3600 Then
                ErrorScreen("Modbus Idle Delay: must not exceed " & 3600)
                Return (False)
            End If
            If idummy < 0 Then
                ErrorScreen("Modbus Idle Delay: must be > 0.")
                Return (False)
            End If
        Else
            ErrorScreen("Modbus Idle Delay: must be a whole number (no decimal).")
            Return (False)
        End If
        TextBox_Modbus_Reset.Text = Trim(TextBox_Modbus_Reset.Text)
        If Is_an_Int(TextBox_Modbus_Reset.Text) = True Then
            idummy = CInt(TextBox_Modbus_Reset.Text)
            If idummy < 0 Then
                ErrorScreen("Modbus Idle Delay RESET: must be > 0.")
                Return (False)
            End If
            If idummy > 3600 Then
                ErrorScreen("Modbus Idle Delay RESET: must not exceed " & 3600)
                Return (False)
            End If
        Else
            ErrorScreen("Modbus Idle Delay RESET: must be a whole number (no decimal).")
            Return (False)
        End If
        ' Member order delay, reset, action matches Get_Member positions 1 to 3 in Sample4_Load.
        Gs_Profile(44) = TextBox_Modbus.Text & "," & TextBox_Modbus_Reset.Text & "," & ComboBox_Modbus_Action.Text & ","

        '***************************
        'EXTERNAL FLOW
        '***************************

        TextBox_Ext_Flow_Delay.Text = Trim(TextBox_Ext_Flow_Delay.Text)
        ' External flow has only a delay and a reset, so slot 45 uses the same three-member layout
        ' as slot 44.
        If Is_an_Int(TextBox_Ext_Flow_Delay.Text) = True Then
            idummy = CInt(TextBox_Ext_Flow_Delay.Text)
            If idummy < 0 Then
                ErrorScreen("External Flow - Current-loop DELAY: must be > 0.")
                Return (False)
            End If
            If idummy > 3600 Then
                ErrorScreen("External Flow - Current-loop DELAY: must not exceed " & 3600)
                Return (False)
            End If
        Else
            ErrorScreen("External Flow - Current-loop DELAY: must be a whole number (no decimal).")
            Return (False)
        End If
        TextBox_Ext_Flow_Reset.Text = Trim(TextBox_Ext_Flow_Reset.Text)
        If Is_an_Int(TextBox_Ext_Flow_Reset.Text) = True Then
            idummy = CInt(TextBox_Ext_Flow_Reset.Text)
            If idummy < 0 Then
                ErrorScreen("External Flow - Current-loop RESET: must be > 0.")
                Return (False)
            End If
            If idummy > 3600 Then
                ErrorScreen("External Flow - Current-loop RESET: must not exceed " & 3600)
                Return (False)
            End If
        Else
            ErrorScreen("External Flow - Current-loop RESET: must be a whole number (no decimal).")
            Return (False)
        End If
        Gs_Profile(45) = TextBox_Ext_Flow_Delay.Text & "," & TextBox_Ext_Flow_Reset.Text & "," & ComboBox_Ext_Flow_Action.Text & ","

        '***************************
        'TRAP PROBE
        '******************************
        If Is_an_Int(TextBox_Trap_Probe_Tol.Text) = True Then
            idummy = CInt(TextBox_Trap_Probe_Tol.Text)
            ' Trap/probe tolerance bounds are 10 to 100 in °F, or 5 to 55 in °C, inclusive on both
            ' ends.
            If Gb_English_Unit = True Then
                If idummy < 10 Then
                    ErrorScreen("Thermocouples Trap and Probe Valid Range: must be > 10 F.")
                    Return (False)
                End If
                If idummy > 100 Then
                    ErrorScreen("Thermocouples Trap and Probe Valid Range: must not exceed 99 F.")
                    Return (False)
                End If
            Else
                If idummy < 5 Then
                    ErrorScreen("Thermocouples Trap and Probe Valid Range: must be > 5 C.")
                    Return (False)
                End If
                If idummy > 55 Then
                    ErrorScreen("Thermocouples Trap and Probe Valid Range: must not exceed 55 C.")
                    Return (False)
                End If
            End If
        Else
            ErrorScreen("Thermocouples Trap and Probe Valid Range: must be a whole number (no decimal).")
            Return (False)
        End If
        If Gb_English_Unit = True Then
            Try
                Gs_Profile(46) = TextBox_Trap_Probe_Tol.Text

            Catch ex As Exception
                Gs_Profile(46) = CStr(25)
            End Try
        Else
            Try
                Gs_Profile(46) = CStr(CDbl(TextBox_Trap_Probe_Tol.Text) * 9 / 5 + 0.5)
            Catch ex As Exception
                Gs_Profile(46) = CStr(4)
            End Try
        End If
        TextBox_Trap_Probe_Delay.Text = Trim(TextBox_Trap_Probe_Delay.Text)
        If Is_an_Int(TextBox_Trap_Probe_Delay.Text) = True Then
            idummy = CInt(TextBox_Trap_Probe_Delay.Text)
            If idummy < 0 Then
                ErrorScreen("Thermocouples Trap and Probe DELAY: must be > 0.")
                Return (False)
            End If
            If idummy > 3600 Then
                ErrorScreen("Thermocouples Trap and Probe DELAY: must not exceed " & 3600)
                Return (False)
            End If
        Else
            ErrorScreen("Thermocouples Trap and Probe DELAY: must be a whole number (no decimal).")
            Return (False)
        End If
        TextBox_Trap_Probe_Reset.Text = Trim(TextBox_Trap_Probe_Reset.Text)
        If Is_an_Int(TextBox_Trap_Probe_Reset.Text) = True Then
            idummy = CInt(TextBox_Trap_Probe_Reset.Text)
            If idummy < 0 Then
                ErrorScreen("Thermocouples Trap and Probe RESET: must be > 0.")
                Return (False)
            End If
            If idummy > 3600 Then
                ErrorScreen("Thermocouples Trap and Probe RESET: must not exceed " & 3600)
                Return (False)
            End If
        Else
            ErrorScreen("Thermocouples Trap and Probe RESET: must be a whole number (no decimal).")
            Return (False)
        End If
        If Gb_English_Unit = True Then
            ' Slot 46 layout is tolerance, delay, reset, action. The English tolerance is stored
            ' as typed.
            Gs_Profile(46) = TextBox_Trap_Probe_Tol.Text & "," & TextBox_Trap_Probe_Delay.Text & "," & TextBox_Trap_Probe_Reset.Text & "," & ComboBox_Trap_Probe_Action.Text & ","
        Else
            ' A metric tolerance is a temperature width, so it is scaled by 9/5 with no 32 offset
            ' and rounded half up by adding 0.5 before Int. For example, 7 °C gives 12.6 + 0.5 =
            ' 13.1, stored as 13, and 55 °C gives 99.5, stored as 99.
            Gs_Profile(46) = Int(CDbl(TextBox_Trap_Probe_Tol.Text) * 9 / 5 + 0.5) & "," & TextBox_Trap_Probe_Delay.Text & "," & TextBox_Trap_Probe_Reset.Text & "," & ComboBox_Trap_Probe_Action.Text & ","
        End If
        '**************************
        'CHILLER
        '****************************
        If Is_an_Int(TextBox_Chiller_Tol.Text) = True Then
            idummy = CInt(TextBox_Chiller_Tol.Text)
            ' Chiller tolerance accepts 1 to 10 in °F, or 1 to 6 in °C, inclusive.
            If Gb_English_Unit = True Then
                If idummy < 1 Then
                    ErrorScreen("Thermocouples Chiller Valid Range: must be > 1 F.")
                    Return (False)
                End If
                If idummy > 10 Then
                    ErrorScreen("Thermocouples Chiller Valid Range: must not exceed 10 F.")
                    Return (False)
                End If
            Else
                If idummy < 1 Then
                    ErrorScreen("Thermocouples Chiller Valid Range: must be > 1 C.")
                    Return (False)
                End If
                If idummy > 6 Then
                    ErrorScreen("Thermocouples Chiller Valid Range: must not exceed 6 C.")
                    Return (False)
                End If
            End If
        Else
            ErrorScreen("Thermocouples Chiller Valid Range: must be a whole number (no decimal).")
            Return (False)
        End If
        TextBox_Chiller_Delay.Text = Trim(TextBox_Chiller_Delay.Text)
        If Is_an_Int(TextBox_Chiller_Delay.Text) = True Then
            idummy = CInt(TextBox_Chiller_Delay.Text)
            If idummy < 0 Then
                ErrorScreen("Thermocouples Chiller DELAY: must be > 0.")
                Return (False)
            End If
            If idummy > 3600 Then
                ErrorScreen("Thermocouples Chiller DELAY: must not exceed " & 3600)
                Return (False)
            End If
        Else
            ErrorScreen("Thermocouples Chiller DELAY: must be a whole number (no decimal).")
            Return (False)
        End If
        TextBox_Chiller_Reset.Text = Trim(TextBox_Chiller_Reset.Text)
        If Is_an_Int(TextBox_Chiller_Reset.Text) = True Then
            idummy = CInt(TextBox_Chiller_Reset.Text)
            If idummy < 0 Then
                ErrorScreen("Thermocouples Chiller RESET: must be > 0.")
                Return (False)
            End If
            If idummy > 3600 Then
                ErrorScreen("Thermocouples Chiller RESET: must not exceed " & 3600)
                Return (False)
            End If
        Else
            ErrorScreen("Thermocouples Chiller RESET: must be a whole number (no decimal).")
            Return (False)
        End If
        If Gb_English_Unit = True Then
            Gs_Profile(47) = TextBox_Chiller_Tol.Text & "," & TextBox_Chiller_Delay.Text & "," & TextBox_Chiller_Reset.Text & "," & ComboBox_Chiller_Action.Text & ","
        Else
            ' Uses the same width conversion as the trap/probe tolerance. 6 °C gives 10.8 + 0.5 =
            ' 11.3, stored as 11, and Sample4_Load turns 11 back into Int(6.11 + 0.5) = 6, so a
            ' valid metric value survives a save and reload.
            Gs_Profile(47) = Int(CDbl(TextBox_Chiller_Tol.Text) * 9 / 5 + 0.5) & "," & TextBox_Chiller_Delay.Text & "," & TextBox_Chiller_Reset.Text & "," & ComboBox_Chiller_Action.Text & ","
        End If

        '***************************
        'SAMPLE LINE 
        '***************************
        TextBox_Aux_Lo.Text = Trim(TextBox_Aux_Lo.Text)
        If Is_an_Int(TextBox_Aux_Lo.Text) = True Then
            idummy = CInt(TextBox_Aux_Lo.Text)
            ' Sample line low accepts 200 to 500 °F or 90 to 260 °C. These are absolute
            ' temperatures, unlike the tolerance widths above.
            If Gb_English_Unit = True Then
                If idummy < 200 Then
                    ErrorScreen("Thermocouples Sample Line LOW: must be > 200 F.")
                    Return (False)
                End If
                If idummy > 500 Then
                    ErrorScreen("Thermocouples Sample Line LOW: must not exceed 500 F.")
                    Return (False)
                End If
            Else
                If idummy < 90 Then
                    ErrorScreen("Thermocouples Sample Line LOW: must at least 90 C.")
                    Return (False)
                End If
                If idummy > 260 Then
                    ErrorScreen("Thermocouples Sample Line LOW: must not exceed 260 C.")
                    Return (False)
                End If
            End If
        Else
            ErrorScreen("Thermocouples Sample Line LOW: must be a whole number (no decimal).")
            Return (False)
        End If
        TextBox_Aux_Hi.Text = Trim(TextBox_Aux_Hi.Text)
        If Is_an_Int(TextBox_Aux_Hi.Text) = True Then
            idummy = CInt(TextBox_Aux_Hi.Text)
            ' Sample line high accepts 200 to 500 °F or 91 to 261 °C, inclusive.
            If Gb_English_Unit = True Then
                If idummy < 200 Then
                    ErrorScreen("Thermocouples Sample Line HIGH: must be at least 200 F.")
                    Return (False)
                End If
                If idummy > 500 Then
                    ErrorScreen("Thermocouples Sample Line HIGH: must not exceed 500 F.")
                    Return (False)
                End If
            Else
                If idummy < 91 Then
                    ErrorScreen("Thermocouples Sample Line HIGH: must be at least 91 C.")
                    Return (False)
                End If
                If idummy > 261 Then
                    ErrorScreen("Thermocouples Sample Line HIGH: must not exceed 261 C.")
                    Return (False)
                End If
            End If
        Else
            ErrorScreen("Thermocouples Sample Line HIGH: must be a whole number (no decimal).")
            Return (False)
        End If

        ' Both texts have already passed Is_an_Int, so CInt works on checked values. A high below
        ' the low gets its own message; equal or close values fall through to the spacing test.
        If CInt(TextBox_Aux_Hi.Text) < CInt(TextBox_Aux_Lo.Text) Then
            ErrorScreen("Thermocouples Sample_Line_HIGH must be grater than Sample_Line_LOW.")
            Return (False)
        End If

        ' Spacing is checked in the entered unit. Low 220 and high 235 differ by 15 and fail,
        ' while 220 and 240 pass. In metric the same 20 means 20 °C.
        If (CInt(TextBox_Aux_Hi.Text) - CInt(TextBox_Aux_Lo.Text)) < 20 Then
            ErrorScreen("Thermocouples: Sample_Line_HIGH and Sample_Line_LOW must be seperated by at least 20.")
            Return (False)
        End If

        TextBox_Aux_Delay.Text = Trim(TextBox_Aux_Delay.Text)
        If Is_an_Int(TextBox_Aux_Delay.Text) = True Then
            idummy = CInt(TextBox_Aux_Delay.Text)
            If idummy < 0 Then
                ErrorScreen("Thermocouples Sample_Line DELAY: must be > 0.")
                Return (False)
            End If
            If idummy > 3600 Then
                ErrorScreen("Thermocouples Sample_Line DELAY: must not exceed " & 3600)
                Return (False)
            End If
        Else
            ErrorScreen("Thermocouples Sample_Line DELAY: must be a whole number (no decimal).")
            Return (False)
        End If
        TextBox_Aux_Reset.Text = Trim(TextBox_Aux_Reset.Text)
        If Is_an_Int(TextBox_Aux_Reset.Text) = True Then
            idummy = CInt(TextBox_Aux_Reset.Text)
            If idummy < 0 Then
                ErrorScreen("Thermocouples Sample_Line RESET: must be > 0.")
                Return (False)
            End If
            If idummy > 3600 Then
                ErrorScreen("Thermocouples Sample_Line RESET: must not exceed " & 3600)
                Return (False)
            End If
        Else
            ErrorScreen("Thermocouples Sample_Line RESET: must be a whole number (no decimal).")
            Return (False)
        End If
        ' Slot 48 has five members (low, high, delay, reset, action), the only group with two
        ' temperatures.
        If Gb_English_Unit = True Then
            Gs_Profile(48) = TextBox_Aux_Lo.Text & "," & TextBox_Aux_Hi.Text & "," & TextBox_Aux_Delay.Text & "," & TextBox_Aux_Reset.Text & "," & ComboBox_Aux_Action.Text & ","
        Else
            ' Metric low and high are absolute temperatures, so they go through Conv_C2F instead
            ' of the 9/5 width scaling used for slots 46 and 47. Each gains 0.5 before Format4Two.
            Gs_Profile(48) = Format4Two(Conv_C2F(CDbl(TextBox_Aux_Lo.Text)) + 0.5) & "," & Format4Two(Conv_C2F(CDbl(TextBox_Aux_Hi.Text)) + 0.5) & "," & TextBox_Aux_Delay.Text & "," & TextBox_Aux_Reset.Text & "," & ComboBox_Aux_Action.Text & ","
        End If
        '*****************************
        'ALARM DELAY  (global var)
        '*****************************
        TextBox_Alarm_Delay.Text = Trim(TextBox_Alarm_Delay.Text)
        If Is_an_Int(TextBox_Alarm_Delay.Text) = True Then
            idummy = CInt(TextBox_Alarm_Delay.Text)
            ' Alarm delay has a higher floor than the other delays: 60 through 3600 inclusive, so
            ' 59 is rejected.
            If idummy < 60 Then
                ErrorScreen("Alarm Delay (Startup/Resume): must be 60 - 3600 seconds.")
                Return (False)
            End If
            If idummy > 3600 Then
                ErrorScreen("Alarm Delay: must not exceed 3600.")
                Return (False)
            End If
        Else
            ErrorScreen("Alarm Delay: must be a whole number (no decimal).")
            Return (False)
        End If
        ' Slot 49 holds only this value and its trailing comma, with no action member.
        Gs_Profile(49) = TextBox_Alarm_Delay.Text & ","

        '*****************************
        'RETURNED FROM POWER FAILURE
        '*****************************

        TextBox_Returned_Reset.Text = Trim(TextBox_Returned_Reset.Text)
        ' The power-failure reset uses the 0 to 3600 range, and slot 50 stores it together with
        ' its action.
        If Is_an_Int(TextBox_Returned_Reset.Text) = True Then
            idummy = CInt(TextBox_Returned_Reset.Text)
            If idummy > 3600 Then
                ErrorScreen("Returned From Power Failure RESET: must not exceed " & 3600)
                Return (False)
            End If
            If idummy < 0 Then
                ErrorScreen("Returned From Power Failure RESET: must be > 0.")
                Return (False)
            End If
        Else
            ErrorScreen("Returned From Power Failure RESET: must be a whole number (no decimal).")
            Return (False)
        End If
        Gs_Profile(50) = TextBox_Returned_Reset.Text & "," & ComboBox_Returned_Action.Text & ","

        ' Reached only when every group has passed, so all of slots 42 to 50 now hold values taken
        ' from the current controls.
        Return (True)

    End Function

    ''' <summary>
    ''' When B_Delay(0) is true the click is ignored. A failed check leaves the page open with the
    ''' error shown. On success the profile is cleaned by SaveInfo and this form is disposed without
    ''' opening another page.
    ''' </summary>
    Private Sub Button_MainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MainMenu.Click
        If B_Delay(0) Then Exit Sub
        If Validate_Alarm_Screen() = True Then
            SaveInfo()
            Dispose(True)
        End If
    End Sub

    ''' <summary>
    ''' Sets all eight alarm action combo boxes to DISABLE. Only the controls change; the profile
    ''' gets the new text the next time Validate_Alarm_Screen succeeds.
    ''' </summary>
    Public Sub Alarm_Disable_All()

        ComboBox_Flow_Action.Text = "DISABLE"
        ComboBox_Vac_Action.Text = "DISABLE"
        ComboBox_Modbus_Action.Text = "DISABLE"
        ComboBox_Ext_Flow_Action.Text = "DISABLE"
        ComboBox_Trap_Probe_Action.Text = "DISABLE"
        ComboBox_Chiller_Action.Text = "DISABLE"
        ComboBox_Aux_Action.Text = "DISABLE"
        ComboBox_Returned_Action.Text = "DISABLE"

    End Sub

    ''' <summary>
    ''' Disables five of the actions and leaves vacuum, trap/probe and chiller as they are.
    ''' Sample4_Load calls this for console type 2 after filling the controls from the profile, so
    ''' those five stored actions are overridden on screen each time the page opens.
    ''' </summary>
    Public Sub Alarm_Disable_For_30B()

        ComboBox_Flow_Action.Text = "DISABLE"
        ComboBox_Modbus_Action.Text = "DISABLE"
        ComboBox_Ext_Flow_Action.Text = "DISABLE"
        ComboBox_Aux_Action.Text = "DISABLE"
        ComboBox_Returned_Action.Text = "DISABLE"

    End Sub

    ''' <summary>
    ''' Nothing is written to the profile here; the DISABLE texts are stored only when a navigation
    ''' button's validation succeeds.
    ''' </summary>
    Private Sub Button_Disable_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Disable_All.Click

        Alarm_Disable_All()

    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        If B_Delay(0) Then Exit Sub
        ' A failed check keeps this page open; a good one has already stored slots 42 to 50.
        If Validate_Alarm_Screen() = False Then Exit Sub
        SaveInfo()
        ' Hide comes before ShowDialog so only the next page is visible. ShowDialog blocks until
        ' that page closes, and only then is this form disposed.
        Dim NewForm As New XC6000.Sample5
        NewForm.StartPosition = FormStartPosition.CenterScreen
        Me.Hide()
        NewForm.ShowDialog()
        Me.Dispose(True)
    End Sub

    ''' <summary>
    ''' Works like BtnNext but opens Sample3, so validation is required to move backward as well as
    ''' forward.
    ''' </summary>
    Private Sub BtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrev.Click
        If B_Delay(0) Then Exit Sub
        If Validate_Alarm_Screen() = False Then Exit Sub
        SaveInfo()
        Dim NewForm As New XC6000.Sample3
        NewForm.StartPosition = FormStartPosition.CenterScreen
        Me.Hide()
        NewForm.ShowDialog()
        Me.Dispose(True)
    End Sub

    ''' <summary>
    ''' Uses the same B_Delay(0) guard as the other buttons, then closes without calling SaveInfo.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If B_Delay(0) Then Exit Sub
        ' No validation here: Validate_Alarm_Screen writes the profile, and Cancel keeps it as it was.
        Me.Dispose(True)
    End Sub

    ''' <summary>
    ''' Validate_Alarm_Screen has already written slots 42 to 50 from the controls; this only
    ''' cleans the profile as the other pages' SaveInfo do.
    ''' </summary>
    Public Sub SaveInfo()
        No_Tilda_in_Gs_Profile()
    End Sub

    ''' <summary>
    ''' Fills the controls from the members Validate_Alarm_Screen writes. The slots hold inches and
    ''' °F, so metric shows them converted back. A blank slot keeps the designer default.
    ''' </summary>
    Private Sub Sample4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Console type 1 gets the first title; any other value gets the second.
        If Gi_Console_Type = 1 Then Me.Text = "XC6000: Alarms" Else Me.Text = "XC-30B: Alarms"

        ' The labels follow the same unit flag that Validate_Alarm_Screen uses to pick its bounds,
        ' so the shown unit matches the ranges being checked.
        If Gb_English_Unit Then
            Label_Hi_Vac.Text = "(nn Inches)"
            Label_Tol_Temp.Text = "Thermocouples  °F"
        Else
            Label_Hi_Vac.Text = "(nn cm)"
            Label_Tol_Temp.Text = "Thermocouples  °C"
        End If

        ' Each slot is tested after Trim, so a slot of only spaces counts as empty. Members are
        ' read by position in the order Validate_Alarm_Screen writes them.
        If Trim(Gs_Profile(42)) <> "" Then
            TextBox_Flow_Tol.Text = Get_Member(Gs_Profile(42), 1)
            TextBox_Flow_Delay.Text = Get_Member(Gs_Profile(42), 2)
            TextBox_Flow_Reset.Text = Get_Member(Gs_Profile(42), 3)
            ComboBox_Flow_Action.Text = Get_Member(Gs_Profile(42), 4)
        End If
        If Trim(Gs_Profile(43)) <> "" Then
            ' A metric entry is stored as inches plus 0.5, so Int gives the rounded whole inch.
            If Gb_English_Unit Then
                TextBox_Vac_Hi.Text = CStr(Int(Val(Get_Member(Gs_Profile(43), 1))))
            Else
                ' Converts the stored inches back to centimetres and rounds half up by adding 0.5
                ' before Int.
                TextBox_Vac_Hi.Text = CStr(Int(Conv_in2cm(Val(Get_Member(Gs_Profile(43), 1))) + 0.5))
            End If
            TextBox_Vac_Delay.Text = Get_Member(Gs_Profile(43), 2)
            TextBox_Vac_Reset.Text = Get_Member(Gs_Profile(43), 3)
            ComboBox_Vac_Action.Text = Get_Member(Gs_Profile(43), 4)
        End If
        If Trim(Gs_Profile(44)) <> "" Then
            TextBox_Modbus.Text = Get_Member(Gs_Profile(44), 1)
            TextBox_Modbus_Reset.Text = Get_Member(Gs_Profile(44), 2)
            ComboBox_Modbus_Action.Text = Get_Member(Gs_Profile(44), 3)
        End If
        If Trim(Gs_Profile(45)) <> "" Then
            TextBox_Ext_Flow_Delay.Text = Get_Member(Gs_Profile(45), 1)
            TextBox_Ext_Flow_Reset.Text = Get_Member(Gs_Profile(45), 2)
            ComboBox_Ext_Flow_Action.Text = Get_Member(Gs_Profile(45), 3)
        End If
        If Trim(Gs_Profile(46)) <> "" Then
            ' The tolerances are °F widths: 5/9 without offset gives the °C width.
            If Gb_English_Unit Then
                TextBox_Trap_Probe_Tol.Text = Get_Member(Gs_Profile(46), 1)
            Else
                ' The stored 13 from the 7 °C example gives 13 * 5 / 9 = 7.22, plus 0.5 = 7.72,
                ' shown as 7.
                TextBox_Trap_Probe_Tol.Text = CStr(Int(Val(Get_Member(Gs_Profile(46), 1)) * 5 / 9 + 0.5))
            End If
            TextBox_Trap_Probe_Delay.Text = Get_Member(Gs_Profile(46), 2)
            TextBox_Trap_Probe_Reset.Text = Get_Member(Gs_Profile(46), 3)
            ComboBox_Trap_Probe_Action.Text = Get_Member(Gs_Profile(46), 4)
        End If
        If Trim(Gs_Profile(47)) <> "" Then
            If Gb_English_Unit Then
                TextBox_Chiller_Tol.Text = Get_Member(Gs_Profile(47), 1)
            Else
                TextBox_Chiller_Tol.Text = CStr(Int(Val(Get_Member(Gs_Profile(47), 1)) * 5 / 9 + 0.5))
            End If
            TextBox_Chiller_Delay.Text = Get_Member(Gs_Profile(47), 2)
            TextBox_Chiller_Reset.Text = Get_Member(Gs_Profile(47), 3)
            ComboBox_Chiller_Action.Text = Get_Member(Gs_Profile(47), 4)
        End If
        If Trim(Gs_Profile(48)) <> "" Then
            ' Low and high are absolute °F, stored plus 0.5 from a metric entry.
            If Gb_English_Unit Then
                TextBox_Aux_Lo.Text = CStr(Int(Val(Get_Member(Gs_Profile(48), 1))))
                TextBox_Aux_Hi.Text = CStr(Int(Val(Get_Member(Gs_Profile(48), 2))))
            Else
                ' Conv_F2C turns the stored absolute °F back to °C, and adding 0.5 before Int
                ' rounds half up.
                TextBox_Aux_Lo.Text = CStr(Int(Conv_F2C(Val(Get_Member(Gs_Profile(48), 1))) + 0.5))
                TextBox_Aux_Hi.Text = CStr(Int(Conv_F2C(Val(Get_Member(Gs_Profile(48), 2))) + 0.5))
            End If
            TextBox_Aux_Delay.Text = Get_Member(Gs_Profile(48), 3)
            TextBox_Aux_Reset.Text = Get_Member(Gs_Profile(48), 4)
            ComboBox_Aux_Action.Text = Get_Member(Gs_Profile(48), 5)
        End If
        If Trim(Gs_Profile(49)) <> "" Then
            TextBox_Alarm_Delay.Text = Get_Member(Gs_Profile(49), 1)
        End If
        If Trim(Gs_Profile(50)) <> "" Then
            TextBox_Returned_Reset.Text = Get_Member(Gs_Profile(50), 1)
            ComboBox_Returned_Action.Text = Get_Member(Gs_Profile(50), 2)
        End If

        ' The profile name labels appear only when Gb_Profile_Available is set.
        If Gb_Profile_Available Then
            Label_Profile.Text = Gs_Profile_Name
            Label_Profile.Visible = True
            Label_Profile_Name.Visible = True
        Else
            Label_Profile.Visible = False
            Label_Profile_Name.Visible = False
        End If

        ' Runs after the slots have been loaded, so for console type 2 the forced DISABLE texts
        ' replace the stored actions on screen.
        If Gi_Console_Type = 2 Then Alarm_Disable_For_30B()

        ' Opened from the Monitor's alarm button: the settings are shown, not edited, and Return
        ' is the only way out.
        If Gb_Alarm_View_Only Then
            Label_Read_Only.Visible = True
            Button_Return.Visible = True
            ' Hiding Next, Previous and Main Menu removes every path on this page into
            ' Validate_Alarm_Screen, which is what rewrites slots 42 to 50.
            BtnNext.Visible = False
            BtnPrev.Visible = False
            BtnCancel.Visible = False
            Button_MainMenu.Visible = False
            ' The panels and the separately listed vacuum and alarm-delay controls are disabled,
            ' so their values can be seen but not changed.
            Panel1.Enabled = False
            Panel_Por.Enabled = False
            Panel_Modbus_Flow.Enabled = False
            Panel_Return_From_AC_Fail.Enabled = False
            TextBox_Vac_Hi.Enabled = False
            TextBox_Vac_Delay.Enabled = False
            TextBox_Vac_Reset.Enabled = False
            ComboBox_Vac_Action.Enabled = False
            TextBox_Alarm_Delay.Enabled = False
        End If
    End Sub

End Class
