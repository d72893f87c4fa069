' Shared helpers for number formatting, unit conversion, hex and byte encoding, and device I/O
' over moComm. SendBlock builds a command into a checksummed, sequence-numbered block and hands it
' off through Gs_OutString and Gb_Ready2Send once Gb_Clear2Send is raised, while SendInt writes
' two raw bytes straight to moComm. Read_Profiles_From_SD reads or reuses a cached directory of
' 512-character slots and fills the slot tables from it. Int2Asc4Places supplies the zero-padded
' checksum digits SendBlock appends.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module _Public
    ''' <summary>
    ''' Scratch value used only by the Format4 functions to test whether their built string parses
    ''' as zero.
    ''' </summary>
    Private d_Test As Double

    ''' <summary>
    ''' Cleared by SendBlock before it waits; SendBlock then polls it, so code that runs during
    ''' DoEvents must set it to end the wait with a failure.
    ''' </summary>
    Public b_Fail_2_Send As Boolean
    Public Const Gi_READ_BIN_FLASH_DIRECTORY As Integer = 40
    ''' <summary>
    ''' SendBlock empties this after draining stale inbound messages, so it holds no earlier reply
    ''' once a new block is queued.
    ''' </summary>
    Public Gs_Inbound As String
    ''' <summary>
    ''' Holds the last framed block from SendBlock; it is only valid to send while Gb_Ready2Send is
    ''' True.
    ''' </summary>
    Public Gs_OutString As String

    Public Const Gi_BARO_INHG_100 As Integer = 126

    ''' <summary>
    ''' Raw directory text from the last device read; Read_Profiles_From_SD reuses it when asked,
    ''' provided it has at least 10 non-blank characters.
    ''' </summary>
    Public Gs_Memory_Slots_Cache As String

    ''' <summary>
    ''' Module-level so the bytes from the last SendInt call stay readable after it returns.
    ''' </summary>
    Private iHigh_Byte As Integer
    Private iLow_Byte As Integer

    ''' <summary>
    ''' Formats to four decimals by rounding the magnitude, splitting it into whole and fraction
    ''' parts, and putting the sign back at the end. Example: -2.71828 becomes 2.71833 after adding
    ''' 0.00005, the fraction gives 7183, and the result is "-2.7183".
    ''' </summary>
    Function Format4Four(ByVal dTemp As Double) As String
        Dim iTemp As Double
        Dim sTemp As String
        Dim bNeg As Boolean
        bNeg = False
        If dTemp < 0 Then
            bNeg = True
            dTemp = -dTemp
        End If


        ' Adding half a unit of the last place and then truncating rounds half up; a carry such as
        ' 0.99996 to 1.00001 moves into the whole part before it is split off.
        dTemp = dTemp + 0.00005
        iTemp = (dTemp - Int(dTemp))
        iTemp = iTemp * 10000
        iTemp = Int(iTemp)
        sTemp = CStr(iTemp)
        ' Left-pads the fraction digits so 0.05 yields "0500" rather than "500".
        Do While Len(sTemp) < 4
            sTemp = "0" & sTemp
        Loop
        sTemp = CStr(Int(dTemp)) & "." & sTemp

        If bNeg Then
            sTemp = "-" & sTemp
        End If

        'Don't tell me -0.0000, just tell me 0.0000

        Try
            ' A value that rounds to zero, such as -0.00001, has become "-0.0000" here; parsing it
            ' back detects that so plain "0.0000" is returned. A parse failure is ignored and the
            ' built string is returned.
            d_Test = CDbl(sTemp)

            If d_Test = 0 Then
                Format4Four = "0.0000"
                Exit Function

            End If

        Catch ex As Exception

        End Try


        Format4Four = sTemp
    End Function

    ''' <summary>
    ''' Same rounding scheme as Format4Four with three decimals. Example: 1.0456 plus 0.0005 is
    ''' 1.0461, the fraction gives 46, padded to "046", so "1.046".
    ''' </summary>
    Function Format4Three(ByVal dTemp As Double) As String
        Dim iTemp As Double
        Dim sTemp As String

        Dim bNeg As Boolean
        bNeg = False
        If dTemp < 0 Then
            bNeg = True
            dTemp = -dTemp
        End If


        dTemp = dTemp + 0.0005
        iTemp = (dTemp - Int(dTemp))
        iTemp = iTemp * 1000
        iTemp = Int(iTemp)
        sTemp = CStr(iTemp)
        Do While Len(sTemp) < 3
            sTemp = "0" & sTemp
        Loop
        sTemp = CStr(Int(dTemp)) & "." & sTemp


        If bNeg Then
            sTemp = "-" & sTemp
        End If

        Try
            d_Test = CDbl(sTemp)

            ' Replaces a rounded negative zero such as "-0.000" with "0.000".
            If d_Test = 0 Then
                Format4Three = "0.000"
                Exit Function
            End If

        Catch ex As Exception

        End Try


        Format4Three = sTemp
    End Function

    ''' <summary>
    ''' Two-decimal version of the same scheme. Example: -1.234 plus 0.005 is 1.239, the fraction
    ''' gives 23, so "-1.23"; -0.001 becomes "-0.00" and is then replaced by "0.00".
    ''' </summary>
    Function Format4Two(ByVal dTemp As Double) As String
        Dim iTemp As Double
        Dim sTemp As String

        Dim bNeg As Boolean
        bNeg = False
        If dTemp < 0 Then
            bNeg = True
            dTemp = -dTemp
        End If


        dTemp = dTemp + 0.005
        iTemp = (dTemp - Int(dTemp))
        iTemp = iTemp * 100
        iTemp = Int(iTemp)
        sTemp = CStr(iTemp)
        Do While Len(sTemp) < 2
            sTemp = "0" & sTemp
        Loop
        sTemp = CStr(Int(dTemp)) & "." & sTemp

        If bNeg Then
            sTemp = "-" & sTemp
        End If

        'Don't tell me -0.00, just tell me 0.00
        Try
            d_Test = CDbl(sTemp)

            If d_Test = 0 Then
                Format4Two = "0.00"
                Exit Function
            End If

        Catch ex As Exception

        End Try


        Format4Two = sTemp

    End Function

    ''' <summary>
    ''' One-decimal version. Example: 3.96 plus 0.05 is 4.01, so the fraction gives 0 and the whole
    ''' part has carried, giving "4.0".
    ''' </summary>
    Function Format4One(ByVal dTemp As Double) As String
        Dim iTemp As Double
        Dim sTemp As String
        Dim bNeg As Boolean
        bNeg = False
        If dTemp < 0 Then
            bNeg = True
            dTemp = -dTemp
        End If


        dTemp = dTemp + 0.05
        iTemp = (dTemp - Int(dTemp))
        iTemp = iTemp * 10
        iTemp = Int(iTemp)
        sTemp = CStr(iTemp)
        Do While Len(sTemp) < 1
            sTemp = "0" & sTemp
        Loop
        sTemp = CStr(Int(dTemp)) & "." & sTemp

        If bNeg Then
            sTemp = "-" & sTemp
        End If

        'Don't tell me -0.0, just tell me 0.0
        Try
            d_Test = CDbl(sTemp)

            If d_Test = 0 Then
                Format4One = "0.0"
                Exit Function
            End If

        Catch ex As Exception

        End Try


        Format4One = sTemp
    End Function

    ''' <summary>
    ''' Trims, keeps only the leftmost two characters of longer input, and left-pads shorter input
    ''' with "0". Example: " 7" gives "07" and "123" gives "12". The Three to Six versions below
    ''' work the same way at their widths.
    ''' </summary>
    Public Function TwoCharStr(ByVal sTemp As String) As String

        sTemp = Trim(sTemp)
        Do While Len(sTemp) > 2
            sTemp = Left(sTemp, 2)
        Loop
        Do While Len(sTemp) < 2
            sTemp = "0" & sTemp
        Loop
        TwoCharStr = sTemp
    End Function

    Public Function ThreeCharStr(ByVal sTemp As String) As String

        sTemp = Trim(sTemp)
        Do While Len(sTemp) > 3
            sTemp = Left(sTemp, 3)
        Loop
        Do While Len(sTemp) < 3
            sTemp = "0" & sTemp
        Loop
        ThreeCharStr = sTemp
    End Function

    Public Function FourCharStr(ByVal sTemp As String) As String

        sTemp = Trim(sTemp)
        Do While Len(sTemp) > 4
            sTemp = Left(sTemp, 4)
        Loop
        Do While Len(sTemp) < 4
            sTemp = "0" & sTemp
        Loop
        FourCharStr = sTemp
    End Function
    Public Function FiveCharStr(ByVal sTemp As String) As String

        sTemp = Trim(sTemp)
        Do While Len(sTemp) > 5
            sTemp = Left(sTemp, 5)
        Loop
        Do While Len(sTemp) < 5
            sTemp = "0" & sTemp
        Loop
        FiveCharStr = sTemp
    End Function

    Public Function SixCharStr(ByVal sTemp As String) As String

        sTemp = Trim(sTemp)
        Do While Len(sTemp) > 6
            sTemp = Left(sTemp, 6)
        Loop
        Do While Len(sTemp) < 6
            sTemp = "0" & sTemp
        Loop
        SixCharStr = sTemp
    End Function

    ''' <summary>
    ''' Builds a four-digit, zero-padded decimal string by filling digits from the right. Example:
    ''' 57 puts "7" in slot 3, divides to 5, then puts "5" in slot 2, giving "0057".
    ''' </summary>
    Public Function Int2Asc4Places(ByVal iNumber As Integer) As String
        Dim iI As Integer
        Dim s_Renamed(4) As String

        iI = 3

        s_Renamed(0) = "0"
        s_Renamed(1) = "0"
        s_Renamed(2) = "0"
        s_Renamed(3) = "0"


        Do While iNumber > 9
            s_Renamed(iI) = CStr(Int(iNumber Mod 10))
            iI = iI - 1

            ' Int of the division drops the remainder, so 57 becomes 5 and not 6.
            iNumber = Int(iNumber / 10)

        Loop

        s_Renamed(iI) = CStr(iNumber)

        Int2Asc4Places = s_Renamed(0) & s_Renamed(1) & s_Renamed(2) & s_Renamed(3)

    End Function

    ''' <summary>
    ''' Five-digit version of Int2Asc4Places. Example: 1234 gives "01234".
    ''' </summary>
    Public Function Int2Asc5Places(ByVal iNumber As Integer) As String
        Dim iI As Integer
        Dim s_Renamed(5) As String

        iI = 4
        s_Renamed(0) = "0"
        s_Renamed(1) = "0"
        s_Renamed(2) = "0"
        s_Renamed(3) = "0"
        s_Renamed(4) = "0"

        Do While iNumber > 9
            s_Renamed(iI) = CStr(Int(iNumber Mod 10))
            iI = iI - 1

            iNumber = Int(iNumber / 10)

        Loop

        s_Renamed(iI) = CStr(iNumber)

        Int2Asc5Places = s_Renamed(0) & s_Renamed(1) & s_Renamed(2) & s_Renamed(3) & s_Renamed(4)

    End Function

    ''' <summary>
    ''' Only the out-of-range path sets Gb_Message_Queue_CTS back to True here; the success and
    ''' failure paths leave it False.
    ''' </summary>
    Public Function SendBlock(ByVal i_SCommand As Integer, ByVal s_SData As String, ByVal b_Reply_Flag As Boolean, ByVal sCaller As String) As Integer

        'The return values for this function are:
        '0=success
        '1=failed to send
        '2=command out of range, nothing sent

        Dim l_Temp, iCheckSum, l_Return_Result As Integer
        Dim sTemp As String

        Dim BT_Msg As String

        l_Return_Result = 0

        Gb_Message_Queue_CTS = False

        Gb_Ready2Send = False


Get_Previous_Return_Inbound_Message:

        ' Keeps pulling inbound messages until GetInbound returns an empty string, so replies left
        ' from earlier exchanges cannot be taken as the answer to this block.
        BT_Msg = moComm.GetInbound

        If Len(BT_Msg) > 0 Then
            GoTo Get_Previous_Return_Inbound_Message

        Else
            Gs_Inbound = ""
        End If


        ' Accepts commands 1 to 254; anything else returns 2 without building or sending a block.
        If i_SCommand > 0 And i_SCommand < 255 Then
            l_Return_Result = l_Return_Result + 0
        Else
            l_Return_Result = l_Return_Result + 2
        End If

        'Make the block
        BT_Msg = ""

        If l_Return_Result = 0 Then

            'Send Command
            BT_Msg = "A"

            ' The command is carried as one character offset by 97, so command 2 becomes "c".
            BT_Msg = BT_Msg & Chr(i_SCommand + 97)

            BT_Msg = BT_Msg & s_SData
            ' Pads the body with dots to 12 characters; a body already longer is not cut.
            Do While Len(BT_Msg) < 12
                BT_Msg = BT_Msg & "."
            Loop


            'Make 4byte CheckSum

            iCheckSum = 0
            ' Checksum is the sum of the character codes of the padded body. Example: command 2
            ' with empty data gives "Ac" plus ten dots, 65 + 99 + 460 = 624, sent as "0624".
            For l_Temp = 1 To Len(BT_Msg)
                iCheckSum = iCheckSum + Asc(Mid(BT_Msg, l_Temp, 1))
            Next l_Temp


            ' The frame is Chr(255), the start character, the body, four checksum digits, the
            ' sequence character and the end character, followed by the command number in decimal.
            BT_Msg = Chr(255) & Gs_StartBlock_Char & BT_Msg & Int2Asc4Places(iCheckSum) & Chr(Gi_Block_Sequence_Number) & Gs_EndBlock_Char

            BT_Msg = BT_Msg & CStr(i_SCommand)

            ' Sequence numbers run from 97 to 122 and then wrap back to 97, so each block's
            ' sequence character stays within that range.
            Gi_Block_Sequence_Number = Gi_Block_Sequence_Number + 1
            If Gi_Block_Sequence_Number > 122 Then
                Gi_Block_Sequence_Number = 97
            End If

            If b_Reply_Flag Then
                Gb_Reply_Flag = True
            Else
                Gb_Reply_Flag = False
            End If

            b_Fail_2_Send = False
            ' DoEvents lets other handlers run and set Gb_Clear2Send or b_Fail_2_Send; without it
            ' this loop could not end. Gb_End ends the whole program from inside the wait.
            Do While Not Gb_Clear2Send And Not b_Fail_2_Send
                System.Windows.Forms.Application.DoEvents()

                If Gb_End Then
                    End
                End If
            Loop

            ' On failure the caller's name is shown and 1 is returned, with Gs_OutString left
            ' holding the previous block.
            If b_Fail_2_Send Then
                MsgBox("SendBlock: " & sCaller)
                SendBlock = 1
                Exit Function
            End If

            ' Sets Gs_OutString before raising Gb_Ready2Send so whatever acts on the flag finds
            ' the new block already in place.
            If Gb_Clear2Send Then
                Gs_OutString = BT_Msg

                Gb_Ready2Send = True

            End If

        Else
            Gb_Message_Queue_CTS = True
        End If

        SendBlock = l_Return_Result

    End Function

    ''' <summary>
    ''' Fills Gs_Slot_Name2 with each raw 512-character slot, and Gs_Slot_Names with the name, a
    ''' mm/dd/yy date, an hh:mm time and a length for each slot.
    ''' </summary>
    Public Sub Read_Profiles_From_SD(ByVal bUseCache As Boolean)
        Dim l_Local As Integer
        Dim sTemp As String
        Dim sSlot As String
        Dim sName As String
        Dim b_Char_OK, bDate_OK As Boolean
        Dim iI, iC, iR As Integer
        Dim iYear, iMonth, iDay, iHour, iMinute, iSecond, iLength As Integer
        Dim sYear, sMonth, sDay, sHour, sMinute, sSecond As String

        ' A cache shorter than 10 non-blank characters is treated as empty, which forces a device
        ' read even when the caller asked for the cache.
        If Len(Trim(Gs_Memory_Slots_Cache)) < 10 Then
            bUseCache = False
        End If

        If bUseCache Then
            sTemp = Gs_Memory_Slots_Cache
        Else
            sTemp = Read_SDRAM_Sectors_Binary_(0, Gi_READ_BIN_FLASH_DIRECTORY, "Critical Error in Public/Read_Profiles_From_SD/Gi_READ_BIN_FLASH_DIRECTORY: Trying to read the directory of the 99 memory slots")

            Adv_Message_ProgressBar()

        End If

        ' Stored even when it came from the cache, so the next call with bUseCache True can skip
        ' the device read.
        Gs_Memory_Slots_Cache = sTemp

        'Now parse the slots
        l_Local = 0
        ' Each step of 512 characters is one slot, numbered from 0 in l_Local; a shorter tail
        ' still counts as a slot.
        For iI = 1 To Len(sTemp) Step 512
            If Gb_End Then
                End
            End If

            sSlot = Mid(sTemp, iI, 512)
            Gs_Slot_Name2(l_Local) = sSlot

            ' The name is read from position 256 for 253 characters, ending at position 508 of the
            ' slot.
            sName = Mid(sSlot, 256, 253)
            sName = Trim(sName)

            If Len(sName) > 0 Then
                b_Char_OK = True
                For iC = 1 To Len(sName)
                    iR = Asc(Mid(sName, iC, 1))
                    ' Every name character must be 31..126. One character
                    ' outside that range blanks the whole slot name.
                    If iR < 31 Or iR > 126 Then
                        b_Char_OK = False
                        Exit For
                    End If
                Next iC

                If b_Char_OK Then

                    Gs_Slot_Names(l_Local, 0) = sName

                    ' Date and time values are read one character each from every second position,
                    ' 212 through 222.
                    iYear = Asc(Mid(sSlot, 212, 1))
                    iMonth = Asc(Mid(sSlot, 214, 1))
                    iDay = Asc(Mid(sSlot, 216, 1))
                    iHour = Asc(Mid(sSlot, 218, 1))
                    iMinute = Asc(Mid(sSlot, 220, 1))
                    iSecond = Asc(Mid(sSlot, 222, 1))

                    'Profile length in bytes
                    iLength = Asc(Mid(sSlot, 243, 1)) * 256
                    ' The length is a big-endian two-byte value plus one. Example: bytes 1 and 0
                    ' give 256 + 0 + 1 = 257.
                    iLength = iLength + Asc(Mid(sSlot, 244, 1))
                    iLength = iLength + 1
                    Gs_Slot_Names(l_Local, 3) = CStr(iLength)

                    bDate_OK = True
                    ' Only year, month and day are range-checked; hour, minute and second are
                    ' formatted whatever their values.
                    If iYear < 1 Then
                        bDate_OK = False
                    End If
                    If iMonth > 12 Or iMonth < 1 Then
                        bDate_OK = False
                    End If
                    If iDay > 31 Or iDay < 1 Then
                        bDate_OK = False
                    End If

                    ' Defaults shown when the date fails its check: " - " for the date and an
                    ' empty time.
                    Gs_Slot_Names(l_Local, 1) = " - "
                    Gs_Slot_Names(l_Local, 2) = ""
                    If bDate_OK Then
                        sYear = CStr(iYear)
                        sMonth = CStr(iMonth)
                        sDay = CStr(iDay)
                        sHour = CStr(iHour)
                        sMinute = CStr(iMinute)
                        sSecond = CStr(iSecond)

                        If Len(sMonth) = 1 Then
                            sMonth = "0" & sMonth
                        End If
                        ' Pads single digits only. Example: year 21, month 3, day 9 gives
                        ' "03/09/21", and a year of 123 stays three digits.
                        If Len(sYear) = 1 Then
                            sYear = "0" & sYear
                        End If
                        If Len(sDay) = 1 Then
                            sDay = "0" & sDay
                        End If
                        If Len(sHour) = 1 Then
                            sHour = "0" & sHour
                        End If
                        If Len(sMinute) = 1 Then
                            sMinute = "0" & sMinute
                        End If
                        If Len(sSecond) = 1 Then
                            sSecond = "0" & sSecond
                        End If

                        Gs_Slot_Names(l_Local, 1) = sMonth & "/" & sDay & "/" & sYear
                        Gs_Slot_Names(l_Local, 2) = sHour & ":" & sMinute

                    End If

                Else
                    ' For a rejected or blank name only column 0 is cleared; columns 1 to 3 of
                    ' that row keep whatever they held before.
                    Gs_Slot_Names(l_Local, 0) = ""
                End If
            Else
                Gs_Slot_Names(l_Local, 0) = ""
            End If

            l_Local = l_Local + 1

        Next iI

    End Sub

    ''' <summary>
    ''' Reads two characters as a big-endian value. Example: codes 1 and 2 give 258. A one-character
    ''' string uses that character as both bytes, so code 65 gives 16705.
    ''' </summary>
    Public Function Convert2Bytes2Int(ByVal sTemp As String) As Integer
        Convert2Bytes2Int = 256 * Asc(Left(sTemp, 1)) + Asc(Right(sTemp, 1))
    End Function

    ''' <summary>
    ''' Weights the first digit's value by 16 and adds the second; if Convert1HEX2int returns 1 and
    ''' 15, the result is 31.
    ''' </summary>
    Public Function Convert2HEX2int(ByVal sTemp As String) As Integer
        Dim i_Temp As Integer

        i_Temp = i_Temp + Convert1HEX2int(Mid(sTemp, 1, 1)) * 16
        i_Temp = i_Temp + Convert1HEX2int(Mid(sTemp, 2, 1))

        Convert2HEX2int = i_Temp
    End Function

    Public Function Convert4HEX2int(ByVal sTemp As String) As Integer
        Dim i_Temp As Integer

        ' Four digits weighted 4096, 256, 16 and 1, most significant first.
        i_Temp = Convert1HEX2int(Mid(sTemp, 1, 1)) * 4096
        i_Temp = i_Temp + Convert1HEX2int(Mid(sTemp, 2, 1)) * 256
        i_Temp = i_Temp + Convert1HEX2int(Mid(sTemp, 3, 1)) * 16
        i_Temp = i_Temp + Convert1HEX2int(Mid(sTemp, 4, 1))

        Convert4HEX2int = i_Temp
    End Function

    Public Function ConvertASCII_Hex_to_String(ByVal sTemp As String) As String
        Dim l_Temp As Integer
        Dim sTemps As String

        sTemps = ""

        'Every two hex characters become one character
        For l_Temp = 1 To Len(sTemp) Step 2

            ' Each pair becomes one character whose code is the first digit's value times 16 plus
            ' the second's.
            sTemps = sTemps & Chr(Convert1HEX2int(Mid(sTemp, l_Temp, 1)) * 16 + Convert1HEX2int(Mid(sTemp, l_Temp + 1, 1)))

        Next l_Temp

        ConvertASCII_Hex_to_String = sTemps

    End Function

    ''' <summary>
    ''' Produces two hex characters per input character, so the output is twice the input length.
    ''' </summary>
    Public Function Bin_2_String(ByVal sInString As String) As String
        Dim iI As Integer
        Dim sResult As String
        sResult = ""

        For iI = 1 To Len(sInString)
            sResult = sResult + Bin_2_Hex(Mid(sInString, iI, 1))
        Next iI

        Bin_2_String = sResult

    End Function

    ''' <summary>
    ''' Splits the character code into high and low nibbles and maps 0 to 9 onto "0" to "9" and 10
    ''' to 15 onto "A" to "F". Example: code 200 gives 12 and 8, so "C8".
    ''' </summary>
    Public Function Bin_2_Hex(ByVal b_byte As String) As String
        Dim l_Temp1, l_Temp2 As Integer
        Dim s_Temp As String

        s_Temp = ""
        l_Temp1 = CInt(Int(Asc(b_byte) / 16))
        l_Temp2 = Asc(b_byte) Mod 16

        If l_Temp1 < 10 Then
            s_Temp = Chr(l_Temp1 + 48)

        Else
            s_Temp = Chr((l_Temp1 - 10) + 65)
            'A = $41 65=(10-10)+65 = 65
            'F = $46 70=(15-10)+65 = 70
        End If

        If l_Temp2 < 10 Then
            s_Temp = s_Temp & Chr(l_Temp2 + 48)
        Else
            s_Temp = s_Temp & Chr((l_Temp2 - 10) + 65)
        End If

        Bin_2_Hex = s_Temp

    End Function

    ''' <summary>
    ''' Takes the text before the first "/" and left-pads a single character with "0". Example:
    ''' "3/14/20" gives "03"; an empty string gives "0".
    ''' </summary>
    Public Function ReturnMonth(ByVal strDate As String) As String
        Dim iI As Integer
        Dim strMonth, strToUse As String

        'Make up month
        strToUse = ""
        For iI = 1 To Len(strDate)
            If Not Mid(strDate, iI, 1) = "/" Then
                strToUse = strToUse & Mid(strDate, iI, 1)
            Else
                'Get out...has the format mm
                iI = Len(strDate)
            End If
        Next iI

        If Len(strToUse) < 2 Then
            strToUse = "0" & strToUse
        End If

        strMonth = strToUse

        ReturnMonth = strMonth
    End Function

    ''' <summary>
    ''' Any month text other than "01" to "11", including "12" and anything unparsed, gives "Dec ".
    ''' Each result ends in a space.
    ''' </summary>
    Public Function GetMonth3Letters(ByVal strDate As String) As String
        Dim strMonth, strT As String

        strT = ReturnMonth(strDate)

        If strT = "01" Then
            strMonth = "Jan "
        ElseIf strT = "02" Then
            strMonth = "Feb "
        ElseIf strT = "03" Then
            strMonth = "Mar "
        ElseIf strT = "04" Then
            strMonth = "Apr "
        ElseIf strT = "05" Then
            strMonth = "May "
        ElseIf strT = "06" Then
            strMonth = "Jun "
        ElseIf strT = "07" Then
            strMonth = "Jul "
        ElseIf strT = "08" Then
            strMonth = "Aug "
        ElseIf strT = "09" Then
            strMonth = "Sep "
        ElseIf strT = "10" Then
            strMonth = "Oct "
        ElseIf strT = "11" Then
            strMonth = "Nov "
        Else
            strMonth = "Dec "
        End If

        GetMonth3Letters = strMonth
    End Function

    Public Function ExcludePathName(ByVal sName As String) As String
        Dim l_Temp As Integer

        ' Scans backwards for the last "\" or ":". If neither is found the loop ends with l_Temp
        ' at 0 and the whole name is returned.
        For l_Temp = Len(sName) To 1 Step -1
            If Mid(sName, l_Temp, 1) = "\" Or Mid(sName, l_Temp, 1) = ":" Then
                Exit For
            End If
        Next l_Temp
        ' Example: "C:\data\run.txt" stops at the last backslash, position 8, and returns the
        ' final 7 characters, "run.txt".
        ExcludePathName = Right(sName, Len(sName) - l_Temp)

    End Function


    Public Function Conv_in2mm(ByVal d_Temp As Double) As Single
        Conv_in2mm = CSng(d_Temp * 25.4)
    End Function

    Public Function Conv_in2cm(ByVal d_Temp As Double) As Single
        Conv_in2cm = CSng(d_Temp * 2.54)
    End Function

    Public Function Conv_cm2in(ByVal d_Temp As Double) As Single
        Conv_cm2in = CSng(d_Temp / 2.54)
    End Function

    ''' <summary>
    ''' Example: 212 minus 32 is 180, and 180 times 5 divided by 9 gives 100.
    ''' </summary>
    Public Function Conv_F2C(ByVal fTempF As Single) As Single
        Dim dTempC As Double

        fTempF = fTempF - 32
        dTempC = fTempF * 5.0 / 9.0

        Conv_F2C = CSng(dTempC)
    End Function

    Public Function Conv_C2F(ByVal fTempC As Single) As Single

        Dim dTempF As Double

        dTempF = ((fTempC * 9.0) / 5.0) + 32

        Conv_C2F = CSng(dTempF)

    End Function

    ''' <summary>
    ''' Adds dKelvin to a Celsius value; Conv_K2C subtracts the same constant, so the two undo each
    ''' other.
    ''' </summary>
    Public Function Conv_2Abs0(ByVal fTempC As Single) As Single

        Dim dTempC As Double

        dTempC = (fTempC + dKelvin)
        Conv_2Abs0 = CSng(dTempC)
    End Function

    Public Function Conv_K2C(ByVal fTempK As Single) As Single

        Dim dTempC As Double

        dTempC = (fTempK - dKelvin)
        Conv_K2C = CSng(dTempC)
    End Function

    ''' <summary>
    ''' Writes the value as a high byte then a low byte, with a delay before, between and after, and
    ''' returns the running checksum with both bytes added. Example: 1000 gives 3 and 232, adding
    ''' 235.
    ''' </summary>
    Public Function SendInt(ByVal iTemp As Integer, ByVal iChecksum As Integer) As Integer
        iHigh_Byte = CInt(Int(iTemp / 256))

        ' Reduces the high byte into 0 to 255 so Chr gets a single byte value.
        Do While iHigh_Byte > 255
            iHigh_Byte = iHigh_Byte - 256

        Loop

        iLow_Byte = iTemp Mod 256

        Delay_Between_Char()

        moComm.Write(Chr(iHigh_Byte))

        iChecksum = iChecksum + iHigh_Byte
        Delay_Between_Char()

        moComm.Write(Chr(iLow_Byte))


        Delay_Between_Char()

        iChecksum = iChecksum + iLow_Byte

        ' Wraps the checksum into 16 bits by a single subtraction.
        If iChecksum > 65535 Then
            iChecksum = iChecksum - 65536
        End If

        SendInt = iChecksum

    End Function

    ''' <summary>
    ''' Show is non-modal, so the caller continues at once while the error form stays open.
    ''' </summary>
    Public Sub ErrorScreen(ByVal sMessage As String)
        Dim frmError_Screen As Error_Screen
        frmError_Screen = New Error_Screen
        frmError_Screen.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        frmError_Screen.Label_Message.Text = sMessage

        frmError_Screen.Show()

    End Sub

    ''' <summary>
    ''' Linear interpolation between two calibration points per channel: entries 89 and 91 hold ADC
    ''' readings and 90 and 92 hold real values scaled by 100. Any channel other than "A" uses
    ''' entries 93 to 96 the same way. Example: points (100, 0) and (900, 1000) give a slope of 10 /
    ''' 800 = 0.0125, so reading 500 gives 400 × 0.0125 = 5.0.
    ''' </summary>
    Public Function Convert_Vac_ADC_to_Realworld(ByVal iADC_Value As Integer, ByVal sChannel As String) As Double
        Dim dResult_A, dResult_B, dSlope As Double

        If sChannel = "A" Then
            dSlope = (Gi_Calibrated_Values(92) - Gi_Calibrated_Values(90)) / 100
            dSlope = dSlope / (Gi_Calibrated_Values(91) - Gi_Calibrated_Values(89))
            dResult_A = dSlope * (iADC_Value - Gi_Calibrated_Values(89))
            dResult_A = dResult_A + Gi_Calibrated_Values(90) / 100
            ' Negative results are clamped to 0, so readings below the first calibration point
            ' with a positive slope report 0.
            If dResult_A < 0 Then
                dResult_A = 0
            End If
            Convert_Vac_ADC_to_Realworld = dResult_A
            Exit Function
        End If

        dSlope = (Gi_Calibrated_Values(96) - Gi_Calibrated_Values(94)) / 100
        dSlope = dSlope / (Gi_Calibrated_Values(95) - Gi_Calibrated_Values(93))
        dResult_B = dSlope * (iADC_Value - Gi_Calibrated_Values(93))
        dResult_B = dResult_B + Gi_Calibrated_Values(94) / 100
        If dResult_B < 0 Then
            dResult_B = 0
        End If
        Convert_Vac_ADC_to_Realworld = dResult_B
    End Function

End Module
