' Moves calibration data between this form's controls and the shared calibration arrays, and
' tracks unsaved edits. Update_Local reads every calibration text box and temperature controller
' button, converts each with CInt, and writes the results into fixed slots of
' Gi_Calibrated_Values. Fill_In_TCs pushes slots 1 to 88 back onto the buttons. The numbered
' capture buttons copy a live vacuum or mass flow reading into one calibration point box, but only
' while b_Enable is True, and every edit path ends in NotSaved. Update_Local and Fill_In_TCs share
' the same index layout for slots 1 to 88, so a change to that mapping in one must be matched in
' the other.
Imports XC6000._Public

Partial Public Class Calibrations
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gate for the capture buttons: while it is False, each ButtonNN_Click handler returns at once
    ''' without copying a reading or calling NotSaved.
    ''' </summary>
    Private b_Enable As Boolean

    ''' <summary>
    ''' Commits the form's entries to the shared globals. Slot layout in Gi_Calibrated_Values: 1-88
    ''' controller buttons, 89-96 vacuum, 97-120 mass flow points 0-5, 121-124 differential
    ''' pressure, 125-126 barometer, 140-159 mass flow points 6-10, and 162-172 the 11 calibration
    ''' temperatures. Slots 127-139 and 160-161 are not written here. Each text box goes through
    ''' CInt, so a blank or non-numeric entry throws InvalidCastException and leaves every slot
    ''' written before it already updated.
    ''' </summary>
    Private Sub Update_Local()
        Label_Msg.Text = ""

        ' Commits the pending multiplier held in the Temp variable before any CInt runs, so it
        ' takes effect even if a later conversion throws.
        Gd_DGM_Index_Multiplier = Gd_DGM_Index_Multiplier_Temp

        ' The 11 calibration temperatures go first into TC_Cal_Pts 1 to 11 and are then mirrored
        ' into Gi_Calibrated_Values 162 to 172, so after a full run both copies hold equal values.
        TC_Cal_Pts(1) = CInt(TextBox_Calib_pt_1.Text)
        TC_Cal_Pts(2) = CInt(TextBox_Calib_pt_2.Text)
        TC_Cal_Pts(3) = CInt(TextBox_Calib_pt_3.Text)
        TC_Cal_Pts(4) = CInt(TextBox_Calib_pt_4.Text)
        TC_Cal_Pts(5) = CInt(TextBox_Calib_pt_5.Text)
        TC_Cal_Pts(6) = CInt(TextBox_Calib_pt_6.Text)
        TC_Cal_Pts(7) = CInt(TextBox_Calib_pt_7.Text)
        TC_Cal_Pts(8) = CInt(TextBox_Calib_pt_8.Text)
        TC_Cal_Pts(9) = CInt(TextBox_Calib_pt_9.Text)
        TC_Cal_Pts(10) = CInt(TextBox_Calib_pt_10.Text)
        TC_Cal_Pts(11) = CInt(TextBox_Calib_pt_11.Text)

        Gi_Calibrated_Values(162) = TC_Cal_Pts(1)
        Gi_Calibrated_Values(163) = TC_Cal_Pts(2)
        Gi_Calibrated_Values(164) = TC_Cal_Pts(3)
        Gi_Calibrated_Values(165) = TC_Cal_Pts(4)
        Gi_Calibrated_Values(166) = TC_Cal_Pts(5)
        Gi_Calibrated_Values(167) = TC_Cal_Pts(6)
        Gi_Calibrated_Values(168) = TC_Cal_Pts(7)
        Gi_Calibrated_Values(169) = TC_Cal_Pts(8)
        Gi_Calibrated_Values(170) = TC_Cal_Pts(9)
        Gi_Calibrated_Values(171) = TC_Cal_Pts(10)
        Gi_Calibrated_Values(172) = TC_Cal_Pts(11)

        Dim i As Integer, j As Integer
        ' Slots 1 to 88 take the text of the matching TC_Buttons element, which is the same
        ' mapping Fill_In_TCs uses in reverse; TC_Buttons must have elements 1 to 88.
        For i = 1 To 88
            j = CInt(TC_Buttons(i).Text)
            Gi_Calibrated_Values(i) = j
        Next

        ' Vacuum channels A and B each store a low and a high pair of ADC count and inHg value in
        ' slots 89 to 96. For example, case 3, the A high ADC box, goes to 3 + 88 = 91.
        For i = 1 To 8
            Select Case i
                Case 1
                    j = CInt(TextBox_Vac_A_Lo_ADC.Text)
                Case 2
                    j = CInt(TextBox_Vac_A_Lo_inHg.Text)
                Case 3
                    j = CInt(TextBox_Vac_A_Hi_ADC.Text)
                Case 4
                    j = CInt(TextBox_Vac_A_Hi_inHg.Text)
                Case 5
                    j = CInt(TextBox_Vac_B_Lo_ADC.Text)
                Case 6
                    j = CInt(TextBox_Vac_B_Lo_inHg.Text)
                Case 7
                    j = CInt(TextBox_Vac_B_Hi_ADC.Text)
                Case 8
                    j = CInt(TextBox_Vac_B_Hi_inHg.Text)
            End Select
            Gi_Calibrated_Values(i + 88) = j
        Next

        ' Mass flow A points 0 to 5 in ADC counts. The offset 8 + 88 skips the vacuum slots, so
        ' point 0 (i = 1) lands in slot 97 and point 5 in slot 102.
        For i = 1 To 6
            Select Case i
                Case 1
                    j = CInt(TextBox_Mass_A_ADC_0.Text)
                Case 2
                    j = CInt(TextBox_Mass_A_ADC_1.Text)
                Case 3
                    j = CInt(TextBox_Mass_A_ADC_2.Text)
                Case 4
                    j = CInt(TextBox_Mass_A_ADC_3.Text)
                Case 5
                    j = CInt(TextBox_Mass_A_ADC_4.Text)
                Case 6
                    j = CInt(TextBox_Mass_A_ADC_5.Text)
            End Select
            Gi_Calibrated_Values(i + 8 + 88) = j
        Next

        ' The sccm values for the same six A points go to slots 103 to 108, so each ADC point sits
        ' six slots before its sccm value.
        For i = 1 To 6
            Select Case i
                Case 1
                    j = CInt(TextBox_Mass_A_sccm_0.Text)
                Case 2
                    j = CInt(TextBox_Mass_A_sccm_1.Text)
                Case 3
                    j = CInt(TextBox_Mass_A_sccm_2.Text)
                Case 4
                    j = CInt(TextBox_Mass_A_sccm_3.Text)
                Case 5
                    j = CInt(TextBox_Mass_A_sccm_4.Text)
                Case 6
                    j = CInt(TextBox_Mass_A_sccm_5.Text)
            End Select
            Gi_Calibrated_Values(i + 8 + 6 + 88) = j
        Next

        ' Mass flow B ADC points 0 to 5 go to slots 109 to 114, following the same pattern as A.
        For i = 1 To 6
            Select Case i
                Case 1
                    j = CInt(TextBox_Mass_B_ADC_0.Text)
                Case 2
                    j = CInt(TextBox_Mass_B_ADC_1.Text)
                Case 3
                    j = CInt(TextBox_Mass_B_ADC_2.Text)
                Case 4
                    j = CInt(TextBox_Mass_B_ADC_3.Text)
                Case 5
                    j = CInt(TextBox_Mass_B_ADC_4.Text)
                Case 6
                    j = CInt(TextBox_Mass_B_ADC_5.Text)
            End Select
            Gi_Calibrated_Values(i + 8 + 6 + 6 + 88) = j
        Next

        ' Mass flow B sccm points 0 to 5 go to slots 115 to 120, which is the last of the 24 mass
        ' flow slots for points 0 to 5.
        For i = 1 To 6
            Select Case i
                Case 1
                    j = CInt(TextBox_Mass_B_sccm_0.Text)
                Case 2
                    j = CInt(TextBox_Mass_B_sccm_1.Text)
                Case 3
                    j = CInt(TextBox_Mass_B_sccm_2.Text)
                Case 4
                    j = CInt(TextBox_Mass_B_sccm_3.Text)
                Case 5
                    j = CInt(TextBox_Mass_B_sccm_4.Text)
                Case 6
                    j = CInt(TextBox_Mass_B_sccm_5.Text)
            End Select
            Gi_Calibrated_Values(i + 8 + 6 + 6 + 6 + 88) = j
        Next

        ' Differential pressure comes from globals rather than text boxes and goes into slots 121
        ' to 124. If the inH2O values hold fractions, CInt rounds them to the nearest whole number
        ' with ties going to the even one, so 2.5 is stored as 2 and 3.5 as 4.
        For i = 1 To 4
            Select Case i
                Case 1
                    j = Gi_DeltaP_Lo_ADC_
                Case 2
                    j = CInt(Gf_DeltaP_Lo_inH2O_)
                Case 3
                    j = Gi_DeltaP_Hi_ADC_
                Case 4
                    j = CInt(Gf_DeltaP_Hi_inH2O_)
            End Select
            Gi_Calibrated_Values(i + 8 + 6 + 6 + 6 + 6 + 88) = j
        Next

        ' The barometer ADC count goes to slot 125 and the reading times 100 to slot 126, which
        ' keeps two decimals in an integer slot. For example, 29.92 becomes 2992 after scaling,
        ' and CInt rounding also absorbs a product such as 2991.9999.
        For i = 1 To 2
            If i = 1 Then
                j = Gi_Baro_ADC_
            Else
                j = CInt(100.0 * Gf_Baro_inHg100_)
            End If
            Gi_Calibrated_Values(i + 8 + 6 + 6 + 6 + 6 + 4 + 88) = j
        Next

        ' Mirrors the single heater flag as the string "1" or "0"; no slot of Gi_Calibrated_Values
        ' is touched here.
        If Gb_Single_Heater_ Then
            Gs_Single_Heater = "1"
        Else
            Gs_Single_Heater = "0"
        End If

        ' Mass flow points 6 to 10 come after the unwritten gap 127 to 139, in blocks of five: A
        ' ADC 140-144, A sccm 145-149, B ADC 150-154, B sccm 155-159.
        Gi_Calibrated_Values(140) = CInt(TextBox_Mass_A_ADC_6.Text)
        Gi_Calibrated_Values(141) = CInt(TextBox_Mass_A_ADC_7.Text)
        Gi_Calibrated_Values(142) = CInt(TextBox_Mass_A_ADC_8.Text)
        Gi_Calibrated_Values(143) = CInt(TextBox_Mass_A_ADC_9.Text)
        Gi_Calibrated_Values(144) = CInt(TextBox_Mass_A_ADC_10.Text)

        Gi_Calibrated_Values(145) = CInt(TextBox_Mass_A_sccm_6.Text)
        Gi_Calibrated_Values(146) = CInt(TextBox_Mass_A_sccm_7.Text)
        Gi_Calibrated_Values(147) = CInt(TextBox_Mass_A_sccm_8.Text)
        Gi_Calibrated_Values(148) = CInt(TextBox_Mass_A_sccm_9.Text)
        Gi_Calibrated_Values(149) = CInt(TextBox_Mass_A_sccm_10.Text)

        Gi_Calibrated_Values(150) = CInt(TextBox_Mass_B_ADC_6.Text)
        Gi_Calibrated_Values(151) = CInt(TextBox_Mass_B_ADC_7.Text)
        Gi_Calibrated_Values(152) = CInt(TextBox_Mass_B_ADC_8.Text)
        Gi_Calibrated_Values(153) = CInt(TextBox_Mass_B_ADC_9.Text)
        Gi_Calibrated_Values(154) = CInt(TextBox_Mass_B_ADC_10.Text)

        Gi_Calibrated_Values(155) = CInt(TextBox_Mass_B_sccm_6.Text)
        Gi_Calibrated_Values(156) = CInt(TextBox_Mass_B_sccm_7.Text)
        Gi_Calibrated_Values(157) = CInt(TextBox_Mass_B_sccm_8.Text)
        Gi_Calibrated_Values(158) = CInt(TextBox_Mass_B_sccm_9.Text)
        Gi_Calibrated_Values(159) = CInt(TextBox_Mass_B_sccm_10.Text)

    End Sub

    ''' <summary>
    ''' Captures the live vacuum A reading as the low ADC calibration point. NotSaved is called
    ''' directly because the assignment alone marks nothing as changed here.
    ''' </summary>
    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Vac_A_Lo_ADC.Text = Me.TextBox_Vac_A.Text
        NotSaved()
    End Sub

    ''' <summary>
    ''' Same capture as Button89, but into the vacuum A high ADC point.
    ''' </summary>
    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Vac_A_Hi_ADC.Text = Me.TextBox_Vac_A.Text
        NotSaved()
    End Sub

    ''' <summary>
    ''' Vacuum B low ADC capture; Button91 below fills the B high point.
    ''' </summary>
    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Vac_B_Lo_ADC.Text = Me.TextBox_Vac_B.Text
        NotSaved()
    End Sub

    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Vac_B_Hi_ADC.Text = Me.TextBox_Vac_B.Text
        NotSaved()
    End Sub

    ''' <summary>
    ''' Mass flow A capture buttons in this file fill points 1 and 5 here and points 6 to 10 below.
    ''' Points 0, 2, 3 and 4 are filled only by typing.
    ''' </summary>
    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Mass_A_ADC_1.Text = Me.TextBox_Mass_A.Text
        NotSaved()
    End Sub

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Mass_A_ADC_5.Text = Me.TextBox_Mass_A.Text
        NotSaved()
    End Sub

    ''' <summary>
    ''' Assigning ADC_6 also raises its TextChanged handler, which calls NotSaved too, so a click
    ''' that changes the text calls it twice. If the text is already equal, TextChanged does not
    ''' fire and only the direct call runs.
    ''' </summary>
    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Mass_A_ADC_6.Text = Me.TextBox_Mass_A.Text
        NotSaved()
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Mass_A_ADC_7.Text = Me.TextBox_Mass_A.Text
        NotSaved()
    End Sub

    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Mass_A_ADC_8.Text = Me.TextBox_Mass_A.Text
        NotSaved()
    End Sub

    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Mass_A_ADC_9.Text = Me.TextBox_Mass_A.Text
        NotSaved()
    End Sub

    Private Sub Button117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Mass_A_ADC_10.Text = Me.TextBox_Mass_A.Text
        NotSaved()
    End Sub

    ''' <summary>
    ''' Mass flow B capture buttons mirror the A set: points 1 and 5 here, points 6 to 10 in the
    ''' handlers that follow, all copied from the live TextBox_Mass_B reading.
    ''' </summary>
    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Mass_B_ADC_1.Text = Me.TextBox_Mass_B.Text
        NotSaved()
    End Sub

    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Mass_B_ADC_5.Text = Me.TextBox_Mass_B.Text
        NotSaved()
    End Sub

    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Mass_B_ADC_6.Text = Me.TextBox_Mass_B.Text
        NotSaved()
    End Sub

    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Mass_B_ADC_7.Text = Me.TextBox_Mass_B.Text
        NotSaved()
    End Sub

    Private Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Mass_B_ADC_8.Text = Me.TextBox_Mass_B.Text
        NotSaved()
    End Sub

    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Mass_B_ADC_9.Text = Me.TextBox_Mass_B.Text
        NotSaved()
    End Sub

    Private Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        If Not b_Enable Then Exit Sub
        Me.TextBox_Mass_B_ADC_10.Text = Me.TextBox_Mass_B.Text
        NotSaved()
    End Sub

    ''' <summary>
    ''' Any change to a mass flow point 6 to 10 flags unsaved data. This covers each keystroke and
    ''' also text set by a capture button or by code.
    ''' </summary>
    Private Sub TextBox_Mass_A_ADC_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_ADC_6.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_ADC_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_ADC_7.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_ADC_8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_ADC_8.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_ADC_9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_ADC_9.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_ADC_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_ADC_10.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_sccm_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_sccm_6.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_sccm_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_sccm_7.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_sccm_8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_sccm_8.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_sccm_9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_sccm_9.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_sccm_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_sccm_10.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_ADC_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_ADC_6.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_ADC_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_ADC_7.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_ADC_8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_ADC_8.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_ADC_9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_ADC_9.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_ADC_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_ADC_10.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_sccm_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_sccm_6.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_sccm_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_sccm_7.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_sccm_8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_sccm_8.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_sccm_9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_sccm_9.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_sccm_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_sccm_10.TextChanged
        NotSaved()
    End Sub

    ''' <summary>
    ''' Each calibration temperature box flags unsaved data on change. The value is only parsed
    ''' later, by CInt in Update_Local, so invalid text is accepted here and fails only on commit.
    ''' </summary>
    Private Sub TextBox_Calib_pt_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Calib_pt_1.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Calib_pt_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Calib_pt_2.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Calib_pt_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Calib_pt_3.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Calib_pt_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Calib_pt_4.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Calib_pt_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Calib_pt_5.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Calib_pt_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Calib_pt_6.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Calib_pt_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Calib_pt_7.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Calib_pt_8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Calib_pt_8.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Calib_pt_9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Calib_pt_9.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Calib_pt_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Calib_pt_10.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Calib_pt_11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Calib_pt_11.TextChanged
        NotSaved()
    End Sub

    ''' <summary>
    ''' Inverse of the first loop in Update_Local: it shows slots 1 to 88 as text on the controller
    ''' buttons and then calls Fill_in_Cal_Temps. CStr of an Integer gives plain digits that CInt
    ''' reads back unchanged, so a load followed by a commit keeps these values.
    ''' </summary>
    Sub Fill_In_TCs()
        Dim i As Integer   ' Temperature Controllers
        For i = 1 To 88
            TC_Buttons(i).Text = CStr(Gi_Calibrated_Values(i))
        Next

        Fill_in_Cal_Temps()
    End Sub

End Class
