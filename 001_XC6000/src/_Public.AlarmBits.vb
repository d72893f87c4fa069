'09-Jul-07  V1.0.4603.40709
'       -- Added Alarms Bit 12-18
'       -- Added TC_CAL_TEMP_8 process
Option Explicit On
Partial Module _Public


    ''' <summary>
    ''' Set only when Valid_RTC_DateTime parses the three clock words into a date; a failed parse
    ''' leaves the previous value in place.
    ''' </summary>
    Public Gd_Last_Good_RTC As Date

    '********************************************************************************
    Public Gd_DGM_A_Start As Double
    ''' <summary>
    ''' Each of these five DGM values has a _Saved twin; Save_Current_Profile copies the values into
    ''' the twins and Restore_Current_Profile copies them back, together with the 99 profile
    ''' entries.
    ''' </summary>
    Public Gd_DGM_A_End As Double
    Public Gd_DGM_B_Start As Double
    Public Gd_DGM_B_End As Double
    Public Gd_DGM_A_Start_Saved As Double
    Public Gd_DGM_A_End_Saved As Double
    Public Gd_DGM_B_Start_Saved As Double
    Public Gd_DGM_B_End_Saved As Double
    Public Gb_DGM_Backup As Boolean
    Public Gb_DGM_Backup_Saved As Boolean
    '********************************************************************************



    Public Gi_Slot_Number As Integer


    ''' <summary>
    ''' Set by Parse_Alarm_Bits from inbound word 53, one flag per bit from bit 12
    ''' (Gb_AL_Modbus_Flow) down to bit 0 (Gb_Al_Ret_Pwr); the two mA flags below come from word 59
    ''' through Parse_Alarm_Bits_H.
    ''' </summary>
    Public Gb_AL_Modbus_Flow As Boolean
    Public Gb_AL_Current_MAC As Boolean
    Public Gb_AL_Modbus_Inactiv As Boolean
    Public Gb_Al_Flow_A As Boolean
    Public Gb_Al_Flow_B As Boolean
    Public Gb_Al_Vac_A As Boolean
    Public Gb_Al_Vac_B As Boolean
    Public Gb_Al_Ext_Flow As Boolean
    Public Gb_Al_TC_Trap As Boolean
    Public Gb_Al_TC_Probe As Boolean
    Public Gb_Al_TC_Chiller As Boolean
    Public Gb_Al_TC_Aux As Boolean
    Public Gb_Al_Ret_Pwr As Boolean


    '20-Aug-07  Change name from Gb_Al_Flow_A_mA to Gb_Al_Flow_mA
    Public Gb_Al_Flow_mA As Boolean


    '20-Aug-07  Change name from Gb_Al_MAC_A_mA to Gb_Al_MAC_mA
    Public Gb_Al_MAC_mA As Boolean


    '**************************************************************************************************

    Public Function Get_Profile_Name(ByVal s_Bin_Block_InBound As String) As String

        ' Takes the first 512 characters of the block and reads the name from positions 256 to
        ' 508, trimmed of spaces. The name is returned only if every character code lies in 31 to
        ' 126; an empty or all-space name leaves bGood at its default False, so that case and any
        ' out-of-range character both yield "".
        Dim Bin_Block As String
        Dim Profile_Name As String
        Dim i As Integer
        Dim ic As Integer
        Dim bGood As Boolean
        Bin_Block = Mid$(s_Bin_Block_InBound, 1, 512)
        Profile_Name = Mid$(Bin_Block, 256, 253)
        'initialized all to 0
        'might have a Profile_Name all spaces
        Profile_Name = Trim$(Profile_Name)
        If Len(Profile_Name) > 0 Then
            i = 1
            bGood = True
            Do While i <= Len(Profile_Name)
                ic = Asc(Mid$(Profile_Name, i, 1))
                If ic < 31 Or ic > 126 Then
                    bGood = False
                    Exit Do
                End If
                i = i + 1
            Loop
        End If
        If bGood = True Then
            Get_Profile_Name = Profile_Name
        Else
            Get_Profile_Name = ""
        End If
    End Function


    ''' <summary>
    ''' Rewrites the name of memory slot iSlotnum so it starts with "(BAD Slot) - ", keeping the
    ''' first 255 characters of the stored slot block as they are.
    ''' </summary>
    Public Sub Add_BAD_2_Slot_Name(ByVal iSlotnum As Integer)

        Dim Bin_Block As String
        Dim Profile_Name As String
        Dim Profile_NAME_SAFE As String
        Dim i As Integer
        Dim Profile_Name_Save As String

        Dim iMStart As Integer
        Dim iMEnd As Integer

        Dim iHsum As Integer
        Dim iLsum As Integer
        Dim iMsum As Integer

        Profile_Name_Save = Gs_Slot_Name2(iSlotnum)
        Profile_NAME_SAFE = Profile_Name_Save

        Call Set_Memory_Slot(iSlotnum)

        Profile_Name = Get_Profile_Name(Profile_Name_Save)
        ' The prefix test keeps a slot that is marked twice from getting the prefix twice.
        If Left$(Profile_Name, 13) <> "(BAD Slot) - " Then
            Profile_Name = "(BAD Slot) - " + Profile_Name
        End If

        ' Pads to 255 characters; a longer name is cut to 255.
        Do Until Len(Profile_Name) >= 255
            Profile_Name = Profile_Name + " "
        Loop
        Profile_Name = Left$(Profile_Name, 255)
        ' The new block is 255 stored characters plus the 255-character name, 510 in all, so the
        ' name starts at position 256 where Get_Profile_Name reads it; the two checksum bytes
        ' bring it to 512.
        Bin_Block = Mid$(Profile_Name_Save, 1, 255)
        Bin_Block = Bin_Block & Profile_Name

        '***************************************************************************
        'calc check sum
        iLsum = 0
        ' Sums every character code, wrapping back into 0 to 65535 whenever it passes 65535.
        For iMStart = 1 To Len(Bin_Block)
            iLsum = iLsum + Asc(Mid$(Bin_Block, iMStart, 1))
            If iLsum > 65535 Then iLsum = iLsum - 65536

        Next iMStart

        ' Makes the checksum the complement, so the block sum plus the two bytes is a multiple of
        ' 65536. Example: a sum of 300 gives 65236, high byte 254 and low byte 212; a sum of 0
        ' gives 65536, whose high part 256 is forced to 0 with a low byte of 0.
        iLsum = 65536 - iLsum
        iHsum = Int(iLsum / 256)
        If iHsum = 256 Then iHsum = 0
        Bin_Block = Bin_Block + Chr(iHsum)
        Bin_Block = Bin_Block + Chr(iLsum Mod 256)

        Gi_Slot_Number = iSlotnum
        Call UploadString(Bin_Block, 0, "Public - Add_BAD_2_Slot_Name")

    End Sub
    ''' <summary>
    ''' Snapshots profile entries 1 to 99 and the five DGM settings; Restore_Current_Profile copies
    ''' the same fields back, undoing edits made since. Index 0 is not copied either way.
    ''' </summary>
    Public Sub Save_Current_Profile()
        Dim i As Integer
        For i = 1 To 99
            Gs_Profile_Save(i) = Gs_Profile(i)
        Next i
        Gd_DGM_A_Start_Saved = Gd_DGM_A_Start
        Gd_DGM_B_Start_Saved = Gd_DGM_B_Start
        Gd_DGM_A_End_Saved = Gd_DGM_A_End
        Gd_DGM_B_End_Saved = Gd_DGM_B_End
        Gb_DGM_Backup_Saved = Gb_DGM_Backup

    End Sub
    Public Sub Restore_Current_Profile()
        Dim i As Integer
        For i = 1 To 99
            Gs_Profile(i) = Gs_Profile_Save(i)
        Next i
        Gd_DGM_A_Start = Gd_DGM_A_Start_Saved
        Gd_DGM_B_Start = Gd_DGM_B_Start_Saved
        Gd_DGM_A_End = Gd_DGM_A_End_Saved
        Gd_DGM_B_End = Gd_DGM_B_End_Saved
        Gb_DGM_Backup = Gb_DGM_Backup_Saved
    End Sub
    ''' <summary>
    ''' Swaps every occurrence of sSPECIAL_STR for the single character whose code is
    ''' Gi_TC_CAL_TEMP_8.
    ''' </summary>
    Public Function Clean_Str_0xAA_0x62(ByVal sTemp As String) As String
        Return (sTemp.Replace(sSPECIAL_STR, Chr(Gi_TC_CAL_TEMP_8)))
    End Function
    ''' <summary>
    ''' Opens the file through Process.Start, so the application registered for its type shows it;
    ''' any failure ends in a message naming Gs_Location_4_Manual rather than sFile_Name.
    ''' </summary>
    Public Sub Display_Manual(ByVal sFile_Name As String)
        Try
            System.Diagnostics.Process.Start(sFile_Name)
        Catch ex As Exception
            MsgBox("Manual for the XC-6000 was not found at: " + Gs_Location_4_Manual)
        End Try
    End Sub
    ''' <summary>
    ''' Pads with spaces on the right up to iLen; a longer string is returned as is, not cut.
    ''' Example: "ab" with 5 gives "ab   ".
    ''' </summary>
    Public Function Str_Len_Uniform_Fill_Right(ByVal sTemp As String, ByVal iLen As Integer) As String

        If Len(sTemp) > iLen Then Return (sTemp)

        Do While Len(sTemp) < iLen
            sTemp = sTemp + " "
        Loop
        Return (sTemp)

    End Function
    ''' <summary>
    ''' Pads on the left instead, so "ab" with 5 gives "   ab"; a longer string is again returned
    ''' unchanged.
    ''' </summary>
    Public Function Str_Len_Uniform_Fill_Left(ByVal sTemp As String, ByVal iLen As Integer) As String

        If Len(sTemp) > iLen Then Return (sTemp)

        Do While Len(sTemp) < iLen
            sTemp = " " + sTemp
        Loop
        Return (sTemp)

    End Function
    ''' <summary>
    ''' Decodes inbound word 53 into the alarm flags. The static i_Last skips all work while the
    ''' word is unchanged, so the flags keep their last values; since it starts at 0, a first word
    ''' of 0 leaves the flags at their defaults of False.
    ''' </summary>
    Public Sub Parse_Alarm_Bits()

        Dim sTemp As String
        Dim sTemp1 As String
        Static i_Last As Integer = 0
        Dim idx As Integer

        idx = Gi_Inbound(53)
        'Alarm Bits aoi_Aläarm_Flags    Alarm Bits al[8]
        If i_Last <> idx Then
            i_Last = idx

            ' Builds the binary digits least significant first, then reverses them and pads to 16
            ' with leading zeros, so position 1 holds bit 15 and position n holds bit 16 − n.
            ' Example: 5 gives "101", then "0000000000000101", which sets Gb_Al_TC_Chiller
            ' (position 14) and Gb_Al_Ret_Pwr (position 16). Zero or negative words skip the loop
            ' and give all zeros.
            Do Until idx <= 0
                sTemp = sTemp & (idx Mod 2)
                idx = Int(idx / 2)
            Loop

            idx = Len(sTemp)

            Do Until idx < 1
                sTemp1 = sTemp1 + Mid(sTemp, idx, 1)
                idx = idx - 1
            Loop

            ' Padding only lengthens the string, so the fixed positions below assume the word fits
            ' in 16 bits.
            Do Until Len(sTemp1) >= 16
                sTemp1 = "0" + sTemp1
            Loop

            sTemp = sTemp1

            ' Positions 1 to 3 (bits 15 to 13) are not read.
            If Mid$(sTemp, 4, 1) = "1" Then
                Gb_AL_Modbus_Flow = True
            Else
                Gb_AL_Modbus_Flow = False
            End If

            If Mid$(sTemp, 5, 1) = "1" Then
                Gb_AL_Current_MAC = True
            Else
                Gb_AL_Current_MAC = False
            End If

            If Mid$(sTemp, 6, 1) = "1" Then
                Gb_AL_Modbus_Inactiv = True
            Else
                Gb_AL_Modbus_Inactiv = False
            End If

            If Mid$(sTemp, 7, 1) = "1" Then
                Gb_Al_Flow_A = True
            Else
                Gb_Al_Flow_A = False
            End If

            If Mid$(sTemp, 8, 1) = "1" Then
                Gb_Al_Flow_B = True
            Else
                Gb_Al_Flow_B = False
            End If

            If Mid$(sTemp, 9, 1) = "1" Then
                Gb_Al_Vac_A = True
            Else
                Gb_Al_Vac_A = False
            End If

            If Mid$(sTemp, 10, 1) = "1" Then
                Gb_Al_Vac_B = True
            Else
                Gb_Al_Vac_B = False
            End If

            If Mid$(sTemp, 11, 1) = "1" Then
                Gb_Al_Ext_Flow = True
            Else
                Gb_Al_Ext_Flow = False
            End If

            If Mid$(sTemp, 12, 1) = "1" Then
                Gb_Al_TC_Trap = True
            Else
                Gb_Al_TC_Trap = False
            End If

            If Mid$(sTemp, 13, 1) = "1" Then
                Gb_Al_TC_Probe = True
            Else
                Gb_Al_TC_Probe = False
            End If

            '24-Apr-07  AL_TC_SEAL Removed
            If Mid$(sTemp, 14, 1) = "1" Then
                Gb_Al_TC_Chiller = True
            Else
                Gb_Al_TC_Chiller = False
            End If


            '24-Apr-07
            If Mid$(sTemp, 15, 1) = "1" Then
                Gb_Al_TC_Aux = True
            Else
                Gb_Al_TC_Aux = False
            End If

            '24-Apr-07
            If Mid$(sTemp, 16, 1) = "1" Then
                Gb_Al_Ret_Pwr = True
            Else
                Gb_Al_Ret_Pwr = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Decodes inbound word 59 the same way, with its own i_Last cache; only positions 15 and 16,
    ''' which are bits 1 and 0, are used.
    ''' </summary>
    Public Sub Parse_Alarm_Bits_H()

        Dim sTemp As String
        Dim sTemp1 As String
        Static i_Last As Integer = 0
        Dim idx As Integer

        idx = Gi_Inbound(59)
        'Alarm Bits aoi_Aläarm_Flags    Alarm Bits al[8]

        If i_Last <> idx Then
            i_Last = idx

            Do Until idx <= 0
                sTemp = sTemp & (idx Mod 2)
                idx = Int(idx / 2)
            Loop

            idx = Len(sTemp)

            Do Until idx < 1
                sTemp1 = sTemp1 + Mid(sTemp, idx, 1)
                idx = idx - 1
            Loop

            Do Until Len(sTemp1) >= 16
                sTemp1 = "0" + sTemp1
            Loop

            sTemp = sTemp1

            '20-Aug-07  change from AL_FLOW_mA (15) to AL_ROUGH_VALVE (15)
            Gb_Al_Flow_mA = (Mid$(sTemp, 15, 1) = "1")

            '20-Aug-07  change from AL_MAC_A_mA (16) to AL_TMP_mA (16)
            Gb_Al_MAC_mA = (Mid$(sTemp, 16, 1) = "1")
        End If

    End Sub


    ''' <summary>
    ''' Returns True for "" and for text that both CInt and CDbl accept with equal values. CInt
    ''' rounds, so "2.5" becomes 2 against 2.5 and fails, while "3.0" passes. Text that CInt
    ''' rejects, including values beyond the Integer range, returns False.
    ''' </summary>
    Public Function IsInt(ByVal sTemp As String) As Boolean
        Dim dTemp As Double
        Dim iTemp As Integer

        If sTemp = "" Then IsInt = True : Exit Function
        Try
            iTemp = CInt(sTemp)
        Catch ex As Exception
            IsInt = False
            Exit Function
        End Try

        Try
            dTemp = CDbl(sTemp)
            If dTemp = iTemp Then
                IsInt = True
                Exit Function
            End If
        Catch ex As Exception
            IsInt = False
            Exit Function
        End Try
        IsInt = False
    End Function

    ''' <summary>
    ''' Busy-waits until the performance counter has advanced by Gl_Freq × 0.001 ticks, holding the
    ''' thread the whole time; it returns at once when bTCP_Connection is True.
    ''' </summary>
    Public Sub Delay_Between_Char()

        Dim fSEC_TO_WAIT As Double = 0.001
        Dim lStart_Loc As Long
        Static lWait_Loc As Long
        If bTCP_Connection = True Then Exit Sub
        Call QueryPerformanceCounter(lStart_Loc)
        lWait_Loc = lStart_Loc + (Gl_Freq * fSEC_TO_WAIT)
        Do While lStart_Loc < lWait_Loc
            Call QueryPerformanceCounter(lStart_Loc)
        Loop
    End Sub

    'this sub is a timer in conjunction with each XMT RCV button
    Public Function B_Delay(ByVal i_New_Delay As Integer) As Boolean
        ' Arms Gi_Button_Delay with i_New_Delay, raised to at least 2, and returns False only when
        ' no delay is pending; while the delay is nonzero, every call returns True and leaves it
        ' unchanged.
        If Gi_Button_Delay = 0 Then
            If i_New_Delay > 2 Then
                Gi_Button_Delay = i_New_Delay
            Else
                Gi_Button_Delay = 2
            End If
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Values up to 59 print as seconds, and larger ones show only the two largest units. Example:
    ''' 3725 gives 1 Hr (3600), leaving 125, which is 2 Min with 5 Sec dropped: "1 Hr  2 Min". 90000
    ''' gives "1 Day  1 Hr".
    ''' </summary>
    Public Function Format_DHMS(ByVal lTemp As Long) As String
        Dim iDay As Integer
        Dim lRem As Integer
        Dim iHr As Integer
        Dim iMin As Integer
        Dim iSec As Integer
        Dim sTemp As String
        If lTemp > 59 Then
            iDay = Int(lTemp / 86400)
            lRem = lTemp Mod 86400
            iHr = Int(lRem / 3600)
            lRem = lRem Mod 3600
            iMin = Int(lRem / 60)
            iSec = lRem Mod 60
            If iDay > 0 Then
                sTemp = iDay & " Day  " & iHr & " Hr"
            ElseIf iHr > 0 Then
                sTemp = iHr & " Hr  " & iMin & " Min"
            Else
                sTemp = iMin & " Min  " & iSec & " Sec"
            End If

        Else
            sTemp = lTemp & " Sec"
        End If

        Return sTemp

    End Function

    ''' <summary>
    ''' Reads the clock from inbound words 20 to 22. Each word packs two two-digit fields as value /
    ''' 100 and value Mod 100: year and month, day and hour, minute and second. Example: 1203 gives
    ''' 12 and 3. Unchanged words return True without reparsing.
    ''' </summary>
    Public Function Valid_RTC_DateTime() As Boolean
        Static s_Curr_Date As Integer
        Static s_Curr_Time As Integer
        Static s_Curr_Sec As Integer
        Dim sTemp As String

        If s_Curr_Date = Gi_Inbound(20) And _
            s_Curr_Time = Gi_Inbound(21) And _
            s_Curr_Sec = Gi_Inbound(22) _
            Then
            Return True
        End If
        s_Curr_Date = Gi_Inbound(20)  ' Install in 50_500
        s_Curr_Time = Gi_Inbound(21)  ' Install in 50_500
        s_Curr_Sec = Gi_Inbound(22)  ' Install in 50_500

        Gi_Start_Date_YY = Int(s_Curr_Date / 100)
        Gi_Start_Date_MM = s_Curr_Date Mod 100
        Gi_Start_Date_DD = Int(s_Curr_Time / 100)
        Gi_Start_Time_HH = s_Curr_Time Mod 100
        Gi_Start_Time_MM = Int(s_Curr_Sec / 100)
        Gi_Start_Time_SS = s_Curr_Sec Mod 100

        ' The fields are joined into a month/day/year hour:minute:second string for CDate. If
        ' CDate throws, False is returned and Gd_Last_Good_RTC stays as it was, but the Gi_Start_
        ' fields are already updated.
        Try
            sTemp = "#" & Gi_Start_Date_MM & "/" & Gi_Start_Date_DD & "/" & Gi_Start_Date_YY & " "
            sTemp = sTemp & Gi_Start_Time_HH & ":" & Gi_Start_Time_MM & ":" & Gi_Start_Time_SS & "#"
            Gd_Last_Good_RTC = CDate(sTemp)

        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Replaces each action name anywhere in the text with its letter. Put_Back_APED reverses this
    ''' only for a string that is exactly one of the four letters and returns anything else
    ''' unchanged.
    ''' </summary>
    Public Function Replace_APED(ByVal sTemp As String) As String

        sTemp = sTemp.Replace("Alert", "A")

        sTemp = sTemp.Replace("Pause Test", "P")
        sTemp = sTemp.Replace("End Test", "E")
        sTemp = sTemp.Replace("DISABLE", "D")
        Return sTemp

    End Function
    Public Function Put_Back_APED(ByVal sTemp As String) As String
        If sTemp = "A" Then
            Return "Alert"
        ElseIf sTemp = "P" Then
            Return "Pause Test"
        ElseIf sTemp = "E" Then
            Return "End Test"
        ElseIf sTemp = "D" Then
            Return "DISABLE"
        Else
            Return (sTemp)
        End If
    End Function


    ''' <summary>
    ''' Collects controls named controlName + separator + digits into an array indexed by those
    ''' digits.
    ''' </summary>
    Public Class ControlArrayUtils
        ' Create a control array from a single control on the form.
        ' <control_name>.<separator>index
        ' where separator is an optional separator character or string
        ' (default is no separator).
        Public Shared Function getControlArray(ByVal frm As Control, _
            ByVal controlName As String, Optional ByVal separator As String = "") _
            As Array

            ' Use an ArrayList to build the array.
            Dim cntrlArray As ArrayList = New ArrayList()

            ' If the control array doesn't exist, make it.
            Dim ctrl_type As Type = GetType(Control)

            Dim ctrl As Control
            Dim max_index As Short = -1
            Dim cx As Short
            Dim index_string As String
            Dim other_ctrl As Control

            ' Find the maximum index of existing controls.
            For Each ctrl In frm.Controls
                ' An IndexOf result of 0 means the lowercased name starts with controlName plus
                ' separator; only frm's direct children are scanned, and the rest of the name must
                ' be all digits.
                cx = ctrl.Name.ToLower.IndexOf(controlName.ToLower & separator)
                If cx = 0 Then
                    index_string = ctrl.Name.Substring(controlName.Length + Len(separator))


                    If (IsInteger(index_string)) Then
                        If (Val(index_string) > max_index) Then
                            max_index = Val(index_string)
                        End If
                    End If

                End If

            Next ctrl

            ' Add the controls to the array.
            If max_index > -1 Then
                ' Fills every index from 0 to the highest found, and gaps become Nothing entries.
                ' The element type is that of the last control found, or Control when none was
                ' found. Example: Label_0 and Label_2 with "_" give {Label_0, Nothing, Label_2},
                ' typed as Label.
                For cx = 0 To max_index
                    other_ctrl = getControlFromName(frm, controlName, cx, separator)
                    If Not other_ctrl Is Nothing Then ctrl_type = other_ctrl.GetType()

                    cntrlArray.Add(other_ctrl)
                Next cx
            End If
            ' Convert the ArrayList into a Control array.
            Return cntrlArray.ToArray(ctrl_type)
        End Function

        ''' <summary>
        ''' Looks the name up case-insensitively with the index written without padding, so a
        ''' control named Label_01 is counted by the scan above but is not returned here.
        ''' </summary>
        Private Shared Function getControlFromName(ByRef frm As Control, _
          ByVal controlName As String, ByVal index As Short, ByVal separator As String) _
        As Control

            ' Find the control with this index.
            controlName = controlName & separator & index
            Dim ctrl As Control
            For Each ctrl In frm.Controls
                If String.Compare(ctrl.Name, controlName, True) = 0 Then
                    Return ctrl
                End If
            Next ctrl

            Return Nothing
        End Function


        ''' <summary>
        ''' Empty text is not an integer; otherwise every character must pass Char.IsDigit, so signs
        ''' and decimal points are rejected.
        ''' </summary>
        Private Shared Function IsInteger(ByVal Value As String) As Boolean
            If Value = "" Then
                Return False
            End If
            Dim s_Char As Char

            For Each s_Char In Value
                If Char.IsDigit(s_Char) = False Then
                    IsInteger = False
                    Exit Function
                End If
            Next
            IsInteger = True
        End Function
    End Class


End Module
