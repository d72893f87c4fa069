' Holds calibration constants and globals, with helpers for a connected console. The helpers
' format packed date and time integers, split address text and send text over TCP or serial. They
' switch the CPU between manual and auto mode, check and parse inbound calibration blocks, and
' select a memory slot and read a profile from it. ParString2Cal_Values decodes a hex-text block
' into Gi_Calibrated_Values and the serial and ID strings, then calls Compute_DGM_Index_Multiplier
' and ParString2Cal_Values_Ext. The mode and slot routines post a request, then poll a queue field
' or a flag once per second, calling Application.DoEvents, until it clears or time runs out.
Imports System.IO


Partial Module _Public
    ''' <summary>
    ''' Scales the second DGM word into the fractional part of Gd_DGM_Index_Multiplier; for example,
    ''' a word of 2500 adds 0.25.
    ''' </summary>
    Public Const Gi_SMALL_NUMBER As Double = 0.0001

    ''' <summary>
    ''' Each mass-flow table has five words, so A-SCCM, B-ADC and B-SCCM sit at steps of 5 after
    ''' A-ADC. This keeps the i = 0 To 4 loops in ParString2Cal_Values_Ext from overlapping.
    ''' </summary>
    Public Const Gi_MASS_A_SCCM_6 As Integer = Gi_MASS_A_ADC_6 + 5
    Public Const Gi_MASS_B_ADC_6 As Integer = Gi_MASS_A_ADC_6 + 10
    Public Const Gi_MASS_B_SCCM_6 As Integer = Gi_MASS_A_ADC_6 + 15

    ''' <summary>
    ''' Sits at offset 21 from A-ADC, past the last mass slot at offset 19. The TC and DGM slots
    ''' chain on from here.
    ''' </summary>
    Public Const Gi_MODBUS_ASCII_MODE As Integer = Gi_MASS_A_ADC_6 + 21

    ''' <summary>
    ''' The eleven TC slots must stay consecutive, because the ascending check and the extended
    ''' reader index them as Gi_TC_CAL_TEMP_0 + y.
    ''' </summary>
    Public Const Gi_TC_CAL_TEMP_0 As Integer = Gi_MODBUS_ASCII_MODE + 1
    Public Const Gi_TC_CAL_TEMP_1 As Integer = Gi_TC_CAL_TEMP_0 + 1
    Public Const Gi_TC_CAL_TEMP_2 As Integer = Gi_TC_CAL_TEMP_1 + 1
    Public Const Gi_TC_CAL_TEMP_3 As Integer = Gi_TC_CAL_TEMP_2 + 1
    Public Const Gi_TC_CAL_TEMP_4 As Integer = Gi_TC_CAL_TEMP_3 + 1
    Public Const Gi_TC_CAL_TEMP_5 As Integer = Gi_TC_CAL_TEMP_4 + 1
    Public Const Gi_TC_CAL_TEMP_6 As Integer = Gi_TC_CAL_TEMP_5 + 1
    Public Const Gi_TC_CAL_TEMP_7 As Integer = Gi_TC_CAL_TEMP_6 + 1
    Public Const Gi_TC_CAL_TEMP_8 As Integer = Gi_TC_CAL_TEMP_7 + 1
    Public Const Gi_TC_CAL_TEMP_9 As Integer = Gi_TC_CAL_TEMP_8 + 1
    Public Const Gi_TC_CAL_TEMP_10 As Integer = Gi_TC_CAL_TEMP_9 + 1

    'these are called pause times but the index into the table is how long you have been at high temp
    Public Const Gi_DGM_CAL_PAUSES_0 As Integer = Gi_TC_CAL_TEMP_10 + 1
    ''' <summary>
    ''' When slot 0 holds 9999, slots 1 to 3 give the whole part, the 1e-4 part and the 1e-8 part of
    ''' Gd_DGM_Index_Multiplier.
    ''' </summary>
    Public Const Gi_DGM_CAL_PAUSES_1 As Integer = Gi_DGM_CAL_PAUSES_0 + 1
    Public Const Gi_DGM_CAL_PAUSES_2 As Integer = Gi_DGM_CAL_PAUSES_1 + 1
    Public Const Gi_DGM_CAL_PAUSES_3 As Integer = Gi_DGM_CAL_PAUSES_2 + 1

    ''' <summary>
    ''' ParString2Cal_Values compares calibration slot 160 with this value; only an exact match sets
    ''' Gb_Totalizer_Present.
    ''' </summary>
    Public Const Gi_TOTALIZER_PRESENT_VALUE As Integer = 21615

    ''' <summary>
    ''' Written only by Compute_DGM_Index_Multiplier; it falls back to 0.5 unless the 9999 marker is
    ''' present.
    ''' </summary>
    Public Gd_DGM_Index_Multiplier As Double
    Public Gs_In_Block As String
    Public Gs_Error_LastSender As String

    ''' <summary>
    ''' These strings are filled from hex-encoded text fields of the calibration block by
    ''' ParString2Cal_Values.
    ''' </summary>
    Public Gs_Console_Serial_Number As String
    Public Gs_User_Assigned_Console_Name As String
    Public Gs_Single_Heater As String
    Public Gs_DGM_A_Serial_Number As String
    Public Gs_DGM_B_Serial_Number As String
    Public Gs_DGM_A_Gamma As String
    Public Gs_DGM_B_Gamma As String
    Public Gs_Unique_ID As String
    ''' <summary>
    ''' Set to the command number just before SendBlock in Set_Memory_Slot.
    ''' </summary>
    Public Gi_Out_Command As String
    Public Gs_OutData As String

    ''' <summary>
    ''' Cleared before each mode request is queued.
    ''' </summary>
    Public Gs_Inbound_Reply_Data As String


    ''' <summary>
    ''' iYYMM packs year*100+month and iDDHH packs day*100+hour; the hour is ignored here. For
    ''' example, 2407 and 1513 give "15-07-24" when Gb_dd_mm_yy is set and "07/15/24" otherwise.
    ''' </summary>
    Public Function FormatDate4Export(ByVal iYYMM As Integer, ByVal iDDHH As Integer) As String
        Dim sDDHH As String
        Dim sDDMMYY, sDD, sMM, sYY As String
        sMM = CStr(iYYMM Mod 100)
        If Len(sMM) = 1 Then
            sMM = "0" & sMM
        End If
        ' Int drops the hour fraction left by the floating division; for example, 1523 / 100 =
        ' 15.23 gives day 15.
        sDD = CStr(Int(iDDHH / 100))
        If Len(sDD) = 1 Then
            sDD = "0" & sDD
        End If
        sYY = CStr(Int(iYYMM / 100))
        If Len(sYY) = 1 Then
            sYY = "0" & sYY
        End If
        If Gb_dd_mm_yy Then
            sDDMMYY = sDD & "-" & sMM & "-" & sYY  '  dd-mm-yy
        Else
            sDDMMYY = sMM & "/" & sDD & "/" & sYY  '  mm/dd/yy
        End If
        Return sDDMMYY
    End Function

    ''' <summary>
    ''' Same decoding as FormatDate4Export, but always mm/dd/yy whatever Gb_dd_mm_yy says.
    ''' </summary>
    Public Function FormatDate4Export_NOddmmyy(ByVal iYYMM As Integer, ByVal iDDHH As Integer) As String
        Dim sDDHH As String
        Dim sDDMMYY, sDD, sMM, sYY As String
        sMM = CStr(iYYMM Mod 100)
        If Len(sMM) = 1 Then
            sMM = "0" & sMM
        End If
        sDD = CStr(Int(iDDHH / 100))
        If Len(sDD) = 1 Then
            sDD = "0" & sDD
        End If
        sYY = CStr(Int(iYYMM / 100))
        If Len(sYY) = 1 Then
            sYY = "0" & sYY
        End If
        sDDMMYY = sMM & "/" & sDD & "/" & sYY  '  mm/dd/yy
        Return sDDMMYY
    End Function

    ''' <summary>
    ''' The hour is the low two digits of iDDHH; minutes and seconds come from iMMSS as MM*100+SS.
    ''' For example, 1513 and 507 give "1:05:07 PM" in 12-hour form, or " 13:05:07" in military
    ''' form.
    ''' </summary>
    Public Function FormatTime4Export(ByVal iDDHH As Integer, ByVal iMMSS As Integer) As String
        Dim iHH As Integer
        Dim sDDHH As String
        Dim sAP, sHH, sMM, sSS As String
        Dim sResults As String = ""

        iHH = CInt(CStr(iDDHH Mod 100))

        sMM = CStr(Int(iMMSS / 100))
        If Len(sMM) = 1 Then
            sMM = "0" & sMM
        End If
        sSS = CStr(iMMSS Mod 100)
        If Len(sSS) = 1 Then
            sSS = "0" & sSS
        End If
        If Gb_Military_Time_Format Then
            sHH = CStr(iHH)
            If Len(sHH) = 1 Then sHH = "0" & sHH
            ' The military form begins with a space; FormatDateTime_comma trims it away.
            sResults &= " " & sHH & ":" & sMM & ":" & sSS
        Else
            ' Hour 12 stays AM here and is switched to PM below, and hour 0 prints as 12 AM. Hours
            ' are not zero-padded in this branch.
            If iHH > 12 Then
                sAP = "PM"
                iHH = iHH - 12
            Else
                sAP = "AM"
            End If
            If iHH = 12 Then
                sAP = "PM"
            End If
            If iHH = 0 Then
                sHH = "12"
            Else
                sHH = CStr(iHH)
            End If
            sResults = sHH & ":" & sMM & ":" & sSS & " " & sAP
        End If
        Return sResults
    End Function

    Public Function FormatDateTime(ByVal iYYMM As Integer, ByVal iDDHH As Integer, ByVal iMMSS As Integer) As String
        Dim sDateTime As String

        sDateTime = FormatDate4Export(iYYMM, iDDHH) & " " & FormatTime4Export(iDDHH, iMMSS)
        Return sDateTime
    End Function
    Public Function FormatDateTime_NOddmmyy(ByVal iYYMM As Integer, ByVal iDDHH As Integer, ByVal iMMSS As Integer) As String
        Dim sDateTime As String

        sDateTime = FormatDate4Export_NOddmmyy(iYYMM, iDDHH) & " " & FormatTime4Export(iDDHH, iMMSS)
        Return sDateTime
    End Function

    ''' <summary>
    ''' Both parts are trimmed before the comma, so neither field carries padding spaces.
    ''' </summary>
    Public Function FormatDateTime_comma(ByVal iYYMM As Integer, ByVal iDDHH As Integer, ByVal iMMSS As Integer) As String
        Dim sDateTime As String

        sDateTime = Trim(FormatDate4Export(iYYMM, iDDHH)) & "," & Trim(FormatTime4Export(iDDHH, iMMSS))
        Return sDateTime
    End Function


    ''' <summary>
    ''' Scans back to the last space and keeps everything up to and including it. "Austin TX 78701"
    ''' gives "Austin TX " with its trailing space; text with no space gives "".
    ''' </summary>
    Public Function CityStateOnly(ByVal sTemp As String) As String
        Dim iZip_Start As Integer

        sTemp = Trim(sTemp)
        iZip_Start = Len(sTemp)

        While iZip_Start >= 1
            If Mid(sTemp, iZip_Start, 1) = " " Then Exit While
            iZip_Start = iZip_Start - 1
        End While
        Return Left(sTemp, iZip_Start)
    End Function

    ''' <summary>
    ''' Mirrors CityStateOnly and returns the text after the last space. "Austin TX 78701" gives
    ''' "78701"; text with no space comes back whole.
    ''' </summary>
    Public Function ZipOnly(ByVal sTemp As String) As String
        Dim iZip_Start As Integer

        sTemp = Trim(sTemp)
        iZip_Start = Len(sTemp)

        While iZip_Start >= 1
            If Mid(sTemp, iZip_Start, 1) = " " Then Exit While
            iZip_Start = iZip_Start - 1
        End While
        Return Right(sTemp, Len(sTemp) - iZip_Start)
    End Function

    ''' <summary>
    ''' Over TCP the string goes out in one write. Over serial each character is preceded by
    ''' Delay_Between_Char, and one more delay follows the last character.
    ''' </summary>
    Public Sub Tx1_String(ByVal sTemp As String)
        Dim i As Integer
        If bTCP_Connection Then
            moComm.Write(sTemp)
        Else
            For i = 1 To Len(sTemp)
                Delay_Between_Char()
                moComm.Write(Mid(sTemp, i, 1))
            Next
            Delay_Between_Char()
        End If
    End Sub

    ''' <summary>
    ''' Tries up to five times, waiting for the queue before each try. Gb_Current_Mode_is_Auto is
    ''' cleared only on success; after five failures it is left unchanged.
    ''' </summary>
    Public Sub Set_CPU_to_Manual_Mode()
        Dim a, iSecs As Integer
        Dim sResults As String
        Dim iTemp_Retires As Integer
        iTemp_Retires = 5

        While iTemp_Retires > 0
            ' The End statement stops the whole program at once when shutdown is flagged.
            If Gb_End Then End
            Queue_Wait2Send()
            sResults = Set_CPU_to_Manual_Mode_()
            If sResults = "OK" Then Exit While
            iTemp_Retires = iTemp_Retires - 1
        End While

        ' Drains and discards buffered inbound text on both success and failure.
        Gs_Inbound = moComm.GetInbound()
        Gs_Inbound = ""
        If iTemp_Retires = 0 Then
            MsgBox("Error in Public/Set_CPU_to_Manual_Mode")
            Exit Sub
        End If

        Gb_Current_Mode_is_Auto = False
    End Sub

    ''' <summary>
    ''' Posts the manual-mode request into the Gi_Q_MANUAL_MODE queue entry. Field 0 is the frame
    ''' count, field 1 the queue type, field 3 True and field 2 the command text. A non-empty field
    ''' 2 marks the entry as pending.
    ''' </summary>
    Public Function Set_CPU_to_Manual_Mode_() As String
        Dim iMessagesQPointer As Integer
        Dim i As Integer
        Dim Start_Time, Max_Wait_Time As Integer

        Max_Wait_Time = 3

        ' Stale inbound text is discarded before the request goes out.
        Gs_Inbound = moComm.GetInbound()

        Gs_Inbound = ""

        iMessagesQPointer = Gi_Q_MANUAL_MODE
        Gs_Inbound_Reply_Data = ""
        Gs_Message_Queue(iMessagesQPointer, 0) = 1  'number of frames
        Gs_Message_Queue(iMessagesQPointer, 1) = 2  'Queue type. 1=Ram send command, 2=chip send command, 3=chip read
        Gs_Message_Queue(iMessagesQPointer, 3) = True
        If bTCP_Connection Then
            ' TCP links send ".Man.Mode1" and serial links send ".Man.Mode0".
            Gs_Message_Queue(iMessagesQPointer, 2) = ".Man.Mode1"  ' what to send or request
        Else
            Gs_Message_Queue(iMessagesQPointer, 2) = ".Man.Mode0"  ' what to send or request
        End If

        'WAITING to get an answer this is a delay
        Max_Wait_Time = 5

        ' Max_Wait_Time drops once per change of Now.Second, and the loop quits on the change
        ' after it reaches 0, so 5 allows six ticks. Start_Time begins at 0, so the first tick can
        ' come at once, giving roughly five to six seconds.
        While Gs_Message_Queue(iMessagesQPointer, 2) <> ""
            Application.DoEvents()
            If Gb_End Then End
            If Start_Time <> Now.Second Then
                Start_Time = Now.Second
                If Max_Wait_Time <= 0 Then
                    Exit While
                End If
                Max_Wait_Time -= 1
            End If
        End While
        ' Only an entry still pending is an error; a cleared entry returns "OK".
        If Gs_Message_Queue(iMessagesQPointer, 2) <> "" Then Return "Error in Public/Set_CPU_to_Manual_Mode"
        Return "OK"
    End Function


    ''' <summary>
    ''' Uses the same queue-and-wait pattern as Set_CPU_to_Manual_Mode_, with queue type 1 and
    ''' ".Auto.Mode". There is a single try and about four to five seconds of waiting. It does not
    ''' change Gb_Current_Mode_is_Auto.
    ''' </summary>
    Public Sub Set_CPU_to_Auto_Mode()
        Dim iMessagesQPointer As Integer
        Dim Start_Time, Max_Wait_Time As Integer

        Max_Wait_Time = 3

        iMessagesQPointer = Gi_Q_AUTO_MODE

        Gs_Inbound = moComm.GetInbound()


        Gs_Inbound = ""
        Gs_Inbound_Reply_Data = ""
        Gs_Message_Queue(iMessagesQPointer, 0) = 1  'number of frames
        Gs_Message_Queue(iMessagesQPointer, 1) = 1  'Queue type. 1=Ram send command, 2=chip send command, 3=chip read
        Gs_Message_Queue(iMessagesQPointer, 3) = True
        Gs_Message_Queue(iMessagesQPointer, 2) = ".Auto.Mode"  ' what to send or request

        'WAITING to get an answer
        Max_Wait_Time = 4
        While Gs_Message_Queue(iMessagesQPointer, 2) <> ""
            Application.DoEvents()
            If Gb_End Then End
            If Start_Time <> Now.Second Then
                Start_Time = Now.Second

                If Max_Wait_Time <= 0 Then
                    Exit While
                End If
                Max_Wait_Time -= 1
            End If
        End While
        'End Waiting to get an answer

        If Gs_Message_Queue(iMessagesQPointer, 2) <> "" Then
            MsgBox("Critical Error in Public/Set_CPU_to_Auto_Mode")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Reads the whole file, then hands the text and the bare file name to Par_Profile_String. Any
    ''' read failure shows a note and returns without parsing.
    ''' </summary>
    Public Sub LoadData(ByVal file_name As String)
        ' Load the values from the indicated file.
        Dim objReader As StreamReader
        Dim sTemp As String
        Try
            ' Open the file.
            objReader = New StreamReader(file_name)

            ' Read the values.
            sTemp = objReader.ReadToEnd()

        Catch exc As Exception
            MessageBox.Show("Cannot find the default profile, thus none was loaded.", "NOTE:", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        Finally
            ' Close.
            If Not objReader Is Nothing Then
                ' Finally runs on the Exit Sub path too. The Nothing check covers a constructor
                ' that threw before objReader was assigned.
                objReader.Close()
            End If
        End Try

        ' Interpret the input.
        Par_Profile_String(sTemp, ExcludePathName(file_name))
    End Sub

    ''' <summary>
    ''' Text is cut to 1020 characters. Only sector 27 is padded with spaces to 2044; for example,
    ''' 300 characters get 1744 spaces appended.
    ''' </summary>
    Public Sub Upload_Leak_Test_Results(ByVal iSectorLocation As Integer, ByVal sTemp As String, ByVal sCaller As String)
        If Len(sTemp) > 1020 Then
            sTemp = Left(sTemp, 1020)
        End If
        If iSectorLocation = 27 Then
            While Len(sTemp) < 2044
                sTemp &= " "
            End While
        End If
        UploadString(sTemp, iSectorLocation, sCaller & "Upload_Leak_Test_Results")
    End Sub

    ''' <summary>
    ''' Needs at least 1025 characters and sums the character codes of the first 1025, kept below
    ''' 10000. It accepts the block only if the sum equals the number in the last four characters.
    ''' Each outcome bumps its own statistics counter.
    ''' </summary>
    Public Function Validate_Inbound_Block(ByVal sTemp As String) As Boolean
        Dim i, iTemp_CS As Integer

        iTemp_CS = 0
        If Len(sTemp) < 1024 + 1 Then
            Gi_Stat_Large_Block_Short = Gi_Stat_Large_Block_Short + 1
            Return False
        End If
        For i = 1 To 1024 + 1
            iTemp_CS = iTemp_CS + Asc(Mid(sTemp, i, 1))
            ' One subtraction is enough because a single character code cannot push the sum past
            ' 19999; for example, 10120 becomes 120.
            If iTemp_CS > 9999 Then
                iTemp_CS = iTemp_CS - 10000
            End If
        Next
        If iTemp_CS = Val(Right(sTemp, 4)) Then
            Gi_Stat_Large_Block_Good = Gi_Stat_Large_Block_Good + 1
            Return True
        Else
            Gi_Stat_Large_Block_CS = Gi_Stat_Large_Block_CS + 1
            Return False
        End If
    End Function

    ''' <summary>
    ''' With marker 9999 in slot 0, slots 1, 2 and 3 of 1, 2345 and 6789 give 1 + 0.2345 +
    ''' 0.00006789 = 1.23456789.
    ''' </summary>
    Public Sub Compute_DGM_Index_Multiplier()
        If Gi_Calibrated_Values(Gi_DGM_CAL_PAUSES_0) = 9999 Then
            Gd_DGM_Index_Multiplier = Gi_Calibrated_Values(Gi_DGM_CAL_PAUSES_1) + Gi_SMALL_NUMBER * Gi_Calibrated_Values(Gi_DGM_CAL_PAUSES_2)
            Gd_DGM_Index_Multiplier = Gd_DGM_Index_Multiplier + 0.00000001 * Gi_Calibrated_Values(Gi_DGM_CAL_PAUSES_3)
        Else
            Gd_DGM_Index_Multiplier = 0.5
        End If
    End Sub

    ''' <summary>
    ''' Position 1 is skipped, and 135 four-hex-digit words start at position 2. Text fields follow
    ''' from 538: console serial (32), DGM A and B serials (32 each), gammas at 634 and 650 (16
    ''' each), then ID and console name from 666. The single-heater flag is at 766, the heater
    ''' marker at 768 and extended data from 770. Fixed words start at 914.
    ''' </summary>
    Public Sub ParString2Cal_Values(ByVal sTemp As String)
        Dim x, y, iHeat_Table_Locaiton As Integer
        Dim sValue, sSN As String
        Dim iStep, i As Integer
        Dim bAscending As Boolean

        iStep = 4
        i = 2
        For x = 0 To 134
            Gi_Sector_Inbound(x + 1) = Convert4HEX2int(Mid(sTemp, (x * iStep) + 2, iStep))
        Next
        Gs_Console_Serial_Number = ConvertASCII_Hex_to_String(Mid(sTemp, (134 * iStep) + 2, 32))

        Gs_DGM_A_Serial_Number = ConvertASCII_Hex_to_String(Mid(sTemp, (134 * iStep) + 2 + 32, 32))
        Gs_DGM_B_Serial_Number = ConvertASCII_Hex_to_String(Mid(sTemp, (134 * iStep) + 2 + 32 + 32, 32))
        Gs_DGM_A_Gamma = ConvertASCII_Hex_to_String(Mid(sTemp, (134 * iStep) + 2 + 32 + 32 + 32, 16))
        Gs_DGM_B_Gamma = ConvertASCII_Hex_to_String(Mid(sTemp, (134 * iStep) + 2 + 32 + 32 + 32 + 16, 16))
        Gs_Unique_ID = Bin_2_String(ConvertASCII_Hex_to_String(Mid(sTemp, (134 * iStep) + 2 + 32 + 32 + 32 + 16 + 16, 16)))	  '  ID
        ' Groups the 16 ID characters as four blocks of four joined by hyphens.
        Gs_Unique_ID = Mid(Gs_Unique_ID, 1, 4) & "-" & Mid(Gs_Unique_ID, 5, 4) & "-" & Mid(Gs_Unique_ID, 9, 4) & "-" & Mid(Gs_Unique_ID, 13, 4)

        Gs_User_Assigned_Console_Name = ConvertASCII_Hex_to_String(Mid(sTemp, (134 * iStep) + 2 + 32 + 32 + 32 + 16 + 16, 100))
        Gs_User_Assigned_Console_Name = Printable_ASCII_Only(Gs_User_Assigned_Console_Name)
        iHeat_Table_Locaiton = (134 * iStep) + 2 + 32 + 32 + 32 + 16 + 16 + 100
        Gs_Single_Heater = ConvertASCII_Hex_to_String(Mid(sTemp, iHeat_Table_Locaiton, 2))

        For x = 0 To 134
            Gi_Calibrated_Values(x) = Gi_Sector_Inbound(x)
        Next
        ' From here on, positions are fixed: the totalizer word at 914, MODBUS at 918, TC words at
        ' 922 to 965 and the DGM words at 966 to 981.
        iHeat_Table_Locaiton = 914
        Gi_Calibrated_Values(160) = Convert4HEX2int(Mid(sTemp, (iHeat_Table_Locaiton), iStep))
        If Gi_Calibrated_Values(160) = Gi_TOTALIZER_PRESENT_VALUE Then
            Gb_Totalizer_Present = True
        Else
            Gb_Totalizer_Present = False
        End If

        iHeat_Table_Locaiton = 918
        Gi_Calibrated_Values(Gi_MODBUS_ASCII_MODE) = Convert4HEX2int(Mid(sTemp, (iHeat_Table_Locaiton), iStep))

        iHeat_Table_Locaiton = 918 + (iStep)
        For x = 0 To 10
            Gi_Calibrated_Values(Gi_TC_CAL_TEMP_0 + x) = Convert4HEX2int(Mid(sTemp, iHeat_Table_Locaiton, iStep))
            iHeat_Table_Locaiton = iHeat_Table_Locaiton + iStep
        Next
        x = iHeat_Table_Locaiton
        Gi_Calibrated_Values(Gi_DGM_CAL_PAUSES_0) = Convert4HEX2int(Mid(sTemp, (x), iStep))
        x = x + iStep
        Gi_Calibrated_Values(Gi_DGM_CAL_PAUSES_1) = Convert4HEX2int(Mid(sTemp, (x), iStep))
        x = x + iStep
        Gi_Calibrated_Values(Gi_DGM_CAL_PAUSES_2) = Convert4HEX2int(Mid(sTemp, (x), iStep))
        x = x + iStep
        Gi_Calibrated_Values(Gi_DGM_CAL_PAUSES_3) = Convert4HEX2int(Mid(sTemp, (x), iStep))
        x = x + iStep

        ' Collects text from position 982, just after the four DGM words. The grouping below keeps
        ' the first 16 characters, for example "ABCDEFGHIJKLMNOP" as "ABCD-EFGH-IJKL-MNOP".
        Gs_Unique_RTC_ROM_ID = ""
        For y = 1 To 16
            Gs_Unique_RTC_ROM_ID = Gs_Unique_RTC_ROM_ID & Mid(sTemp, (x))
            x = x + 1
        Next
        Gs_Unique_RTC_ROM_ID = Mid(Gs_Unique_RTC_ROM_ID, 1, 4) & "-" & Mid(Gs_Unique_RTC_ROM_ID, 5, 4) & "-" & Mid(Gs_Unique_RTC_ROM_ID, 9, 4) & "-" & Mid(Gs_Unique_RTC_ROM_ID, 13, 4)


        ' Runs after the four DGM slots are filled, because it reads them.
        Compute_DGM_Index_Multiplier()

        ' Both first slots at 257 turn off the new TC table. Otherwise all eleven values must rise
        ' strictly; for example, 150, 200, 276 and so on pass, while any equal or falling pair
        ' fails.
        If Gi_Calibrated_Values(Gi_TC_CAL_TEMP_0) = 257 And Gi_Calibrated_Values(Gi_TC_CAL_TEMP_1) = 257 Then
            Gb_Use_New_TC_Cals = False
        Else
            bAscending = True
            'do I use 5 conversions with current databate ?
            '0 - 150
            '1 - 200
            '2 - 276
            '3 - 352
            '4 - 535
            '5 - 800
            '6 - settings
            '7 - less than settings
            '8 - more than settings
            '9 - returns to settings
            '10 - return to off
            For y = 0 To 9
                If Gi_Calibrated_Values(Gi_TC_CAL_TEMP_0 + y) >= Gi_Calibrated_Values(Gi_TC_CAL_TEMP_0 + y + 1) Then
                    bAscending = False
                End If
            Next
            If bAscending Then
                Gb_Use_New_TC_Cals = True
            Else
                Gb_Use_New_TC_Cals = False
            End If
        End If

        ' This copy happens before the extended reader runs, so TC values it writes into the TC
        ' slots do not reach TC_Cal_Pts here.
        If Gb_Use_New_TC_Cals = True Then
            TC_Cal_Pts(1) = Gi_Calibrated_Values(Gi_TC_CAL_TEMP_0)  '  0 - 150
            TC_Cal_Pts(2) = Gi_Calibrated_Values(Gi_TC_CAL_TEMP_1)  '  1 - 200
            TC_Cal_Pts(3) = Gi_Calibrated_Values(Gi_TC_CAL_TEMP_2)  '  2 - 276
            TC_Cal_Pts(4) = Gi_Calibrated_Values(Gi_TC_CAL_TEMP_3)  '  3 - 352
            TC_Cal_Pts(5) = Gi_Calibrated_Values(Gi_TC_CAL_TEMP_4)  '  4 - 535
            TC_Cal_Pts(6) = Gi_Calibrated_Values(Gi_TC_CAL_TEMP_5)  '  5 - 800
            TC_Cal_Pts(7) = Gi_Calibrated_Values(Gi_TC_CAL_TEMP_6)  '  6 - settings
            TC_Cal_Pts(8) = Gi_Calibrated_Values(Gi_TC_CAL_TEMP_7)  '  7 - less than settings
            TC_Cal_Pts(9) = Gi_Calibrated_Values(Gi_TC_CAL_TEMP_8)  '  8 - more than settings
            TC_Cal_Pts(10) = Gi_Calibrated_Values(Gi_TC_CAL_TEMP_9)   '  9 - returns to settings
            TC_Cal_Pts(11) = Gi_Calibrated_Values(Gi_TC_CAL_TEMP_10)  '  10 - return to off
        Else
            Old_TC_Cal()
        End If

        iHeat_Table_Locaiton = 134 * iStep + 2 + 32 + 32 + 32 + 16 + 16 + 100 + 2
        ' A failed decode yields "0", which never equals the marker, so the extended tables are
        ' not read.
        Try
            sSN = ConvertASCII_Hex_to_String(Mid(sTemp, iHeat_Table_Locaiton, 2))
        Catch ex As Exception
            sSN = "0"
        End Try

        If sSN = Gs_HEATER_USE_TABLE Then
            Gb_Use_Extended_Func = True
        Else
            Gb_Use_Extended_Func = False
        End If
        '  Now we will install the extended cal data.
        iHeat_Table_Locaiton += 2
        ' Extended data begins two characters past the marker, at position 770.
        ParString2Cal_Values_Ext(sTemp, iHeat_Table_Locaiton, Gb_Use_Extended_Func)

        ' The read flag is set last, after every slot has been written.
        Gs_In_Block = ""
        bCalibrated_Values_Read = True
    End Sub

    ''' <summary>
    ''' Offsets are relative to iStart_H_Location. The trap table is at +0, with eight pairs of
    ''' two-hex-digit bytes (difference, then power). The probe table at +32 has the same form. Mass
    ''' A ADC, A SCCM, B ADC and B SCCM follow at +64, +84, +104 and +124 as five words each, and
    ''' eleven TC words sit at +144.
    ''' </summary>
    Public Sub ParString2Cal_Values_Ext(ByVal sTemp As String, ByVal iStart_H_Location As Integer, ByVal bUse_Extended_Func As Boolean)
        Dim iHeat_Table_Locaiton As Integer
        Dim i, j, iStep, iStep_Int, y As Integer

        iStep_Int = 2
        iStep = 4
        '  Read Mass Flow Calibration Data
        If bUse_Extended_Func Then
            'read first 32 points of extended function table
            y = 0
            ' i runs 0, 2, …, 14, giving eight pairs; each pair takes four hex characters, 32 in
            ' all.
            For i = 0 To 15 Step 2
                Gi_Trap_Dif(y) = Convert2HEX2int(Mid(sTemp, (iStart_H_Location) + (iStep_Int * i), iStep_Int))
                Gi_Trap_Pwr(y) = Convert2HEX2int(Mid(sTemp, (iStart_H_Location) + (iStep_Int * (i + 1)), iStep_Int))
                y = y + 1
            Next
            iStart_H_Location = iStart_H_Location + 32

            y = 0
            For i = 0 To 15 Step 2
                Gi_Probe_Dif(y) = Convert2HEX2int(Mid(sTemp, (iStart_H_Location) + (iStep_Int * i), iStep_Int))
                Gi_Probe_Pwr(y) = Convert2HEX2int(Mid(sTemp, (iStart_H_Location) + (iStep_Int * (i + 1)), iStep_Int))
                y = y + 1
            Next
            iStart_H_Location = iStart_H_Location + 32

            For i = 0 To 4
                Gi_Calibrated_Values(Gi_MASS_A_ADC_6 + i) = Convert4HEX2int(Mid(sTemp, (iStart_H_Location) + (iStep * i), iStep))
            Next

            iStart_H_Location = iStart_H_Location + (iStep * 5)

            For i = 0 To 4
                Gi_Calibrated_Values(Gi_MASS_A_SCCM_6 + i) = Convert4HEX2int(Mid(sTemp, (iStart_H_Location) + (iStep * i), iStep))
            Next

            iStart_H_Location = iStart_H_Location + (iStep * 5)

            For i = 0 To 4
                Gi_Calibrated_Values(Gi_MASS_B_ADC_6 + i) = Convert4HEX2int(Mid(sTemp, (iStart_H_Location) + (iStep * i), iStep))
            Next

            iStart_H_Location = iStart_H_Location + (iStep * 5)

            For i = 0 To 4
                Gi_Calibrated_Values(Gi_MASS_B_SCCM_6 + i) = Convert4HEX2int(Mid(sTemp, (iStart_H_Location) + (iStep * i), iStep))
            Next

            iStart_H_Location = iStart_H_Location + (iStep * 5)

            For i = 0 To 10
                Gi_Calibrated_Values(Gi_TC_CAL_TEMP_0 + i) = Convert4HEX2int(Mid(sTemp, (iStart_H_Location) + (iStep * i), iStep))
            Next

        Else
            ' Without the marker, the four tables become the identity 0 to 7 and the mass slots
            ' are zeroed. The TC slots are left as they were.
            For i = 0 To 7
                Gi_Trap_Dif(i) = i
                Gi_Trap_Pwr(i) = i
                Gi_Probe_Dif(i) = i
                Gi_Probe_Pwr(i) = i
            Next
            For i = 0 To 4
                Gi_Calibrated_Values(Gi_MASS_A_ADC_6 + i) = 0
                Gi_Calibrated_Values(Gi_MASS_A_SCCM_6 + i) = 0
                Gi_Calibrated_Values(Gi_MASS_B_ADC_6 + i) = 0
                Gi_Calibrated_Values(Gi_MASS_B_SCCM_6 + i) = 0
            Next
        End If

    End Sub

    ''' <summary>
    ''' Sends command 21 with the slot number formatted by FiveCharStr. Gi_Memory_Slot is updated
    ''' before sending, so it changes even if no confirmation comes. It waits about four to five
    ''' seconds for Gb_Block_Sent_Confirmed and pauses through Delay.T100ms(4) before returning
    ''' "OK".
    ''' </summary>
    Public Function Set_Memory_Slot(ByVal iSlotNum As Integer) As String
        Dim oDelay As Delay
        Dim iMax_Wait_Time, iStart_Time As Integer
        Dim sResults As String

        iMax_Wait_Time = 3
        Queue_Wait2Send()
        Gi_Out_Command = 21
        Gs_OutData = FiveCharStr(CStr(iSlotNum))
        Gi_Memory_Slot = iSlotNum
        Gs_Error_LastSender = "Public/Set_Mem_Slot_and_Read_Profile"
        SendBlock(Gi_Out_Command, Gs_OutData, True, "Public/Set_Mem_Slot_and_Read_Profile")


        'Delay for response
        iMax_Wait_Time = 4
        While Not Gb_Block_Sent_Confirmed
            Application.DoEvents()
            If Gb_End Then End
            If iStart_Time <> Now.Second Then
                iStart_Time = Now.Second
                ' Called once per second tick, so the progress screen keeps updating while the
                ' wait goes on.
                Adv_Message_ProgressBar() 'to let the free mem and status go by every second on the progress screen
                If iMax_Wait_Time <= 0 Then
                    Exit While
                End If
                iMax_Wait_Time -= 1
            End If
        End While
        'End Waiting to get an answer

        If Not Gb_Block_Sent_Confirmed Then
            MsgBox("Critical Error in Public/Set_Mem_Slot_and_Read_Profile_1")
            Return "Error"
        End If
        oDelay = New Delay
        oDelay.T100ms(4)
        oDelay = Nothing
        Return "OK"
    End Function

    ''' <summary>
    ''' Optionally selects the slot first, then reads sector 39 twice with first arguments 1 and 0.
    ''' The profile name comes from the second read and the profile body from the first. A blank
    ''' name restores the previous Gs_Profile_Name and returns "Error".
    ''' </summary>
    Public Function Set_Mem_Slot_and_Read_Profile(ByVal iSlotNum As Integer, ByVal bSet_Mem_lot As Boolean) As String
        Dim sResults As String
        Dim sID_2, sID_1, sProfile_Name_Old As String
        Dim iMax_Wait_Time As Integer

        iMax_Wait_Time = 3
        If bSet_Mem_lot Then
            sResults = Set_Memory_Slot(iSlotNum)
            If sResults <> "OK" Then Return sResults
        End If

        Adv_Message_ProgressBar()
        sID_1 = Read_SDRAM_Sectors_Binary_(1, 39, "Set_Mem_Slot_and_Read_Profile_ID1")
        Adv_Message_ProgressBar()
        sID_2 = Read_SDRAM_Sectors_Binary_(0, 39, "Set_Mem_Slot_and_Read_Profile_ID2")
        '  This id read twice, in order to pick up a change in slot that may have occured. We will compare they id in 2, with the updated data in 1.
        Adv_Message_ProgressBar()
        sProfile_Name_Old = Gs_Profile_Name
        Gs_Profile_Name = Trim(Get_Profile_Name(sID_2))
        Adv_Message_ProgressBar()


        If Gs_Profile_Name = "" Then
            Gs_Profile_Name = sProfile_Name_Old
            Return "Error"
        End If
        Pars_Profile(sID_1)
        Return "OK"
    End Function

End Module
