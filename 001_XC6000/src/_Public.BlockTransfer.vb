Option Strict Off
Option Explicit On

Imports System.IO
Imports System.ServiceProcess

Partial Module _Public

    '*****************************************************************************************
    '*                                 Define_Public
    '*


    Public Gs_Normal_Block_String_Count As Integer
    Public Gb_Found_Huge_Block_EOB_Marker As Boolean
    Public Gb_EOF_Marker As Boolean
    Public Gi_Stat_First_Instance_Fail As Integer
    Public Gi_Stat_Good_Blocks_Received As Integer
    ''' <summary>
    ''' Data bytes per uploaded block. Each block is followed by 2 checksum bytes and a null.
    ''' </summary>
    Const Gi_LBLOCK_DATA_SIZE As Integer = 510
    Public Const Gi_CPU_SET_RTC_HHMMSS As Integer = 5                      'Realtimeclock
    Public Const Gi_CPU_SET_RTC_YYMMDD As Integer = 6
    Public Const sNEWLINE As String = ControlChars.CrLf


    Public Gs_LB_Inbound As String  '510 byte large block...includes 2 crc
    ''' <summary>
    ''' Also the exclusive upper bound of printable characters in Printable_ASCII_Only.
    ''' </summary>
    Public Const Gi_EXT_FLOW_0V As Integer = 127
    Public Gs_Inbound_RTC As String
    Public Gs_In_Block_1024 As String
    ''' <summary>
    ''' Both limits are compared against differences of Gi64_ms_Free_Running.
    ''' </summary>
    Const i_TIMEOUT As Integer = 4000


    '*****************************************************************************************
    '*                                UploadString
    '*
    '*****************************************************************************************

    Public Sub UploadString(ByVal sUpLoadStr As String, ByVal iSlotNum As Integer,
                            ByVal sCaller As String)
        Dim iTries As Integer
        Dim sResult As String
        iTries = 1
        Gi_Upload_string_Tries = 10
        Do While Gi_Upload_string_Tries > 0
            Log_Events(sCaller & "Upload with try number:" & CStr(iTries) & "/" & CStr(10))
            ' End stops the whole application at once, without returning to the caller.
            If Gb_End Then End
            sResult = UploadString_(sUpLoadStr, iSlotNum, sCaller)
            If sResult = "OK" Then Exit Sub
            Gi_Upload_string_Tries -= 1
            Gs_Msg2 = CStr(Gi_Upload_string_Tries)
            iTries += 1
        Loop
        ' The message shows the last try's error text. The sub returns normally whether or not the
        ' upload succeeded.
        MsgBox("UPLOADSTRING_Fail after " & CStr(10) & " Tries!   " & ControlChars.CrLf & sResult)
    End Sub


    '*****************************************************************************************
    '*                                UploadString_
    '*
    '*The string is sent in blocks of 510 bytes, each followed by its checksum.
    '*This function will not add leading or trailing chars
    '*****************************************************************************************

    Public Function UploadString_(ByVal sUpLoadStr As String, ByVal iSlotNum As Integer,
                                  ByVal sCaller As String) As String
        Dim iNumberOfBytes As Integer
        Dim sResult As String
        Dim Addon_crc As Boolean 'true = a crc is already appended to this data
        Dim iBytesSent As Integer
        Dim iSecZero, iSecOneBased As Integer
        Dim iChecksum As Integer
        Dim i_Prev_Second As Integer
        Dim iHighByte As Integer
        iBytesSent = 0

        Addon_crc = False

        Log_Events(sCaller & ".1")
        sResult = moComm.Set_CPU_to_Accept_LargeBlock(sCaller & "/UploadString{1}") 'CPU Init
        If (sResult) = "OK" Then
            Log_Events(sCaller & ".1 OK........")
        Else
            Log_Events(sCaller & ".1a")
            Return (sCaller & "/UploadString{1}" & sResult)
        End If
        Log_Events(sCaller & ".3")
        iChecksum = 0
        iNumberOfBytes = 0
        iSecOneBased = 1  'Location in Big string, where to read next bytewise
        Log_Events(sCaller & ".4")

        Do   'Send The Large Block Array##############################################
            If Gb_End Then End
            If iNumberOfBytes < Gi_LBLOCK_DATA_SIZE Then 'If int counter < 510 in LblockArray
                'byte wise, send to the CPU///////////
                If iSecOneBased > Len(sUpLoadStr) Then 'iSecOneBased is the real location of the char that needs
                    ' Past the end of the string the block is padded with zero bytes, so every
                    ' block carries exactly 510 data bytes.
                    iSecZero = 0        'to be sent to the 510 length array. If it is greater than
                Else                    'the length, then there is no more msg to send..only pad to finish
                    iSecZero = Asc(Mid(sUpLoadStr, iSecOneBased, 1))
                End If
                'Make sure the location in the large string is always incremented
                iSecOneBased += 1
                iNumberOfBytes += 1
                Delay_Between_Char()
                moComm.Write(Chr(iSecZero))
                iBytesSent += 1
                iChecksum += iSecZero
                If iChecksum > 65535 Then iChecksum -= 65536

            Else  'When array is full, send the CRC bytes
                Log_Events(sCaller & "  ++After the Else")
                iNumberOfBytes = 0
                ' The checksum is sent as the two's complement of the 16-bit byte sum, so data
                ' plus checksum total 0 mod 65536. Example: bytes summing to 1000 give 64536, sent
                ' as high byte 252 then low byte 24.
                iChecksum = 65536 - iChecksum
                Delay_Between_Char()
                iHighByte = CInt(Int(iChecksum / 256))
                ' A zero sum gives 65536, whose high byte would be 256. Forcing it to 0 and taking
                ' 65536 Mod 256 = 0 sends 0x00 0x00, which still totals 0 with the data.
                If iHighByte > 255 Then iHighByte = 0
                moComm.Write(Chr(iHighByte))

                'Write CRC LB Right to CPU
                Delay_Between_Char()
                moComm.Write(Chr(iChecksum Mod 256))

                Delay_Between_Char()
                moComm.Write(vbNullChar) 'Write null terminator
                Log_Events(sCaller & " TO:/UploadString{2}")
                sResult = moComm.Verify_LBlock_OK(sCaller & "/UploadString{2}") 'Read if CPU acknowledged crc correctly
                Log_Events(sCaller & " After:/UploadString{2}")
                If sResult = "OK" Then
                    Log_Events(sCaller & ".2a")
                Else
                    Log_Events(sCaller & ".2b")
                    Return (sCaller & "/UploadString{2}:" & sResult)
                End If
                'added 10/24/2007
                Log_Events(sCaller & " FR:/UploadString{2}")

                ' The progress bar and message pumping run at most once per wall-clock second, not
                ' once per block.
                If i_Prev_Second <> Now.Second Then
                    i_Prev_Second = Now.Second
                    Adv_Message_ProgressBar()
                    System.Windows.Forms.Application.DoEvents()
                    If Gb_End Then End
                End If
                iChecksum = 0
                'Move the Large Block token into the Sector position on the CPU
                'This RAM sector will be specified by iSlotNum
                Log_Events(sCaller & " TO:/UploadString{3}")
                sResult = moComm.Move_Lblock_2_Specific_Sector(iSlotNum, "/UploadString{3}") 'CPU Command
                Dim Tx As Delay
                If sResult = "OK" Then
                Else
                    Log_Events(sCaller & "Fail inside/UploadString{3}...trying again")
                    Return (sCaller & "/UploadString{3} -- Slot Number" & iSlotNum & "  " & sResult)
                End If
                Log_Events(sCaller & " FR:/UploadString{3}")
                ' iBytesSent counts padding too, so the loop ends after the block that reaches the
                ' string's end. An empty string still sends one block of 510 zeros. Example: 1200
                ' characters need three blocks (1530 bytes) in slots iSlotNum to iSlotNum + 2.
                If iBytesSent >= Len(sUpLoadStr) Then  'If all bytes are sent
                    Exit Do
                Else    'If the last blk has not been sent
                    'Reset the CPU to accept large block
                    Tx = New Delay()
                    Tx.T100ms(4)
                    sResult = moComm.Set_CPU_to_Accept_LargeBlock(sCaller & "/UploadString{4}") 'CPU Init
                    If (sResult) = "OK" Then
                    Else
                        Log_Events(sCaller & "Fail inside/UploadString{4}...trying again")
                        Return (sCaller & "/UploadString{4}" & sResult)
                    End If
                    Tx.T100ms(4)         'low to avoid trouble
                    Tx = Nothing
                    ' Each further block is moved into the sector after the previous one.
                    iSlotNum += 1
                End If
            End If
        Loop
        Return "OK"
    End Function

    '*****************************************************************************************
    '*                             Read_RAM_Sector_1028_Bytes
    '*
    '*****************************************************************************************

    Public Function Read_RAM_Sector_1028_Bytes(ByVal iBlockNumber As Integer,
                                             ByVal sErrMessage As String) As String
        Dim sResult As String
        Dim NumberOfTries As Integer
        ' NumberOfTries drops when the read itself fails and when a checksum fails.
        NumberOfTries = 3       '33% chance of successful read if the linefeed occurs within the body of the block
        While NumberOfTries > 0
            If Gb_End Then End
            ' Clearing the buffer keeps a failed try from being validated against old data.
            Gs_In_Block_1024 = ""
            Gb_Message_Queue_CTS = False

            sResult = moComm.CPU_Read_RAM_Sec("Read_RAM_Sector_1028_Bytes", iBlockNumber)

            If sResult = "OK" Then
            Else
                NumberOfTries -= 1
                Gi_Stat_Large_Block_Short += 1
                ' Pending inbound data is fetched and thrown away so the next try does not start
                ' with leftovers.
                Gs_Inbound = moComm.GetInbound
                Gs_Inbound = ""

                Continue While
            End If
            If Validate_Inbound_Block(Gs_In_Block_1024) Then
                Return (Gs_In_Block_1024)
            Else
                Gs_Inbound = "Error: CS Failure"
                NumberOfTries -= 1
            End If
        End While
        Return ("Error: Unable to get block number: " & iBlockNumber)

    End Function

    '*****************************************************************************************
    '*     Function to determine if a string is a number or not.
    '*
    '*****************************************************************************************

    Public Function Is_a_Number(ByVal sTemp As String) As Boolean
        Dim DSP_Num As Double 'Display. Data stored here may change a lot between reads
        Try
            DSP_Num = CDbl(sTemp)
            Return True
        Catch myException As Exception
            Return False
        End Try
    End Function


    '*****************************************************************************************
    '*                               Set_CPU_Clock
    '*This routine sets the RTC on the CPU.
    '*****************************************************************************************
    Public Sub Set_CPU_Clock()
        Dim Now_Sec As String
        Dim ii_DD As String
        Dim ii_MM As String
        Dim ii_HH As String
        Dim ii_MN As String
        Dim ii_SS As String
        Dim Delay_Rtn As Integer
        Dim Tx As Delay
        Dim i_Prev_Second As Integer

        Now_Sec = Now.Second
        If Len(Now_Sec) = 1 Then
            Now_Sec = "0" & Now_Sec
        End If

        ii_MN = Now.Minute
        If Len(ii_MN) = 1 Then
            ii_MN = "0" & ii_MN
        End If
        '******************************************
        ii_HH = Now.Hour
        If Len(ii_HH) = 1 Then
            ii_HH = "0" & ii_HH
        End If
        '******************************************
        ii_DD = Now.Day
        If Len(ii_DD) = 1 Then
            ii_DD = "0" & ii_DD
        End If
        '******************************************
        ii_MM = Now.Month
        If Len(ii_MM) = 1 Then
            ii_MM = "0" & ii_MM
        End If
        '******************************************
        ii_SS = Right(Now.Year, 2)

        '***********************Set the CPU RTC HHMMSS********************************
        Gi_Out_Command = Gi_CPU_SET_RTC_HHMMSS
        Gs_OutData = ii_HH & ii_MN & Now_Sec    '3 Page 662 of the Apex Manual
        Gb_Message_Queue_CTS = False

        SendBlock(Gi_Out_Command, Gs_OutData, True, "Public/Set_CPU_Clock_1")

        '||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||
        Delay_Rtn = (4)   'Adjust as needed...4s
        '|||||| Wait for the queue to be flushed into the CPU before sending the msg. ||||||||||||||||||
        'Wait for the send process of the message to complete
        While Gb_Message_Queue_CTS = False
            System.Windows.Forms.Application.DoEvents()
            If Gb_End Then
                End
            End If
            ' Delay_Rtn counts changes of the wall-clock second. The first change can come at once
            ' because i_Prev_Second starts at 0, so the wait lasts about 4 to 5 seconds.
            If i_Prev_Second <> Now.Second Then
                i_Prev_Second = Now.Second
                If Delay_Rtn <= 0 Then Exit While
                Delay_Rtn -= 1
            End If
        End While
        ' Only a missing CTS after the count ran out is reported, and the date command is then
        ' not sent.
        If Gb_Message_Queue_CTS = False Then
            MsgBox("Critical Error in Main/Set_CPU_Clock/Gi_CPU_SET_RTC_HHMMSS")
            Exit Sub
        End If

        Tx = New Delay
        Tx.T100ms(3)
        Tx = Nothing

        '************************Set the CPU RTC YYMMDD *************************************

        Gi_Out_Command = Gi_CPU_SET_RTC_YYMMDD
        ' ii_SS holds the two-digit year here, so the order is year, month, day.
        Gs_OutData = ii_SS & ii_MM & ii_DD   '4 Page 662 of the Apex Manual
        Gb_Message_Queue_CTS = False

        SendBlock(Gi_Out_Command, Gs_OutData, True, "Public/Set_CPU_Clock_2")

        '||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||
        Delay_Rtn = (4)   'Adjust as needed...4s
        '|||||| Wait for the queue to be flushed into the CPU before sending the msg. ||||||||||||||||||
        While Gb_Message_Queue_CTS = False
            System.Windows.Forms.Application.DoEvents()
            If Gb_End Then
                End
            End If
            If i_Prev_Second <> Now.Second Then
                i_Prev_Second = Now.Second
                If Delay_Rtn <= 0 Then Exit While
                Delay_Rtn -= 1
            End If
        End While
        If Gb_Message_Queue_CTS = False Then
            MsgBox("Critical Error in Main/Set_CPU_Clock/Gi_CPU_SET_RTC_YYMMDD")
            Exit Sub
        End If
    End Sub

    '*****************************************************************************************
    '*     write2File saves the ascii/hex conv of sstring to the HD
    '*   This format is ascii_hex space....Up to 64 characters to each line.
    '*****************************************************************************************

    Public Sub Write2File(ByVal sStr As String)
        Dim i_loop As Integer
        Dim iLineCount As Integer = 0
        Dim ostream As StreamWriter
        Try
            ' Only the exact text "New Event Log" truncates the file, and it writes nothing. Any
            ' other text is appended as hex.
            If sStr = "New Event Log" Then
                ostream = New StreamWriter("c:\apex\StringOut.txt", False)
            Else
                ostream = New StreamWriter("c:\apex\StringOut.txt", True)
                For i_loop = 1 To Len(sStr)
                    ostream.Write(Bin_2_ASC_Hex(Mid(sStr, i_loop, 1)))
                    ' The 64-character count restarts on every call, so a call's output continues
                    ' the previous call's last line. Example: a 100-character call writes 64
                    ' pairs, a newline, then 36 pairs with no newline.
                    iLineCount += 1
                    If iLineCount = 64 Then
                        iLineCount = 0
                        ostream.Write(sNEWLINE)
                    End If
                Next i_loop
            End If
            ostream.Close()
        Catch ex As Exception
            If ostream IsNot Nothing Then ostream.Close()
            MessageBox.Show("Error saving file c:\apex\Events_Log.txt" & vbCrLf & ex.Message, _
                        "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    '*****************************************************************************************
    '*                               To Binary Hex Str
    '*****************************************************************************************

    Public Function Bin_2_ASC_Hex(ByVal sChar As String) As String
        Dim i_ASCII_VAL As Integer
        Dim sReturnStr As String = ""
        ' Returns two uppercase hex digits and a space. Example: "A" (65) gives "41 " and Chr(255)
        ' gives "FF ". Codes must be 0 to 255.
        i_ASCII_VAL = CInt(Int(Asc(sChar) / 16))
        If i_ASCII_VAL = 0 Then
            sReturnStr = sReturnStr & "0"
        ElseIf i_ASCII_VAL < 10 Then
            sReturnStr = sReturnStr & Chr(48 + i_ASCII_VAL)
        Else
            i_ASCII_VAL = i_ASCII_VAL - 10
            sReturnStr = sReturnStr & Chr(65 + i_ASCII_VAL)
        End If
        i_ASCII_VAL = Asc(sChar) Mod 16
        If i_ASCII_VAL = 0 Then
            sReturnStr = sReturnStr & "0"
        ElseIf i_ASCII_VAL < 10 Then
            sReturnStr = sReturnStr & Chr(48 + i_ASCII_VAL)
        Else
            i_ASCII_VAL = i_ASCII_VAL - 10
            sReturnStr = sReturnStr & Chr(65 + i_ASCII_VAL)
        End If
        Return (sReturnStr & " ")
    End Function

    '***************************************************************************************** 
    '* Printable_ASCII_Only
    '*****************************************************************************************
    '*Function: removes all byte that are not in the ascii printable
    'range of 0x20 - 0X7E. Also applies the trim function to the string
    '***************************************************************************************


    Public Function Printable_ASCII_Only(ByVal sTemp As String) As String
        Dim sTemp_Out As String
        Dim iCount As Integer

        sTemp_Out = ""
        ' Trim removes only spaces and runs before filtering, so Chr(13) & " ab" comes out as "
        ' ab".
        sTemp = Trim(sTemp)

        For iCount = 1 To Len(sTemp)
            ' Keeps codes 32 to 126. 127 is the exclusive upper bound.
            If Asc(Mid(sTemp, iCount, 1)) > 31 And _
                    Asc(Mid(sTemp, iCount, 1)) < 127 Then
                sTemp_Out &= Mid(sTemp, iCount, 1)
            End If
        Next iCount
        Printable_ASCII_Only = sTemp_Out
    End Function


    '*****************************************************************************************
    '*                             Validate_Date_Time
    '*This routine returns true if the RTC data string from the CPU is valid.
    '*The CPU time must be within 90 minutes of the PC time, and the date must
    '*match the PC date.
    '*****************************************************************************************
    Public Function Validate_Date_Time() As Boolean
        Dim bStatus As Boolean
        Dim ss, mn, hh, ss1, mn1, hh1, dd, dd1, dd2, mm As Integer
        Dim ss2, mn2, ss2CPU As Integer
        Try
            ' The names do not match the fields. ss1 is month, mn1 day, dd1 year, hh1 hours, ss2
            ' minutes and mn2 seconds, each two digits at columns 1, 4, 7, 12, 15 and 18. Any
            ' non-numeric field returns False.
            ss1 = CInt(Mid(Gs_Inbound_RTC, 1, 2))         '10 Month
            mn1 = CInt(Mid(Gs_Inbound_RTC, 4, 2))         '05 Day
            dd1 = CInt(Mid(Gs_Inbound_RTC, 7, 2))         '06 Year
            hh1 = CInt(Mid(Gs_Inbound_RTC, 12, 2))        '04 Hours
            ss2 = CInt(Mid(Gs_Inbound_RTC, 15, 2))        '08 Minutes
            mn2 = CInt(Mid(Gs_Inbound_RTC, 18, 2))        '05 Seconds
        Catch myException As Exception
            Return False
        End Try

        bStatus = True
        ' The year is only checked to be at least 1. A day of 31 passes for any month.
        If dd1 < 1 Then
            bStatus = False
        End If
        If ss1 > 12 Or ss1 < 1 Then
            bStatus = False
        End If
        If mn1 > 31 Or mn1 < 1 Then
            bStatus = False
        End If
        If hh1 > 23 Or hh1 < 0 Then
            bStatus = False
        End If
        If ss2 > 59 Or ss2 < 0 Then
            bStatus = False
        End If
        If mn2 > 59 Or mn2 < 0 Then
            bStatus = False
        End If

        If bStatus Then     'This code will only run if the data from
            'the CPU is clean.....Its already checked out.
            ss = Now.Second        'IED
            mn = Now.Minute
            hh = Now.Hour
            dd = Now.Day
            mm = Now.Month
            dd2 = CInt(Right(CStr(Now.Year), 2))

            ss2CPU = hh1 * 3600 + ss2 * 60 + mn2  'CPU's RTC time converted to secs for comparison
            ss2 = hh * 3600 + mn * 60 + ss  'IED RTC convert the time to secs for comparison
            ' ss2 now holds the PC time. Both times are seconds since midnight, so a CPU at 23:59
            ' and a PC at 00:01 differ by 86280 s and fail the 5400 s (90 minute) window.
            If System.Math.Abs(ss2CPU - ss2) > 5400 Then
                bStatus = False
            End If
            'check the date
            If ss2CPU > 60 Then
                ' Reached only when the CPU time is past 00:01:00. In that first minute only the
                ' time window applies.
                If dd2 <> dd1 Then bStatus = False
                If mm <> ss1 Then bStatus = False
                If dd <> mn1 Then bStatus = False
            End If
        End If
        ' Only ever set to True here, so a failed check leaves an earlier True in place.
        If bStatus Then Gb_RTC_Verified = True

        Return (bStatus)
    End Function


    '*****************************************************************************************
    '*                           Find_First_Block_Fail
    '*
    '*****************************************************************************************

    Public Function Find_First_Block_Fail() As Integer
        Dim iLoop As Integer
        ' Returns the first empty index 0 to 99, or 100 when all are filled. Gs_SubBlock needs at
        ' least 100 entries.
        For iLoop = 0 To 99
            If Gs_SubBlock(iLoop) = "" Then
                Return (iLoop)
            End If
        Next
        Return (100)
    End Function

    '*****************************************************************************************
    '* Inputs a string. Appends the string to c:\apex\in.log when console debug mode is on.
    '*****************************************************************************************
    Public Sub LogToFile(ByVal sMsg As String)
        Dim sDir As String
        Dim streamW As StreamWriter

        If Not Gb_Console_Debug_Mode Then Exit Sub
        sDir = "c:\apex\in.log"
        ' AppendText creates the file if it is missing, but the c:\apex folder must already exist.
        streamW = File.AppendText(sDir)
        streamW.WriteLine(sMsg)
        streamW.Close()
    End Sub


    '*****************************************************************************************
    '*                                 Parse_HugeBlock2
    '*
    '*****************************************************************************************
    Public Function Parse_HugeBlock2(ByVal bNew_Block As Boolean) As String
        'This routine will parse out all the good blocks from the
        'received array and store them in Gs_SubBlock.
        'It returns the count of good blocks (3 digits) followed by
        'one status character per block (0 = good, 1 = missing).
        Dim iResendCtr As Integer
        Dim i_Loop_X As Integer
        Dim s_RecvBlockNum As String
        Dim iOriginalCRC As Integer
        Dim iSubBCRC As Integer
        Dim iReceived_CRC As Integer
        Dim sOriginalCRC As String
        Dim sSubBCRC As String
        Dim sFailureCount As Integer
        Dim sStringStatus As String = ""
        Dim iCount As Integer
        Dim sBinaryFailStatus As String
        Dim i_Loop As Integer
        ' True only clears the 100 sub-blocks and returns "0". No parsing happens.
        If bNew_Block = True Then
            i_Loop = 0
            Do
                Gs_SubBlock(i_Loop) = ""
                i_Loop += 1
            Loop Until i_Loop > 99
            Return (0)
        End If

        For i_Loop_X = 1 To Len(Gs_LB_Inbound) - 521
            If Gb_End Then End
            ' A frame is "-?", a 4-character block number, 512 data bytes, then two 4-digit
            ' checksums. Both sums cover the block number and the data, 516 characters in all.
            If Mid(Gs_LB_Inbound, i_Loop_X, 2) = "-?" Then
                i_Loop_X = i_Loop_X + 2
                s_RecvBlockNum = Mid(Gs_LB_Inbound, i_Loop_X, 4)
                iOriginalCRC = 0            'The two checksums calculated from
                iSubBCRC = 0                'the received block
                For iCount = i_Loop_X To i_Loop_X + 4 + 512 - 1
                    iResendCtr = Asc(Mid(Gs_LB_Inbound, iCount, 1))
                    iOriginalCRC += iResendCtr
                    ' The first sum is kept modulo 10000 and the second modulo 7002. One
                    ' subtraction is enough because each character adds at most 255. Example:
                    ' characters totalling 10250 give 250 and 3248.
                    If iOriginalCRC > 9999 Then
                        iOriginalCRC -= 10000
                    End If
                    iSubBCRC += iResendCtr
                    If iSubBCRC > 7001 Then
                        iSubBCRC -= 7002
                    End If
                Next
                ' iCount now sits one past the summed range, on the first checksum digit. The
                ' frame is dropped unless all eight checksum characters are numeric.
                If IsNumeric(Mid(Gs_LB_Inbound, iCount, 8)) Then
                    sOriginalCRC = Mid(Gs_LB_Inbound, iCount, 4)
                    sSubBCRC = Mid(Gs_LB_Inbound, iCount + 4, 4)
                    Try
                        iReceived_CRC = CInt(sOriginalCRC)
                    Catch myException As Exception
                        iReceived_CRC = (iOriginalCRC + 1)
                    End Try
                    If iReceived_CRC = iOriginalCRC Then
                        Try
                            If CInt(sSubBCRC) = iSubBCRC Then
                                ' A block number above 99 ends the whole scan. A number CInt
                                ' cannot convert throws, and the Catch drops that frame.
                                If CInt(s_RecvBlockNum) > 99 Then
                                    Exit For
                                Else
                                    ' A later valid frame with the same number overwrites the
                                    ' earlier one. Called with False, entries already filled are
                                    ' kept unless a new valid frame replaces them.
                                    Gs_SubBlock(CInt(s_RecvBlockNum)) = Mid(Gs_LB_Inbound, i_Loop_X + 4, 512)
                                End If
                                ' Moves the scan past the accepted data, and the For step adds one
                                ' more. A rejected frame only moved the index by 2, so scanning
                                ' resumes at its block number.
                                i_Loop_X = i_Loop_X + 512
                            End If
                        Catch myException As Exception
                        End Try
                    End If
                End If
            End If
        Next i_Loop_X

        '**********************Summary of the blocks is collected and put in the buffer
        sFailureCount = 0
        'Run through the code 100 times, storing the status of each block
        For iCount = 0 To 99 Step 1
            If Gs_SubBlock(iCount) <> "" Then
                sFailureCount += 1
                sStringStatus = sStringStatus & "0"
            Else
                sStringStatus = sStringStatus & "1"
            End If
        Next
        'Once each run-thru is over, convert the string into the
        'proper format
        sBinaryFailStatus = CStr(sFailureCount)
        ' Example: 97 good blocks with 97 to 99 missing return "097", then 97 zeros, then "111",
        ' 103 characters in all.
        While Len(sBinaryFailStatus) < 3
            sBinaryFailStatus = "0" & sBinaryFailStatus
        End While
        Return (sBinaryFailStatus & sStringStatus)
    End Function


    '*****************************************************************************************
    '*       Public Function Read_SDRAM_Sectors_Binary_            *
    Public Function Read_SDRAM_Sectors_Binary_(ByVal iBlock_No_2_Begin_Read As Integer,
                                ByVal i_Block_Type As Integer, ByVal sErrMessage As String) As String
        Dim sSDRAM_Block_Blank_Bin As String
        Dim iBytes_Sent As Integer
        'iSocOrder is the queue slot used for the requested blocks (Gi_Q_READ_BIN_FLASH_nSEC)
        Dim iSocOrder As Integer
        Dim iBlocks_2_Read As Integer
        Dim bNewBlockInitialize As Boolean
        Dim bNew_block As Boolean
        Dim iLoop As Integer
        Dim i_Retries As Integer
        i_Retries = 0
        iBlocks_2_Read = 0
        iSocOrder = Gi_Q_READ_BIN_FLASH_nSEC
        bNewBlockInitialize = True      'Instance of new block requested
        bNew_block = False              'There is a new block request or not
        iBytes_Sent = CInt(Parse_HugeBlock2(bNewBlockInitialize))
        Dim sFail As Integer = 20 'Used as a loop conditional. Determines how may
        'times the following code will be repeated.

        Gi_Stat_First_Instance_Fail = 0
        Gi_Stat_Good_Blocks_Received = 0

        Gs_Normal_Block_String_Count = 0
        Gb_Reading_100_Blocks = True
        ' The 100-character map starts as all "1", meaning every block is wanted. After each pass
        ' it is replaced by the map from Parse_HugeBlock2, where blocks already held are "0".
        sSDRAM_Block_Blank_Bin = New String("1"c, 100)
        ' At most 20 request passes run. Having all 100 blocks ends the loop early.
        While sFail > 0
            If Gb_End Then End
            Gs_LB_Inbound = ""
            Gb_Binary_Transfer_Mode = True
            '||||||||||||||||||Wait until the Q slot is Empty||||||||||||||||||||||||||||||||
            While Gs_Message_Queue(iSocOrder, 2) <> ""
                System.Windows.Forms.Application.DoEvents()
                If Gb_End Then End
            End While

            Gs_Inbound_Reply_Data = ""
            '|||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||
            Gs_Message_Queue(iSocOrder, 0) = CStr(1)  'Set the command for the Apex processor
            Gs_Message_Queue(iSocOrder, 1) = CStr(i_Block_Type)    'Set the type of block to be read from the Apex processor
            Gs_Message_Queue(iSocOrder, 3) = CStr(False)
            ' Field 2 carries the start block via SixCharStr, the block type as one digit
            ' character (Chr(type + 48), so types 0 to 9) and the 100-character map. It is filled
            ' last and is the field both waits watch.
            Log_Events("Read_SDRAM_Sectors_Binary_: " & sSDRAM_Block_Blank_Bin)
            'This following section of code arranges the bits into the desired format for the CPU
            Gs_Message_Queue(iSocOrder, 2) = SixCharStr(CStr(iBlock_No_2_Begin_Read)) &
                     Chr(i_Block_Type + 48) & sSDRAM_Block_Blank_Bin 'Sets the number of the block to be transfered
            ' The first reply must come within i_TIMEOUT (4000) ticks of Gi64_ms_Free_Running.
            ' After any data arrives, the limit becomes i_TIMEOUT_2 (2000) counted from the latest
            ' arrival.
            Dim iTimeOut As Integer = i_TIMEOUT
            Dim i64_ms As Long = Gi64_ms_Free_Running
            Gb_EOF_Marker = False
            Gb_Found_Huge_Block_EOB_Marker = False
            ' The normal exit needs both an empty slot and the EOF marker. The checks inside leave
            ' early on timeout, on more than 5 normal block strings (the CPU is then set to manual
            ' mode), or on the huge-block end marker.
            While Gs_Message_Queue(iSocOrder, 2) <> "" Or Gb_EOF_Marker = False
                System.Windows.Forms.Application.DoEvents()
                If Gb_End Then End
                If (Gi64_ms_Free_Running - i64_ms) > iTimeOut Then
                    Exit While
                End If

                If Gb_New_Data_Arrived Then
                    i64_ms = Gi64_ms_Free_Running
                    iTimeOut = i_TIMEOUT_2
                    Gb_New_Data_Arrived = False
                End If
                If Gs_Normal_Block_String_Count > 5 Then
                    Set_CPU_to_Manual_Mode()
                    Gs_Normal_Block_String_Count = 0
                    Exit While
                End If
                If Gb_Found_Huge_Block_EOB_Marker Then
                    Exit While
                End If
            End While
            ' False keeps blocks from earlier passes, so each pass can only add missing ones.
            Dim sStatus As String = Parse_HugeBlock2(bNew_block)

            iBytes_Sent = CInt(Left(sStatus, 3))
            sSDRAM_Block_Blank_Bin = Right(sStatus, 100)
            iBlocks_2_Read = Find_First_Block_Fail()
            iLoop = iBlocks_2_Read
            'iLoop is the first block that is missing.
            'If all 100 blocks are good, the result will be 100.
            If iLoop = 100 Then
                Exit While
            End If
            ' i_Retries is reset right after the test, so every pass that received nothing
            ' reconnects the socket.
            If Gs_LB_Inbound = "" Then
                i_Retries += 1
                If i_Retries >= 1 Then
                    moComm.Socket_Reconnect()
                    i_Retries = 0
                End If
            End If
            '''''''''''''''''''''''''''''''''
            'Update the parameters for the next loop entry
            sFail -= 1                    'Controls how many tries you get before failure of the block
            Gi_Stat_Huge_Block_Retries += (1)

            Gi_Stat_First_Instance_Fail = iLoop
            Gi_Stat_Good_Blocks_Received = iBytes_Sent
            If iBlocks_2_Read > 0 Then iBlocks_2_Read -= 1
        End While
        Gi_Stat_First_Instance_Fail = iLoop
        Gi_Stat_Good_Blocks_Received = iBytes_Sent
        Gb_Binary_Transfer_Mode = False
        If iLoop <> 100 Then
            Dim iX As Integer
            For iX = 1 To Len(sSDRAM_Block_Blank_Bin)
                If Mid(sSDRAM_Block_Blank_Bin, iX, 1) = "1" Then
                    ' Gi_Error_Read_100_Sectors is never reset here and accumulates across calls.
                    ' Gi_First_Try_Error_Count takes its value only while it is still 0.
                    Gi_Error_Read_100_Sectors += 1  'Count each block that is still missing
                End If
            Next iX
            If Gi_First_Try_Error_Count = 0 Then
                Gi_First_Try_Error_Count = Gi_Error_Read_100_Sectors
            End If
        End If

        Dim sBlockStr As String = ""
        Dim iBlock As Integer
        For iBlock = 0 To 99
            ' Missing blocks add nothing here, so the result is 51200 characters only when all 100
            ' blocks arrived. Otherwise later blocks sit at shifted offsets.
            sBlockStr = sBlockStr & Gs_SubBlock(iBlock)
        Next
        iBlock = 0
        Gb_Reading_100_Blocks = False
        Read_SDRAM_Sectors_Binary_ = (sBlockStr)
    End Function

    '**************************************************************************************
    '* Returns the power of ten that brings a positive value into the range 999 - 9999:
    '* positive when the value is scaled up, negative when it is scaled down.
    '* F(12345) --> -1, F(999) --> 0, F(1) --> 3
    '**************************************************************************************
    Public Function Scaling(ByVal fValue As Double) As Integer
        Dim iFactor As Integer
        iFactor = 0
        Try

            If fValue = 0 Then fValue = 0
        Catch myException As Exception
            fValue = 0
        End Try
        ' Zero and negative values return 0. Example: 50 becomes 500 then 5000, giving 2.
        If fValue > 0 Then
            While fValue > 9999
                fValue = fValue / 10
                iFactor -= 1
            End While
            While fValue < 999
                fValue = fValue * 10
                iFactor += 1
            End While
        End If

        Return iFactor
    End Function

End Module
