' Saves the calibration page to a text file, tracks edits on the page, records live mass-flow
' readings as calibration points, drives the two manual valves, prints a picture of the window,
' and locks the page for viewing only. Save_Calibrations takes values from Gi_Calibrated_Values
' and five text boxes, builds numbered lines, adds up a checksum over them, and picks the file
' layout by firmware version. Capture buttons copy a live reading into a point box, and that edit
' plus most other edits call NotSaved. Printing shares m_PrintBitmap: the click handler captures
' the window into it before Print, and the PrintPage handler draws it. Read_Only_Mode disables or
' hides the controls that change values.
Option Strict Off
Option Explicit On
Partial Public Class Calibrations
    Inherits System.Windows.Forms.Form
    '==============================================================================
    ' Save the Calibration Page to File.
    '==============================================================================
    Public Sub Save_Calibrations(ByVal sFileName As String)
        ' Declare Variables...
        Dim j As Integer
        ' sFileContents collects every numbered line. The new-format file writes it as is, and the
        ' checksum is computed over it.
        Dim sFileContents, sTextLine As String
        Dim i_CRC_Values As Integer
        ' Slot 0 is never filled. Each index here is also the line number in the file and the
        ' index into Gi_Calibrated_Values, so a name always labels the value at its own index.
        Dim s_Parm_Name(181) As String

        sFileContents = "" : i_CRC_Values = 0 ' Initialize file contents and CRC value.

        ' Inserting or moving a name shifts the label of every later entry against its value,
        ' because position alone pairs names with values.
        s_Parm_Name(1) = "TC_Stack_Pt_1"
        s_Parm_Name(2) = "TC_Stack_Pt_2"
        s_Parm_Name(3) = "TC_Stack_Pt_3"
        s_Parm_Name(4) = "TC_Stack_Pt_4"
        s_Parm_Name(5) = "TC_Stack_Pt_5"
        s_Parm_Name(6) = "TC_Stack_Pt_6"
        s_Parm_Name(7) = "TC_Stack_Pt_7"
        s_Parm_Name(8) = "TC_Stack_Pt_8"
        s_Parm_Name(9) = "TC_Stack_Pt_9"
        s_Parm_Name(10) = "TC_Stack_Pt_10"
        s_Parm_Name(11) = "TC_Stack_Pt_11"
        s_Parm_Name(12) = "TC_Probe_Pt_1"
        s_Parm_Name(13) = "TC_Probe_Pt_2"
        s_Parm_Name(14) = "TC_Probe_Pt_3"
        s_Parm_Name(15) = "TC_Probe_Pt_4"
        s_Parm_Name(16) = "TC_Probe_Pt_5"
        s_Parm_Name(17) = "TC_Probe_Pt_6"
        s_Parm_Name(18) = "TC_Probe_Pt_7"
        s_Parm_Name(19) = "TC_Probe_Pt_8"
        s_Parm_Name(20) = "TC_Probe_Pt_9"
        s_Parm_Name(21) = "TC_Probe_Pt_10"
        s_Parm_Name(22) = "TC_Probe_Pt_11"
        s_Parm_Name(23) = "TC_Chiller_Pt_1"
        s_Parm_Name(24) = "TC_Chiller_Pt_2"
        s_Parm_Name(25) = "TC_Chiller_Pt_3"
        s_Parm_Name(26) = "TC_Chiller_Pt_4"
        s_Parm_Name(27) = "TC_Chiller_Pt_5"
        s_Parm_Name(28) = "TC_Chiller_Pt_6"
        s_Parm_Name(29) = "TC_Chiller_Pt_7"
        s_Parm_Name(30) = "TC_Chiller_Pt_8"
        s_Parm_Name(31) = "TC_Chiller_Pt_9"
        s_Parm_Name(32) = "TC_Chiller_Pt_10"
        s_Parm_Name(33) = "TC_Chiller_Pt_11"
        s_Parm_Name(34) = "TC_Aux_Pt_1"
        s_Parm_Name(35) = "TC_Aux_Pt_2"
        s_Parm_Name(36) = "TC_Aux_Pt_3"
        s_Parm_Name(37) = "TC_Aux_Pt_4"
        s_Parm_Name(38) = "TC_Aux_Pt_5"
        s_Parm_Name(39) = "TC_Aux_Pt_6"
        s_Parm_Name(40) = "TC_Aux_Pt_7"
        s_Parm_Name(41) = "TC_Aux_Pt_8"
        s_Parm_Name(42) = "TC_Aux_Pt_9"
        s_Parm_Name(43) = "TC_Aux_Pt_10"
        s_Parm_Name(44) = "TC_Aux_Pt_11"
        s_Parm_Name(45) = "TC_DGM_A_Pt_1"
        s_Parm_Name(46) = "TC_DGM_A_Pt_2"
        s_Parm_Name(47) = "TC_DGM_A_Pt_3"
        s_Parm_Name(48) = "TC_DGM_A_Pt_4"
        s_Parm_Name(49) = "TC_DGM_A_Pt_5"
        s_Parm_Name(50) = "TC_DGM_A_Pt_6"
        s_Parm_Name(51) = "TC_DGM_A_Pt_7"
        s_Parm_Name(52) = "TC_DGM_A_Pt_8"
        s_Parm_Name(53) = "TC_DGM_A_Pt_9"
        s_Parm_Name(54) = "TC_DGM_A_Pt_10"
        s_Parm_Name(55) = "TC_DGM_A_Pt_11"
        s_Parm_Name(56) = "TC_DGM_B_Pt_1"
        s_Parm_Name(57) = "TC_DGM_B_Pt_2"
        s_Parm_Name(58) = "TC_DGM_B_Pt_3"
        s_Parm_Name(59) = "TC_DGM_B_Pt_4"
        s_Parm_Name(60) = "TC_DGM_B_Pt_5"
        s_Parm_Name(61) = "TC_DGM_B_Pt_6"
        s_Parm_Name(62) = "TC_DGM_B_Pt_7"
        s_Parm_Name(63) = "TC_DGM_B_Pt_8"
        s_Parm_Name(64) = "TC_DGM_B_Pt_9"
        s_Parm_Name(65) = "TC_DGM_B_Pt_10"
        s_Parm_Name(66) = "TC_DGM_B_Pt_11"
        s_Parm_Name(67) = "TC_Trap_Pt_1"
        s_Parm_Name(68) = "TC_Trap_Pt_2"
        s_Parm_Name(69) = "TC_Trap_Pt_3"
        s_Parm_Name(70) = "TC_Trap_Pt_4"
        s_Parm_Name(71) = "TC_Trap_Pt_5"
        s_Parm_Name(72) = "TC_Trap_Pt_6"
        s_Parm_Name(73) = "TC_Trap_Pt_7"
        s_Parm_Name(74) = "TC_Trap_Pt_8"
        s_Parm_Name(75) = "TC_Trap_Pt_9"
        s_Parm_Name(76) = "TC_Trap_Pt_10"
        s_Parm_Name(77) = "TC_Trap_Pt_11"
        s_Parm_Name(78) = "TC_Console_Pt_1"
        s_Parm_Name(79) = "TC_Console_Pt_2"
        s_Parm_Name(80) = "TC_Console_Pt_3"
        s_Parm_Name(81) = "TC_Console_Pt_4"
        s_Parm_Name(82) = "TC_Console_Pt_5"
        s_Parm_Name(83) = "TC_Console_Pt_6"
        s_Parm_Name(84) = "TC_Console_Pt_7"
        s_Parm_Name(85) = "TC_Console_Pt_8"
        s_Parm_Name(86) = "TC_Console_Pt_9"
        s_Parm_Name(87) = "TC_Console_Pt_10"
        s_Parm_Name(88) = "TC_Console_Pt_11"
        s_Parm_Name(89) = "VAC_A_LO_ADC"
        s_Parm_Name(90) = "VAC_A_LO_INHG"
        s_Parm_Name(91) = "VAC_A_HI_ADC"
        s_Parm_Name(92) = "VAC_A_HI_INHG"
        s_Parm_Name(93) = "VAC_B_LO_ADC"
        s_Parm_Name(94) = "VAC_B_LO_INHG"
        s_Parm_Name(95) = "VAC_B_HI_ADC"
        s_Parm_Name(96) = "VAC_B_HI_INHG"
        s_Parm_Name(97) = "MASS_A_ADC_0"
        s_Parm_Name(98) = "MASS_A_ADC_1"
        s_Parm_Name(99) = "MASS_A_ADC_2"
        s_Parm_Name(100) = "MASS_A_ADC_3"
        s_Parm_Name(101) = "MASS_A_ADC_4"
        s_Parm_Name(102) = "MASS_A_ADC_5"
        s_Parm_Name(103) = "MASS_A_SCCM_0"
        s_Parm_Name(104) = "MASS_A_SCCM_1"
        s_Parm_Name(105) = "MASS_A_SCCM_2"
        s_Parm_Name(106) = "MASS_A_SCCM_3"
        s_Parm_Name(107) = "MASS_A_SCCM_4"
        s_Parm_Name(108) = "MASS_A_SCCM_5"
        s_Parm_Name(109) = "MASS_B_ADC_0"
        s_Parm_Name(110) = "MASS_B_ADC_1"
        s_Parm_Name(111) = "MASS_B_ADC_2"
        s_Parm_Name(112) = "MASS_B_ADC_3"
        s_Parm_Name(113) = "MASS_B_ADC_4"
        s_Parm_Name(114) = "MASS_B_ADC_5"
        s_Parm_Name(115) = "MASS_B_SCCM_0"
        s_Parm_Name(116) = "MASS_B_SCCM_1"
        s_Parm_Name(117) = "MASS_B_SCCM_2"
        s_Parm_Name(118) = "MASS_B_SCCM_3"
        s_Parm_Name(119) = "MASS_B_SCCM_4"
        s_Parm_Name(120) = "MASS_B_SCCM_5"
        s_Parm_Name(121) = "DELTAP_LO_ADC"
        s_Parm_Name(122) = "DELTAP_LO_INH2O"
        s_Parm_Name(123) = "DELTAP_HI_ADC"
        s_Parm_Name(124) = "DELTAP_HI_INH2O"
        s_Parm_Name(125) = "BARO_ADC"
        s_Parm_Name(126) = "BARO_INHG_100"
        s_Parm_Name(127) = "EXT_FLOW_0V"
        s_Parm_Name(128) = "EXT_FLOW_10V"
        s_Parm_Name(129) = "EXT_FLOW_4MA"
        s_Parm_Name(130) = "EXT_FLOW_20MA"
        s_Parm_Name(131) = "EXT_MAC_0V"
        s_Parm_Name(132) = "EXT_MAC_10V"
        s_Parm_Name(133) = "EXT_MAC_4MA"
        s_Parm_Name(134) = "EXT_MAC_20MA"
        ' Entries 135 to 139 are the ones the Select below reads from text boxes on this page
        ' rather than from Gi_Calibrated_Values.
        s_Parm_Name(135) = "DGM_A_GAMMA"
        s_Parm_Name(136) = "DGM_B_GAMMA"
        s_Parm_Name(137) = "CONSOLE_SN"
        s_Parm_Name(138) = "DGM_A_SN"
        s_Parm_Name(139) = "DGM_B_SN"
        ' Mass points 6 to 10 are numbered after the serial-number entries instead of next to
        ' points 0 to 5, so their file lines are 140 to 159.
        s_Parm_Name(140) = "MASS_A_ADC_6"
        s_Parm_Name(141) = "MASS_A_ADC_7"
        s_Parm_Name(142) = "MASS_A_ADC_8"
        s_Parm_Name(143) = "MASS_A_ADC_9"
        s_Parm_Name(144) = "MASS_A_ADC_10"
        s_Parm_Name(145) = "MASS_A_SCCM_6"
        s_Parm_Name(146) = "MASS_A_SCCM_7"
        s_Parm_Name(147) = "MASS_A_SCCM_8"
        s_Parm_Name(148) = "MASS_A_SCCM_9"
        s_Parm_Name(149) = "MASS_A_SCCM_10"
        s_Parm_Name(150) = "MASS_B_ADC_6"
        s_Parm_Name(151) = "MASS_B_ADC_7"
        s_Parm_Name(152) = "MASS_B_ADC_8"
        s_Parm_Name(153) = "MASS_B_ADC_9"
        s_Parm_Name(154) = "MASS_B_ADC_10"
        s_Parm_Name(155) = "MASS_B_SCCM_6"
        s_Parm_Name(156) = "MASS_B_SCCM_7"
        s_Parm_Name(157) = "MASS_B_SCCM_8"
        s_Parm_Name(158) = "MASS_B_SCCM_9"
        s_Parm_Name(159) = "MASS_B_SCCM_10"
        s_Parm_Name(160) = "TOTALIZER_PRESENT"
        s_Parm_Name(161) = "MODBUS_ASCII_MODE"
        s_Parm_Name(162) = "TC_CAL_TEMP_0"
        s_Parm_Name(163) = "TC_CAL_TEMP_1"
        s_Parm_Name(164) = "TC_CAL_TEMP_2"
        s_Parm_Name(165) = "TC_CAL_TEMP_3"
        s_Parm_Name(166) = "TC_CAL_TEMP_4"
        s_Parm_Name(167) = "TC_CAL_TEMP_5"
        s_Parm_Name(168) = "TC_CAL_TEMP_6"
        s_Parm_Name(169) = "TC_CAL_TEMP_7"
        s_Parm_Name(170) = "TC_CAL_TEMP_8"
        s_Parm_Name(171) = "TC_CAL_TEMP_9"
        s_Parm_Name(172) = "TC_CAL_TEMP_10"
        s_Parm_Name(173) = "DGM_ENC_FLAG_9999"
        s_Parm_Name(174) = "DGM_ENC_LEFT_DECIMAL"
        s_Parm_Name(175) = "DGM_ENC_RIGHT_DEC_e-4"
        s_Parm_Name(176) = "DGM_ENC_RIGHT_DEC_e-8"

        ' Open a file to receive the saved text
        Try
            ' Creating the writer opens the file before any content is built. A bad path or denied
            ' access raises an exception here, which the Catch below reports; nothing is written
            ' in that case.
            Dim outfile As New System.IO.StreamWriter(sFileName)

            ' Each pass builds one line: the padded number, the name filled out with dots, then
            ' the value.
            For j = 1 To 180
                sTextLine = ""
                ' Format the parameter number with extra space to force sorting the list sequencially
                ' A 3 digit number followed by a 40 character name.
                If j < 10 Then sTextLine = sTextLine & " " 'One leading space
                ' The two checks pad the number to a width of three before the dot: j = 5 gives "
                ' 5.", j = 42 gives " 42.", j = 135 gives "135.". The number, name and a long run
                ' of dots then go to _Public.UniformLen with 40, so the dots give filler for that
                ' fixed width and values start in the same column.
                If j < 100 Then sTextLine = sTextLine & " " 'Another leading space   
                ' Add formated parameter number and name.
                sTextLine = sTextLine & CStr(j) & "." : sTextLine = _Public.UniformLen(sTextLine & s_Parm_Name(j) & "........................................................", 40)
                ' Process values that are recorded on this page....
                Select Case j
                    ' Gamma and serial-number values come from the text boxes, trimmed, so
                    ' whatever is typed on the page is saved even if Gi_Calibrated_Values still
                    ' holds something else for these indices.
                    Case 135 : sFileContents = sFileContents & sTextLine & Trim(TextBox_DGM_A_Gamma.Text) & vbNewLine
                    Case 136 : sFileContents = sFileContents & sTextLine & Trim(TextBox_DGM_B_Gamma.Text) & vbNewLine
                    Case 137 : sFileContents = sFileContents & sTextLine & Trim(TextBox_Console_SN.Text) & vbNewLine
                    Case 138 : sFileContents = sFileContents & sTextLine & Trim(TextBox_DGM_A_SN.Text) & vbNewLine
                    Case 139 : sFileContents = sFileContents & sTextLine & Trim(TextBox_DGM_B_SN.Text) & vbNewLine
                    ' Every other index writes Gi_Calibrated_Values(j) converted with CStr, so its
                    ' format depends on that array's element type and the current culture.
                    Case Else : sFileContents = sFileContents & sTextLine & CStr(Gi_Calibrated_Values(j)) & vbNewLine
                End Select
            Next j

            ' Calculate CRC of the file.
            i_CRC_Values = 0
            ' The checksum adds the Asc code of each character, line breaks included, one
            ' character at a time over the whole contents. The header line written later is not
            ' part of this sum.
            For j = 1 To Len(sFileContents)
                i_CRC_Values = i_CRC_Values + Asc(Mid(sFileContents, j, 1))
                ' The total is wrapped into 0 to 65535 after each addition. For example, a running
                ' total of 65530 plus "A" (65) gives 65595, which becomes 59. One subtraction is
                ' enough whenever the added code is below 65536.
                If i_CRC_Values > 65535 Then i_CRC_Values = i_CRC_Values - 65536
            Next j
            ' Add in CRC of the control strings and long control string.
            i_CRC_Values = i_CRC_Values + (cCRC(sFileContents) + 323)
            ' The result of cCRC over the same contents, plus 323, is added to the sum and wrapped
            ' once more. The final number is what goes between the backslashes in the header.
            If i_CRC_Values > 65535 Then i_CRC_Values = i_CRC_Values - 65536

            ' If the firmware is V90 or less then use the old save format of all values.
            If CInt(_Public.Gs_FirmwareVer) < 91 Then
                ' Save all values in the file.
                For j = 0 To 160
                    ' In the older layout, Gi_Calibrated_Values indices 0 to 160 are written as
                    ' bare values, one per line, with no header, names or checksum. The lines and
                    ' checksum built above are not used, and entries 135 to 139 come from the
                    ' array rather than the text boxes. CInt on a firmware version string that is
                    ' not numeric throws and ends up in the Catch.
                    outfile.Write(CStr(Gi_Calibrated_Values(j)) & vbNewLine)
                Next j
            Else
                ' Write the control string to the file.
                outfile.Write("XC6000 - Calibration Table Ver:" & _Public.Gs_SoftwareVer & "-" & _Public.Gs_FirmwareVer _
                              & "  Console_SR#:" & Trim(_Public.Gs_Console_Serial_Number) _
                              & "  Date:" & CStr(Now()) & " | File CRC:\" & CStr(i_CRC_Values) & "\" & vbNewLine)
                ' Write out the contents of the file....
                outfile.Write(sFileContents)
            End If
            ' Close the file
            outfile.Close()
            ' The success message appears only after Close has flushed the writer without error.
            System.Windows.Forms.MessageBox.Show("File " & sFileName & " saved.", "Saving File", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Any failure in the Try block ends here, including file access errors and a failed
            ' firmware version conversion.
            System.Windows.Forms.MessageBox.Show("Error saving file " & sFileName & vbNewLine & ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' These TextChanged handlers do nothing but call NotSaved, so any edit to a serial number,
    ''' gamma, mass or vacuum box, or the user-assigned name, goes through the same path.
    ''' </summary>
    Private Sub TextBox_Console_SN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Console_SN.TextChanged
        NotSaved()
    End Sub
    Private Sub TextBox_DGM_A_SN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DGM_A_SN.TextChanged
        NotSaved()
    End Sub
    Private Sub TextBox_DGM_B_SN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DGM_B_SN.TextChanged
        NotSaved()
    End Sub
    Private Sub TextBox_DGM_A_Gamma_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DGM_A_Gamma.TextChanged
        NotSaved()
    End Sub
    Private Sub TextBox_DGM_B_Gamma_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DGM_B_Gamma.TextChanged
        NotSaved()
    End Sub
    Private Sub TextBox_User_Assigned_Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_User_Assigned_Name.TextChanged
        NotSaved()
    End Sub
    ''' <summary>
    ''' Does nothing unless b_Enable is set. It copies the live meter A reading text into the
    ''' point-0 box.
    ''' </summary>
    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        If Not b_Enable Then Exit Sub
        ' Record the current mass flowmeter reading as the ZERO offset.
        TextBox_Mass_A_ADC_0.Text = TextBox_Mass_A.Text
        ' Assigning new text to the point box also raises that box's TextChanged handler, which
        ' calls NotSaved as well. NotSaved therefore runs twice whenever the copied text differs
        ' from the old text.
        NotSaved()
    End Sub
    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        If Not b_Enable Then Exit Sub
        ' Same capture, into meter A point 2. Buttons 111 and 107 below do the same for points 3
        ' and 4.
        TextBox_Mass_A_ADC_2.Text = TextBox_Mass_A.Text
        NotSaved()
    End Sub
    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        If Not b_Enable Then Exit Sub
        TextBox_Mass_A_ADC_3.Text = TextBox_Mass_A.Text
        NotSaved()
    End Sub
    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        If Not b_Enable Then Exit Sub
        TextBox_Mass_A_ADC_4.Text = TextBox_Mass_A.Text
        NotSaved()
    End Sub
    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        If Not b_Enable Then Exit Sub
        ' Record the current mass flowmeter reading as the ZERO offset.
        TextBox_Mass_B_ADC_0.Text = TextBox_Mass_B.Text
        NotSaved()
    End Sub
    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        If Not b_Enable Then Exit Sub
        TextBox_Mass_B_ADC_2.Text = TextBox_Mass_B.Text
        NotSaved()
    End Sub
    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        If Not b_Enable Then Exit Sub
        TextBox_Mass_B_ADC_3.Text = TextBox_Mass_B.Text
        NotSaved()
    End Sub
    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        If Not b_Enable Then Exit Sub
        TextBox_Mass_B_ADC_4.Text = TextBox_Mass_B.Text
        NotSaved()
    End Sub
    Private Sub TextBox_Mass_A_ADC_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_ADC_0.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_ADC_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_ADC_1.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_ADC_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_ADC_2.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_ADC_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_ADC_3.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_ADC_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_ADC_4.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_sccm_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_sccm_3.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_sccm_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_sccm_0.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_sccm_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_sccm_4.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_sccm_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_sccm_2.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_A_ADC_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_A_ADC_5.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_ADC_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_ADC_3.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_ADC_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_ADC_0.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_sccm_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_sccm_0.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_sccm_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_sccm_3.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_ADC_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_ADC_4.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_sccm_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_sccm_4.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_sccm_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_sccm_2.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_ADC_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_ADC_2.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_ADC_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_ADC_1.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Mass_B_ADC_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Mass_B_ADC_5.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Vac_A_Lo_ADC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Vac_A_Lo_ADC.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Vac_A_Hi_ADC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Vac_A_Hi_ADC.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Vac_B_Lo_ADC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Vac_B_Lo_ADC.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Vac_B_Hi_ADC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Vac_B_Hi_ADC.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Baro_ADC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        NotSaved()
    End Sub

    Private Sub TextBox_DeltaP_Lo_ADC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        NotSaved()
    End Sub

    Private Sub TextBox_DeltaP_Hi_ADC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        NotSaved()
    End Sub

    Private Sub CheckBox_Single_Heater_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        NotSaved()
    End Sub

    Private Sub Button_Monitor_Scr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Monitor_Scr.Click
        ' A True result from _Public.B_Delay(0) skips the action. Otherwise the handler only sets
        ' the shared Gb_Screen_Monitor_Reload flag, and acting on it is left to code that reads
        ' that flag.
        If _Public.B_Delay(0) = True Then Exit Sub
        _Public.Gb_Screen_Monitor_Reload = True
    End Sub
    Private Sub Button_Second_Screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Second_Screen.Click
        If Not b_Enable Then Exit Sub
        If _Public.B_Delay(0) = True Then Exit Sub
        ' A new Calibrations2 is created on every click. ShowDialog blocks this form until the
        ' second screen closes.
        Dim Calibrations As New Calibrations2 ' Obtain a local instance of the form.
        Calibrations.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Calibrations.ShowDialog()
    End Sub
    Private Sub CheckBox_Val_A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Val_A.CheckedChanged
        Update_Valves()
    End Sub
    Private Sub CheckBox_Val_B_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Val_B.CheckedChanged
        Update_Valves()
    End Sub
    ''' <summary>
    ''' Both check boxes call this method on every CheckedChanged, including changes made from code.
    ''' </summary>
    Public Sub Update_Valves()
        ' Both boxes are disabled before the command goes out, and nothing in this method enables
        ' them again.
        CheckBox_Val_A.Enabled = False : CheckBox_Val_B.Enabled = False
        ' i_Valves_Action_Delay is set to 20 before each command. The existing comment ties
        ' activity to this delay reaching off.
        i_Valves_Action_Delay = 20 ' Set the delay after issuing a comand (turning off the delay allowes activity).
        ' The four conditions are mutually exclusive, so exactly one command is sent. Valve A
        ' counts as 1 and valve B as 2: A only gives 1, B only gives 2, both give 3, neither gives
        ' 0.
        If CheckBox_Val_A.Checked = False And CheckBox_Val_B.Checked = False Then _Public.moComm.Manually_Set_Vales(0)
        If CheckBox_Val_A.Checked = True And CheckBox_Val_B.Checked = False Then _Public.moComm.Manually_Set_Vales(1)
        If CheckBox_Val_A.Checked = False And CheckBox_Val_B.Checked = True Then _Public.moComm.Manually_Set_Vales(2)
        If CheckBox_Val_A.Checked = True And CheckBox_Val_B.Checked = True Then _Public.moComm.Manually_Set_Vales(3)
    End Sub
    ''' <summary>
    ''' Holds the captured window image from Button_Print_Screen_Click until the PrintPage handler
    ''' draws it.
    ''' </summary>
    Dim m_PrintBitmap As System.Drawing.Bitmap
    ''' <summary>
    ''' GDI bit-block transfer. It copies a rectangle of pixels from one device context to another.
    ''' </summary>
    Private Declare Auto Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, _
                                ByVal nXDest As Integer, _
                                ByVal nYDest As Integer, _
                                ByVal nWidth As Integer, _
                                ByVal nHeight As Integer, _
                                ByVal hdcSrc As IntPtr, _
                                ByVal nXSrc As Integer, _
                                ByVal nYSrc As Integer, _
                                ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' Returns a device context for the whole window, title bar and borders included, not just the
    ''' client area.
    ''' </summary>
    Private Declare Auto Function GetWindowDC Lib "user32" ( _
            ByVal hwnd As IntPtr) As IntPtr
    ''' <summary>
    ''' WithEvents lets the PrintPage handler below attach by Handles to each new PrintDocument
    ''' assigned here.
    ''' </summary>
    Dim WithEvents m_PrintDocument As System.Drawing.Printing.PrintDocument
    Private Sub Button_Print_Screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Print_Screen.Click
        If _Public.B_Delay(0) = True Then Exit Sub
        ' Save the controls' visibility state.
        Dim s_Temp As Object : s_Temp = Me.Text
        Dim b_Temp1, b_Temp2, b_Temp3, b_Temp4 As Boolean
        ' Buttons and the read-only label are hidden so they do not appear in the printout. The
        ' earlier visibility of each is saved, except Print Screen itself, which is visible since
        ' it was just clicked.
        Button_Print_Screen.Visible = False : b_Temp1 = Button_Exit.Visible : Button_Exit.Visible = False
        b_Temp2 = Button_Save.Visible : Button_Save.Visible = False
        b_Temp3 = Button_Restore_To_File.Visible : Button_Restore_To_File.Visible = False
        ' Refresh repaints the form now. The capture copies screen pixels, so controls must be
        ' hidden on screen before BitBlt runs.
        b_Temp4 = Label_Read_ONLY.Visible : Label_Read_ONLY.Visible = False : Me.Refresh()
        Try
            ' The caption is changed before the capture so the printed title bar shows the console
            ' serial number.
            Me.Text = "Calibration Console Serial#: " & Trim(TextBox_Console_SN.Text)
            m_PrintBitmap = GetDecoratedFormImage()
            m_PrintDocument = New System.Drawing.Printing.PrintDocument
            m_PrintDocument.DefaultPageSettings.Landscape = True
            m_PrintDocument.OriginAtMargins = False
            ' Print raises PrintPage, which reads m_PrintBitmap. The bitmap is therefore assigned
            ' before this call.
            m_PrintDocument.Print()
            Me.Text = s_Temp
        Catch ex As Exception
            ' Every exception in the Try is reported with this no-printer message, whatever its
            ' cause.
            MsgBox("Recoverable Error: There is no default printer found. Use Windows to set up default printer, then try to print again.")
        End Try
        ' Restore the controls' visibility state.
        Button_Print_Screen.Visible = True : Button_Exit.Visible = b_Temp1 : Button_Save.Visible = b_Temp2
        ' Visibility is restored whether printing succeeded or failed.
        Button_Restore_To_File.Visible = b_Temp3 : Label_Read_ONLY.Visible = b_Temp4 : Me.Refresh()
    End Sub
    ''' <summary>
    ''' The bitmap is sized to Width and Height, the outer size of the form, to match GetWindowDC,
    ''' which covers the whole window.
    ''' </summary>
    Private Function GetDecoratedFormImage() As System.Drawing.Bitmap
        Dim hWndDestDC As IntPtr
        ' Get and initialize DC for the target bitmap.
        Dim g As Graphics = Me.CreateGraphics
        ' Creating the bitmap from the form's Graphics gives it the screen's resolution.
        Dim OutputBitmap As System.Drawing.Bitmap = New Bitmap(Me.Width, Me.Height, g)
        Dim BitmapGraphics As Graphics = Graphics.FromImage(OutputBitmap)
        ' While this DC is out, BitmapGraphics cannot be used for drawing, so the ReleaseHdc in
        ' Finally must run before the bitmap is handed back.
        hWndDestDC = BitmapGraphics.GetHdc
        ' The bitmap DC is released even when the Windows calls fail (under Mono GetWindowDC is
        ' missing): a Graphics finalized while its DC is out ends the program.
        Try
            ' Get and initialize DC for the current form (window).
            Dim hWndSrcDC As IntPtr = GetWindowDC(Me.Handle)
            ' Blit image into target bitmap DC.
            BitBlt(hWndDestDC, 0, 0, Me.Width, Me.Height, hWndSrcDC, 0, 0, &HCC0020)
        Finally
            ' Release the bitmap DC.
            BitmapGraphics.ReleaseHdc(hWndDestDC)
        End Try
        ' The bitmap holds whatever was on screen inside the window's area at capture time.
        ' Anything covering the form at that moment is copied too.
        GetDecoratedFormImage = OutputBitmap
    End Function
    ''' <summary>
    ''' Runs once per page while Print executes. It uses the bitmap left in m_PrintBitmap.
    ''' </summary>
    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles m_PrintDocument.PrintPage
        Dim x As Integer = e.MarginBounds.X + (e.MarginBounds.Width - m_PrintBitmap.Width) \ 2
        Dim y As Integer = e.MarginBounds.Y + (e.MarginBounds.Height - m_PrintBitmap.Height) \ 2
        ' The image is drawn at the graphics origin (0, 0). With OriginAtMargins False, that
        ' origin is not moved to the margins.
        x = 0 : y = 0
        'draw the current form image
        e.Graphics.DrawImage(m_PrintBitmap, x, y)
        'print only one page
        e.HasMorePages = False
    End Sub
    ''' <summary>
    ''' True enables the pump and PORt trackbars and step buttons and shows the fine/coarse
    ''' selectors. False disables and hides the same controls.
    ''' </summary>
    Private Sub Mechanical(ByVal b_Mode As Boolean)
        TrackBar_Pump_A.Enabled = b_Mode : Button_Pump_A_Up.Enabled = b_Mode : Button_Pump_A_Down.Enabled = b_Mode
        TrackBar_Pump_B.Enabled = b_Mode : Button_Pump_B_Up.Enabled = b_Mode : Button_Pump_B_Down.Enabled = b_Mode
        TrackBar_Por_A.Enabled = b_Mode : Button_Por_A_Up.Enabled = b_Mode : Button_Por_A_Down.Enabled = b_Mode
        TrackBar_Por_B.Enabled = b_Mode : Button_Por_B_Down.Enabled = b_Mode : Label_Por_Cor_Fine.Visible = b_Mode
        RadioButton_coarse.Visible = b_Mode : RadioButton_Fine.Visible = b_Mode
    End Sub
    ''' <summary>
    ''' After this runs, values can still be viewed, but the edit, capture, save, restore and valve
    ''' controls are disabled or hidden.
    ''' </summary>
    Private Sub Read_Only_Mode()
        ' Disable active components of the various pages.....
        Dim i As Integer
        For i = 1 To 117
            ' Each element is disabled inside its own Try, so a failure on one index does not stop
            ' the loop.
            Try : TC_Buttons(i).Enabled = False : Catch ex As Exception : End Try
        Next i
        ' ----------------------------------------
        For i = 1 To 88
            TC_Buttons(i).Enabled = False
        Next i
        ' ----------------------------------------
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
        TextBox_Console_SN.Enabled = False : TextBox_DGM_A_SN.Enabled = False : TextBox_DGM_B_SN.Enabled = False
        TextBox_DGM_A_Gamma.Enabled = False : TextBox_DGM_B_Gamma.Enabled = False
        Mechanical(False) ' Disable Pump and PORt mechanical portions of the screen.
        TextBox_Vac_A_Lo_ADC.Enabled = False : TextBox_Vac_A_Lo_inHg.Enabled = False
        TextBox_Vac_A_Hi_ADC.Enabled = False : TextBox_Vac_A_Hi_inHg.Enabled = False
        TextBox_Vac_B_Lo_ADC.Enabled = False : TextBox_Vac_B_Lo_inHg.Enabled = False
        TextBox_Vac_B_Hi_ADC.Enabled = False : TextBox_Vac_B_Hi_inHg.Enabled = False
        ' Indices 0 to 10 cover the eleven mass points per meter, the same ADC/SCCM 0 to 10
        ' entries that Save_Calibrations names.
        For i = 0 To 10
            mMF_A_ADC(i).Enabled = False : mMF_A_Sccm(i).Enabled = False
            mMF_B_ADC(i).Enabled = False : mMF_B_Sccm(i).Enabled = False
        Next i
        CheckBox_Val_A.Visible = False : CheckBox_Val_B.Visible = False
        TextBox_User_Assigned_Name.Enabled = False
        ' The reset-on-exit box is cleared before it is hidden, so a checked state cannot stay in
        ' effect once the user can no longer reach it.
        CheckBox_Reset_Exit.Checked = False : CheckBox_Reset_Exit.Visible = False
        CheckBox_Restore_TC_Only.Visible = False : Button_Monitor_Scr.Visible = False
        Button_Restore_From_File.Visible = False : Button_Save.Visible = False
        Button_Exit.Text = "EXIT"
        Label_Warning1.Visible = False : Label_Read_ONLY.Visible = True
        ' The second calibration screen stays visible and enabled in read-only mode, but its click
        ' handler still exits unless b_Enable is set.
        Button_Second_Screen.Enabled = True : Button_Second_Screen.Visible = True
    End Sub
End Class
