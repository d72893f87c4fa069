''' <summary>
''' Reads an Intel HEX image into abArray and flags each used 64-byte block in indexBlock. It then
''' sends each flagged block with a checksum and retries.
''' </summary>
Public Class Firmware_Upload

    Const Gi_PROG_TRIES As Integer = 10

    Private firstaddress As Integer
    Private abArray(1311072) As Byte
    ''' <summary>
    ''' One flag per 64-byte block: flag i covers abArray(i*64) to abArray(i*64+63).
    ''' </summary>
    Private indexBlock(2048) As Byte
    Private i_K_Counter As Integer = 0
    Private Gi_Max_Line As Integer = 0
    Private s_Prog As String = ""

    ''' <summary>
    ''' Resets the device and drains input for 20 ticks of Gl_100ms_Counter. It then makes up to 10
    ''' tries of reset plus byte 193, waiting for a reply holding "J" or "K". With no such reply it
    ''' returns before the file is read.
    ''' </summary>
    Public Sub Upload_Firmware(ByVal sID As String, ByVal sReset_Str As String)
        Dim i_Tries As Integer = 0
        Dim bRebooted As Boolean = False
        Dim start_look_for_J As Long
        Dim s_File_name As String = sID
        Dim Len_shift_right As Integer = 200

        Console_Reset(sReset_Str)
        start_look_for_J = Gl_100ms_Counter + 20

        Do Until start_look_for_J <= Gl_100ms_Counter
            ' DoEvents keeps the form responsive while polling. Reading GetInbound discards what
            ' arrived during the wait.
            Application.DoEvents()
            s_Prog = moComm.GetInbound()
        Loop

        bRebooted = True

        Do While i_Tries < Gi_PROG_TRIES
            i_Tries = i_Tries + 1
            Console_Reset("    " & sReset_Str)
            start_look_for_J = Gl_100ms_Counter + 20

            Do Until start_look_for_J <= Gl_100ms_Counter
                Application.DoEvents()
                s_Prog = moComm.GetInbound()
            Loop

            ' Pending input is cleared so only the reply to byte 193 is checked.
            s_Prog = ""
            s_Prog = moComm.GetInbound()
            moComm.TCP_Send_Cmd(Chr(193))

            start_look_for_J = Gl_100ms_Counter + 20
            s_Prog = ""

            Do While Len(s_Prog) = 0
                Application.DoEvents()
                s_Prog = moComm.GetInbound()
                If (start_look_for_J < Gl_100ms_Counter) Then Exit Do
            Loop

            Dim prognfo As String = s_Prog
            s_Prog = ""

            ' firstaddress must be set here before processHexFile runs, since it places the
            ' relocated start bytes. "J" gives &H20000 - 200 = 130872. Otherwise it is &HC000 -
            ' 200 = 48952.
            If InStr(prognfo, "J") > 0 Then
                firstaddress = &H20000 - Len_shift_right
            Else
                ' In my code this second instance will likely never occur
                firstaddress = &HC000 - Len_shift_right
            End If

            If (InStr(prognfo, "J") > 0) Or (InStr(prognfo, "K") > 0) Then
                Gs_Firmware_Upload_Status = "Found J"
                bRebooted = False
                Exit Do
            Else
                Gs_Firmware_Upload_Status = "Not Found: " & i_Tries
                Log_Events("Not Found: " & i_Tries)
                Threading.Thread.Sleep(500)
            End If
        Loop

        ' Still True only when all 10 tries got no "J" or "K".
        If bRebooted Then
            Exit Sub
        End If

        If (processHexFile(s_File_name) = 1) Then
            Gs_Firmware_Upload_Status = ""
            If (sendCodeUpdateData() = 1) Then
                Update_Upload("Good!")
            Else
                Update_Upload("Bad!")
                MsgBox("Firmware upload failed!")
            End If
        Else

        End If
        '*************************************************************
        'end of PIC code update

        '=============================================================
    End Sub

    Public Sub Reset_HW()
        Console_Reset("0")
    End Sub

    '==============================================================================
    Private Function sendCodeUpdateData() As Integer
        Dim response1(1) As Byte
        Dim cmdbuffer() As Byte = {193}
        Dim buffer(69) As Byte
        Dim txBuff(10) As Byte
        Dim bNot_Acked As Boolean = True              'start with the prog mode send OK
        Dim counter As Integer = 0
        Dim result As Integer
        Dim finalResult As Integer = 1
        Dim chksum As Integer
        Dim retStr, tFunc As String
        Dim hdAddress As Integer
        Dim startTimeCnt As Long
        Dim i, j As Integer

        retStr = moComm.GetInbound
        i_K_Counter = 0
        Gi_Max_Line = 0
        ' Gi_Max_Line is the number of flagged blocks and is the divisor for the progress percent.
        For i = LBound(indexBlock) To UBound(indexBlock)
            If (indexBlock(i) = 1) Then
                Gi_Max_Line = Gi_Max_Line + 1
            End If
        Next
        For i = LBound(indexBlock) To UBound(indexBlock)
            If (indexBlock(i) = 1) Then
                ' Build the firmware data packet
                For j = LBound(buffer) To UBound(buffer)
                    buffer(j) = &HFF            'can't find an image file, must just be filling the PIC's firmware memory block with 0xFFs
                Next
                ' Three address bytes, high first. Example: block 5 is address 320, sent as 0x00,
                ' 0x01, 0x40.
                hdAddress = i * 64
                buffer(0) = Int(hdAddress / (256 * 256))
                hdAddress = hdAddress Mod (256 * 256)
                buffer(1) = Int(hdAddress / 256)        '2: upper address byte
                hdAddress = hdAddress Mod 256
                buffer(2) = hdAddress                     '3: lower address byte
                ' Layout: bytes 0-2 address, 3 length, 4-67 data, 68 checksum. The copy below runs
                ' to index 69, so byte 68 is then overwritten by the checksum and byte 69 is never
                ' sent.
                buffer(3) = 64                          '4: command length
                For j = 4 To UBound(buffer)             '5 to 68: command string
                    buffer(j) = abArray(i * 64 + (j - 4))
                Next
                ' Build the checksum
                chksum = 0                                'setup checksum equation from packet contents
                ' The checksum covers bytes 0 to 67.
                For j = 0 To 67                                 '0 to 67
                    chksum = chksum + buffer(j)
                    If chksum > 256 Then chksum = chksum - 256
                Next
                buffer(68) = (256 - chksum) Mod 256           '69: two's-complement of checksum 

                retStr = ""
                ' Building the command to the PIC
                For j = 0 To 68
                    retStr = retStr & Chr(buffer(j))
                Next
                bNot_Acked = True                                 'start with the prog mode send OK
                counter = 0
                ' Each block is sent up to 10 times. A "K" reply ends the retries.
                Do While counter < Gi_PROG_TRIES
                    ' Sending the command to the PIC
                    counter = counter + 1
                    moComm.Send_Cmd_Quick(retStr)
                    s_Prog = ""
                    startTimeCnt = Gl_100ms_Counter + 30
                    Do While (InStr(s_Prog, "K") = 0)
                        Application.DoEvents()
                        s_Prog = moComm.GetInbound
                        If (startTimeCnt < Gl_100ms_Counter) Then               'drop out of loop if it takes too long (3 seconds?)
                            Exit Do
                        End If
                    Loop

                    ' "K" counts only when the wait ended before the timeout. After a timeout, "N"
                    ' means the checksum was rejected, and anything else counts as no reply.
                    If (startTimeCnt < Gl_100ms_Counter) Then
                        If (InStr(s_Prog, "N") > 0) Then
                            tFunc = "N"
                        Else
                            tFunc = ""
                        End If
                    Else
                        tFunc = "K"
                    End If

                    s_Prog = ""

                    If tFunc = Chr(&H4E) Then
                        Update_Upload("pic send 'check sum failed' response")
                        Log_Events("pic send 'check sum failed' response")
                        result = -10
                    ElseIf tFunc = Chr(&H4B) Then
                        Update_Upload(" ")
                        bNot_Acked = False
                        Exit Do
                    Else
                        Update_Upload("  Error!!! no 'k' response from pic->" & response1(0) & "   sRead=" & tFunc)
                        Log_Events("  Error!!! no 'k' response from pic->" & response1(0) & "   sRead=" & tFunc)
                        result = -20
                    End If
                Loop
                ' After 10 failed tries the block is reported and the next block is still sent.
                If bNot_Acked Then
                    Update_Upload("Fail Trying to upload!")
                    finalResult = result
                End If
            End If
        Next
        result = finalResult
        Return result
    End Function

    ''' <summary>
    ''' Unwritten bytes stay 0xFF and unflagged blocks are not sent.
    ''' </summary>
    Function processHexFile(ByVal InFilename As String) As Integer
        Dim HiAddr, HLaddr As Integer

        Dim indx, mCount, Tmp3Addr, hexcount, targAddr As Integer
        Dim counter As Integer
        Dim hexBuff(1024) As Integer
        Dim TmpBuff(300) As Integer
        Dim bytesArray(300) As Integer
        Dim b2, b1, b0 As Byte
        Dim s As String
        Dim readString As String
        Using infile As New IO.StreamReader(InFilename)

        Dim new_tAddr As Integer

        For indx = LBound(abArray) To UBound(abArray)
            abArray(indx) = &HFF
        Next
        For indx = LBound(indexBlock) To UBound(indexBlock)
            indexBlock(indx) = 0
        Next
        mCount = 0
        Do While (infile.Peek() <> -1)                        'true for end of file
            readString = infile.ReadLine()                  'readString has the current HEX line
            hexcount = Len(readString)                      'hexcount is the number of characters in the current HEX line


            For indx = 0 To hexcount - 1                        'convert Hex line to bytes into hexBuff, one byte in each word
                hexBuff(indx) = (Asc(Mid(readString, indx + 1, 1))) 'trying decimal value 
            Next

            s = Chr(hexBuff(1))

            For indx = 1 To hexcount
                ' Index 0 is the ":" and is not converted. Digits convert by minus 0x30 and
                ' "A"-"F" by minus 0x37, e.g. "C" (0x43) gives 12.
                If hexBuff(indx) < &H3A Then                    'Convert the characters to values
                    TmpBuff(indx) = hexBuff(indx) - &H30
                Else
                    TmpBuff(indx) = hexBuff(indx) - &H37
                End If
            Next

            ' Record byte count, e.g. ":10..." gives 16.
            targAddr = TmpBuff(1) * 16 + TmpBuff(2)            'setup the value for output byte count
            bytesArray(0) = targAddr

            '                                                   'setup for checksum calculation
            bytesArray(1) = TmpBuff(3) * 16 + TmpBuff(4)           'setup the address for data storage in FX2
            bytesArray(2) = TmpBuff(5) * 16 + TmpBuff(6)           'Following the iHex file format
            bytesArray(3) = TmpBuff(7) * 16 + TmpBuff(8)

            'HexLine Command
            'Byte 0 is count within the current hex file line
            'Byte 1 is MSB/LSB address combined (upper byte * 256 + lower byte)
            'Byte 2 is the command value

            counter = 9
            ' Reads count + 1 bytes: the data followed by the record's own checksum byte.
            For indx = 0 To targAddr                                   ' has the outgoing data length
                bytesArray(indx + 4) = TmpBuff(counter) * 16
                counter = counter + 1
                bytesArray(indx + 4) = bytesArray(indx + 4) + TmpBuff(counter)
                counter = counter + 1
            Next

            ' switch based on the current command value
            Select Case bytesArray(3)

                'HexLine Data Record
                Case 0
                    ' Data records are skipped while the last extended linear address lies
                    ' beyond the blocks indexBlock covers (0x20000 up), e.g. 0x300000.
                    If mCount = 0 Then
                        HiAddr = bytesArray(1) * 256 + bytesArray(2) + HLaddr
                        ' Counts from 0 to 1024 (1024*64 = 65536 which is the 64K MM320xx address range)
                        For indx = 0 To targAddr - 1
                            abArray(HiAddr + indx) = bytesArray(indx + 4)
                        Next
                        ' Flags each block the record touches, e.g. HiAddr 0x100 flags
                        ' block 4.
                        For Tmp3Addr = HiAddr \ 64 To (HiAddr + targAddr - 1) \ 64
                            indexBlock(Tmp3Addr) = 1
                        Next
                    End If

                    'HexLine End Of File Record
                Case 1
                    Exit Do

                    'HexLine Extended Segment Address Record
                Case 2
                    Update_Upload("hex seg reecord")
                    HLaddr = (bytesArray(4) * 256 + bytesArray(5)) * 16

                    'HexLine Extended Linear Address Record
                Case 4
                    ' Upper address from the record data, e.g. bytes 00 30 give 0x300000.
                    HLaddr = bytesArray(4) * 256 + (bytesArray(5) * 256 * 256)
                    If HLaddr >= UBound(indexBlock) * 64 Then
                        mCount = 1
                    Else
                        mCount = 0
                    End If
                Case Else
            End Select
        Loop                                                    'loop until eof

        'If statement checks for first entry in AbArray to determine
        'if it contains data that should be shifted
        If (indexBlock(0) = 1) Then

            ' The first 8 image bytes are copied to firstaddress and that block is flagged.
            abArray(firstaddress) = abArray(0)
            abArray(firstaddress + 1) = abArray(1)
            abArray(firstaddress + 2) = abArray(2)
            abArray(firstaddress + 3) = abArray(3)
            abArray(firstaddress + 4) = abArray(4)
            abArray(firstaddress + 5) = abArray(5)
            abArray(firstaddress + 6) = abArray(6)
            abArray(firstaddress + 7) = abArray(7)

            ' Example for "J": 130872 Mod 64 = 56, so block 2044.
            Tmp3Addr = (firstaddress - (firstaddress Mod 64)) / 64
            indexBlock(Tmp3Addr) = 1

            'Adjust the block used array to reflect the shift in data
            new_tAddr = firstaddress + 8
            b2 = ((new_tAddr >> 17) Mod 256)
            b1 = ((new_tAddr >> 9) Mod 256)
            b0 = ((new_tAddr >> 1) Mod 256)

            abArray(0) = b0
            abArray(1) = &HEF
            abArray(2) = b1
            abArray(3) = &HF0 + b2

        End If

        infile.Close()                                          'close input file
        End Using
        Return 1

    End Function

    Sub Update_Upload(ByVal sTemp As String)
        Dim l As Integer
        i_K_Counter = i_K_Counter + 1


        ' Rounded percent, e.g. 5 of 40 blocks gives 12.5 + 0.5, so 13%. It is capped at 100
        ' because retries and messages also raise i_K_Counter.
        l = Int(((i_K_Counter / Gi_Max_Line) * 100) + 0.5)

        If (l > 100) Then l = 100

        Gs_Firmware_Upload_Status = sTemp & "  " & l & "%" & sNEWLINE

    End Sub

End Class
