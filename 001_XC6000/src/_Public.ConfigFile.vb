' Loads and parses data into the module-level globals that the rest of the program shares, and
' writes event logs. Pars_Profile cuts fixed 512-character-apart windows out of an inbound block
' to get leak-test results, big-endian calibration words, tab-separated profile fields and text
' fields from the calibration block. Get_Program_Config_From_File first calls
' Take_Care_of_Config_file so the config file exists, then reads it one line per setting in a
' fixed order through Extract_CFG_Value_From_Line. That order must match the order
' Take_Care_of_Config_file writes. Set_LED queues a command in Gs_Message_Queue and pumps window
' events until slot 2 of that row is emptied elsewhere.
Partial Module _Public
    Public Sub Pars_Profile(ByVal s_Bin_Block_InBound As String)
        Dim i As Integer, k As Integer, m As Integer, j As Integer, p As Integer
        Dim s As String
        Dim s_Temp_4_Gamma As String
        Dim e_Gamma As Exception

        ' The pre-test section is two windows at 13313 and 13825 (512 apart), trimmed and joined.
        ' Its fields are pipe-separated: results text, then DGM A start, then DGM B start. For
        ' example, "PASS|14.7|14.6|" gives "PASS", 14.7 and 14.6.
        s = Trim(Mid(s_Bin_Block_InBound, 13313, Gi_LBLOCK_DATA_SIZE))
        s = s & Trim(Mid(s_Bin_Block_InBound, 13825, Gi_LBLOCK_DATA_SIZE))
        Try
            If InStr(s, "|") <> 0 Then
                Gs_Pre_Leak_Test_Results = Left(s, InStr(s, "|") - 1)
                ' Right(s, Len(s) - InStr) drops everything up to and including the first "|". If
                ' a field has no closing "|", Left gets length -1 and throws. The empty Catch then
                ' keeps the values already assigned and leaves the rest unchanged.
                s = Right(s, Len(s) - InStr(s, "|"))
                Gd_DGM_A_Start = CDbl(Left(s, InStr(s, "|") - 1)) 'DGM Chamber A pressure
                s = Right(s, Len(s) - InStr(s, "|"))
                Gd_DGM_B_Start = CDbl(Left(s, InStr(s, "|") - 1)) 'DGM Chamber B pressure
            End If
        Catch e As Exception
        End Try

        ' The post-test section has the same three-field layout at 14337 and 14849. Here the Try
        ' sits inside the pipe check, so a block with no "|" leaves all three end values
        ' untouched.
        s = Trim(Mid(s_Bin_Block_InBound, 14337, Gi_LBLOCK_DATA_SIZE))
        s = s & Trim(Mid(s_Bin_Block_InBound, 14849, Gi_LBLOCK_DATA_SIZE))
        If InStr(s, "|") <> 0 Then
            Try
                Gs_Post_Leak_Test_Results = Left(s, InStr(s, "|") - 1)
                s = Right(s, Len(s) - InStr(s, "|"))
                Gd_DGM_A_End = CDbl(Left(s, InStr(s, "|") - 1))
                s = Right(s, Len(s) - InStr(s, "|"))
                Gd_DGM_B_End = CDbl(Left(s, InStr(s, "|") - 1))
            Catch e As Exception

            End Try
        End If

        'grab calibration values and temporarily save off
        Gs_Test_Run_Calibration_Values = Mid(s_Bin_Block_InBound, 12801, Gi_LBLOCK_DATA_SIZE)
        ' Each calibration value is two characters, high byte first: Asc(c1)*256 + Asc(c2). For
        ' example, codes 1 and 44 give 300. Entry i+1 uses characters i*2+1 and i*2+2, and its old
        ' value is kept in Gi_Calibrated_Values_Saved before it is overwritten.
        For i = 0 To Gi_DGM_A_SN
            Gi_Calibrated_Values_Saved(i + 1) = Gi_Calibrated_Values(i + 1)
            Gi_Calibrated_Values(i + 1) = (Asc(Mid(Gs_Test_Run_Calibration_Values, i * 2 + 1, 1)) * 256) _
                   + Asc(Mid(Gs_Test_Run_Calibration_Values, i * 2 + 2, 1))
        Next i
        'get DGM B Sensor and Console serial numbers from calibration data
        Try
            ' The second range starts at character 417 and fills entries Gi_DGM_B_SN+1 through
            ' Gi_RTC_ROM_0+1. Past the end of the block, Mid returns "" and Asc throws, so the
            ' Catch stops the loop at that entry and keeps the earlier ones.
            k = 417
            For i = Gi_DGM_B_SN To Gi_RTC_ROM_0
                Gi_Calibrated_Values_Saved(i + 1) = Gi_Calibrated_Values(i + 1)
                Gi_Calibrated_Values(i + 1) = (Asc(Mid(Gs_Test_Run_Calibration_Values, k, 1)) * 256) _
                       + Asc(Mid(Gs_Test_Run_Calibration_Values, k + 1, 1))
                k = k + 2
            Next i
        Catch e_Pa_Au As Exception
            i = i
        End Try
        'get profile elements
        For j = 1 To Len(s_Bin_Block_InBound)
            If Mid(s_Bin_Block_InBound, j, 1) = vbCr Then
                Exit For
            End If
        Next j
        s_Temp_4_Gamma = Left(s_Bin_Block_InBound, j - 1)

        s = ""
        p = 1
        'only keep data elements, filter out line overrun
        For j = 1 To Len(s_Temp_4_Gamma)
            If p < 511 Then
                s = s & Mid(s_Temp_4_Gamma, j, 1)
            End If
            p = p + 1
            If p > 512 Then
                p = 1
            End If
        Next j
        'seperate out text
        For m = 1 To 99
            Gs_Profile(m) = ""
        Next m
        ' Each tab starts the next field, and adjacent tabs leave an empty field. For example,
        ' "A<tab>B<tab><tab>C" gives 1="A", 2="B", 3="", 4="C".
        m = 1
        For i = 1 To Len(s)
            If Mid(s, i, 1) <> vbTab Then
                Gs_Profile(m) = Gs_Profile(m) & Mid(s, i, 1)
            Else
                m = m + 1
            End If
        Next i
        For m = 1 To 99
            Gs_Profile(m) = Trim(Gs_Profile(m))
        Next m

        'grap Gamma from calibration string
        Gb_Export_Gamma_Err_A = False
        Gb_Export_Gamma_Err_B = False

        s = ""
        ' The characters are parsed as a Double. If CDbl fails, including on an empty string,
        ' gamma becomes 1.0 and the matching error flag is set for export.
        For i = Gi_DGM_GAMMA_START_A To 323
            s = s & Mid(Gs_Test_Run_Calibration_Values, i, 1)
        Next i
        Try
            Gd_Export_Gamma_A = CDbl(s)
        Catch e_Gamma
            Gd_Export_Gamma_A = 1.0#
            Gb_Export_Gamma_Err_A = True
        End Try

        s = ""
        For i = Gi_DGM_GAMMA_START_B To Gi_DGM_GAMMA_END_B
            s = s & Mid(Gs_Test_Run_Calibration_Values, i, 1)
        Next i
        Try
            Gd_Export_Gamma_B = CDbl(s)
        Catch e_Gamma
            Gd_Export_Gamma_B = 1.0#
            Gb_Export_Gamma_Err_B = True
        End Try

        ' The console name and serial fields are copied character by character from fixed ranges
        ' and are not trimmed, so padding stays in the exported strings.
        Gs_Export_Console_Name = ""
        For i = Gi_USE_ASSIGNED_CONSOLE_NAME_START To Gi_USE_ASSIGNED_CONSOLE_NAME_END
            Gs_Export_Console_Name = Gs_Export_Console_Name & Mid(Gs_Test_Run_Calibration_Values, i, 1)
        Next i

        Gs_Export_DGM_Sr_A = ""
        For i = Gi_DGM_SR_START_A To Gi_DGM_SR_END_A
            Gs_Export_DGM_Sr_A = Gs_Export_DGM_Sr_A & Mid(Gs_Test_Run_Calibration_Values, i, 1)
        Next i

        Gs_Export_DGM_Sr_B = ""
        For i = Gi_DGM_SR_START_B To Gi_DGM_SR_END_B
            Gs_Export_DGM_Sr_B = Gs_Export_DGM_Sr_B & Mid(Gs_Test_Run_Calibration_Values, i, 1)
        Next i

        Gs_Export_Console_Sr = ""
        For i = Gi_CONSOLE_SR_START To Gi_CONSOLE_SR_END
            Gs_Export_Console_Sr = Gs_Export_Console_Sr & Mid(Gs_Test_Run_Calibration_Values, i, 1)
        Next i
    End Sub 'Pars_Profile
    'Cursor display in the progress bar {X.} - No need to show this cursor character when calibration completed
    Public Sub Adv_Message_ProgressBar()
        ' Removes one trailing character per call and does nothing when the message is already
        ' empty.
        If Len(Gs_Message_Progress) > 0 Then
            Gs_Message_Progress = Left(Gs_Message_Progress, Len(Gs_Message_Progress) - 1)
        End If

    End Sub
    Public Sub Dummy_as_place_holder_for_event_timeout()
        Dim iTime_Count As Integer
        Dim iSec_Ori As Integer

        iSec_Ori = 0 'start with second counter off
        ' Each time Now.Second changes, iTime_Count is decremented, or the loop exits once it is
        ' zero or below. Gb_End ends the whole program from inside the wait.
        Do
            If Gb_End Then End
            If iSec_Ori <> Now.Second Then
                iSec_Ori = Now.Second
                If iTime_Count <= 0 Then
                    Exit Do
                Else
                    iTime_Count = iTime_Count - 1
                End If
            End If
        Loop
        If iTime_Count = 0 Then
            MsgBox("Critical Error in Main/Button_Run_Click/Dummy_as_place_holder_for_event_timeout")
        End If
    End Sub
    Public Function Is_File_Exist(sFile_Name As String) As Boolean
        ' Is a plain wrapper over File.Exists.
        If System.IO.File.Exists(sFile_Name) Then
            Is_File_Exist = True
        Else
            Is_File_Exist = False
        End If
    End Function
    Public Sub Take_Care_of_Config_file()
        Dim oStream As System.IO.StreamWriter
        Dim attr As System.IO.FileAttributes
        ' An existing file has its attributes reset to Normal, which clears read-only. A missing
        ' file is created with defaults in exactly the line order that
        ' Get_Program_Config_From_File reads.
        If Is_File_Exist(Gs_XC6000_CFG_NAME) Then
            attr = System.IO.FileAttributes.Normal
            System.IO.File.SetAttributes(Gs_XC6000_CFG_NAME, attr)
        Else
            Try
                oStream = New System.IO.StreamWriter(Gs_XC6000_CFG_NAME, False)
                oStream.WriteLine("Connection_Type        :TCP")
                oStream.WriteLine("Target_IP              :192.168.1.2")
                oStream.WriteLine("Target_Port            :81")
                oStream.WriteLine("Target_CommPort        :1")
                oStream.WriteLine("Default Profile        :C:\Contoso\XC6000_Default_Profile.pro")
                oStream.WriteLine("Metric ONLY            :FALSE")
                oStream.WriteLine("Military Time          :FALSE")
                oStream.WriteLine("DDMMYY Date Format     :FALSE")
                ' The ninth line carries Gs_Location_4_Manual, and the reader stores its value
                ' there whatever the label says.
                oStream.WriteLine("Default Profile        :" & Gs_Location_4_Manual)
                oStream.WriteLine("Comm Test # Tries      :" & Gi_Gi_COMM_TEST_TRIES)
                oStream.WriteLine("Comm Test threshold    :" & Gi_Gi_COMM_TEST_THRESHOLD)
                oStream.WriteLine("Auto Profile Numbering :FALSE")
                oStream.WriteLine("Baro Hi Limit (Inches) :" & 31)
                oStream.WriteLine("Baro Lo Limit (Inches) :" & 23)
                oStream.WriteLine("Console Type           :" & Gi_Console_Type)
                oStream.WriteLine("Firmware Ver           :0")
                oStream.WriteLine("USB Delay Value        :" & Gd_DEFAULT_USB_DELAY)
                oStream.Close()

                MsgBox("Console is missing the " & Gs_XC6000_CFG_NAME & " file.  A default file has been created.  Please click OK to continue using default values.  At the first screen, click on [Config/Utilities] button to setup the connection to the XC-6000.")
            Catch e As Exception
                MsgBox("Unable to write to the File: " & Gs_XC6000_CFG_NAME)
            End Try

        End If


    End Sub
    ''' <summary>
    ''' Every setting gets a value even when the file is short or unreadable. Fallbacks are applied
    ''' per field, and baro limit failures also set Gb_Screen_Config_Reload.
    ''' </summary>
    Public Function Get_Program_Config_From_File() As Integer
        Dim irtn As Integer
        Dim iValue_1_24 As Integer
        Dim s_Temp_1_24 As String
        Dim s_Temp_3 As String
        Dim s_Temp_4_9 As String
        Dim s_Temp_Metric As String
        Dim s_Temp_Military As String
        Dim sReader As System.IO.StreamReader
        Dim b_Config_Screen_Force_On As Boolean
        Dim sTemp As String
        Dim iValue As Integer

        b_Config_Screen_Force_On = False
        Take_Care_of_Config_file()

        Try
            ' Each ReadLine consumes one line, so settings are positional. Past end of file
            ' ReadLine returns Nothing, and Extract_CFG_Value_From_Line then yields "".
            sReader = New System.IO.StreamReader(Gs_XC6000_CFG_NAME)
            Gs_CFG_Connection_Type = Extract_CFG_Value_From_Line(sReader.ReadLine())
            Gs_CFG_Target_IP = Extract_CFG_Value_From_Line(sReader.ReadLine())
            Gs_CFG_Target_Port = Extract_CFG_Value_From_Line(sReader.ReadLine())
            Gs_CFG_Target_CommPort = Extract_CFG_Value_From_Line(sReader.ReadLine())
            Gs_Default_Profile = Extract_CFG_Value_From_Line(sReader.ReadLine())
            s_Temp_Metric = Extract_CFG_Value_From_Line(sReader.ReadLine())
            s_Temp_Military = Extract_CFG_Value_From_Line(sReader.ReadLine())
            s_Temp_4_9 = Extract_CFG_Value_From_Line(sReader.ReadLine())
            'irtn = 0 means ok otherwise, a new variable needs to be written to the config file
            Get_Program_Config_From_File = 0 'all is well assume for now
        Catch e As Exception
            Get_Program_Config_From_File = 4
        Finally
        End Try
        'now, test for this version of console

        Try
            ' The comparisons are case-sensitive, so "true" counts as FALSE. Metric "TRUE" turns
            ' English units off.
            If s_Temp_Metric = "TRUE" Then
                Gb_English_Unit = False
            Else
                Gb_English_Unit = True
            End If
            If s_Temp_Military = "TRUE" Then
                Gb_Military_Time_Format = True
            Else
                Gb_Military_Time_Format = False
            End If
            If s_Temp_4_9 = "TRUE" Then
                Gb_dd_mm_yy = True
            Else
                Gb_dd_mm_yy = False
            End If

            s_Temp_1_24 = Trim(s_Temp_1_24)
            If s_Temp_1_24 <> "" Then
                Get_Program_Config_From_File = Int(s_Temp_1_24)
                If Get_Program_Config_From_File > 0 And Get_Program_Config_From_File < 255 Then
                Else
                    Get_Program_Config_From_File = 4
                End If
            Else
                Get_Program_Config_From_File = 4
            End If

            Try
                Gs_Location_4_Manual = Extract_CFG_Value_From_Line(sReader.ReadLine())
                If Trim(Gs_Location_4_Manual) = "" Then
                    Gs_Location_4_Manual = Gs_MANUAL_LOCATION
                End If


            Catch e4 As Exception
                Gs_Location_4_Manual = Gs_MANUAL_LOCATION
            End Try

            Try
                ' The string is converted to Integer implicitly. Non-numeric text throws and falls
                ' back to 2, and numbers outside 2 to 10 also become 2; for example, "12" gives 2.
                Gi_Gi_COMM_TEST_TRIES = Extract_CFG_Value_From_Line(sReader.ReadLine())
                If Gi_Gi_COMM_TEST_TRIES < 2 Or Gi_Gi_COMM_TEST_TRIES > 10 Then
                    Gi_Gi_COMM_TEST_TRIES = 2
                End If

            Catch e4 As Exception
                Gi_Gi_COMM_TEST_TRIES = 2
            End Try


            Try
                ' The accepted range is 1 to 90; anything else, or text that fails to convert,
                ' becomes 5.
                Gi_Gi_COMM_TEST_THRESHOLD = Extract_CFG_Value_From_Line(sReader.ReadLine())
                If Gi_Gi_COMM_TEST_THRESHOLD < 1 Or Gi_Gi_COMM_TEST_THRESHOLD > 90 Then
                    Gi_Gi_COMM_TEST_THRESHOLD = 5
                End If
            Catch e4 As Exception
                Gi_Gi_COMM_TEST_THRESHOLD = 5
            End Try

            Try
                ' Only text that converts to Boolean, such as "TRUE" or "FALSE", is accepted; an
                ' empty value throws and gives False.
                Gb_Auto_Profile_Numbering = Extract_CFG_Value_From_Line(sReader.ReadLine())
            Catch e4 As Exception
                Gb_Auto_Profile_Numbering = False
            End Try

            'read inches limits for baro
            Try
                ' If either limit fails to convert, both reset to 31 and 23, and the config screen
                ' is forced to reload at the end.
                Gi_Baro_Inch_Limit_Hi = Extract_CFG_Value_From_Line(sReader.ReadLine())
                Gi_Baro_Inch_Limit_Lo = Extract_CFG_Value_From_Line(sReader.ReadLine())
            Catch e As Exception
                Gi_Baro_Inch_Limit_Hi = 31
                Gi_Baro_Inch_Limit_Lo = 23
                b_Config_Screen_Force_On = True
            End Try


        Catch e As Exception
        End Try

        ' The last three settings are optional. The EndOfStream check lets shorter files, or a
        ' reader that never opened, fall back to defaults without reading.
        If Not (sReader Is Nothing) AndAlso sReader.EndOfStream = False Then
            Try
                Gi_Console_Type = Extract_CFG_Value_From_Line(sReader.ReadLine())
            Catch e4 As Exception
                Gi_Console_Type = 0
            End Try
        Else
            Gi_Console_Type = 0
        End If
        If Not (sReader Is Nothing) AndAlso sReader.EndOfStream = False Then
            Try
                ' The round trip through CInt normalises the text, so "007" is stored as "7".
                Gs_FirmwareVer_Config = CStr(CInt(Extract_CFG_Value_From_Line(sReader.ReadLine())))
            Catch e4 As Exception
                Gs_FirmwareVer_Config = "0"
            End Try
        Else
            Gs_FirmwareVer_Config = "0"
        End If
        If Not (sReader Is Nothing) AndAlso sReader.EndOfStream = False Then
            Try
                Gd_USB_Delay = CDbl(Extract_CFG_Value_From_Line(sReader.ReadLine()))
                ' Delays above 1 are replaced by the default. There is no lower bound, so 0 or a
                ' negative value is kept.
                If Gd_USB_Delay > 1 Then Gd_USB_Delay = Gd_DEFAULT_USB_DELAY
            Catch e4 As Exception
                Gd_USB_Delay = Gd_DEFAULT_USB_DELAY
            End Try
        Else
            Gd_USB_Delay = Gd_DEFAULT_USB_DELAY
        End If

        If Not (sReader Is Nothing) Then
            sReader.Close()
        End If
        If b_Config_Screen_Force_On Then
            Gb_Screen_Config_Reload = True
        End If
    End Function 'Get_Program_Config_From_File
    ''' <summary>
    ''' Drops everything up to and including the first ":". A line without ":" is kept whole.
    ''' Spaces, control characters and codes at or above 127 are removed, so "Target_Port
    ''' :81" yields "81" and values cannot hold spaces.
    ''' </summary>
    Function Extract_CFG_Value_From_Line(ByVal sTemp As String) As String
        Dim i As Integer
        Dim s As String

        i = InStr(sTemp, ":")
        sTemp = Right(sTemp, Len(sTemp) - i) 'trim off value field up to the ":"     
        'now filter out any unwanted characters
        s = ""
        For i = 1 To Len(sTemp)
            If (Asc(Mid(sTemp, i, 1)) > 32) And (Asc(Mid(sTemp, i, 1)) < 127) Then
                s = s & Mid(sTemp, i, 1)
            End If
        Next i
        Extract_CFG_Value_From_Line = s
    End Function
    Public Sub Set_LED(ByVal iLED_Number As Integer, ByVal i_ON_or_OFF As Integer)
        Dim q As Integer
        Dim sOut As String

        ' The payload is the LED number digits followed by the state digits, so LED 3 on (1) gives
        ' "31" before FiveCharStr.
        q = Gi_Q_SET_LED
        sOut = Trim(CStr(iLED_Number)) & Trim(CStr(i_ON_or_OFF))
        Gs_OutData = FiveCharStr(sOut)
        Gs_Inbound_Reply_Data = ""
        Gs_Message_Queue(q, 0) = CStr(1) 'determines resend status.  1 = send first of leading and trailing text
        Gs_Message_Queue(q, 1) = CStr(36) 'determines type of command
        Gs_Message_Queue(q, 3) = CStr(True)
        ' The data slot is filled after the resend, type and flag slots. The loop below waits for
        ' that same slot to become empty again, pumping events so the UI keeps running meanwhile.
        Gs_Message_Queue(q, 2) = Gs_OutData 'attach data to queue
        Do While Gs_Message_Queue(q, 2) <> ""
            Windows.Forms.Application.DoEvents()
            If Gb_End Then End
        Loop
    End Sub
    Public Sub Log_Events(ByVal sStr As String)
        Dim oStreamWriter As System.IO.StreamWriter
        Dim sEvent As String
        Dim sTime As String
        Dim Temp_DT As DateTime
        ' Nothing is written unless debug mode is on.
        If Gb_Console_Debug_Mode = True Then
            Temp_DT = Now
            sTime = CStr(Temp_DT.Millisecond)
            ' Milliseconds are padded to three digits, so 7 becomes "007".
            Do While Len(sTime) < 3
                sTime = "0" & sTime
            Loop
            sEvent = Now & " " & sTime & " - " & sStr & sNEWLINE
            Try
                ' "New Event Log" overwrites the file and adds the COM port number; every other
                ' message appends.
                If sStr = "New Event Log" Then
                    oStreamWriter = New System.IO.StreamWriter("c:\contoso\Events_Log.txt", False)
                    sEvent = Now & " " & sTime & " - " & sStr & " COM" & Gi_XC6000_Comm_Port & sNEWLINE
                Else
                    oStreamWriter = New System.IO.StreamWriter("c:\contoso\Events_Log.txt", True)
                End If

                oStreamWriter.Write(sEvent)
                oStreamWriter.Close()
            Catch e As Exception
                Try
                    ' If the writer was never created, Close throws a NullReferenceException that
                    ' the inner Catch swallows, so logging never raises.
                    oStreamWriter.Close()
                Catch e_Dk As Exception

                End Try


            End Try
        End If
    End Sub
    ''' <summary>
    ''' Unlike Log_Events, F_Log appends every time regardless of debug mode, using the same
    ''' timestamp format and file.
    ''' </summary>
    Public Sub F_Log(ByVal sStr As String)
        Dim oStreamWriter As System.IO.StreamWriter
        Dim sEvent As String
        Dim sTime As String
        Dim Temp_DT As DateTime

        Temp_DT = Now
        sTime = CStr(Temp_DT.Millisecond)
        Do While Len(sTime) < 3
            sTime = "0" & sTime
        Loop
        sEvent = Now & " " & sTime & " - " & sStr & sNEWLINE

        Try
            oStreamWriter = New System.IO.StreamWriter("c:\contoso\Events_Log.txt", True)
            oStreamWriter.Write(sEvent)
            oStreamWriter.Close()
        Catch e As Exception
            Try
                oStreamWriter.Close()
            Catch e_Dk As Exception

            End Try
        End Try
    End Sub

End Module
