' Turns raw counts and status words from Gi_Inbound into engineering values and publishes them to
' live, run-average or sample-average globals, and it also writes, labels and parses the 99-field
' profile. Convert_ADC2_Units scales eight thermocouples by piecewise-linear calibration and
' converts vacuum, mass flow, delta P and barometric pressure. It then chooses, by block type,
' which set of globals receives the results. SaveProfile calls Profile_Members_Def so that each
' line pairs a 45-character dotted label with its value, and Par_Profile_String reads those
' fixed-width records back into Gs_Profile and decodes the auto-pause settings from fields 95 to
' 98. Option Strict Off allows the implicit integer/string conversions used throughout.
Option Strict Off
Option Explicit On

Partial Module _Public

    ''' <summary>
    ''' Converts the current Gi_Inbound counts and stores them according to iBlock_Type: 1 for live
    ''' values plus status decoding, 2 for the run average, 3 for the sample average.
    ''' </summary>
    Sub Convert_ADC2_Units(ByVal iBlock_Type As Integer)
        Dim iLoop_Counter As Integer
        Dim iData As Integer
        Dim iWindow As Integer
        Dim iDelta As Integer
        Dim dSlope As Double
        Dim dProrated_Value As Double
        ' Every one of these statics is reassigned on each call before it is read, so no value
        ' from an earlier call reaches the published globals.
        Static dDelta_P As Double = 0.0#
        Static dBaro As Double = 0.0#
        Static dVac_A As Double = 0.0#
        Static dVac_B As Double = 0.0#
        Static dMass_A As Integer = 0
        Static dMass_B As Integer = 0
        Static dTP_Gas_A As Double = 0.0#
        Static dTP_Gas_B As Double = 0.0#
        Static dTP_Probe As Double = 0.0#
        Static dTP_Aux As Double = 0.0#
        Static dTP_Chiller As Double = 0.0#
        Static dTP_Stack As Double = 0.0#
        Static dTP_Trap As Double = 0.0#
        Static dTP_Internal As Double = 0.0#

        ' 8 thermocouples
        For iLoop_Counter = 0 To 7
            'get adc count
            iData = Gi_Inbound(8 + iLoop_Counter)

            ' find calibration window
            For iWindow = 1 To 10
                ' Channel c owns eleven ascending calibration counts at
                ' Gi_Calibrated_Values(c*11+1 to c*11+11), and TC_Cal_Pts(1 to 11) holds the
                ' matching temperatures. The search stops at the first window whose two counts
                ' bracket the reading.
                If Gi_Calibrated_Values(iWindow + (iLoop_Counter * 11)) <= iData And iData <= Gi_Calibrated_Values(iWindow + 1 + (iLoop_Counter * 11)) Then
                    Exit For
                End If
            Next iWindow

            ' zero_output_window_check
            If (Gi_Calibrated_Values(iWindow + 1 + (iLoop_Counter * 11)) - Gi_Calibrated_Values(iWindow + (iLoop_Counter * 11))) > 0 Then

                ' slope = (output counts)/(input adc counts)
                iDelta = TC_Cal_Pts(iWindow + 1) - TC_Cal_Pts(iWindow)
                ' Example: window counts 1000 and 2000 with TC_Cal_Pts 100 and 200 give a slope of
                ' 100/1000 = 0.1. A reading of 1500 then yields 100 + 0.1*500 = 150. A window of
                ' zero or negative width skips this division and reports 0.
                dSlope = iDelta / (Gi_Calibrated_Values(iWindow + 1 + (iLoop_Counter * 11)) - Gi_Calibrated_Values(iWindow + (iLoop_Counter * 11)))

                ' scale adc count (in window) to temperature
                dProrated_Value = dSlope * (iData - Gi_Calibrated_Values(iWindow + (iLoop_Counter * 11)))
                dProrated_Value = TC_Cal_Pts(iWindow) + dProrated_Value
            Else
                ' not calibrated
                dProrated_Value = 0.0#
            End If

            ' save for later
            Select Case iLoop_Counter
                ' Inbound words 8 to 15 map in order to stack, probe, chiller, aux, gas A, gas B,
                ' trap and internal.
                Case Is = 0 : dTP_Stack = dProrated_Value
                Case Is = 1 : dTP_Probe = dProrated_Value
                Case Is = 2 : dTP_Chiller = dProrated_Value
                Case Is = 3 : dTP_Aux = dProrated_Value
                Case Is = 4 : dTP_Gas_A = dProrated_Value
                Case Is = 5 : dTP_Gas_B = dProrated_Value
                Case Is = 6 : dTP_Trap = dProrated_Value
                Case Is = 7 : dTP_Internal = dProrated_Value
            End Select
        Next iLoop_Counter

        '  Mass Flow
        dMass_A = Conveter_MASS_A_2_Realworld(Gi_Inbound(2))
        dMass_B = Conveter_MASS_B_2_Realworld(Gi_Inbound(3))

        ' Vacuum
        dVac_A = Convert_Vac_ADC_to_Realworld(Gi_Inbound(0), "A")
        dVac_B = Convert_Vac_ADC_to_Realworld(Gi_Inbound(1), "B")
        ' The vacuum maxima come from words 51 and 52 and are written for every block type,
        ' including types that publish nothing else.
        Gd_U_Vac_MAX_A = Convert_Vac_ADC_to_Realworld(Gi_Inbound(51), "A")
        Gd_U_Vac_MAX_B = Convert_Vac_ADC_to_Realworld(Gi_Inbound(52), "B")

        '  Delta P - Hi and Lo have to be multiplied by 1000
        If Gi_Inbound(4) = 0 Then
            dDelta_P = 0.0#
        Else
            ' Delta P is linear between two points: LO_ADC reads as zero and HI_ADC reads as
            ' HI_INH2O. Example: LO 4000, HI 2000 and HI_INH2O 10 give 200 counts per unit, so a
            ' reading of 3000 gives (4000-3000)/200 = 5. A reading of 0 is treated as no signal.
            dSlope = (Gi_Calibrated_Values(Gi_DELTAP_LO_ADC) - Gi_Calibrated_Values(Gi_DELTAP_HI_ADC)) / Gi_Calibrated_Values(Gi_DELTAP_HI_INH2O)
            dDelta_P = (Gi_Calibrated_Values(Gi_DELTAP_LO_ADC) - Gi_Inbound(4)) / dSlope
        End If

        '  Baro Press - Hi and Lo have to be multiplied by 1000
        If Gi_Inbound(5) = 0 Then
            dBaro = 0.0#
        ElseIf Gi_Inbound(5) = Gi_Calibrated_Values(Gi_BARO_ADC) Then
            dBaro = Gi_Calibrated_Values(Gi_BARO_INHG_100) / 100.0#
        ElseIf Gi_Inbound(5) > Gi_Calibrated_Values(Gi_BARO_ADC) Then
            ' Both offset branches compute reference + (reading - reference) *
            ' Gd_Baro_Inches_Per_Count, split so that iData stays positive. Example: reference
            ' count 2000 and reference value 2992 (30 less 0.08, i.e. 29.92 after /100) with 0.01
            ' per count turn a reading of 2010 into 29.92 + 0.10 = 30.02.
            iData = Gi_Inbound(5) - Gi_Calibrated_Values(Gi_BARO_ADC)
            dProrated_Value = iData * Gd_Baro_Inches_Per_Count
            dBaro = Gi_Calibrated_Values(Gi_BARO_INHG_100) / 100.0# + dProrated_Value
        Else
            iData = Gi_Calibrated_Values(Gi_BARO_ADC) - Gi_Inbound(5)
            dProrated_Value = iData * Gd_Baro_Inches_Per_Count
            dBaro = Gi_Calibrated_Values(Gi_BARO_INHG_100) / 100.0# - dProrated_Value
        End If

        Select Case iBlock_Type
            ' Block type 1 publishes the live values and decodes the status words. Any block type
            ' other than 1, 2 or 3 publishes nothing apart from the vacuum maxima above.
            Case Is = 1
                ' get quad info
                Gd_U_Quad_A = Int(Gi_Inbound(43) / 100.0#) * 10 ^ 8 + Gi_Inbound(17) * 10 + (Gi_Inbound(16) / 10 ^ 3)
                ' Word 43 packs two two-digit high parts: its hundreds for A (Int floors) and its
                ' remainder for B, each times 10^8, plus a word times 10 and a word divided by
                ' 1000. Example: 43 = 1203, 17 = 5 and 16 = 250 give A = 12*10^8 + 50 + 0.25.
                Gd_U_Quad_B = (Gi_Inbound(43) Mod 100) * 10 ^ 8 + Gi_Inbound(19) * 10 + (Gi_Inbound(18) / 10 ^ 3)

                ' heat set temp
                Gi_Heat_Set_Temp_ = Gi_Inbound(44)
                Gi_Heat_Bias_Temp_ = Gi_Inbound(45)
                Gi_Heat_Target_Temp_ = Gi_Inbound(46)

                ' target Flow Rate 
                Gi_Flow_Target_Adj_ = Gi_Inbound(47)
                ' Values above 9000 encode negatives by subtracting 9999, so 9995 becomes -4.
                If Gi_Flow_Target_Adj_ > 9000 Then
                    Gi_Flow_Target_Adj_ = Gi_Flow_Target_Adj_ - 9999
                End If

                ' report the flow TARGET
                Gi_Initial_Flow_Rate_ = Gi_Inbound(24)

                ' no conversion nescessary
                Gd_U_Delta_P = dDelta_P
                Gd_U_Baro = dBaro
                Gd_U_Vac_A = dVac_A
                Gd_U_Vac_B = dVac_B
                Gi_U_Mass_A = dMass_A
                Gi_U_Mass_B = dMass_B
                Gd_U_TP_Gas_A = dTP_Gas_A
                Gd_U_TP_Gas_B = dTP_Gas_B
                Gd_U_TP_Probe = dTP_Probe
                Gd_U_TP_Aux = dTP_Aux
                Gd_U_TP_Chiller = dTP_Chiller
                Gd_U_TP_Stack = dTP_Stack
                Gd_U_TP_Trap = dTP_Trap
                Gd_U_TP_Internal = dTP_Internal

                ' collect status and additional values
                iWindow = Int(Gi_1_Status_ / 1000)

                ' Decodes Gi_1_Status_ as saved on the previous block-1 call, because the new
                ' status from word 81 is stored only further down. A thousands digit of 4 or more
                ' means the heater is on, and the 4 is removed before reading the relay flags.
                If iWindow > 3 Then
                    ' heater on
                    Gb_Heater_Enabled = True
                    iWindow = iWindow - 4
                Else
                    ' heater off
                    Gb_Heater_Enabled = False
                End If

                If iWindow = 0 Then
                    Gb_Ext_MAC_Relay_Energized = False
                    Gb_Ext_Flow_Relay_Energized = False
                Else
                    ' The remaining thousands value works as two flags: 1 is the MAC relay, 2 is
                    ' the flow relay, 3 is both. Example: status 5123 gives heater on, MAC relay
                    ' on and flow relay off.
                    If iWindow = 1 Or iWindow = 3 Then
                        Gb_Ext_MAC_Relay_Energized = True
                    Else
                        Gb_Ext_MAC_Relay_Energized = False
                    End If
                    If iWindow = 2 Or iWindow = 3 Then
                        Gb_Ext_Flow_Relay_Energized = True
                    Else
                        Gb_Ext_Flow_Relay_Energized = False
                    End If
                End If

                ' are heaters************************************************
                iWindow = Int(Gi_1_Status_ / 1000)
                ' Heater control counts as enabled only when the thousands digit is exactly 4, so
                ' 5123 leaves it off.
                If iWindow = 4 Then
                    Gb_Heaters_Control_Enabled = True
                Else
                    Gb_Heaters_Control_Enabled = False
                End If

                iWindow = Gi_1_Status_ - (iWindow * 1000)
                ' The part below 1000, divided by 10, becomes the digital-input value. CInt rounds
                ' to the nearest even integer, so 123 gives 12 and 125 gives 12.
                iWindow = CInt(iWindow / 10)

                Gi_Ext_Digi_Inputs = iWindow

                '  porportional control type**********************
                iWindow = CInt(Gi_Multi_Status / 1000)
                ' CInt rounds instead of truncating, so 1600 counts as type 2. Results other than
                ' 0, 1 or 2 leave the previous type in place.
                If iWindow = 0 Then
                    Gs_Porportional_Control_Type = "Constant_Flow"
                End If
                If iWindow = 1 Then
                    Gs_Porportional_Control_Type = "Delta_P"
                End If
                If iWindow = 2 Then
                    Gs_Porportional_Control_Type = "External_Input"
                End If

                ' Under Option Strict Off, Mid converts the integer to its decimal text. The flags
                ' therefore sit at fixed character positions only while the status has four
                ' digits; for 1010, the second character "0" means linear and the third character
                ' "1" means external MAC.
                If Mid(Gi_Multi_Status, 2, 1) = "0" Then
                    Gb_External_Flow_Input_Linear = True
                Else
                    Gb_External_Flow_Input_Linear = False
                End If

                If Mid(Gi_Multi_Status, 3, 1) = "1" Then
                    Gb_Using_External_MAC = True
                Else
                    Gb_Using_External_MAC = False
                End If

                ' first sample (flag to make profile available for Save command)
                If (Gi_Multi_Status Mod 10) = 1 Then
                    ' The ones digit of the multi-status marks the first completed sample, as in
                    ' 1011.
                    Gb_First_Sample_Completed = True
                Else
                    Gb_First_Sample_Completed = False
                End If

                Gi_External_Flow_Input_ADC = Gi_Inbound(35)
                Gi_External_Flow_Input_V_mA = Gi_Inbound(36)
                Gf_External_Flow_Input_Unit = Ext_Flow_Scaling(Gi_Inbound(37))
                Gi_External_MAC_Input_Unit = Gi_Inbound(34)
                Gi_External_MAC_Input_ADC = Gi_Inbound(32)
                Gi_External_MAC_Input_V_mA = Gi_Inbound(33)

                ' save the status for later
                Gi_1_Status_ = Gi_Inbound(81)
                ' The new status words are stored here and decoded on the next block-1 call.
                Gi_Multi_Status = Gi_Inbound(38)

                'do not update if 60 SECONDS has not elapsed
                If Gi_Inbound(23) > 0 Then
                    ' Stack velocity and baseline keep their previous values until word 23 reports
                    ' a positive baseline.
                    Gi_Stack_Vel = Gi_Inbound(30)
                    Gi_Baseline = Gi_Inbound(23) ' returned in mmHg
                End If

                Gi_Moving_Target_Mass_Flow = Gi_Inbound(40)

            ' Block type 2 adds one to the run-average counter and copies the same converted
            ' values into the _R globals.
            Case Is = 2
                Gi_Run_Avg_Counter = Gi_Run_Avg_Counter + 1
                ' no conversion needed
                Gd_U_Delta_P_R = dDelta_P
                Gd_U_Baro_R = dBaro
                Gd_U_Vac_A_R = dVac_A
                Gd_U_Vac_B_R = dVac_B
                Gi_U_Mass_A_R = dMass_A
                Gi_U_Mass_B_R = dMass_B
                Gd_U_TP_Gas_A_R = dTP_Gas_A
                Gd_U_TP_Gas_B_R = dTP_Gas_B
                Gd_U_TP_Probe_R = dTP_Probe
                Gd_U_TP_Aux_R = dTP_Aux
                Gd_U_TP_Chiller_R = dTP_Chiller
                Gd_U_TP_Stack_R = dTP_Stack
                ' Trap and internal temperatures go into the TBD1 and TBD2 run-average fields.
                Gd_U_TP_TBD1_R = dTP_Trap
                Gd_U_TP_TBD2_R = dTP_Internal

                Gf_External_Flow_Input_Unit_ = Ext_Flow_Scaling(Gi_Inbound(37))
                Gi_External_MAC_Input_Unit_ = Gi_Inbound(34)

            ' Block type 3 adds one to the sample-average counter and fills the _S globals. It
            ' also keeps the raw vacuum A count beside the converted value.
            Case Is = 3
                Gi_Sample_Avg_Counter = Gi_Sample_Avg_Counter + 1
                ' no conversion needed
                Gd_U_Delta_P_S = dDelta_P
                Gd_U_Baro_S = dBaro
                Gd_U_Vac_A_S = dVac_A
                Gi_U_Vac_A_S_debug = Gi_Inbound(0)
                Gd_U_Vac_B_S = dVac_B
                Gi_U_Mass_A_S = dMass_A
                Gi_U_Mass_B_S = dMass_B
                Gd_U_TP_Gas_A_S = dTP_Gas_A
                Gd_U_TP_Gas_B_S = dTP_Gas_B
                Gd_U_TP_Probe_S = dTP_Probe
                Gd_U_TP_Aux_S = dTP_Aux
                Gd_U_TP_Chiller_S = dTP_Chiller
                Gd_U_TP_Stack_S = dTP_Stack
                Gd_U_TP_Trap_S = dTP_Trap
                Gd_U_TP_Internal_S = dTP_Internal

                Gf_External_Flow_Input_Unit_S = Ext_Flow_Scaling(Gi_Inbound(37))
                Gi_External_MAC_Input_Unit_S = Gi_Inbound(34)

        End Select

    End Sub

    ''' <summary>
    ''' Writes the 99 profile fields as numbered text lines in the layout that Par_Profile_String
    ''' expects. Any exception is shown in a message box instead of being passed to the caller.
    ''' </summary>
    Public Sub SaveProfile(ByVal file_name As String)
        Dim iLoop_Counter As Integer
        Dim sw As System.IO.StreamWriter
        Dim e As Exception

        ' Rebuilds the labels first so that each line carries a label of exactly 45 characters.
        Profile_Members_Def()

        Try
            ' Pass the file path and the file name to the StreamWriter constructor.
            sw = New System.IO.StreamWriter(file_name)

            ' Each line is a two-digit number (single digits get a leading zero), ". ", the
            ' 45-character label and a space, which is 50 characters, followed by the value from
            ' UniformLen at 40 and sNEWLINE.
            For iLoop_Counter = 1 To 99
                If iLoop_Counter < 10 Then
                    sw.Write("0")
                End If

                sw.Write(iLoop_Counter & ". " & Gs_Profile_Def(iLoop_Counter) & " " & UniformLen(Gs_Profile(iLoop_Counter), 40) & sNEWLINE)
            Next iLoop_Counter

            sw.Close()

        Catch e
            ' Let the user know what went wrong.
            MessageBox.Show("Error saving file " + file_name + sNEWLINE + e.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds each of the 99 profile values character by character and replaces every "~" with
    ''' "`". Empty values stay empty.
    ''' </summary>
    Public Sub No_Tilda_in_Gs_Profile()
        Dim iLoop_Counter As Integer
        Dim msg As String
        Dim char_ As String
        Dim chr As Integer

        For iLoop_Counter = 1 To 99
            char_ = ""
            msg = Gs_Profile(iLoop_Counter)
            For chr = 1 To Len(msg)
                If Mid(msg, chr, 1) = "~" Then
                    char_ = char_ & "`"
                Else
                    char_ = char_ & Mid(msg, chr, 1)
                End If
            Next chr
            Gs_Profile(iLoop_Counter) = char_
        Next iLoop_Counter
    End Sub

    ''' <summary>
    ''' Fills the 99 label slots, then forces each one to exactly 45 characters so that saved
    ''' records keep a fixed width.
    ''' </summary>
    Public Sub Profile_Members_Def()
        'Client Info

        Gs_Profile_Def(1) = "System Use Only"
        Gs_Profile_Def(2) = "System Use Only - Date/Time"
        Gs_Profile_Def(3) = "System Use Only - Software Version"
        Gs_Profile_Def(4) = "System Use Only - Profile Version"
        Gs_Profile_Def(5) = "System Use Only"
        Gs_Profile_Def(6) = "System Use Only"
        Gs_Profile_Def(7) = "System Use Only"
        Gs_Profile_Def(8) = "System Use Only"
        Gs_Profile_Def(9) = "System Use Only"
        Gs_Profile_Def(10) = "System Use Only"

        Gs_Profile_Def(11) = "Client Information Name "
        Gs_Profile_Def(12) = "Client Information Address 1"
        Gs_Profile_Def(13) = "Client Information Address 2"
        Gs_Profile_Def(14) = "Client Information City, State, Zip"
        Gs_Profile_Def(15) = "Testing Company Name"
        Gs_Profile_Def(16) = "Testing Company Address 1"
        Gs_Profile_Def(17) = "Testing Company Address 2"
        Gs_Profile_Def(18) = "Testing Company City, State, Zip"
        Gs_Profile_Def(19) = "Testing Personnel Manger"
        Gs_Profile_Def(20) = "Testing Personnel Operator"
        Gs_Profile_Def(21) = "Testing Personnel Assistant 1"
        Gs_Profile_Def(22) = "Testing Personnel Assistant 2"

        'Testing Conditions
        Gs_Profile_Def(23) = "Stack Location"
        Gs_Profile_Def(24) = "Stack Geometry"
        Gs_Profile_Def(25) = "Stack Fuel Source/Type"
        Gs_Profile_Def(26) = "Stack F-Factor"
        Gs_Profile_Def(27) = "Stack Port Available"
        Gs_Profile_Def(28) = "Stack Port Used"
        Gs_Profile_Def(29) = "Stack Velocity Far Wall Distance"
        Gs_Profile_Def(30) = "Stack Velocity near Wall Distance"
        Gs_Profile_Def(31) = "Stack Distance Upstream (B)"
        Gs_Profile_Def(32) = "Stack Distance downstream (A)"
        Gs_Profile_Def(33) = "Stack Particulate or Velocity Traverse"

        'xC6000 Information (Physical Equipment)
        Gs_Profile_Def(34) = "Test Equipment Console ID"
        Gs_Profile_Def(35) = "Test Equipment Console Model" 'XC6016, XC6032, XC6064, XC6096
        Gs_Profile_Def(36) = "Test Equipment Console Calibration Factor"

        'Alarm Limits
        Gs_Profile_Def(37) = "Test Equipment Pitot ID"
        Gs_Profile_Def(38) = "Test Equipment Pitot Coefficient"
        Gs_Profile_Def(39) = "Test Equipment Probe ID"
        Gs_Profile_Def(40) = "Test Equipment Cartridge A ID"
        Gs_Profile_Def(41) = "Test Equipment Cartridge B ID"

        Gs_Profile_Def(42) = "Alarm Proportional/Constant Flow Tolerence"
        Gs_Profile_Def(43) = "Alarm High Vacumm"
        Gs_Profile_Def(44) = "Alarm Modbus Timeout"
        Gs_Profile_Def(45) = "Alarm FLOW/MOISTURE Current Loops"
        Gs_Profile_Def(46) = "Alarm TRAP and PROBE TC"
        Gs_Profile_Def(47) = "Alarm CHILLER TC"
        Gs_Profile_Def(48) = "Alarm SAMPLE/AUX TC"
        Gs_Profile_Def(49) = "Alarm Delay During Startup/Resume"
        Gs_Profile_Def(50) = "Alarm Return From Power Failure"

        'Temperature Readback
        Gs_Profile_Def(51) = "STACK_TEMP_LOW"
        Gs_Profile_Def(52) = "STACK_TEMP_LOW_ENABLED"
        Gs_Profile_Def(53) = "STACK_TEMP_HI"
        Gs_Profile_Def(54) = "STACK_TEMP_HI_ENABLED"
        Gs_Profile_Def(55) = "STACK_TEMP_ACTION"

        Gs_Profile_Def(56) = "CHILLER_TEMP_LO"
        Gs_Profile_Def(57) = "CHILLER_TEMP_LO_ENABLED"
        Gs_Profile_Def(58) = "CHILLER_TEMP_HI"
        Gs_Profile_Def(59) = "CHILLER_TEMP_HI_ENABLED"
        Gs_Profile_Def(60) = "CHILLER_TEMP_ACTION"

        Gs_Profile_Def(61) = "PROBE_TEMP_LO"
        Gs_Profile_Def(62) = "PROBE_TEMP_LO_ENABLED"
        Gs_Profile_Def(63) = "PROBE_TEMP_HI"
        Gs_Profile_Def(64) = "PROBE_TEMP_HI_ENABLED"
        Gs_Profile_Def(65) = "Alarm Probe Action"

        'Test Profile
        Gs_Profile_Def(66) = "Test Duration Days"
        Gs_Profile_Def(67) = "Test Duration Hours"
        Gs_Profile_Def(68) = "Test Duration Minutes"
        Gs_Profile_Def(69) = "Test Average Period"
        Gs_Profile_Def(70) = "Test Zero Internal Pitot Transducer"
        Gs_Profile_Def(71) = "Test Flow Control Select"
        Gs_Profile_Def(72) = "Test External Input Type"
        Gs_Profile_Def(73) = "Test External Signal Type"
        Gs_Profile_Def(74) = "Test External Input Lo Value"
        Gs_Profile_Def(75) = "Test External Input Lo Value Translated"
        ' These slots are indexed by named constants, so their positions depend on those constants
        ' and not on the literal sequence around them.
        Gs_Profile_Def(PRO_FLOW_INPUT_HI) = "Test External Input Hi Value"
        Gs_Profile_Def(PRO_FLOW_INPUT_HI_TRANSL) = "Test External Input Hi Value Translated"
        Gs_Profile_Def(PRO_EXT_FLOW_UNIT) = "Test External Input Translated Value Unit"
        Gs_Profile_Def(PRO_TARGET_FLOW) = "Target Flow Rate"
        Gs_Profile_Def(PRO_HEATER_TEMPERATURE) = "Probe Heater Set Temperature"
        Gs_Profile_Def(81) = "Chiller Set Temperature"
        Gs_Profile_Def(PRO_MAC_FLOW_SELECT) = "MAC Flow Control Select"
        Gs_Profile_Def(83) = "MAC Constant Value (if selected)"
        Gs_Profile_Def(PRO_MAC_EXT_INPUT_TYPE) = "MAC External Input Type"
        Gs_Profile_Def(PRO_MAC_INPUT_LO) = "MAC External Input LO Value"
        Gs_Profile_Def(PRO_MAC_LO_TRANSL) = "MAC External Input LO Translated"
        Gs_Profile_Def(PRO_MAC_INPUT_HI) = "MAC External Input HI Value"
        Gs_Profile_Def(PRO_MAC_INPUT_HI_TRANSL) = "MAC External Input HI Translated"
        Gs_Profile_Def(89) = "Pitot tube coefficient"
        Gs_Profile_Def(90) = "MAC Enabled"
        Gs_Profile_Def(91) = "DGM_Backup"
        Gs_Profile_Def(92) = "Baseline Time" 'baseline calculated every 120 seconds
        Gs_Profile_Def(93) = "External Pause"

        'not modified for 6000
        Gs_Profile_Def(94) = "Modbus_ASCII_Mode"
        'auto-pause
        Gs_Profile_Def(95) = "AUTO_PAUSE_CONTROL"
        Gs_Profile_Def(96) = "AUTO_PAUSE_PORT_POINT"
        Gs_Profile_Def(97) = "AUTO_PAUSE_COUNTDOWN_MIN"
        Gs_Profile_Def(98) = "PRO_AUTO_PAUSE_RESTART_MIN"
        'Notes
        Gs_Profile_Def(99) = "<Future use>"

        Dim iLoopCounter As Integer

        ' Labels longer than 45 characters are cut off at 45.
        For iLoopCounter = 1 To 99
            If Len(Gs_Profile_Def(iLoopCounter)) > 45 Then
                Gs_Profile_Def(iLoopCounter) = Left(Gs_Profile_Def(iLoopCounter), 45)
            End If
        Next iLoopCounter

        ' Shorter labels are padded with dots: "Target Flow Rate" (16 characters) gets 29 dots.
        For iLoopCounter = 1 To 99
            While Len(Gs_Profile_Def(iLoopCounter)) < 45
                Gs_Profile_Def(iLoopCounter) = Gs_Profile_Def(iLoopCounter) & "."
            End While
        Next iLoopCounter

    End Sub

    ''' <summary>
    ''' Takes the label text before the first "." (the start of the dot padding, or an earlier
    ''' period in the text), appends " (°F)" and pads back to 45 with dots.
    ''' </summary>
    Public Function Add_Deg_F(ByVal sIn As String) As String
        Dim sWork As String

        ' sIn must contain a "." because InStr returns 0 otherwise, and Left with length -1 raises
        ' an exception. Text is not trimmed, so a result longer than 45 characters stays longer.
        sWork = Left(sIn, InStr(sIn, ".") - 1)
        sWork = sWork & " (°F)"

        While Len(sWork) < 45
            sWork = sWork & "."
        End While

        Add_Deg_F = sWork
    End Function

    ''' <summary>
    ''' Same as Add_Deg_F but with a " (°C)" suffix, and it has the same requirement that sIn
    ''' contain a ".".
    ''' </summary>
    Public Function Add_Deg_C(ByVal sIn As String) As String
        Dim sWork As String

        sWork = Left(sIn, InStr(sIn, ".") - 1)
        sWork = sWork & " (°C)"

        While Len(sWork) < 45
            sWork = sWork & "."
        End While

        Add_Deg_C = sWork
    End Function

    ''' <summary>
    ''' Loads the 99 values from saved profile text when a profile name is given, then decodes the
    ''' auto-pause settings from whatever Gs_Profile holds at that point.
    ''' </summary>
    Public Sub Par_Profile_String(ByVal sInbound As String, ByVal sProfileName As String)
        Dim iLoopCounter As Integer
        Dim sWork As String
        Dim sWork1 As String

        'par and field the the profile info from the drive
        If Len(sProfileName) > 0 Then
            For iLoopCounter = 1 To 99
                ' Each record is taken as 92 characters: the last two (the line end) are dropped,
                ' then the first 50 (number, label and space), and the rest is trimmed. sInbound
                ' must hold at least 99 such records; otherwise Right receives a negative length
                ' and throws outside the Try.
                sWork = Left(sInbound, 69 + 23)
                sInbound = Right(sInbound, Len(sInbound) - 69 - 23)
                sWork = Left(sWork, Len(sWork) - 2) 'truncate the CRLF
                sWork1 = Right(sWork, Len(sWork) - 50) 'remove the number, text, finnish with 45 characters
                Gs_Profile(iLoopCounter) = Trim(sWork1)
            Next iLoopCounter
            ' With an empty name, Gs_Profile is left unchanged and only the availability flag is
            ' cleared.
            Gb_Profile_Available = True
            Gs_Profile_Name = sProfileName
        Else
            '2 CASES: DRIVE PROFILE ESTABLISHED OR NOT
            Gb_Profile_Available = False
        End If

        'new feature - automatically hoist and start the pump unit, administer the sampling rate, automatically to low flow, turn of pump
        Try
            ' Field 95 packs its settings by digits: a thousands part of 1 enables auto-pause, a
            ' hundreds digit of 1 pauses at each sample point, and the last two digits give the
            ' notify seconds. Example: 1130 means enabled, pausing at each point, 30 seconds.
            If Int(CInt(Gs_Profile(95)) / 1000) = 1 Then
                Gb_AP_Auto_Pause_Enabled = True
            Else
                Gb_AP_Auto_Pause_Enabled = False
            End If
            iLoopCounter = Int(CInt(Gs_Profile(95)) / 100)
            iLoopCounter = iLoopCounter Mod 10
            If iLoopCounter = 1 Then
                Gb_AP_Pause_Each_Sample_Point = True
            Else
                Gb_AP_Pause_Each_Sample_Point = False
            End If
            'ready for the next samla point notification - valid range is 0 - 45 seconds
            Gi_AP_Seconds_2_Notify = CInt(Gs_Profile(95)) Mod 100
            ' Field 96 gives the port in its hundreds and the point in its last two digits, so 305
            ' means port 3, point 5.
            Gi_AP_Port = Int(CInt(Gs_Profile(96)) / 100)
            Gi_AP_Point = CInt(Gs_Profile(96)) Mod 100
            Try
                ' Fields 97 and 98 are converted implicitly. A non-numeric value falls back to a
                ' sample time of 1 or a restart value of 0 without affecting the other settings.
                Gi_AP_Sample_Time_4_Each_Point = Gs_Profile(97)
            Catch ex As Exception
                Gi_AP_Sample_Time_4_Each_Point = 1
            End Try
            Try
                Gi_AP_Auto_Restart = Gs_Profile(98)
            Catch ex As Exception
                Gi_AP_Auto_Restart = 0
            End Try

        Catch ex As Exception
            ' A non-numeric field 95 or 96 replaces all earlier auto-pause results with these
            ' defaults, including any set before the failing field. Gi_AP_Auto_Restart is not
            ' reset here.
            Gb_AP_Auto_Pause_Enabled = False
            Gb_AP_Pause_Each_Sample_Point = True
            Gi_AP_Sample_Time_4_Each_Point = 0
            Gi_AP_Seconds_2_Notify = 0
            Gi_AP_Port = 1
            Gi_AP_Point = 2

        End Try

    End Sub

End Module
