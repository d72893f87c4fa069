' Runs a form that pages through memory slots 1 to 99, twenty rows at a time, and turns records
' received for those slots into values and display text. Buttons_Slot_Refresh maps the shared
' iCurrentPage onto the twenty rows. It takes names, dates and sizes from Gs_Slot_Names and the
' export ticks from Exp_Slected. The paging and delete handlers change the page or clear a slot,
' then call it again. Two timers keep the title, a blinking message, the running-test notice and
' the export count current. Par_SD_RAM_Data2 unpacks a packed record into Gi_Inbound and related
' fields, and the Get_ functions turn short text records into strings.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Public Class Mem_Slots
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The row number is the part of the control's name after "Button_Del", so "Button_Del7" is row
    ''' 7. On page 2 that row is slot 2*20+7 = 47. Blank rows are ignored. After the user confirms,
    ''' only a reply of exactly "OK" from Clear_Mem_Slot clears the local name and date entries and
    ''' redraws the rows.
    ''' </summary>
    Private Sub Button_Slot_Del_Handler(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim iTemp_1 As Integer
        Dim iTemp_2 As Integer
        Dim sReturn As String
        Dim iReturn As Object

        iTemp_1 = VB.Right(sender.name, Len(sender.name) - Len("Button_Del"))  'Get the element out of the handler
        If Len(Trim$(Label_Name_Slot(iTemp_1).Text)) = 0 Then Exit Sub
        iTemp_2 = (iCurrentPage * 20) + iTemp_1
        iReturn = MsgBox("Do you want to DELETE slot #" & iTemp_2 & " (" & Trim$(Label_Name_Slot(iTemp_1).Text) & ") ?", MsgBoxStyle.YesNo)
        If iReturn <> MsgBoxResult.Yes Then Exit Sub

        sReturn = moComm.Clear_Mem_Slot(CStr(iTemp_2))
        If sReturn = "OK" Then
            Gs_Slot_Names(iTemp_2, 0) = ""
            Gs_Slot_Names(iTemp_2, 1) = ""
            Buttons_Slot_Refresh()
            Me.Refresh()
        Else
            MsgBox("Unable to Clear Memory Slot - Mem_Slot/Button_Slot_Del_Handler: " & sReturn)
        End If
    End Sub
    ''' <summary>
    ''' Row n on page p shows slot p*20+n. Only slots below 100 stay enabled, so on page 4 rows 1 to
    ''' 19 show 81 to 99 and row 20 is blanked and disabled.
    ''' </summary>
    Public Sub Buttons_Slot_Refresh()
        Dim iCount As Integer
        Dim iTemp As Integer

        For iCount = 1 To 20
            iTemp = (iCurrentPage * 20) + iCount
            If iTemp < 100 Then
                Buttons_Slot(iCount).Text = iTemp
                Buttons_Slot(iCount).Enabled = True
                Buttons_Del(iCount).Enabled = True

                If Len(Gs_Slot_Names(iTemp, 0)) > 0 Then
                    Label_Name_Slot(iCount).Text = " " & Gs_Slot_Names(iTemp, 0)
                    Label_Date_Slot(iCount).Text = Gs_Slot_Names(iTemp, 1) & " - " & Gs_Slot_Names(iTemp, 2)
                    ' The size label is written only when the date entry is non-empty; otherwise
                    ' it keeps whatever text it already had.
                    If Gs_Slot_Names(iTemp, 1) <> "" Then
                        Label_Size_Slot(iCount).Text = " " & Gs_Slot_Names(iTemp, 3)
                    End If
                Else
                    Label_Name_Slot(iCount).Text = ""
                    Label_Date_Slot(iCount).Text = ""
                    Label_Size_Slot(iCount).Text = ""
                End If
            Else
                Buttons_Slot(iCount).Text = ""
                Label_Name_Slot(iCount).Text = ""
                Label_Date_Slot(iCount).Text = ""
                Label_Size_Slot(iCount).Text = ""
                Buttons_Slot(iCount).Enabled = False
                Buttons_Del(iCount).Enabled = False
            End If

            ' Is_Available_4_Export reads the label texts set just above, so it has to run after
            ' them.
            If Is_Available_4_Export(iCount) Then
                CheckBox_Exp(iCount).Enabled = True
            Else
                CheckBox_Exp(iCount).Enabled = False
            End If
            ' Exp_Slected is indexed by slot number, not row, so export ticks follow a slot from
            ' page to page.
            If Exp_Slected(iTemp) Then
                CheckBox_Exp(iCount).Checked = True
            Else
                CheckBox_Exp(iCount).Checked = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Reads the labels rather than Gs_Slot_Names. A named row always has non-empty name text
    ''' because of its leading space. Both conditions are evaluated, since And does not
    ''' short-circuit.
    ''' </summary>
    Public Function Is_Available_4_Export(ByVal iSlot As Integer) As Boolean
        If Len(Label_Name_Slot(iSlot).Text) > 0 And Trim$(Label_Date_Slot(iSlot).Text) <> "-  -" Then
            Is_Available_4_Export = True
        Else
            Is_Available_4_Export = False
        End If
    End Function
    ''' <summary>
    ''' In help mode the click only records its help key. When B_Delay(0) returns True the click is
    ''' ignored.
    ''' </summary>
    Private Sub Button_Previous_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Previous.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Previous_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        If B_Delay(0) Then Exit Sub
        iCurrentPage = iCurrentPage - 1
        ' The page label is 1-based, and Previous is disabled at page 0. Together with Next this
        ' keeps iCurrentPage within 0 to 4.
        Label_Page.Text = iCurrentPage + 1 & " of 5"
        If iCurrentPage = 0 Then Button_Previous.Enabled = False
        Button_Next.Enabled = True
        Buttons_Slot_Refresh()
    End Sub
    Private Sub Button_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Next.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Next_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        If B_Delay(0) Then Exit Sub
        iCurrentPage = iCurrentPage + 1
        Label_Page.Text = iCurrentPage + 1 & " of 5"
        ' Next is disabled at page 4, the last page, which holds slots 81 to 99.
        If iCurrentPage = 4 Then Button_Next.Enabled = False
        Button_Previous.Enabled = True
        Buttons_Slot_Refresh()
    End Sub
    Private Sub Button_Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Cancel.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_Cancel_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        If B_Delay(0) Then Exit Sub
        ' The selected slot is reset to 0 before the form is disposed and focus goes back to
        ' Form1.
        Gi_Slot_Number = 0
        Me.Dispose(True)
        Form1.Focus()
    End Sub
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' The static counter survives between ticks, and b_OneTime makes the title update run on
        ' the first tick only.
        Static iBlink_Count As Integer = 17
        If b_OneTime Then
            b_OneTime = False
            If Gs_User_Assigned_Console_Name <> "" Then
                Me.Text = "Memory Slots: " & Gs_User_Assigned_Console_Name
                ' Both branches replace the title set just above, so the console type decides the
                ' final prefix.
                If Gi_Console_Type = 1 Then
                    Me.Text = "XC6000: Mem_Slots - " & Gs_User_Assigned_Console_Name
                Else
                    Me.Text = "XC-30B: Mem_Slots - " & Gs_User_Assigned_Console_Name
                End If
            End If
        End If
        If iBlink_Count = 0 Then
            Timer1.Enabled = False
            Label_Msg.Visible = True
        Else
            iBlink_Count = iBlink_Count - 1
            ' The counter falls from 16 to 0, hiding the message at 12, 8 and 4 for three blinks.
            ' At 0 the timer stops with the message visible.
            If iBlink_Count = 12 Or iBlink_Count = 8 Or iBlink_Count = 4 Then
                Label_Msg.Visible = False
            Else
                Label_Msg.Visible = True
            End If
            Me.Refresh()
        End If
        System.Windows.Forms.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' A call with "init" resets the static last date to 1900 and returns 0. Otherwise it returns
    ''' 14 for an invalid date or one earlier than the last accepted date, and the high four bits of
    ''' the first character for a good record.
    ''' </summary>
    Public Function Par_SD_RAM_Data2(ByVal sFunction As String, ByVal sTemp As String) As Integer
        Dim iHold_Array(13) As Integer
        Static dLastDateTime As Object = New Date
        Dim i As Integer

        Dim Total As Integer
        Dim iDay, iMonth, iYear, iHour, iMinute, iSecond As Integer
        Dim d_SDR_Date As Object = New Date

        If sFunction = "init" Then
            dLastDateTime = CDate("1/1/1900")
            Par_SD_RAM_Data2 = 0
            Exit Function
        End If

        ' Bit transposition of characters 3 to 15. Gi_Inbound(k) gets bit (7-k) of each character,
        ' and the character at position 3 supplies the lowest bit. If only that character is 128,
        ' then Gi_Inbound(0) = 1 and Gi_Inbound(1..7) = 0. Each result is 0 to 8191.
        For i = 0 To 12
            iHold_Array(i) = Asc(Mid$(sTemp, i + 3, 1))
        Next
        For Total = 7 To 0 Step -1
            Gi_Inbound(Total) = 0
            For i = 12 To 0 Step -1
                Gi_Inbound(Total) = Gi_Inbound(Total) * 2
                If iHold_Array(i) <> (2 * Int(iHold_Array(i) / 2)) Then
                    Gi_Inbound(Total) = Gi_Inbound(Total) + 1
                End If
                'Shift total array by 1/2
                iHold_Array(i) = Int(iHold_Array(i) / 2)
            Next i
        Next Total

        ' The same transposition over the twelve characters 16 to 27 fills Gi_Inbound(8..15) with
        ' values 0 to 4095.
        For i = 0 To 11
            iHold_Array(i) = Asc(Mid$(sTemp, i + 3 + 13, 1))
        Next
        For Total = 7 To 0 Step -1
            Gi_Inbound(Total + 8) = 0
            For i = 11 To 0 Step -1
                Gi_Inbound(Total + 8) = Gi_Inbound(Total + 8) * 2
                If iHold_Array(i) <> (2 * Int(iHold_Array(i) / 2)) Then
                    Gi_Inbound(Total + 8) = Gi_Inbound(Total + 8) + 1
                End If
                'Shift total array by 1/2
                iHold_Array(i) = Int(iHold_Array(i) / 2)
            Next i
        Next Total

        ' Reads two-character values at positions 28, 30, 32 and 34.
        For Total = 16 To 19
            Gi_Inbound(Total) = Convert2Bytes2Int(Mid$(sTemp, (Total - 2) * 2, 2))
        Next

        Try
            l_U_Quad_A = CInt((Gi_Inbound(16) * 65536 + Gi_Inbound(17)) * Gd_DGM_Index_Multiplier)
        Catch ex As Exception
            l_U_Quad_A = 0
        End Try

        Try
            l_U_Quad_B = CInt((Gi_Inbound(18) * 65536 + Gi_Inbound(19)) * Gd_DGM_Index_Multiplier)
        Catch ex As Exception
            l_U_Quad_B = 0
        End Try

        '****** PULL JULIAN DATE & TIME ******
        'YEAR, JULIAN SET
        iYear = Int(Asc(Mid$(sTemp, 36, 1)) / 4)
        ' The year is the top six bits of character 36, giving 0 to 63, and Gi_Inbound(20) holds
        ' year*100 plus day.
        Gi_Inbound(20) = 100 * iYear

        '****** FIND THE DAY OF MONTH ****
        iDay = 4 * (Asc(Mid$(sTemp, 36, 1)) Mod 4) + Int(Asc(Mid$(sTemp, 37, 1)) / 64)
        ' The day joins the low two bits of character 36 with the top two bits of character 37.
        ' For example, characters 97 and 131 give day 4*1+2 = 6 and year 24, so Gi_Inbound(20) =
        ' 2406.
        Gi_Inbound(20) = Gi_Inbound(20) + iDay

        '******* FIND THE MONTH ******
        i = Int(Asc(Mid$(sTemp, 37, 1)) / 2)
        ' The month is bits 1 to 5 of character 37. With 131, Int(131/2) = 65 and 65 Mod 32 = 1.
        iMonth = i Mod 32
        Gi_Inbound(21) = 100 * iMonth

        '****** FIND THE HOUR OF DAY ***** 
        iHour = Int(Asc(Mid$(sTemp, 37, 1)) Mod 2) * 16 + Int(Asc(Mid$(sTemp, 38, 1)) / 16)
        ' The hour joins the low bit of character 37 with the top four bits of character 38.
        ' Gi_Inbound(21) holds month*100 plus hour.
        Gi_Inbound(21) = Gi_Inbound(21) + iHour

        '****** FIND THE MINUTE OF HOUR ***** 
        iMinute = Int(Asc(Mid$(sTemp, 38, 1)) Mod 16) * 4 + Int(Asc(Mid$(sTemp, 39, 1)) / 64)
        ' The minute joins the low four bits of character 38 with the top two bits of character
        ' 39. The second is the low six bits of character 39, and Gi_Inbound(22) holds minute*100
        ' plus second.
        Gi_Inbound(22) = iMinute * 100

        '****** FIND THE SECOND OF MINUTE ***** 
        iSecond = Int(Asc(Mid$(sTemp, 39, 1)) Mod 64)
        Gi_Inbound(22) = Gi_Inbound(22) + iSecond

        '**** Set Cycle Number to 4
        Gi_Inbound(27) = 4

        '****** Get Incoming Flow Adjust Counts ********
        Try
            ' Characters 40 to 41 hold the flow counts, 42 to 43 the MAC counts and 44 to 45 the
            ' mass flow target. A failed conversion leaves 0.
            Gi_Ext_Flow_Input = Convert2Bytes2Int(Mid$(sTemp, 40, 2))
        Catch ex As Exception
            Gi_Ext_Flow_Input = 0
        End Try

        '****** Get Incoming MAC Adjust Counts ********
        Try
            Gi_Ext_MAC_Input = Convert2Bytes2Int(Mid$(sTemp, 42, 2))
        Catch ex As Exception
            Gi_Ext_MAC_Input = 0
        End Try

        '****** Get Incoming MASS FLOW TARGET ********
        Try
            Gi_Mass_Flow_Moving_Target_Avg = Convert2Bytes2Int(Mid$(sTemp, 44, 2))
        Catch ex As Exception
            Gi_Mass_Flow_Moving_Target_Avg = 0
        End Try

        '******* Get Incoming VALVE commands ******
        i_Valve_A = Asc(Mid$(sTemp, 46, 1))
        ' Valve A comes from character 46 and valve B from character 47. The alarm bits come from
        ' characters 48 to 49.
        i_Valve_B = Asc(Mid$(sTemp, 47, 1))

        '******* Get Incoming ALARM Bits *************
        i_Alarm_Bits = Convert2Bytes2Int(Mid$(sTemp, 48, 2))

        '****** Convert the ADC2 Positions into Useable numbers....
        Convert_ADC2_Units(1)

        'Convert the Extneral Digital input bits....
        Gi_Ext_Digi_Inputs = Asc(Mid$(sTemp, 1, 1)) Mod 16

        Try
            ' Built from day, month and year directly: a d/m/y text parsed under the current culture
            ' failed for days above 12 where the culture reads m/d/y. A date that is not valid
            ' returns 14.
            d_SDR_Date = New Date(2000 + iYear, iMonth, iDay, iHour, iMinute, iSecond)
        Catch ex As Exception
            ' Every Gi_Inbound and input field above has already been overwritten even when 14 is
            ' returned here.
            Par_SD_RAM_Data2 = 14
            Exit Function
        End Try
        ' An equal date is accepted. An earlier one returns 14 without moving dLastDateTime
        ' forward.
        If dLastDateTime > d_SDR_Date Then Par_SD_RAM_Data2 = 14 : Exit Function
        dLastDateTime = d_SDR_Date : Par_SD_RAM_Data2 = Int(Asc(Mid$(sTemp, 1, 1)) / 16)
    End Function
    Private Sub Timer_Progress_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer_Progress.Tick
        Dim i As Integer

        ' If Gb_End is set, the tick ends the whole program.
        System.Windows.Forms.Application.DoEvents()
        If Gb_End Then End

        'Check to see if a Test is REAL TIME running.....
        If Gi_Inbound(27) <> 0 Then
            ' Any non-zero Gi_Inbound(27), such as the 4 that Par_SD_RAM_Data2 stores, counts as a
            ' running test. bTest_Currently_Active is set here and never cleared in this code.
            Label_Verbage.Text = "NOTE: Test is currently running using Memory Slot number  " & Gi_Slot_Number
            Label_Verbage.BackColor = System.Drawing.Color.FromArgb(238, 221, 238)
            Label_Verbage.Visible = True
            bTest_Currently_Active = True
        Else
            Label_Verbage.Visible = False
        End If

        'Set the flow progress bar....
        Dim iFlow_Progress As Integer
        ' Dot count is 11 minus Int(100*len/51200)/10, rounded by CInt. A length of 25600 gives
        ' 11-5 = 6 dots, 0 gives 11, and 56320 or more gives none.
        iFlow_Progress = CInt(11 - Int((100 * Gi_Lblock_Len / 51200)) / 10)
        Gs_Message_Progress = ""
        While iFlow_Progress > 0
            Gs_Message_Progress = Gs_Message_Progress & "."
            iFlow_Progress = iFlow_Progress - 1
        End While

        If bTest_Currently_Active Then
            For i = 1 To 20
                Try
                    ' Blank button text on disabled rows makes CInt throw, and the empty Catch
                    ' just skips that row.
                    If CInt(Buttons_Slot(i).Text) = Gi_Slot_Number And b_Eporting_While_Running Then
                        Label_Size_Slot(i).Text = Gi_Inbound(39)
                        Label_Date_Slot(i).Text = "....Running...."
                        Exit For
                    End If
                Catch ex As Exception
                End Try
            Next
        End If

        ' Selections are counted over slots 1 to 99 on all pages. Group export is enabled only
        ' when at least one slot is ticked.
        Gi_Selected_Exp_Count = 0
        For i = 1 To 99
            If Exp_Slected(i) Then Gi_Selected_Exp_Count = Gi_Selected_Exp_Count + 1
        Next
        Label_Exp_Count.Text = Gi_Selected_Exp_Count
        If Gi_Selected_Exp_Count > 0 Then Button_Exp_Group.Enabled = True Else Button_Exp_Group.Enabled = False

        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Reads four digits from position 3. Values above 9000 become negative: 9990 gives -9 and 9001
    ''' gives -998. Non-numeric text gives 0, and the Integer is returned as text.
    ''' </summary>
    Public Function Get_Flow_Adjust(ByVal sTemp_2 As String) As String
        Dim sTemp As String
        Dim i As Integer
        sTemp = Mid$(sTemp_2, 3, 4)
        Try
            i = CInt(sTemp)
        Catch ex As Exception
            i = 0
        End Try
        If i > 9000 Then
            i = 9999 - i
            i = 0 - i
        End If
        Return i
    End Function
    ''' <summary>
    ''' Reads the same four digits as Get_Flow_Adjust, with no negative mapping.
    ''' </summary>
    Public Function Get_New_Trap_temp(ByVal sTemp_2 As String) As String
        Dim sTemp As String
        Dim i As Integer
        sTemp = Mid$(sTemp_2, 3, 4)
        Try
            i = CInt(sTemp)
        Catch ex As Exception
            i = 0
        End Try
        Return i
    End Function
    ''' <summary>
    ''' Flags at positions 3 to 9 map in fixed order to seven labels. "1" adds "(D)" and anything
    ''' else adds three spaces, so the columns stay aligned.
    ''' </summary>
    Public Function Get_Alam_Disables(ByVal sInStr As String) As String
        Dim sTemp As String
        Dim sTemp_2 As String

        sTemp = ""
        sTemp_2 = Mid$(sInStr, 3, 7)
        sTemp = sTemp & "  Flow_Tol-"
        If Mid$(sTemp_2, 1, 1) = "1" Then
            sTemp = sTemp & "(D)"
        Else
            sTemp = sTemp & "   "
        End If
        sTemp = sTemp & "  |  Vacumm Hi-"
        If Mid$(sTemp_2, 2, 1) = "1" Then
            sTemp = sTemp & "(D)"
        Else
            sTemp = sTemp & "   "
        End If
        sTemp = sTemp & "  | Modbus-"
        If Mid$(sTemp_2, 3, 1) = "1" Then
            sTemp = sTemp & "(D)"
        Else
            sTemp = sTemp & "   "
        End If
        sTemp = sTemp & "  |  Current Loop-"
        If Mid$(sTemp_2, 4, 1) = "1" Then
            sTemp = sTemp & "(D)"
        Else
            sTemp = sTemp & "   "
        End If
        sTemp = sTemp & "  |  Trap&Probe Temp.-"
        If Mid$(sTemp_2, 5, 1) = "1" Then
            sTemp = sTemp & "(D)"
        Else
            sTemp = sTemp & "   "
        End If
        sTemp = sTemp & "  |  Chiller Temp-"
        If Mid$(sTemp_2, 6, 1) = "1" Then
            sTemp = sTemp & "(D)"
        Else
            sTemp = sTemp & "   "
        End If
        sTemp = sTemp & "  |  Aux Temp-"
        If Mid$(sTemp_2, 7, 1) = "1" Then
            sTemp = sTemp & "(D)"
        Else
            sTemp = sTemp & "   "
        End If

        Return sTemp
    End Function
    ''' <summary>
    ''' Five digits from position 3 are read as minutes. For example, 1505 gives 1 day, leaving 65,
    ''' which is 1 hour and 5 minutes, shown as " 1d   1h   5m". Only values below 10 are padded.
    ''' </summary>
    Public Function Get_New_Duration_Time(ByVal sTemp_2 As String) As String
        Dim iDays, i As Integer
        Dim sTemp As String

        sTemp = Mid$(sTemp_2, 3, 5)
        Try
            i = CInt(sTemp)
        Catch ex As Exception
            i = 0
        End Try
        sTemp = ""

        'Get days
        iDays = Int(i / 1440)
        If iDays < 10 Then sTemp = sTemp & " "
        sTemp = sTemp & iDays & "d  "
        i = i Mod 1440

        'Get hours
        iDays = Int(i / 60)
        If iDays < 10 Then sTemp = sTemp & " "
        sTemp = sTemp & iDays & "h  "
        iDays = i Mod 60

        'Get Minutes
        If iDays < 10 Then sTemp = sTemp & " "
        sTemp = sTemp & iDays & "m"

        Return sTemp
    End Function
    Public Function Get_Pause_Events(ByVal sTemp2 As String) As String
        Dim i As Integer
        Dim sTemp As String
        Dim iReturn As Long = 0

        sTemp = " - "
        Dim sIndex As String = 0
        ' Positions 3 to 12 are checked against Pause values 1 to 10. Exit Try leaves only the
        ' current check, so the loop goes on and a later set flag replaces the text. A non-numeric
        ' character makes the comparison throw, and that position is skipped. With no flags the
        ' result stays " - ".
        For i = 3 To 12
            Try
                Select Case (i - 2)
                    Case Pause.Manaual
                        If Mid$(sTemp2, i, 1) = 1 Then sTemp = " [Manual Pause]" : Exit Try
                    Case Pause.Auto
                        If Mid$(sTemp2, i, 1) = 1 Then sTemp = " [Auto Pause]" : Exit Try
                    Case Pause.Modbus
                        If Mid$(sTemp2, i, 1) = 1 Then sTemp = " [Modbus Pause]" : Exit Try
                    Case Pause.Alarm
                        If Mid$(sTemp2, i, 1) = 1 Then sTemp = " [Alarm Pause]" : Exit Try
                    Case Pause.Ext
                        If Mid$(sTemp2, i, 1) = 1 Then sTemp = " [External Pause]" : Exit Try
                    Case Pause.Power_Failed
                        If Mid$(sTemp2, i, 1) = 1 Then sTemp = " [Power_Failed Pause]" : Exit Try
                    Case Pause.Stack_TC_Failed
                        If Mid$(sTemp2, i, 1) = 1 Then sTemp = " [Stack_TC_Failed Pause]" : Exit Try
                    Case Pause.AUTO_START
                        If Mid$(sTemp2, i, 1) = 1 Then sTemp = " [AUTO Resumed]"
                End Select
            Catch ex As Exception
            End Try
        Next i
        Return sTemp
    End Function
    ''' <summary>
    ''' Builds a seconds count from characters 3 to 15, stopping at "*" and skipping ".". A total of
    ''' 0 returns "". Non-empty input is saved in l_Test_Duration_Real_Time, and empty input reuses
    ''' the saved value.
    ''' </summary>
    Public Function Get_Actual_Running_Time(ByVal sTemp2 As String) As String
        Dim i, iDays, iHours, iMinutes, iSeconds As Integer
        Dim l_Time As Long = 0
        Dim sTemp_1 As String
        Dim sReturn As String

        If sTemp2 <> "" Then
            For i = 3 To 15
                sTemp_1 = Mid$(sTemp2, i, 1)
                If sTemp_1 = "*" Then Exit For
                If sTemp_1 <> "." Then
                    Try
                        l_Time = l_Time * 10 + Val(sTemp_1)
                    Catch ex As Exception
                        l_Time = 0
                    End Try
                End If
            Next i
            If l_Time = 0 Then Return ""
            l_Test_Duration_Real_Time = l_Time
        Else
            l_Time = l_Test_Duration_Real_Time
        End If

        ' When l_Test_Duration exceeds 65535, 65536 is added until the count reaches it. With a
        ' duration of 70000, a count of 5000 becomes 70536, shown as "0d  19h  35m  36s  ".
        If l_Test_Duration > 65535 Then
            Do Until l_Time >= l_Test_Duration
                l_Time = l_Time + 65536
            Loop
        End If

        iDays = CInt(Int(l_Time / 86400))
        l_Time = l_Time - iDays * 86400

        iHours = CInt(Int(l_Time / 3600))
        l_Time = l_Time - iHours * 3600

        iMinutes = CInt(Int(l_Time / 60))
        iSeconds = CInt(l_Time - (iMinutes * 60))

        sReturn = ""
        sReturn = sReturn & iDays & "d  "
        sReturn = sReturn & iHours & "h  "
        sReturn = sReturn & iMinutes & "m  "
        sReturn = sReturn & iSeconds & "s  "

        Return sReturn
    End Function
    Public Function Get_Flow_Type(ByVal sTemp_2 As String) As String
        Dim i As Integer
        ' Only a character code of exactly 1 at position 3 selects constant flow; any other code
        ' selects proportional flow.
        i = Asc(Mid$(sTemp_2, 3, 1))
        If i = 1 Then
            Get_Flow_Type = "Override Porportional and use Constant Flow"
        Else
            Get_Flow_Type = "Back to Porportional Flow"
        End If
    End Function
End Class
