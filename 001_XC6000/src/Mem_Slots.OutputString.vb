' Builds one row of logged readings per call, as two parallel strings: a fixed-width display line
' in sOut_Str and a comma-separated line in sOut_CSV, both filled from shared globals. Each column
' is padded with _UniformLen. Zero or out-of-range inputs print placeholders such as "open", "-",
' "Err.Udr" or "Err.Ovr" instead of a number. When b_Do_Avg is set, valid readings also feed the
' running sum/count field pairs and the row ends with a line break; otherwise the row ends with a
' bit-pattern column from Conv_Bin. l_U_Quad_A/B and their _Old copies carry state between calls,
' so each row's standard volume grows only by the counter change since the previous row.
Partial Public Class Mem_Slots
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' When True, the next Create_Output_String call replaces the external flow, external MAC and
    ''' target-average globals with the values kept from the previous call. The flag is cleared at
    ''' the end of that same call, so it affects one row only.
    ''' </summary>
    Dim bUse_Previous_Values As Boolean
    Dim i_Valve_A As Integer, i_Valve_B As Integer
    ''' <summary>
    ''' Printed only in non-averaging rows, as the lettered pattern built by Conv_Bin.
    ''' </summary>
    Dim i_Alarm_Bits As Integer
    Dim l_U_Quad_A As Integer, l_U_Quad_B As Integer
    Dim sOut_Str As String, sOut_CSV As String
    ''' <summary>
    ''' Each Sum/Count pair collects only readings taken while b_Do_Avg is True, in whatever unit
    ''' the row was printed in. Open channels and error values are left out, so each count can
    ''' differ from the number of rows.
    ''' </summary>
    Dim dStack_Sum As Double, dStack_Count As Double
    Dim dProbe_Sum As Double, dProbe_Count As Double
    Dim dChiller_Sum As Double, dChiller_Count As Double
    Dim dAux_Sum As Double, dAux_Count As Double
    Dim dDGM_Sum_A As Double, dDGM_Count_A As Double
    Dim dDGM_Sum_B As Double, dDGM_Count_B As Double
    Dim dTrap_Sum As Double, dTrap_Count As Double
    Dim dInternal_Sum As Double, dInternal_Count As Double
    Dim dMass_Sum_A As Double, dMass_Count_A As Double
    ''' <summary>
    ''' While set, the next averaged mass A reading is skipped and the flag is cleared, so that
    ''' single sample never enters dMass_Sum_A or dMass_Count_A.
    ''' </summary>
    Dim bSkip_Start_Test_A As Boolean
    Dim dMass_Sum_B As Double, dMass_Count_B As Double
    Dim bSkip_Start_Test_B As Boolean
    Dim dVac_Sum_A As Double, dVac_Count_A As Double
    Dim dVac_Sum_B As Double, dVac_Count_B As Double
    Dim dDel_P_Sum As Double, dDel_P_Count As Double
    Dim dBaro_Sum As Double, dBaro_Count As Double
    Dim dExt_Flow_Sum As Double
    Dim dExt_Moisture_Sum As Double, dExt_Moisture_Count As Double
    ''' <summary>
    ''' Set on every call to the raw counter divided by 1000, whether or not the row is averaged.
    ''' </summary>
    Dim dTotal_Vol_A As Double, dTotal_Vol_B As Double
    Dim d_Por_Flow_A As Double, d_Por_Flow_B As Double
    Dim dTotal_Std_Vol_A As Double, dTotal_Std_Vol_B As Double
    Dim d_Standard_PV As Double
    ''' <summary>
    ''' The counter values as of the previous row. Standard volume adds only the difference from
    ''' these, then they are moved up to the current counter.
    ''' </summary>
    Dim l_U_Quad_A_Old As Long, l_U_Quad_B_Old As Long
    ''' <summary>
    ''' Running standard-volume totals, built up row by row from counter deltas. They are copied
    ''' into dTotal_Std_Vol_A/B unless the matching gamma error flag is set.
    ''' </summary>
    Dim dStd_Vol_A As Double, dStd_Vol_B As Double
    ''' <summary>
    ''' Column order is fixed: eight temperatures, then mass, vacuum and gamma volume for A and for
    ''' B, delta P, barometer, standard volumes, external flow, MAC, target average, two valve
    ''' percentages and two flows. The row ends with either a line break or the alarm pattern.
    ''' </summary>
    Sub Create_Output_String(ByVal b_Do_Avg As Boolean)
        ' Static locals keep the last accepted external inputs between calls, so a row built with
        ' bUse_Previous_Values can repeat them.
        Static iPrev_Ext_Flow As Integer
        Static iPrev_Ext_MAC As Integer
        Static iPrev_Target_Avg As Integer
        Dim dTemp As Double, dGamma As Double
        Dim d_vac_max_A As Double, d_vac_max_B As Double
        d_vac_max_A = 0 : d_vac_max_B = 0                ' always in IN no matter rnd trip pnt
        sOut_Str = "" : sOut_CSV = ""
        ' An exact zero reading marks an open channel: "open" is printed and nothing is added to
        ' the averages. Each of the eight temperature blocks below follows this same pattern.
        If Gd_U_TP_Stack = 0 Then
            sOut_Str = sOut_Str & _UniformLen("open", 8)
            sOut_CSV = sOut_CSV & _UniformLen("open", 8) & ","
        Else
            If Gb_English_Unit Then
                ' Adding 0.5 before Int rounds to the nearest whole number for positive readings;
                ' for example 212.6 + 0.5 = 213.1, which gives 213. In metric mode the reading
                ' first goes through Conv_F2C, and the converted value is what gets averaged.
                sOut_Str = sOut_Str & _UniformLen(Int(Gd_U_TP_Stack + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Gd_U_TP_Stack + 0.5), 8) & ","
                If b_Do_Avg Then
                    dStack_Sum = dStack_Sum + Gd_U_TP_Stack : dStack_Count = dStack_Count + 1
                End If
            Else
                sOut_Str = sOut_Str & _UniformLen(Int(Conv_F2C(Gd_U_TP_Stack) + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Conv_F2C(Gd_U_TP_Stack) + 0.5), 8) & ","
                If b_Do_Avg Then
                    dStack_Sum = dStack_Sum + Conv_F2C(Gd_U_TP_Stack) : dStack_Count = dStack_Count + 1
                End If
            End If
        End If
        If Gd_U_TP_Probe = 0 Then
            sOut_Str = sOut_Str & _UniformLen("open", 8)
            sOut_CSV = sOut_CSV & _UniformLen("open", 8) & ","
        Else
            If Gb_English_Unit Then
                sOut_Str = sOut_Str & _UniformLen(Int(Gd_U_TP_Probe + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Gd_U_TP_Probe + 0.5), 8) & ","
                If b_Do_Avg Then
                    dProbe_Sum = dProbe_Sum + Gd_U_TP_Probe : dProbe_Count = dProbe_Count + 1
                End If
            Else
                sOut_Str = sOut_Str & _UniformLen(Int(Conv_F2C(Gd_U_TP_Probe) + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Conv_F2C(Gd_U_TP_Probe) + 0.5), 8) & ","
                If b_Do_Avg Then
                    dProbe_Sum = dProbe_Sum + Conv_F2C(Gd_U_TP_Probe) : dProbe_Count = dProbe_Count + 1
                End If
            End If
        End If
        If Gd_U_TP_Chiller = 0 Then
            sOut_Str = sOut_Str & _UniformLen("open", 8)
            sOut_CSV = sOut_CSV & _UniformLen("open", 8) & ","
        Else
            If Gb_English_Unit Then
                sOut_Str = sOut_Str & _UniformLen(Int(Gd_U_TP_Chiller + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Gd_U_TP_Chiller + 0.5), 8) & ","
                If b_Do_Avg Then
                    dChiller_Sum = dChiller_Sum + Gd_U_TP_Chiller : dChiller_Count = dChiller_Count + 1
                End If
            Else
                sOut_Str = sOut_Str & _UniformLen(Int(Conv_F2C(Gd_U_TP_Chiller) + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Conv_F2C(Gd_U_TP_Chiller) + 0.5), 8) & ","
                If b_Do_Avg Then
                    dChiller_Sum = dChiller_Sum + Conv_F2C(Gd_U_TP_Chiller) : dChiller_Count = dChiller_Count + 1
                End If
            End If
        End If
        If Gd_U_TP_Aux = 0 Then
            sOut_Str = sOut_Str & _UniformLen("open", 8)
            sOut_CSV = sOut_CSV & _UniformLen("open", 8) & ","
        Else
            If Gb_English_Unit Then
                sOut_Str = sOut_Str & _UniformLen(Int(Gd_U_TP_Aux + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Gd_U_TP_Aux + 0.5), 8) & ","
                If b_Do_Avg Then
                    dAux_Sum = dAux_Sum + Gd_U_TP_Aux : dAux_Count = dAux_Count + 1
                End If
            Else
                sOut_Str = sOut_Str & _UniformLen(Int(Conv_F2C(Gd_U_TP_Aux) + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Conv_F2C(Gd_U_TP_Aux) + 0.5), 8) & ","
                If b_Do_Avg Then
                    dAux_Sum = dAux_Sum + Conv_F2C(Gd_U_TP_Aux) : dAux_Count = dAux_Count + 1
                End If
            End If
        End If
        If Gd_U_TP_Gas_A = 0 Then
            sOut_Str = sOut_Str & _UniformLen("open", 8)
            sOut_CSV = sOut_CSV & _UniformLen("open", 8) & ","
        Else
            If Gb_English_Unit Then
                sOut_Str = sOut_Str & _UniformLen(Int(Gd_U_TP_Gas_A + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Gd_U_TP_Gas_A + 0.5), 8) & ","
                If b_Do_Avg Then
                    dDGM_Sum_A = dDGM_Sum_A + Gd_U_TP_Gas_A : dDGM_Count_A = dDGM_Count_A + 1
                End If
            Else
                sOut_Str = sOut_Str & _UniformLen(Int(Conv_F2C(Gd_U_TP_Gas_A) + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Conv_F2C(Gd_U_TP_Gas_A) + 0.5), 8) & ","
                If b_Do_Avg Then
                    dDGM_Sum_A = dDGM_Sum_A + Conv_F2C(Gd_U_TP_Gas_A) : dDGM_Count_A = dDGM_Count_A + 1
                End If
            End If
        End If
        If Gd_U_TP_Gas_B = 0 Then
            sOut_Str = sOut_Str & _UniformLen("open", 8)
            sOut_CSV = sOut_CSV & _UniformLen("open", 8) & ","
        Else
            If Gb_English_Unit Then
                sOut_Str = sOut_Str & _UniformLen(Int(Gd_U_TP_Gas_B + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Gd_U_TP_Gas_B + 0.5), 8) & ","
                If b_Do_Avg Then
                    dDGM_Sum_B = dDGM_Sum_B + Gd_U_TP_Gas_B : dDGM_Count_B = dDGM_Count_B + 1
                End If
            Else
                sOut_Str = sOut_Str & _UniformLen(Int(Conv_F2C(Gd_U_TP_Gas_B) + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Conv_F2C(Gd_U_TP_Gas_B) + 0.5), 8) & ","
                If b_Do_Avg Then
                    dDGM_Sum_B = dDGM_Sum_B + Conv_F2C(Gd_U_TP_Gas_B) : dDGM_Count_B = dDGM_Count_B + 1
                End If
            End If
        End If
        If Gd_U_TP_Trap = 0 Then
            sOut_Str = sOut_Str & _UniformLen("open", 8)
            sOut_CSV = sOut_CSV & _UniformLen("open", 8) & ","
        Else
            If Gb_English_Unit Then
                sOut_Str = sOut_Str & _UniformLen(Int(Gd_U_TP_Trap + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Gd_U_TP_Trap + 0.5), 8) & ","
                If b_Do_Avg Then
                    dTrap_Sum = dTrap_Sum + Gd_U_TP_Trap : dTrap_Count = dTrap_Count + 1
                End If
            Else
                sOut_Str = sOut_Str & _UniformLen(Int(Conv_F2C(Gd_U_TP_Trap) + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Conv_F2C(Gd_U_TP_Trap) + 0.5), 8) & ","
                If b_Do_Avg Then
                    dTrap_Sum = dTrap_Sum + Conv_F2C(Gd_U_TP_Trap) : dTrap_Count = dTrap_Count + 1
                End If
            End If
        End If
        If Gd_U_TP_Internal = 0 Then
            sOut_Str = sOut_Str & _UniformLen("open", 8)
            sOut_CSV = sOut_CSV & _UniformLen("open", 8) & ","
        Else
            If Gb_English_Unit Then
                sOut_Str = sOut_Str & _UniformLen(Int(Gd_U_TP_Internal + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Gd_U_TP_Internal + 0.5), 8) & ","
                If b_Do_Avg Then
                    dInternal_Sum = dInternal_Sum + Gd_U_TP_Internal : dInternal_Count = dInternal_Count + 1
                End If
            Else
                sOut_Str = sOut_Str & _UniformLen(Int(Conv_F2C(Gd_U_TP_Internal) + 0.5), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Int(Conv_F2C(Gd_U_TP_Internal) + 0.5), 8) & ","
                If b_Do_Avg Then
                    dInternal_Sum = dInternal_Sum + Conv_F2C(Gd_U_TP_Internal) : dInternal_Count = dInternal_Count + 1
                End If
            End If
        End If
        ' The raw mass counts are divided by 1000; for example 1500 becomes 1.5.
        sOut_Str = sOut_Str & _UniformLen(Format4Three(Gi_U_Mass_A / 1000.0), 8)
        sOut_CSV = sOut_CSV & _UniformLen(Format4Three(Gi_U_Mass_A / 1000.0), 8) & ","
        If b_Do_Avg Then
            ' A set skip flag uses up this sample instead of averaging it, then clears itself.
            If bSkip_Start_Test_A Then
                bSkip_Start_Test_A = False
            Else
                dMass_Sum_A = dMass_Sum_A + (Gi_U_Mass_A / 1000.0) : dMass_Count_A = dMass_Count_A + 1
            End If
        End If
        ' The same reading goes to both the printed column and the vacuum average, so both are in
        ' the selected unit system.
        If Gb_English_Unit Then
            dTemp = Gd_U_Vac_A
        Else
            dTemp = Conv_in2cm(Gd_U_Vac_A)
        End If
        sOut_Str = sOut_Str & _UniformLen(Format4One(dTemp), 8)
        sOut_CSV = sOut_CSV & _UniformLen(Format4One(dTemp), 8) & ","
        If b_Do_Avg Then
            dVac_Sum_A = dVac_Sum_A + dTemp : dVac_Count_A = dVac_Count_A + 1
            If d_vac_max_A < dTemp Then d_vac_max_A = dTemp
        End If
        ' The counter/1000 value, passed through Format4Three, is multiplied by the gamma factor.
        ' If that throws, the column prints zero instead of stopping the row.
        Try
            dGamma = Format4Three(l_U_Quad_A / 1000.0) * Gd_Export_Gamma_A
        Catch e As Exception
            dGamma = 0              ' if try fails - clear exception & set to zero
        End Try
        sOut_Str = sOut_Str & _UniformLen(Format4Three(dGamma), 11)
        sOut_CSV = sOut_CSV & _UniformLen(Format4Three(dGamma), 11) & ","
        ' The raw counter value is stored, not the gamma-scaled value printed above.
        dTotal_Vol_A = l_U_Quad_A / 1000.0

        sOut_Str = sOut_Str & _UniformLen(Format4Three(Gi_U_Mass_B / 1000.0), 8)
        sOut_CSV = sOut_CSV & _UniformLen(Format4Three(Gi_U_Mass_B / 1000.0), 8) & ","
        If b_Do_Avg Then
            If bSkip_Start_Test_B Then
                bSkip_Start_Test_B = False
            Else
                dMass_Sum_B = dMass_Sum_B + (Gi_U_Mass_B / 1000.0) : dMass_Count_B = dMass_Count_B + 1
            End If
        End If

        If Gb_English_Unit Then
            dTemp = Gd_U_Vac_B
        Else
            dTemp = Conv_in2cm(Gd_U_Vac_B)
        End If
        sOut_Str = sOut_Str & _UniformLen(Format4One(dTemp), 8)
        sOut_CSV = sOut_CSV & _UniformLen(Format4One(dTemp), 8) & ","
        If b_Do_Avg Then
            dVac_Sum_B = dVac_Sum_B + dTemp : dVac_Count_B = dVac_Count_B + 1
            If d_vac_max_B < dTemp Then d_vac_max_B = dTemp
        End If

        Try
            dGamma = Format4Three(l_U_Quad_B / 1000.0) * Gd_Export_Gamma_B
        Catch e As Exception
            dGamma = 0              ' if try fails - clear exception & set to zero
        End Try
        sOut_Str = sOut_Str & _UniformLen(Format4Three(dGamma), 11)
        sOut_CSV = sOut_CSV & _UniformLen(Format4Three(dGamma), 11) & ","
        dTotal_Vol_B = l_U_Quad_B / 1000.0

        ' Profile entry 71 selects the test type. Delta P is printed only for "Internal"; any
        ' other type prints "-" and adds nothing to the average.
        If Gs_Profile(71) = "Internal" Then             ' Type of Test
            If Gb_English_Unit Then
                dTemp = Gd_U_Delta_P
            Else
                dTemp = Conv_in2cm(Gd_U_Delta_P)
            End If
            ' The value is divided by 100. Positives print directly, magnitudes that format to
            ' "0.00" print as " 0.00", and other negatives print as "-" followed by the formatted
            ' magnitude; for example -150 gives "-" & Format4Two(1.5).
            If dTemp > 0 Then
                sOut_Str = sOut_Str & _UniformLen(Format4Two(dTemp / 100.0), 8)
                sOut_CSV = sOut_CSV & _UniformLen(Format4Two(dTemp / 100.0), 8) & ","
            ElseIf Format4Two(Math.Abs(dTemp) / 100) = "0.00" Then
                sOut_Str = sOut_Str & _UniformLen(" " & Format4Two(0.0), 8)
                sOut_CSV = sOut_CSV & _UniformLen(" " & Format4Two(0.0), 8) & ","
            Else
                sOut_Str = sOut_Str & _UniformLen("-" & Format4Two(-dTemp / 100.0), 8)
                sOut_CSV = sOut_CSV & _UniformLen("-" & Format4Two(-dTemp / 100.0), 8) & ","
            End If
            If b_Do_Avg Then
                dDel_P_Sum = dDel_P_Sum + dTemp / 100.0 : dDel_P_Count = dDel_P_Count + 1
            End If
        Else
            sOut_Str = sOut_Str & _UniformLen("-", 8)
            sOut_CSV = sOut_CSV & _UniformLen("-", 8) & ","
        End If
        If Gb_English_Unit Then
            dTemp = Gd_U_Baro
            sOut_Str = sOut_Str & _UniformLen(Format4Two(dTemp), 8)
            sOut_CSV = sOut_CSV & _UniformLen(Format4Two(dTemp), 8) & ","
            If b_Do_Avg Then
                dBaro_Sum = dBaro_Sum + dTemp : dBaro_Count = dBaro_Count + 1
            End If
        Else
            ' In metric mode the converted value is scaled by 10 and has 0.5 added; Int of that is
            ' printed. The sum adds dTemp with the 0.5 still included.
            dTemp = Conv_in2cm(Gd_U_Baro) * 10 + 0.5
            sOut_Str = sOut_Str & _UniformLen(Int(dTemp), 8)
            sOut_CSV = sOut_CSV & _UniformLen(Int(dTemp), 8) & ","
            If b_Do_Avg Then
                dBaro_Sum = dBaro_Sum + dTemp : dBaro_Count = dBaro_Count + 1
            End If
        End If
        ' The increment is gamma × d_Standard_PV × (counter change / 1000) × (Gd_U_Baro × 25.4) /
        ' (273 + Conv_F2C(gas A temperature)). When the error flag is set, no text is appended for
        ' this column and the total is reported as zero.
        If Gb_Export_Gamma_Err_A = False Then
            dTemp = Gd_Export_Gamma_A * d_Standard_PV * ((l_U_Quad_A - l_U_Quad_A_Old) / 1000.0) * ((Gd_U_Baro * 25.4) / (273 + Conv_F2C(Gd_U_TP_Gas_A)))
            ' Storing the current counter here means the same counts are never added to dStd_Vol_A
            ' twice.
            l_U_Quad_A_Old = l_U_Quad_A
            dStd_Vol_A = dStd_Vol_A + dTemp
            sOut_Str = sOut_Str & _UniformLen(Format4Three(dStd_Vol_A), 11)
            sOut_CSV = sOut_CSV & _UniformLen(Format4Three(dStd_Vol_A), 11) & ","
            dTotal_Std_Vol_A = dStd_Vol_A
        Else
            dTotal_Std_Vol_A = 0
        End If
        ' Uses the same formula as meter A, with meter B's counter, gamma factor and gas
        ' temperature.
        If Gb_Export_Gamma_Err_B = False Then
            dTemp = Gd_Export_Gamma_B * d_Standard_PV * ((l_U_Quad_B - l_U_Quad_B_Old) / 1000.0) * ((Gd_U_Baro * 25.4) / (273 + Conv_F2C(Gd_U_TP_Gas_B)))
            l_U_Quad_B_Old = l_U_Quad_B
            dStd_Vol_B = dStd_Vol_B + dTemp
            sOut_Str = sOut_Str & _UniformLen(Format4Three(dStd_Vol_B), 11)
            sOut_CSV = sOut_CSV & _UniformLen(Format4Three(dStd_Vol_B), 11) & ","

            dTotal_Std_Vol_B = dStd_Vol_B
        Else
            dTotal_Std_Vol_B = 0
        End If
        ' External flow is shown only for the "External" test type; other types print "-".
        If Gs_Profile(71) = "External" Then
            If bUse_Previous_Values Then Gi_Ext_Flow_Input = iPrev_Ext_Flow
            ' A translation high value below 1000 means the raw input is in tenths; for example
            ' 1234 becomes 123.4 and prints with one decimal. Otherwise the raw value is used as
            ' is.
            If CDbl(Gs_Profile(PRO_FLOW_INPUT_HI_TRANSL)) < 1000.0 Then
                dTemp = Gi_Ext_Flow_Input / 10.0
            Else
                dTemp = Gi_Ext_Flow_Input
            End If
            ' Only values strictly between 0 and 9999 count as valid. Exactly 0 prints "Err.Udr",
            ' and anything else, including negatives, prints "Err.Ovr".
            If dTemp > 0 And dTemp < 9999.0 Then
                ' Only a valid reading is kept for replay, so a replayed row never repeats an
                ' error value.
                iPrev_Ext_Flow = Gi_Ext_Flow_Input
                If CDbl(Gs_Profile(PRO_FLOW_INPUT_HI_TRANSL)) < 1000.0 Then
                    sOut_Str = sOut_Str & _UniformLen(Format4One(CDbl(CStr(dTemp))), 8)
                    sOut_CSV = sOut_CSV & _UniformLen(Format4One(CDbl(CStr(dTemp))), 8) & ","
                Else
                    sOut_Str = sOut_Str & _UniformLen(CStr(dTemp), 8)
                    sOut_CSV = sOut_CSV & _UniformLen(CStr(dTemp), 8) & ","
                End If
                ' In a single-line If, both statements after Then are conditional, so the sum and
                ' the count grow together only when averaging.
                If b_Do_Avg Then dExt_Flow_Sum = dExt_Flow_Sum + dTemp : dExt_Flow_Count = dExt_Flow_Count + 1
            ElseIf dTemp = 0.0 Then
                sOut_Str = sOut_Str & _UniformLen("Err.Udr", 8)
                sOut_CSV = sOut_CSV & _UniformLen("Err.Udr", 8) & ","
            Else
                sOut_Str = sOut_Str & _UniformLen("Err.Ovr", 8)
                sOut_CSV = sOut_CSV & _UniformLen("Err.Ovr", 8) & ","
            End If
        Else
            sOut_Str = sOut_Str & _UniformLen("-", 8)
            sOut_CSV = sOut_CSV & _UniformLen("-", 8) & ","
        End If
        ' A blank profile entry 90 is written back as "0" in the shared profile array, so CDbl
        ' below does not fail on an empty string. The change persists for later callers.
        If Trim(Gs_Profile(90)) = "" Then Gs_Profile(90) = "0"                 ' Backward compatible.
        ' Any nonzero entry 90 suppresses the MAC column with "-". A "Constant" MAC flow selection
        ' does the same.
        If CDbl(Gs_Profile(90)) = 0 Then
            If Gs_Profile(PRO_MAC_FLOW_SELECT) = "Constant" Then
                sOut_Str = sOut_Str & _UniformLen("-", 8)
                sOut_CSV = sOut_CSV & _UniformLen("-", 8) & ","
            Else
                If bUse_Previous_Values Then Gi_Ext_MAC_Input = iPrev_Ext_MAC
                dTemp = Gi_Ext_MAC_Input
                ' Unlike external flow, the MAC input is saved for replay even when it is out of
                ' range.
                iPrev_Ext_MAC = Gi_Ext_MAC_Input
                If dTemp > 0 And dTemp < 9999.0 Then
                    ' Modbus external input is printed as a whole number. Other sources are
                    ' treated as hundredths; for example 4567 becomes 45.67 and is printed through
                    ' Format4One. The average always adds the unscaled value.
                    If InStr(Gs_Profile(PRO_MAC_FLOW_SELECT), "External") And Gs_Profile(PRO_MAC_EXT_INPUT_TYPE) = "Modbus" Then
                        sOut_Str = sOut_Str & _UniformLen(Int(dTemp), 8)
                        sOut_CSV = sOut_CSV & _UniformLen(Int(dTemp), 8) & ","
                    Else
                        sOut_Str = sOut_Str & _UniformLen(Format4One(CDbl(CStr(dTemp / 100.0))), 8)
                        sOut_CSV = sOut_CSV & _UniformLen(Format4One(CDbl(CStr(dTemp / 100.0))), 8) & ","
                    End If
                    If b_Do_Avg Then
                        dExt_Moisture_Sum = dExt_Moisture_Sum + dTemp
                        dExt_Moisture_Count = dExt_Moisture_Count + 1
                    End If
                ElseIf dTemp = 0.0 Then
                    sOut_Str = sOut_Str & _UniformLen("Err.Udr", 8)
                    sOut_CSV = sOut_CSV & _UniformLen("Err.Udr", 8) & ","
                Else
                    sOut_Str = sOut_Str & _UniformLen("Err.Ovr", 8)
                    sOut_CSV = sOut_CSV & _UniformLen("Err.Ovr", 8) & ","
                End If
            End If
        Else
            sOut_Str = sOut_Str & _UniformLen("-", 8)
            sOut_CSV = sOut_CSV & _UniformLen("-", 8) & ","
        End If
        ' The target average is printed as is when it lies strictly between 0 and 9999, and as "-"
        ' otherwise. Its value is saved for replay whatever it is.
        If bUse_Previous_Values Then Gi_Mass_Flow_Moving_Target_Avg = iPrev_Target_Avg
        dTemp = Gi_Mass_Flow_Moving_Target_Avg
        iPrev_Target_Avg = Gi_Mass_Flow_Moving_Target_Avg
        If dTemp > 0 And dTemp < 9999.0 Then
            sOut_Str = sOut_Str & _UniformLen(dTemp, 8)
            sOut_CSV = sOut_CSV & _UniformLen(dTemp, 8) & ","
        Else
            sOut_Str = sOut_Str & _UniformLen("-", 8)
            sOut_CSV = sOut_CSV & _UniformLen("-", 8) & ","
        End If
        ' Cleared only after all three replayable inputs have been read, so one set flag covers
        ' exactly one row.
        bUse_Previous_Values = False

        ' Valve values are scaled by 100/255 into a percentage; 255 gives 100.0 and 128 gives
        ' about 50.2.
        sOut_Str = sOut_Str & _UniformLen(Format4One((i_Valve_A * 100) / 255), 8)
        sOut_CSV = sOut_CSV & _UniformLen(Format4One((i_Valve_A * 100) / 255), 8) & ","
        sOut_Str = sOut_Str & _UniformLen(Format4One((i_Valve_B * 100) / 255), 8)
        sOut_CSV = sOut_CSV & _UniformLen(Format4One((i_Valve_B * 100) / 255), 8) & ","

        ' Only positive flows print. Zero or negative shows "-".
        If d_Por_Flow_A > 0 Then
            sOut_Str = sOut_Str & _UniformLen(Format4One(d_Por_Flow_A), 8)
            sOut_CSV = sOut_CSV & _UniformLen(Format4One(d_Por_Flow_A), 8) & ","
        Else
            sOut_Str = sOut_Str & _UniformLen("-", 8)
            sOut_CSV = sOut_CSV & _UniformLen("-", 8) & ","
        End If
        If d_Por_Flow_B > 0 Then
            sOut_Str = sOut_Str & _UniformLen(Format4One(d_Por_Flow_B), 8)
            sOut_CSV = sOut_CSV & _UniformLen(Format4One(d_Por_Flow_B), 8) & ","
        Else
            sOut_Str = sOut_Str & _UniformLen("-", 8)
            sOut_CSV = sOut_CSV & _UniformLen("-", 8) & ","
        End If
        ' Averaged rows end with a line break. Non-averaged rows instead get the 22-wide alarm
        ' pattern and a trailing comma, with no line break added here.
        If b_Do_Avg Then
            sOut_Str = sOut_Str & vbCrLf
            sOut_CSV = sOut_CSV & vbCrLf
        Else
            sOut_Str = sOut_Str & _UniformLen(Conv_Bin(i_Alarm_Bits), 22)
            sOut_CSV = sOut_CSV & _UniformLen(Conv_Bin(i_Alarm_Bits), 22) & ","
        End If
    End Sub
    ''' <summary>
    ''' Turns the low 16 bits into a 21-character pattern: "-" for a clear bit, and for a set bit
    ''' the letter A to P matching its position, counted from the most significant bit. Spaces split
    ''' the pattern into groups of four. For example, 5 gives "{---- ---- ---- -N-P}".
    ''' </summary>
    Function Conv_Bin(ByVal iTemp As Integer) As String
        Dim sTemp As String = "", sOut As String = ""
        ' Zero gets its own bracketed string of dashes, which has the same 21-character width as
        ' the normal output.
        If iTemp = 0 Then
            Conv_Bin = "[-------------------]" : Exit Function
        End If
        ' The digits are collected least significant first; Int(iTemp / 2) drops the remainder. A
        ' negative input skips this loop and ends up printing all dashes.
        While iTemp > 0
            sTemp = sTemp & (iTemp Mod 2)
            iTemp = Int(iTemp / 2)
        End While
        ' Reads the digits back in reverse, so sOut has the most significant bit first.
        iTemp = Len(sTemp)
        While iTemp >= 1
            sOut = sOut & Mid(sTemp, iTemp, 1)
            iTemp = iTemp - 1
        End While
        ' Left-pads to 16 digits. An input above 65535 produces more digits, and only the first 16
        ' (the highest bits) are used below.
        While Len(sOut) < 16
            sOut = "0" & sOut
        End While
        sTemp = ""
        ' Adds a space before positions 5, 9 and 13, which makes the four groups of four.
        For iTemp = 1 To 16
            If iTemp = 5 Or iTemp = 9 Or iTemp = 13 Then
                sTemp = sTemp & " "
            End If
            If Mid(sOut, iTemp, 1) = "0" Then
                sTemp = sTemp & "-"
            Else
                ' Chr(64 + position) gives "A" for position 1 through "P" for position 16.
                sTemp = sTemp & Chr(64 + iTemp)
            End If
        Next iTemp
        Conv_Bin = "{" & sTemp & "}"
    End Function
End Class
