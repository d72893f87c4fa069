' Helpers shared through the _Public module for commanding the console's CPU board and turning
' what it returns into text. Get_Test_Start_Date_Time splits packed inbound words into the
' start-date fields and display string. Get_Internal_Logs asks for the log sector, decodes it into
' counters and copies chosen ones into module globals. Check4Console_Err reads those globals, so
' it depends on Get_Internal_Logs having run first, and the log report then goes to
' Write_Internal_Stat_2_File. Other routines send fixed command strings, some retrying until the
' reply is "OK", and string helpers reformat clock text, pick comma fields, filter characters and
' swap inHg and cmHg values.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft
Partial Module _Public

    ''' <summary>
    ''' Seconds of console power-on time, copied from log entry 52 by Get_Internal_Logs.
    ''' </summary>
    Public Gi_Log_ON_Time As Integer
    ''' <summary>
    ''' Count of console power-ups, copied from log entry 61 by Get_Internal_Logs.
    ''' </summary>
    Public Gi_Log_Turn_ON_Counter As Integer
    ''' <summary>
    ''' These six start fields are filled by Get_Test_Start_Date_Time from Gi_Inbound(48) to
    ''' Gi_Inbound(50), each word holding two fields as a four-digit pair.
    ''' </summary>
    Public Gi_Start_Date_YY As Integer
    Public Gi_Start_Date_MM As Integer
    Public Gi_Start_Date_DD As Integer
    Public Gi_Start_Time_HH As Integer
    Public Gi_Start_Time_MM As Integer
    Public Gi_Start_Time_SS As Integer
    ''' <summary>
    ''' Target of Write_Internal_Stat_2_File, which overwrites it on every call.
    ''' </summary>
    Public Const Gs_XC6000_INTERNAL_STAT As String = "c:\Contoso\XC6000_Internal_Stat.txt"
    Public Const Gi_DELTAP_HI_ADC As Integer = 123

    ''' <summary>
    ''' Upper index of the calibration restore loop in Load_Profile_From_Console, so entries 1
    ''' through 181 are copied back.
    ''' </summary>
    Public Const Gi_RTC_ROM_0 As Integer = 180

    Private Const i_TIMEOUT_2 As Integer = 2000

    '  **************** RTC-related ***********
    Public Gdt_Start_DT As Date

    ''' <summary>
    ''' Holds the most recent reply seen by Stop_Flow_DGM's retry loop.
    ''' </summary>
    Private sDGM_Cal_Reply As String

    ''' <summary>
    ''' Expects the first 8 characters to be the date and skips the next two, keeping the rest as
    ''' the time text. Input shorter than 10 characters makes Right throw, and the time becomes
    ''' "~!", a pair that Cleanup_str drops.
    ''' </summary>
    Public Function RTC_Format4Export(ByVal sRTC As String) As String
        Dim i As Integer
        Dim sPM_AM As String
        Dim sDate As String
        Dim sTime As String
        Dim sMM As String
        Dim sTemp1 As String
        Dim sDD As String
        Dim sTemp As String = ""
        sDate = ""

        Try
            sDate = VB.Left(sRTC, 8)
            sTemp = sTemp + VB.Right(sRTC, Len(sRTC) - 10)
        Catch ex As Exception
            sTemp = "~!"
        End Try

        ' *********** change time to 12-HR time ***********

        If Gb_Military_Time_Format = False Then
            sTemp1 = Trim(sTemp)
            Try
                ' The hour is everything before the first colon, and sTemp1 keeps the colon
                ' onward, so "14:05:33 " gives hour 14 and ":05:33 ".
                sTime = VB.Left(sTemp1, InStr(sTemp1, ":") - 1)
                sTemp1 = VB.Right(sTemp1, Len(sTemp1) - InStr(sTemp1, ":") + 1)
                i = CInt(sTime)  'AS THE HOUR ONLY CAN BE CONVERTED TO A VALID INTEGER
                ' Hours 13 to 23 lose 12 and become PM, 12 stays 12 but is marked PM, and 0
                ' becomes 12 AM. For example, 14 turns into "02" PM.
                If i > 12 Then
                    sPM_AM = "PM"
                    i = i - 12
                    sTime = CStr(i)
                Else
                    sPM_AM = "AM"
                End If
                If i = 12 Then
                    sPM_AM = "PM"
                End If
                If i = 0 Then
                    i = 12
                End If

                ' The hour is padded back to two digits so the 12-hour text keeps the same width
                ' as the input.
                If i < 10 Then
                    sTime = "0" & CStr(i)
                Else
                    sTime = CStr(i)
                End If

                sTemp = sTime & sTemp1
                ' Drops the last character, taken to be a trailing space, before appending " PM: "
                ' or " AM: ". For example, "14:05:33 " ends as "02:05:33 PM: ".
                sTemp = Left(sTemp, Len(sTemp) - 1)  'REMOVE THE BLANK SPACE AFTER THE 'SS'
                sTemp = sTemp + " " + sPM_AM + ": "

            Catch ex As Exception
                ' A missing colon or a non-numeric hour lands here, and the padded placeholder
                ' replaces the whole time.
                sTemp = "Time:Err     "
            End Try
        End If

        ' ************* process the date **************
        If Gb_dd_mm_yy = False Then
        Else
            sDate = sDate
            ' In dd/mm/yy mode the date is split on its two slashes and rebuilt as mm-dd-yy with
            ' dashes. A date missing a slash makes Left throw, and nothing here catches it.
            sTemp1 = Trim(sDate)
            sDD = VB.Left(sTemp1, InStr(sTemp1, "/") - 1)
            sTemp1 = VB.Right(sTemp1, Len(sTemp1) - InStr(sTemp1, "/"))
            sMM = VB.Left(sTemp1, InStr(sTemp1, "/") - 1)
            sTemp1 = VB.Right(sTemp1, Len(sTemp1) - InStr(sTemp1, "/"))

            sDate = sMM & "-" & sDD & "-" & sTemp1
        End If

        sTemp = sDate + " " + sTemp
        RTC_Format4Export = sTemp

    End Function



    ''' <summary>
    ''' Sends command code 44 with payload "1Cmd1" as one framed block through SendBlock.
    ''' </summary>
    Public Sub Reset_()
        Gi_Out_Command = 44
        Gs_OutData = FiveCharStr("1Cmd1")
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Config/Button_Reset_Click")
    End Sub

    ''' <summary>
    ''' Converts a raw reading to a temperature-scaled integer using an 11-entry calibration group
    ''' per channel. Because iIndex is still zero on the next line, the slope is (entry 8 minus
    ''' entry 1 of that group) divided by 1000.
    ''' </summary>
    Public Function ADC_2_Temp(ByVal iADC_Value As Integer, ByVal iTC_Channel As Integer) As Double
        Dim sngSlope As Double
        Dim iIndex As Integer
        ' ************ THIS PROCEDURE IS CHANNEL DEPENDENT *************
        sngSlope = (Gi_Calibrated_Values(iIndex + 8 + iTC_Channel * 11) - Gi_Calibrated_Values(iIndex + 1 + iTC_Channel * 11)) / 1000
        ' The result is the offset above the group's first entry divided by the slope, plus 0.5.
        ' Assigning it to the Integer iIndex rounds the quotient.
        iIndex = (iADC_Value - Gi_Calibrated_Values(iIndex + 1 + iTC_Channel * 11)) / sngSlope + 0.5
        ADC_2_Temp = iIndex
    End Function

    ''' <summary>
    ''' Removes only the space character, not tabs. Input of one character or less after trimming
    ''' comes back trimmed but otherwise unchanged.
    ''' </summary>
    Public Function Remove_All_Spaces(ByVal sTemp As String) As String
        Dim i As Integer
        Dim sTemp1 As String
        sTemp1 = ""
        sTemp = Trim(sTemp)
        If Len(sTemp) > 1 Then
            For i = 1 To Len(sTemp)
                If Mid(sTemp, i, 1) <> " " Then
                    sTemp1 = sTemp1 + Mid(sTemp, i, 1)
                End If
            Next i
            Remove_All_Spaces = sTemp1
        Else
            Remove_All_Spaces = sTemp
        End If
    End Function

    ''' <summary>
    ''' The input starts as the result, so an exponent of zero returns it unchanged. Each step
    ''' divides or multiplies by ten in Double arithmetic.
    ''' </summary>
    Public Function Ext_Flow_Scaling(ByVal iTemp As Integer) As Double
        Dim j As Integer
        Ext_Flow_Scaling = iTemp
        Gs_Profile(94) = Remove_All_Spaces(Gs_Profile(94))
        Try
            If CInt(Gs_Profile(94)) > 0 Then
                ' Gs_Profile(94) is a power-of-ten exponent: 2 turns 1234 into 12.34, and -1 turns
                ' 5 into 50. A non-numeric entry returns the input unscaled. The space-stripped text
                ' is written back into the profile.
                For j = 1 To CInt(Gs_Profile(94))
                    Ext_Flow_Scaling = Ext_Flow_Scaling / 10
                Next j
            End If
            If CInt(Gs_Profile(94)) < 0 Then
                For j = 1 To -CInt(Gs_Profile(94))
                    Ext_Flow_Scaling = Ext_Flow_Scaling * 10
                Next j
            End If
        Catch ex As Exception
            Ext_Flow_Scaling = iTemp
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Returns True only when the trimmed text round-trips through CInt and CStr unchanged. "42"
    ''' passes, but "007", "+5" and "3.6" fail, the last because it rounds to "4".
    ''' </summary>
    Public Function Is_an_Int(ByVal sTemp As String) As Boolean
        Dim i As Integer
        sTemp = Trim(sTemp)
        Try
            i = CInt(Trim(sTemp))
            If CStr(i) <> sTemp Then
                Is_an_Int = False
                Exit Function
            End If
        Catch ex As Exception
            Is_an_Int = False
            Exit Function
        End Try
        Is_an_Int = True


    End Function

    ''' <summary>
    ''' Collects every running process whose name matches this executable's file name without
    ''' extension. It kills each one whose main window title is non-empty, while windowless
    ''' processes are left alone.
    ''' </summary>
    Public Sub Kill_Previous_Instances()
        Dim ActiveProcessName As String
        Dim ActiveProcessNameNoExt As String
        Dim Execute_Preload As System.Diagnostics.Process
        Dim ProcessArray() As System.Diagnostics.Process

        'Get the ProcessName
        ActiveProcessName = System.Diagnostics.Process.GetCurrentProcess.MainModule.ModuleName

        'Get the ProcessName without the Extension
        ActiveProcessNameNoExt = System.IO.Path.GetFileNameWithoutExtension(ActiveProcessName)

        ProcessArray = Process.GetProcessesByName(ActiveProcessNameNoExt)
        For Each Execute_Preload In ProcessArray
            If Execute_Preload.MainWindowTitle <> "" Then
                Execute_Preload.Kill()
            End If
        Next Execute_Preload
    End Sub

    ''' <summary>
    ''' Returns the 1-based comma-separated field, so ("a,b,c", 2) gives "b". When there are fewer
    ''' fields than asked for, InStr returns 0, the text stops shrinking, and the last field comes
    ''' back: ("a,b", 5) gives "b".
    ''' </summary>
    Public Function Get_Member(ByVal sTemp As String, ByVal iMember As Integer) As String
        Dim i As Integer
        Dim j As Integer

        If iMember > 1 Then
            For i = 1 To iMember - 1
                j = InStr(sTemp, ",")
                sTemp = VB.Right(sTemp, Len(sTemp) - j)
            Next
        End If
        j = InStr(sTemp, ",")
        If j > 0 Then
            Get_Member = Mid(sTemp, 1, j - 1)
        Else
            Get_Member = sTemp
        End If
    End Function

    ''' <summary>
    ''' Writes "1Cmd2" to the serial port one character at a time, calling Delay_Between_Char before
    ''' each one, rather than as a framed block.
    ''' </summary>
    Public Sub Clear_Current_Run()
        Dim j As Integer

        Gs_OutString = "1Cmd2"
        For j = 1 To Len(Gs_OutString)
            Delay_Between_Char()
            moComm.Write(Mid(Gs_OutString, j, 1))
        Next j

    End Sub

    Public Sub Get_Test_Start_Date_Time()
        '0,030220,150906,
        Dim s As String

        ' Each word packs two fields as high*100+low, so a word of 1203 splits into 12 and 3. Word
        ' 48 is year and month, 49 is day and hour, and 50 is minute and second.
        Gi_Start_Date_YY = Int(Gi_Inbound(48) / 100)
        Gi_Start_Date_MM = Gi_Inbound(48) Mod 100
        Gi_Start_Date_DD = Int(Gi_Inbound(49) / 100)
        Gi_Start_Time_HH = Gi_Inbound(49) Mod 100
        Gi_Start_Time_MM = Int(Gi_Inbound(50) / 100)
        Gi_Start_Time_SS = Gi_Inbound(50) Mod 100

        Try
            ' Builds a #m/d/yy h:m:s# literal for CDate. Any field combination CDate rejects
            ' leaves Gdt_Start_DT at Nothing, the default Date.
            s = "#" & CStr(Gi_Start_Date_MM) & "/" & CStr(Gi_Start_Date_DD) _
                & "/" & CStr(Gi_Start_Date_YY) & " "
            s = s & CStr(Gi_Start_Time_HH) & ":" & CStr(Gi_Start_Time_MM) _
                & ":" & CStr(Gi_Start_Time_SS) & "#"
            Gdt_Start_DT = CDate(s)
        Catch ex As System.Exception
            Gdt_Start_DT = Nothing
        End Try


        Gs_Test_Start = Month2Text(Gi_Start_Date_MM) _
            & CStr(Gi_Start_Date_DD) & ", "
        ' The two-digit year gets "200" or "20" in front, so a one-digit year still yields four
        ' digits. Minutes and seconds are zero-padded below, but the hour is not.
        If Gi_Start_Date_YY < 10 Then
            Gs_Test_Start = Gs_Test_Start & "200"
        Else
            Gs_Test_Start = Gs_Test_Start & "20"
        End If
        Gs_Test_Start = Gs_Test_Start & CStr(Gi_Start_Date_YY) _
            & "   "
        If Gi_Start_Time_MM < 10 Then
            Gs_Test_Start = Gs_Test_Start & CStr(Gi_Start_Time_HH) _
                & ":0" & CStr(Gi_Start_Time_MM) & ":"
        Else
            Gs_Test_Start = Gs_Test_Start & CStr(Gi_Start_Time_HH) _
                & ":" & CStr(Gi_Start_Time_MM) & ":"
        End If
        If Gi_Start_Time_SS < 10 Then
            Gs_Test_Start = Gs_Test_Start & "0" & CStr(Gi_Start_Time_SS)
        Else
            Gs_Test_Start = Gs_Test_Start & CStr(Gi_Start_Time_SS)
        End If

        ' When the assembled display text does not parse as a date, the whole string is replaced
        ' with "?".
        If IsDate(Gs_Test_Start) = False Then
            Gs_Test_Start = "?"
        End If
    End Sub

    ''' <summary>
    ''' Copies the input while dropping each "~" together with the character after it, by advancing
    ''' the loop counter past it. For example, "A~xB" becomes "AB". The result then goes through the
    ''' inHg/cmHg correction.
    ''' </summary>
    Public Function Cleanup_str(ByVal sIn As String) As String
        Dim sTemp As String
        Dim i As Integer

        Cleanup_str = ""
        For i = 1 To Len(sIn)
            sTemp = Mid(sIn, i, 1)
            If sTemp <> "~" Then
                Cleanup_str = Cleanup_str + sTemp
            Else
                i = i + 1
            End If
        Next i
        Cleanup_str = Correct4Proper_Unit_Metric_Hybird(Cleanup_str)
    End Function

    ''' <summary>
    ''' Looks for the unit that does not match the current setting, converts the number just before
    ''' it, and writes the matching unit in its place. The replacement unit differs from the one
    ''' searched for, so the loop ends once no wrong unit remains.
    ''' </summary>
    Public Function Correct4Proper_Unit_Metric_Hybird(ByVal sInputStr As String) As String
        Dim i As Integer
        Dim j As Integer
        Dim sngConv As Double
        Dim sTemp As String
        Dim sTemp1 As String
        Dim sTemp2 As String
        Dim sTemp3 As String

        If Gb_English_Unit = True Then  '  Convert into "cmHg" into "inHg"
            sTemp = "cmHg"
        Else                        '  Convert into "inHg " into "cmHg"
            sTemp = "inHg"
        End If

        While InStr(sInputStr, sTemp) <> 0
            '  if "cmHg" appears, correct it to "inHg".  The sInputStr
            '  must contain "Hg Volume_Mode = " string
            i = InStr(sInputStr, sTemp)
            ' sTemp1 is the text after the unit. For "P 76 cmHg x", the unit starts at 6, and this
            ' keeps " x".
            sTemp1 = VB.Right(sInputStr, Len(sInputStr) - (i + Len(sTemp)) + 1)
            '  The sTemp1 variable is the right portion of the string
            '              '   This will be appended back in the final stage
            'Find the number just left of the found "cmHg" or "inHg".
            j = i - 2
            If j < 1 Then
                Correct4Proper_Unit_Metric_Hybird = sInputStr
                Exit Function
            End If
            'Pick up the complete number
            sTemp2 = "" 'Begin with none
            ' Collects characters leftward until a space is found. If the scan reaches position 1
            ' first, the string is returned as it stands, including any conversions already made
            ' in earlier passes.
            While Mid(sInputStr, j, 1) <> " " 'Get next digit when
                '  current character is not a blank space
                sTemp2 = Mid(sInputStr, j, 1) & sTemp2  'Pick up each digit
                j = j - 1   'Move on
                If j = 1 Then
                    Correct4Proper_Unit_Metric_Hybird = sInputStr
                    Exit Function
                End If
            End While

            ' Keeps the text up to and including the space before the number, which is "P " in the
            ' example.
            sTemp3 = VB.Left(sInputStr, j) 'TEMP is set to the left portion including the BLANK

            'Create numeric and SngConv to in and Convert it back to cm
            Try  'Convert in and cm, excluding just the UNIT, and assign to sTemp2
                ' A number that CDbl rejects returns the string as converted so far. English mode
                ' formats with Format4Two, metric with Format4One, and the new unit is followed by
                ' a space, so the remainder keeps its own leading space too.
                sngConv = CDbl(sTemp2)
                If Gb_English_Unit = True Then
                    sngConv = Conv_cm2in(sngConv)
                    sTemp2 = Format4Two(CDbl(CStr(sngConv))) & " inHg "
                Else
                    sngConv = Conv_in2cm(sngConv)
                    sTemp2 = Format4One(CDbl(CStr(sngConv))) & " cmHg "
                End If
            Catch ex As Exception
                Correct4Proper_Unit_Metric_Hybird = sInputStr
                Exit Function
            End Try

            'Setup for the next run
            sInputStr = sTemp3 + sTemp2 + sTemp1
        End While

        Correct4Proper_Unit_Metric_Hybird = sInputStr
    End Function

    ''' <summary>
    ''' Returns the status from Set_Mem_Slot_and_Read_Profile. Gb_Profile_Available and the new-load
    ''' flag are set whatever that status is.
    ''' </summary>
    Public Function Load_Profile_From_Console(ByVal iSlotNum As Integer, _
        ByVal b_Restore_Profile As Boolean) As String
        Dim i As Integer
        Init_Values()
        Dim delay As New Delay
        delay.T100ms(1)
        Adv_Message_ProgressBar()
        Load_Profile_From_Console = Set_Mem_Slot_and_Read_Profile(iSlotNum, True)
        Adv_Message_ProgressBar()

        ' Only on an "OK" read with restore requested are calibration entries 1 to 181 copied back
        ' from the saved copy, overwriting whatever the profile read put there.
        If b_Restore_Profile And Load_Profile_From_Console = "OK" Then
            For i = 0 To Gi_RTC_ROM_0
                Gi_Calibrated_Values(i + 1) = Gi_Calibrated_Values_Saved(i + 1)
            Next
        End If

        delay.T100ms(1)
        ' The CPU is returned to auto mode after the read and any restore, with short Delay waits
        ' on either side.
        Set_CPU_to_Auto_Mode()
        delay.T100ms(2)
        delay = Nothing
        Gb_Profile_Available = True
        ' *********** clear the state to offline **********
        Gs_Msg = ""
        ' *********** This flag is to inform console by CPU's Block_BRD2CPU() upon the next block sent tho console.
        Gb_Mem_Slot_Set_Flag_4_NewLoad = True

    End Function


    ''' <summary>
    ''' Keeps only space, hyphen, underscore, period, square brackets and ASCII letters and digits,
    ''' so "a/b:c" becomes "abc".
    ''' </summary>
    Public Function Purify_String(ByVal sTemp As String) As String
        ' *********** This is to clean-up string.  Mainly for file name and path ***********
        Dim i As Integer
        Dim j As Integer
        Dim sTemp2 As String
        Purify_String = ""
        For i = 1 To Len(sTemp)
            sTemp2 = Mid(sTemp, i, 1)
            If sTemp2 = " " Then Purify_String = Purify_String + sTemp2
            If sTemp2 = "-" Then Purify_String = Purify_String + sTemp2
            If sTemp2 = "_" Then Purify_String = Purify_String + sTemp2
            If sTemp2 = "." Then Purify_String = Purify_String + sTemp2
            If sTemp2 = "[" Then Purify_String = Purify_String + sTemp2
            If sTemp2 = "]" Then Purify_String = Purify_String + sTemp2
            j = Asc(sTemp2)
            If j > 47 And j < 58 Then Purify_String = Purify_String + sTemp2
            If j > 64 And j < 91 Then Purify_String = Purify_String + sTemp2
            If j > 96 And j < 123 Then Purify_String = Purify_String + sTemp2
        Next i

    End Function


    Public Sub Set_DGM_Calibration_Flow_Rate(ByVal iFlow_Rate As Integer)
        Dim sTemp As String
        Dim s_ret As String
        sTemp = ""
        'Send the sFlow_Rate value to TTS
        If iFlow_Rate = 0 Or iFlow_Rate > 2000 Then Exit Sub
        ' The rate is left-padded to four digits and prefixed with "9", so 150 is sent as "90150".
        sTemp = CStr(iFlow_Rate)
        While Len(sTemp) < 4
            sTemp = "0" & sTemp
        End While
        'Do NOT show_time_state this
        '  *********** to compensate for the fixed time delay in the Dual_Gas_Module command *********
        Dim delay As New Delay
        delay.T100ms(3)
        delay = Nothing
        ' Failures are reported in a message box rather than retried, unlike Start_Flow_DGM and
        ' Stop_Flow_DGM.
        s_ret = moComm.DGM_Calibration_cmd("9" & sTemp)
        If s_ret = "OK" Then
        Else
            MsgBox("ERROR - Set_DGM_Calibration_Flow_Rate: " & s_ret)
        End If
    End Sub

    Public Sub Start_Flow_DGM()
        Dim s_ret As String
        Dim delay As New Delay
        delay.T100ms(5)
        delay = Nothing
        ' Resends "70000" with no retry limit and no pause until the module answers "OK", so a
        ' module that never replies keeps this loop running.
        Do
            s_ret = moComm.DGM_Calibration_cmd("70000")
        Loop Until s_ret = "OK"
    End Sub

    Public Sub Stop_Flow_DGM()
        Dim delay As New Delay
        delay.T100ms(5)
        delay = Nothing
        ' Same retry pattern as Start_Flow_DGM, with command "80000", keeping the last reply in
        ' the module-level field.
        Do
            sDGM_Cal_Reply = moComm.DGM_Calibration_cmd("80000")
        Loop Until sDGM_Cal_Reply = "OK"
    End Sub

    ''' <summary>
    ''' Reads counters that Get_Internal_Logs copies from log entries 1, 2, 50 and 51. SD write
    ''' failures must exceed 100 before they are reported, while the other three report at any
    ''' non-zero count, each in its own message box.
    ''' </summary>
    Public Sub Check4Console_Err()
        ' ************* Internal Error Checks ************
        Dim s As String
        If Gi_Error_Cal_Table_Failure > 0 Then
            s = "Problem: Unable to validate the stored calibration table.  Sensor readings cannot be trusted." & sNEWLINE
            s = s + "Solution: Contact Contoso to restore the calibration table from file."
            MsgBox(s)
        End If
        If Gi_Error_Internal_Battery > 0 Then
            s = "Problem: Internal Battery Error.  It is needed to maintain the system state and the real-time clock in the event of loss of power." & sNEWLINE
            s = s + "Solution: Replace the internal battery with a 3V lithium battery.  Recommended part is TADIRAN TL-5242 from Digikey.com"
            MsgBox(s)
        End If
        If Gi_Error_SD_Fail > 100 Then
            s = "Problem: SD (Secured Device) memory card is failing." & sNEWLINE
            s = s + "Solution: Obtain an SD memory card of 512K (up to 2G) and then contact Contoso for swapping out procedure."
            MsgBox(s)
        End If
        If Gi_Error_SD_Major_Failure > 0 Then
            s = "Problem: SD (Secured Device) memory card FAIL!.  Data from the last run is incomplete." & sNEWLINE
            s = s + "Solution: Obtain an SD memory card of 512K (up to 2G) and then contact Contoso for swapping out procedure."
            MsgBox(s)
        End If
    End Sub

    ''' <summary>
    ''' Makes one pass, since the Do loop always exits after the first block. A refused read request
    ''' shows a message and returns without writing the file, while a block without the "Logs"
    ''' header still writes a one-line report.
    ''' </summary>
    Public Sub Get_Internal_Logs()
        ' *************** Called by Main ************************
        ' *************** Note this is still in used by Benchmark project ************
        ' *************** The calling sequence is Main->Get_CPU_Logs->CPU_Read_Now_100_Log->Write_Internal_Stat_2_File()
        ' *************** The same sequence is used in Maintenance_Pgr.Maintenance.vb->Button_ViewLogs_Click()
        Dim i As Integer
        Dim iCtr As Integer
        Dim il_Logs(512) As Long
        Dim j As Integer
        Dim s As String
        Dim s_In As String
        Dim s_Out As String
        Dim i_Start As Integer = 3  '  Starts "LOGS"
        Dim ss_Err_Msg(64) As String
        ' Index 0 and 63 are cleared but have no label, and other unset indices stay empty. Each
        ' empty label later becomes a row of 80 dots.
        For i = 0 To 63
            ss_Err_Msg(i) = ""
        Next i

        'In this order
        ss_Err_Msg(1) = "PRIMARY_CALI_SEC_FAILED"
        ss_Err_Msg(2) = "RTC_BATT_FAILED"
        ss_Err_Msg(3) = "LOG_NV_FAIL"
        ss_Err_Msg(4) = "FLASH_FAILED"
        ss_Err_Msg(5) = "FLASH_SEND_CMD1_FAILED"
        ss_Err_Msg(6) = "FLASH_SEND_CMD0_FAILED"
        ss_Err_Msg(7) = "FLASH_WRITE_ERR1"
        ss_Err_Msg(8) = "FLASH_WRITE_ERR2"
        ss_Err_Msg(9) = ""
        ss_Err_Msg(10) = "ADC_RECV_CS_FAILED"
        ss_Err_Msg(11) = "TC_RECV_CS_FAILED"
        ss_Err_Msg(12) = ""
        ss_Err_Msg(13) = "PC_BLOCK_ERR_AUTO_CLEARED"
        '  NOTE: use the following two w/ caution.
        ss_Err_Msg(14) = "PC_CS_FAILED"
        ss_Err_Msg(15) = "PC_BLOCK_ERR_INCOMPLETE"
        '  *********** 16 is "BEFORE RUN DRIVE FAIL" ***********
        ss_Err_Msg(17) = "DGM_A"
        ss_Err_Msg(18) = "DGM_B"
        ss_Err_Msg(30) = "TEST_RUN_START"
        ss_Err_Msg(31) = "."
        ss_Err_Msg(32) = "TEST_RUN_COMPLETE"
        ss_Err_Msg(46) = "DGM_MAIN_FAIL_A"
        ss_Err_Msg(47) = "DGM_MAIN_FAIL_B"
        ss_Err_Msg(48) = "DGM_2ND_FAIL_A"
        ss_Err_Msg(49) = "DGM_2ND_FAIL_B"
        ss_Err_Msg(50) = "> SD_WRITE_FAIL_2_VERIFY_CONT' - marked block bad and continued"
        ss_Err_Msg(51) = "> SD_WRITE_FAILURE_MAJOR! - give up after marking 32 blocks as BAD."
        ss_Err_Msg(52) = "CONSOLE POWER-ON TIME IN SECONDS"
        ss_Err_Msg(53) = "CONSOLE RUN-MODE (SAMPLING) TIME IN SECONDS"
        ss_Err_Msg(54) = "LOG_PC_100_BLOCKS_CS"
        ss_Err_Msg(55) = "PC_LARGE_BLOCK_MODE_COUNT"
        ss_Err_Msg(56) = "PC_LARGE_BLOCK_CS_OK_COUNT"
        ss_Err_Msg(57) = "PC_BLOCK_PASS_THROUGH"
        ss_Err_Msg(58) = "PC_BLOCK_TO_CPU_BOARD"
        ss_Err_Msg(59) = "PC_CS_GOOD"
        ss_Err_Msg(60) = "PC_BLOCK_RECVD"
        ss_Err_Msg(61) = "NUMBER OF TIMES THAT CONSOLE WAS POWERED 'ON'"
        ' ******* The following formats the output into error message *********
        For i = 0 To 63
            ' Labels are cut to 79 characters and then padded with dots to 80, so every label ends
            ' in at least one dot and the values line up in one column.
            If Len(ss_Err_Msg(i)) > 79 Then
                ss_Err_Msg(i) = VB.Left(ss_Err_Msg(i), 79)
            End If
            Do While Len(ss_Err_Msg(i)) < 80
                ss_Err_Msg(i) = ss_Err_Msg(i) + "."
            Loop
        Next i

        s_Out = ""
        Gs_Maintenance_Display = ""

        ' *************** Obtain Internal diagnosticals.  They are from the memory slot 3 sector 1. ***************
        iCtr = 1024 + 5
        Do While True
            s = moComm.CPU_Read_RAM_Sec("Maintenance/Button_ViewLogs_Click", _
            FiveCharStr(Gs_GET_LOGFILE_FROM_SD))
            'Extract its contents

            If s = "OK" Then
            Else
                MsgBox("Maintenance/Button_ViewLogs_Click: " & s)
                Exit Sub

            End If

' Gs_In_Block_1024 is filled outside this routine (Gs_Maintenance_Display, which showed it, is
' overwritten by the next streaming block), and this spins with DoEvents until it is non-empty.
' There is no timeout; only Gb_End stops the wait, by ending the program.
TryAgain:
            If Gb_End Then End
            Application.DoEvents()
            s_Out = Gs_In_Block_1024
            If s_Out = "" Then GoTo TryAgain

            ' Drops the block's first character, then turns each pair of hex digits into one
            ' character, so 1024 hex digits become 512 bytes.
            s_In = VB.Right(s_Out, Len(s_Out) - 1)
            s_Out = ""
            For j = 1 To 1024 Step 2
                s_Out = s_Out & CStr(Chr(Data_File_Validations.Convert1HEX2int(Mid(s_In, j, 1)) * 16 _
                    + Data_File_Validations.Convert1HEX2int(Mid(s_In, j + 1, 1))))
            Next j
            If Left(s_Out, 4) = "Logs" Then
                i = 1
                ' From byte 5 on, each 4 bytes form one big-endian value. Bytes 0, 0, 1, 2 give
                ' 258. This fills il_Logs(1) to il_Logs(127), and a failing conversion stores 0
                ' for that entry.
                For j = 5 To 512 Step 4
                    Try
                        il_Logs(i) = CInt(Asc(Mid(s_Out, j, 1))) * 256 * 256 * 256 _
                            + CInt(Asc(Mid(s_Out, j + 1, 1))) * 256 * 256 _
                            + CInt(Asc(Mid(s_Out, j + 2, 1))) * 256 _
                            + CInt(Asc(Mid(s_Out, j + 3, 1)))
                    Catch ex As Exception
                        il_Logs(i) = 0
                    End Try
                    i = i + 1
                Next j
                '*******  To show the Logs *********
                s = ""
                ' Only the first 64 values are listed, each as a two-digit index, its dotted label
                ' and its value. Selected entries are also copied into the globals read by
                ' Check4Console_Err and the log fields above.
                For j = 1 To 64
                    If j < 10 Then s = s & "0"
                    s = s _
                        + CStr(j) _
                        + " " & ss_Err_Msg(j) _
                        + " " & CStr(il_Logs(j)) _
                        + CStr(sNEWLINE)

                    Select Case j
                        Case 1
                            Gi_Error_Cal_Table_Failure = il_Logs(j)
                        Case 2
                            Gi_Error_Internal_Battery = il_Logs(j)
                        Case 17
                            Gi_Log_DGM_A_Counter = il_Logs(j)
                        Case 18
                            Gi_Log_DGM_B_Counter = il_Logs(j)
                        Case 30
                            Gi_Log_Test_Stared = il_Logs(j)
                        Case 32
                            Gi_Log_Test_Completed = il_Logs(j)
                        Case 50
                            Gi_Error_SD_Fail = il_Logs(j)
                        Case 51
                            Gi_Error_SD_Major_Failure = il_Logs(j)
                        Case 52
                            Gi_Log_ON_Time = il_Logs(j)
                        Case 61
                            Gi_Log_Turn_ON_Counter = il_Logs(j)
                    End Select
                Next j

            Else
                s = "Content is NOT the logs sector"
            End If
            Exit Do
        Loop
        Write_Internal_Stat_2_File(s)
    End Sub

    ' Note this is used to write the internal diagnosticals to a file.
    Public Sub Write_Internal_Stat_2_File(ByVal sTemp As String)
        Dim file1 As System.IO.StreamWriter = Nothing

        Try
            ' Opens with append set to False, so each report replaces the previous file. Console
            ' name, serial number and the current time come first, followed by a blank line and
            ' the body.
            file1 = New System.IO.StreamWriter(Gs_XC6000_INTERNAL_STAT, False)
            file1.Write("Console Name: " & Gs_User_Assigned_Console_Name & sNEWLINE)
            file1.Write("SR#: " & Gs_Console_Serial_Number & sNEWLINE)
            file1.Write(VB.Now() & vbCrLf & vbCrLf)


            file1.Write(sTemp)
            file1.Close()
        Catch exc As System.Exception
            ' If the writer was never created, Close fails on Nothing, and that error and the
            ' original one are both discarded, so a failed write leaves no trace.
            Try
                file1.Close()
            Catch exc_2 As System.Exception
            End Try
        End Try

    End Sub


End Module
