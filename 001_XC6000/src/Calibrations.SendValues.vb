' Packs the calibration screen's values into one fixed-length block and writes it over moComm one
' character at a time, ending with two checksum bytes and a NUL. Send_Cal_Values reads the form's
' text boxes and the program's global calibration variables in a set order. It copies the numeric
' ones into Gi_Calibrated_Values at fixed offsets and passes most numeric values through SendInt,
' which returns the running checksum. The order of the writes is the block layout, so moving,
' adding or dropping a field shifts every later field. cCRC gives Save To File and Restore From
' File a shared check built from Get_Validation_String.
Option Explicit On

Imports System
Imports System.Runtime.InteropServices
Imports System.ServiceProcess

Partial Public Class Calibrations
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Send_Cal_Values reads indices 1 through 88, so the array must hold at least 89 entries, and
    ''' each button's Text must parse as an integer.
    ''' </summary>
    Private TC_Buttons() As Windows.Forms.Button                  ' Used to reference all TC controls.

    ''' <summary>
    ''' Starting count shared by the three password delay counters below.
    ''' </summary>
    Private Const PW_DELAY As Integer = 10

    Private TextBox_TC() As Windows.Forms.TextBox                 ' Live TC readings, TextBox_TC1-8.
    Private mButtons() As Windows.Forms.Button                    ' TC point buttons (Button1-88).
    Private mMF_Label() As Windows.Forms.Label                     ' Mass-flow row labels 0-10.
    Private mMF_A_ADC() As Windows.Forms.TextBox
    Private mMF_A_Sccm() As Windows.Forms.TextBox
    Private mMF_B_ADC() As Windows.Forms.TextBox
    Private mMF_B_Sccm() As Windows.Forms.TextBox

    Private b_Saving As Boolean = False
    Private b_OneTime As Boolean = True
    Private b_OneTime_Temp_HI_Flow As Boolean = True
    ' The valve-close boxes start disabled (designer) and unlock when this delay runs out.
    Private i_Valves_Action_Delay As Integer = 20
    Private i_Password_Console_Serial_Delay As Integer = PW_DELAY
    Private i_Password_DGM_Serial_Delay As Integer = PW_DELAY
    Private i_Password_Gamma_Delay As Integer = PW_DELAY
    Private d_StepSize As Double = 1
    Private d_Por_A As Double = 20
    Private d_Por_B As Double = 20

    ' Codes typed into TextBox_Protect (case sensitive), as the help list of Timer1_Tick names them.
    Private Const s_Password_Enable As String = "enable"
    Private Const s_Password_Stat As String = "stat"
    Private Const s_Password_Console_Serial As String = "Console"
    Private Const s_Password_DGM_Serial As String = "DGM"
    Private Const s_Password_Gamma As String = "Gamma"
    Private Const s_Password_Temp_HI_Flow As String = "upgrade"
    Private Const s_Password_TC_Help As String = "help"

    ' Lines of a .cal file: sLineRead(0) is the header, then one value a line.
    Private Const MAX_CAL_LINE As Integer = 1000
    ''' <summary>
    ''' Declared with upper bound MAX_CAL_LINE, so it holds 1001 entries, indices 0 through 1000.
    ''' </summary>
    Private sLineRead(MAX_CAL_LINE) As String

    ''' <summary>
    ''' The CRC part of the file check that Save To File and Restore From File share: the CRC digits
    ''' of the program's validation string (Data_File_Validations) for s. Fixed offsets make them
    ''' depend on s alone.
    ''' </summary>
    Private Function cCRC(ByVal s As String) As Integer
        ' Mid is 1-based, so this takes characters 6 to 10 of the validation string; CInt throws
        ' if those five characters are not numeric.
        Return CInt(Mid(Get_Validation_String(s, 1, 1), 6, 5))
    End Function

    ''' <summary>
    ''' Builds and sends the whole calibration block in one pass: numeric fields through SendInt,
    ''' text fields padded to fixed widths, heater tables, filler up to position 509, then the two's
    ''' complement checksum and a NUL. The running sum is kept in 0 to 65535 by subtracting 65536
    ''' after groups of fields.
    ''' </summary>
    Public Sub Send_Cal_Values()
        Dim intTEMP As Integer
        Dim LL As Integer
        Dim CC As Integer
        Dim iCalChksum As Integer = 0
        Dim iCalibValue As Integer

        '****************************************************
        '  Transmit calibration values to next block 3
        '****************************************************
        For LL = 1 To 88
            ' CInt throws on blank or non-numeric button text, which can stop the send after part
            ' of the block has already gone out.
            intTEMP = CInt(TC_Buttons(LL).Text)
            ' TC points fill slots 1 to 88; each later loop offsets its index by the sizes of the
            ' groups before it (88, 8, 6, 6, 6, 6, 4).
            Gi_Calibrated_Values(LL) = intTEMP
            iCalChksum = SendInt(intTEMP, iCalChksum)
        Next LL

        For LL = 1 To 8
            Select Case LL
                Case 1
                    iCalibValue = CInt(TextBox_Vac_A_Lo_ADC.Text)
                Case 2
                    ' Vacuum readings go out in hundredths of an inch of mercury, so 2.50 becomes
                    ' 250 and 1.25 becomes 125 (Int: CInt would round 125.5 to the even 126).
                    iCalibValue = Int(CDbl(TextBox_Vac_A_Lo_inHg.Text) * 100 + 0.5)
                Case 3
                    iCalibValue = CInt(TextBox_Vac_A_Hi_ADC.Text)
                Case 4
                    iCalibValue = Int(CDbl(TextBox_Vac_A_Hi_inHg.Text) * 100 + 0.5)
                Case 5
                    iCalibValue = CInt(TextBox_Vac_B_Lo_ADC.Text)
                Case 6
                    iCalibValue = Int(CDbl(TextBox_Vac_B_Lo_inHg.Text) * 100 + 0.5)
                Case 7
                    iCalibValue = CInt(TextBox_Vac_B_Hi_ADC.Text)
                Case 8
                    iCalibValue = Int(CDbl(TextBox_Vac_B_Hi_inHg.Text) * 100 + 0.5)
            End Select
            ' Vacuum values land in slots 89 to 96, in the order A Lo ADC, A Lo inHg, A Hi ADC, A
            ' Hi inHg, then the same four for B.
            Gi_Calibrated_Values(LL + 88) = iCalibValue
            iCalChksum = SendInt(iCalibValue, iCalChksum)
        Next LL

        For LL = 1 To 6
            Select Case LL
                Case 1
                    iCalibValue = CInt(TextBox_Mass_A_ADC_0.Text)
                Case 2
                    iCalibValue = CInt(TextBox_Mass_A_ADC_1.Text)
                Case 3
                    iCalibValue = CInt(TextBox_Mass_A_ADC_2.Text)
                Case 4
                    iCalibValue = CInt(TextBox_Mass_A_ADC_3.Text)
                Case 5
                    iCalibValue = CInt(TextBox_Mass_A_ADC_4.Text)
                Case 6
                    iCalibValue = CInt(TextBox_Mass_A_ADC_5.Text)
            End Select
            ' Mass flow A ADC points take slots 97 to 102; the next loops put A sccm in 103 to
            ' 108, B ADC in 109 to 114 and B sccm in 115 to 120.
            Gi_Calibrated_Values(LL + 88 + 8) = iCalibValue
            iCalChksum = SendInt(iCalibValue, iCalChksum)
        Next LL

        For LL = 1 To 6
            Select Case LL
                Case 1
                    iCalibValue = CInt(TextBox_Mass_A_sccm_0.Text)
                Case 2
                    iCalibValue = CInt(TextBox_Mass_A_sccm_1.Text)
                Case 3
                    iCalibValue = CInt(TextBox_Mass_A_sccm_2.Text)
                Case 4
                    iCalibValue = CInt(TextBox_Mass_A_sccm_3.Text)
                Case 5
                    iCalibValue = CInt(TextBox_Mass_A_sccm_4.Text)
                Case 6
                    iCalibValue = CInt(TextBox_Mass_A_sccm_5.Text)
            End Select
            Gi_Calibrated_Values(LL + 88 + 8 + 6) = iCalibValue
            iCalChksum = SendInt(iCalibValue, iCalChksum)
        Next LL

        For LL = 1 To 6
            Select Case LL
                Case 1
                    iCalibValue = CInt(TextBox_Mass_B_ADC_0.Text)
                Case 2
                    iCalibValue = CInt(TextBox_Mass_B_ADC_1.Text)
                Case 3
                    iCalibValue = CInt(TextBox_Mass_B_ADC_2.Text)
                Case 4
                    iCalibValue = CInt(TextBox_Mass_B_ADC_3.Text)
                Case 5
                    iCalibValue = CInt(TextBox_Mass_B_ADC_4.Text)
                Case 6
                    iCalibValue = CInt(TextBox_Mass_B_ADC_5.Text)
            End Select
            Gi_Calibrated_Values(LL + 88 + 8 + 6 + 6) = iCalibValue
            iCalChksum = SendInt(iCalibValue, iCalChksum)
        Next LL

        For LL = 1 To 6
            Select Case LL
                Case 1
                    iCalibValue = CInt(TextBox_Mass_B_sccm_0.Text)
                Case 2
                    iCalibValue = CInt(TextBox_Mass_B_sccm_1.Text)
                Case 3
                    iCalibValue = CInt(TextBox_Mass_B_sccm_2.Text)
                Case 4
                    iCalibValue = CInt(TextBox_Mass_B_sccm_3.Text)
                Case 5
                    iCalibValue = CInt(TextBox_Mass_B_sccm_4.Text)
                Case 6
                    iCalibValue = CInt(TextBox_Mass_B_sccm_5.Text)
            End Select
            Gi_Calibrated_Values(LL + 88 + 8 + 6 + 6 + 6) = iCalibValue
            iCalChksum = SendInt(iCalibValue, iCalChksum)
        Next LL

        For LL = 1 To 4
            Select Case LL
                Case 1
                    ' Delta P values go to slots 121 to 124 and the barometer pair to 125 and 126.
                    ' Unlike the vacuum inHg values, these scale by 100 with CInt, which rounds
                    ' halves to even: 12.5 becomes 12 and 13.5 becomes 14.
                    iCalibValue = Gi_DeltaP_Lo_ADC_
                Case 2
                    iCalibValue = CInt(100 * Gf_DeltaP_Lo_inH2O_)
                Case 3
                    iCalibValue = Gi_DeltaP_Hi_ADC_
                Case 4
                    iCalibValue = CInt(100 * Gf_DeltaP_Hi_inH2O_)
            End Select
            Gi_Calibrated_Values(LL + 88 + 8 + 6 + 6 + 6 + 6) = iCalibValue
            iCalChksum = SendInt(iCalibValue, iCalChksum)
        Next LL

        For LL = 1 To 2
            If LL = 1 Then
                iCalibValue = Gi_Baro_ADC_
            Else
                iCalibValue = CInt(100 * Gf_Baro_inHg100_)
            End If
            Gi_Calibrated_Values(LL + 88 + 8 + 6 + 6 + 6 + 6 + 4) = iCalibValue
            iCalChksum = SendInt(iCalibValue, iCalChksum)
        Next LL

        '****************************************************
        'Send external Cal values to be stored in microprocessor
        iCalChksum = SendInt(Gi_Ext_Flow_0V_, iCalChksum)
        ' This and the other seven Ext values are sent and added to the checksum but are not
        ' copied into Gi_Calibrated_Values.
        iCalChksum = SendInt(Gi_Ext_Flow_10V_, iCalChksum)
        iCalChksum = SendInt(Gi_Ext_Flow_4mA_, iCalChksum)
        iCalChksum = SendInt(Gi_Ext_Flow_20mA_, iCalChksum)

        iCalChksum = SendInt(Gi_Ext_Mac_0V_, iCalChksum)
        iCalChksum = SendInt(Gi_Ext_Mac_10V_, iCalChksum)
        iCalChksum = SendInt(Gi_Ext_Mac_4mA_, iCalChksum)
        iCalChksum = SendInt(Gi_Ext_Mac_20mA_, iCalChksum)
        '****************************************************
        While iCalChksum > 65535        ' If checksum > 65535, then subtract 65536 until value < 65536
            ' The loop brings the sum back into 0 to 65535 however many times it has passed 65535;
            ' each later check subtracts 65536 only once per group.
            iCalChksum = iCalChksum - 65536
        End While

        Dim iValid As Integer = 134
        iValid = iValid * iValid = 268 = 268

        ' The trimmed, padded text is written back into the text box, so after a send the box
        ' holds the padded field. Text longer than 16 characters stays in the box, but only its
        ' first 16 characters are sent and summed.
        TextBox_Console_SN.Text = Trim(TextBox_Console_SN.Text)      ' remove leading and trailing blanks
        While Len(TextBox_Console_SN.Text) < 16
            TextBox_Console_SN.Text &= " "                   ' pad with blanks
        End While

        For LL = 1 To 16
            Delay_Between_Char()
            moComm.Write(Mid$(TextBox_Console_SN.Text, LL, 1))
            ' Each character adds its code to the checksum, so every blank pad adds 32.
            iCalChksum += Asc(Mid$(TextBox_Console_SN.Text, LL, 1))
            If iCalChksum > 65535 Then                   ' Keep below 65536
                iCalChksum -= 65536
            End If
        Next LL
        ' A delay after each field spaces its last character from the next field's first.
        Delay_Between_Char()

        TextBox_DGM_A_SN.Text = Trim(TextBox_DGM_A_SN.Text)       ' Remove leading and trailing blanks
        While Len(TextBox_DGM_A_SN.Text) < 16
            TextBox_DGM_A_SN.Text &= " "                     ' Pad with blanks
        End While

        For LL = 1 To 16
            Delay_Between_Char()
            moComm.Write(Mid$(TextBox_DGM_A_SN.Text, LL, 1))
            iCalChksum += Asc(Mid$(TextBox_DGM_A_SN.Text, LL, 1))
            If iCalChksum > 65535 Then                   ' Keep below 65536
                iCalChksum -= 65536
            End If
        Next LL
        Delay_Between_Char()

        TextBox_DGM_B_SN.Text = Trim(TextBox_DGM_B_SN.Text)       ' Remove leading and trailing blanks
        While Len(TextBox_DGM_B_SN.Text) < 16
            TextBox_DGM_B_SN.Text &= " "                     ' Pad with blanks
        End While

        For LL = 1 To 16
            Delay_Between_Char()
            moComm.Write(Mid$(TextBox_DGM_B_SN.Text, LL, 1))
            iCalChksum += Asc(Mid$(TextBox_DGM_B_SN.Text, LL, 1))
            If iCalChksum > 65535 Then                   ' Keep below 65536
                iCalChksum -= 65536
            End If
        Next LL
        Delay_Between_Char()

        TextBox_DGM_A_Gamma.Text = Trim(TextBox_DGM_A_Gamma.Text)       ' Remove leading and trailing blanks
        ' Gamma fields are 8 characters wide, half the width of the serial number fields, and are
        ' trimmed, padded and written back the same way.
        While Len(TextBox_DGM_A_Gamma.Text) < 8
            TextBox_DGM_A_Gamma.Text &= " "                        ' Pad with blanks, 8 chars
        End While

        For LL = 1 To 8
            Delay_Between_Char()
            moComm.Write(Mid$(TextBox_DGM_A_Gamma.Text, LL, 1))
            iCalChksum += Asc(Mid$(TextBox_DGM_A_Gamma.Text, LL, 1))
            If iCalChksum > 65535 Then                   ' Keep below 65536
                iCalChksum -= 65536
            End If
        Next LL
        Delay_Between_Char()

        TextBox_DGM_B_Gamma.Text = Trim(TextBox_DGM_B_Gamma.Text)       ' Remove leading and trailing blanks
        While Len(TextBox_DGM_B_Gamma.Text) < 8
            TextBox_DGM_B_Gamma.Text &= " "                    ' Pad with blanks, 8 chars
        End While

        For LL = 1 To 8
            Delay_Between_Char()
            moComm.Write(Mid$(TextBox_DGM_B_Gamma.Text, LL, 1))
            iCalChksum += Asc(Mid$(TextBox_DGM_B_Gamma.Text, LL, 1))
            If iCalChksum > 65535 Then                   ' Keep below 65536
                iCalChksum -= 65536
            End If
        Next LL
        Delay_Between_Char()

        Gs_User_Assigned_Console_Name = Trim(TextBox_User_Assigned_Name.Text)       ' Get rid of trailing and leading blanks
        ' The name is cut to 50 characters and then padded to exactly 50, and the padded form
        ' stays in Gs_User_Assigned_Console_Name after the send.
        If Len(Gs_User_Assigned_Console_Name) > 50 Then                    ' console name field is 50 chars
            Gs_User_Assigned_Console_Name = Strings.Left(Gs_User_Assigned_Console_Name, 50)
        End If

        While Len(Gs_User_Assigned_Console_Name) < 50                ' Pad with blanks
            Gs_User_Assigned_Console_Name &= " "
        End While

        For LL = 1 To 50
            Delay_Between_Char()
            moComm.Write(Mid$(Gs_User_Assigned_Console_Name, LL, 1))
            iCalChksum += Asc(Mid$(Gs_User_Assigned_Console_Name, LL, 1))
            If iCalChksum > 65535 Then                   ' Keep below 65536
                iCalChksum -= 65536
            End If
        Next LL

        '                              Add 0/1 to indicate single/dual heater
        If (Gb_Single_Heater_) Then
            moComm.Write("1")
            iCalChksum += 49      ' If checksum > 65535 then clear it further on, add value for "1"
        Else
            moComm.Write("0")
            iCalChksum += 48      ' If checksum > 65535 then clear it further on, add value for "0"
        End If

        moComm.Write(Gs_HEATER_USE_TABLE)                         ' Add I/Y to indicate if Heater uses Table 'Y/N'
        ' Write sends the whole string, while Asc adds only the code of its first character.
        iCalChksum += Asc(Gs_HEATER_USE_TABLE)                    ' If checksum > 65535 then clear it further on
        '                              add heater trap and probe diff values
        '                              need to send 2 bytes each time through loop
        '                              use heater trap and probe diff arrays
        For LL = 0 To 7
            ' Chr sends one character whose code is the array value, and the checksum adds that
            ' same value, the number Asc would return for it. Each pass writes a difference value
            ' and a power value, so the eight trap entries give 16 characters and the probe loop
            ' another 16.
            moComm.Write(Chr(Gi_Trap_Dif(LL)))                      ' trap values
            iCalChksum += Gi_Trap_Dif(LL)
            moComm.Write(Chr(Gi_Trap_Pwr(LL)))                      ' trap power
            iCalChksum += Gi_Trap_Pwr(LL)
            If iCalChksum > 65535 Then
                iCalChksum -= 65536
            End If
        Next LL

        For LL = 0 To 7
            moComm.Write(Chr(Gi_Probe_Dif(LL)))                     ' probe values
            iCalChksum += Gi_Probe_Dif(LL)
            moComm.Write(Chr(Gi_Probe_Pwr(LL)))                     ' probe power
            iCalChksum += Gi_Probe_Pwr(LL)
            If iCalChksum > 65535 Then
                iCalChksum -= 65536
            End If
        Next LL

        ' Slots 140 to 155 and 161, and 173 to 176 further down, are sent as they stand in
        ' Gi_Calibrated_Values; this method fills only slots 1 to 126 and 160 itself.
        iCalChksum = SendInt(Gi_Calibrated_Values(140), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(141), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(142), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(143), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(144), iCalChksum)
        If iCalChksum > 65535 Then
            iCalChksum -= 65536
        End If

        iCalChksum = SendInt(Gi_Calibrated_Values(145), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(146), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(147), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(148), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(149), iCalChksum)
        If iCalChksum > 65535 Then
            iCalChksum -= 65536
        End If

        iCalChksum = SendInt(Gi_Calibrated_Values(150), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(151), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(152), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(153), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(154), iCalChksum)
        If iCalChksum > 65535 Then
            iCalChksum -= 65536
        End If

        iCalChksum = SendInt(Gi_Calibrated_Values(155), iCalChksum)

        'Send T1, T2, T3, T4 with Gi_Calibrated_Values(156 to 159)
        iCalChksum = SendInt(Gi_Calibrated_Values(156), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(157), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(158), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(159), iCalChksum)

        If iCalChksum > 65535 Then
            iCalChksum -= 65536
        End If

        ' Set to 21615 if totalizer present, else 0
        If Gb_Totalizer_Present Then
            ' Slot 160 is overwritten on every send, so whatever it held before is replaced by the
            ' totalizer flag.
            Gi_Calibrated_Values(160) = Gi_TOTALIZER_PRESENT_VALUE
        Else
            Gi_Calibrated_Values(160) = 0
        End If

        '              Set tot flag
        iCalChksum = SendInt(Gi_Calibrated_Values(160), iCalChksum)

        If iCalChksum > 65535 Then
            iCalChksum -= 65536
        End If

        iCalChksum = SendInt(Gi_Calibrated_Values(161), iCalChksum)
        If iCalChksum > 65535 Then
            iCalChksum -= 65536
        End If

        ' block 5 - keep track of block number
        LL = 460                                '       block 5,  increment for each cal
        '    Temp. probe correct
        If CInt(Gs_FirmwareVer) >= 91 Then

            ' LL tracks the byte position in the block. It starts at 460 and rises by 2 for each
            ' SendInt, so with firmware 91 or later the eleven TC_Cal_Pts add 22; with older
            ' firmware they are left out. CInt throws if Gs_FirmwareVer is not numeric.
            iCalChksum = SendInt(TC_Cal_Pts(1), iCalChksum)
            iCalChksum = SendInt(TC_Cal_Pts(2), iCalChksum)
            iCalChksum = SendInt(TC_Cal_Pts(3), iCalChksum)
            iCalChksum = SendInt(TC_Cal_Pts(4), iCalChksum)
            iCalChksum = SendInt(TC_Cal_Pts(5), iCalChksum)
            iCalChksum = SendInt(TC_Cal_Pts(6), iCalChksum)
            iCalChksum = SendInt(TC_Cal_Pts(7), iCalChksum)
            iCalChksum = SendInt(TC_Cal_Pts(8), iCalChksum)
            iCalChksum = SendInt(TC_Cal_Pts(9), iCalChksum)       '                             data in block 5
            iCalChksum = SendInt(TC_Cal_Pts(10), iCalChksum)
            iCalChksum = SendInt(TC_Cal_Pts(11), iCalChksum)
            If iCalChksum > 65535 Then
                iCalChksum -= 65536
            End If

            LL += 22                                                       ' 11 * 2 = 22 bytes
        End If

        ' These four values are sent whatever the firmware version, so the 8 added to LL below
        ' applies in both cases.
        iCalChksum = SendInt(Gi_Calibrated_Values(173), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(174), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(175), iCalChksum)
        iCalChksum = SendInt(Gi_Calibrated_Values(176), iCalChksum)
        If iCalChksum > 65535 Then
            iCalChksum -= 65536
        End If
        ' Worked example: firmware 91 or later gives 460 + 22 + 8 = 490, so the filler writes
        ' positions 490 to 509, 20 characters. Older firmware gives 468 and 42 characters. Either
        ' way the block runs to position 509 before the checksum.
        LL += 8

        '   Fill in with Chr(1) till last block
        For CC = LL To 509
            ' Each Chr(1) filler adds 1 to the checksum, so padding is summed the same way as
            ' data.
            Delay_Between_Char()
            moComm.Write(Chr(1))
            iCalChksum += 1
            If iCalChksum > 65535 Then
                iCalChksum -= 65536
            End If
        Next CC

        ' Subtracting from 65536 makes the block's sum plus this value a multiple of 65536. A sum
        ' of 1000 gives 64536, sent as hi byte 252 and lo byte 24 (252 * 256 + 24).
        iCalChksum = 65536 - iCalChksum          ' Twos compliment

        Delay_Between_Char()
        CC = CInt(Int(iCalChksum / 256))
        ' Only a sum of exactly 0 reaches 65536 here, whose hi byte would be 256. Setting CC to 0
        ' and taking 65536 Mod 256 = 0 sends the pair 0, 0.
        If CC > 255 Then
            CC = 0
        End If

        moComm.Write(Chr(CC))                  ' Send Hi Byte

        Delay_Between_Char()
        moComm.Write(Chr(iCalChksum Mod 256))  ' Send Lo Byte
        ' send NULL at end of block
        Delay_Between_Char()
        ' The block ends with a NUL after the two checksum bytes. The final delay spaces it from
        ' whatever is written next.
        moComm.Write(vbNullChar)

        Delay_Between_Char()

    End Sub

End Class
