' A maintenance form that copies the program's shared communication state onto labels and text
' boxes on every tick of Timer_Update, and lets the operator send single command blocks to the
' connected CPU. Most buttons put a command number in Gi_Out_Command and a payload in Gs_OutData,
' then pass both to SendBlock with a flag and a caller tag. Other buttons decode the hex text in
' TextBox_InString locally, without any I/O. Three Gs_Maintenance_* strings are handed over from
' elsewhere: each tick shows any non-empty value and clears it. The screen buttons set a reload
' flag or open Calibrations, then dispose this form.
Option Explicit On

Imports System.Math

Imports System.Windows.Forms.Form
Imports System.Drawing.Color


Public Class Maintenance
    ''' <summary>
    ''' Checked by Timer1_Tick: while it is True, every Timer1 tick asks for the RAM sector through
    ''' Read_RAM_Sector_1028_Bytes.
    ''' </summary>
    Private b_Flag As Boolean = False
    ''' <summary>
    ''' Starts True so that the caption is set on the first Timer_Update tick only, after which it
    ''' stays False for the life of the form.
    ''' </summary>
    Private b_OneTime As Boolean = True
    ''' <summary>
    ''' Keeps a copy of the last text moved from Gs_Maintenance_Display into TextBox_InString.
    ''' </summary>
    Private s_InTemp As String
    ''' <summary>
    ''' Reads shared globals into the controls on every tick. Gb_End is checked first, so a pending
    ''' shutdown ends the process before any control is touched.
    ''' </summary>
    Private Sub Timer_Update_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Update.Tick

        If Gb_End = True Then
            End
        End If

        If b_OneTime = True Then 'load text into form header
            b_OneTime = False
            ' An empty console name leaves the caption the form already has.
            If Gs_User_Assigned_Console_Name = "" Then
            Else
                Me.Text = "Maint: " + Gs_User_Assigned_Console_Name
            End If
        End If

        Label0.Text = Gi_Inbound(0)
        Label1.Text = Gi_Inbound(1)
        Label2.Text = Gi_Inbound(2)
        Label3.Text = Gi_Inbound(3)
        Label4.Text = Gi_Inbound(4)
        Label5.Text = Gi_Inbound(5)
        Label6.Text = Gi_Inbound(6)
        Label7.Text = Gi_Inbound(7)

        Label_Temp_Raw1.Text = Gi_Inbound(8)
        Label_Temp_Raw2.Text = Gi_Inbound(9)
        Label_Temp_Raw3.Text = Gi_Inbound(10)
        Label_Temp_Raw4.Text = Gi_Inbound(11)
        Label_Temp_Raw5.Text = Gi_Inbound(12)
        Label_Temp_Raw6.Text = Gi_Inbound(13)
        Label_Temp_Raw7.Text = Gi_Inbound(14)
        Label_Temp_Raw8.Text = Gi_Inbound(15)

        ' These pairs are crossed: Label16 shows index 17 and Label17 shows index 16, and the same
        ' holds for Label18 and Label19. Indexes 23 and 30 are not shown, and Label23 shows
        ' Gi_Baseline.
        Label16.Text = Gi_Inbound(17)
        Label17.Text = Gi_Inbound(16)
        Label18.Text = Gi_Inbound(19)
        Label19.Text = Gi_Inbound(18)
        Label20.Text = Gi_Inbound(20)
        Label21.Text = Gi_Inbound(21)
        Label22.Text = Gi_Inbound(22)
        Label23.Text = Gi_Baseline

        Label9.Text = Gi_Inbound(24)
        Label10.Text = Gi_Inbound(25)
        Label11.Text = Gi_Inbound(26)
        Label12.Text = Gi_Inbound(27)
        Label13.Text = Gi_Inbound(28)
        Label14.Text = Gi_Inbound(29)

        Label15.Text = Gi_Stack_Vel

        Label28.Text = Gi_Inbound(31)


        ' Each handover string is copied only when it is non-empty, then cleared. The text box
        ' keeps the last value until new text arrives, so later ticks do not write over edits made
        ' to it.
        If Gs_Maintenance_Display <> "" Then
            TextBox_InString.Text = Gs_Maintenance_Display
            s_InTemp = Gs_Maintenance_Display
            Gs_Maintenance_Display = ""
        End If

        If Gs_Maintenance_ExpectedReplyBlock <> "" Then
            TextBox_Expected.Text = Gs_Maintenance_ExpectedReplyBlock
            Gs_Maintenance_ExpectedReplyBlock = ""
        End If

        If Gs_Maintenance_OutString <> "" Then
            TextBox_OutString.Text = Gs_Maintenance_OutString
            Gs_Maintenance_OutString = ""
        End If


        Label_Counter.Text = Gi_Block_Counter
        Label_Stat_Retries.Text = Gi_Stat_Retries
        Label_Block_Sent.Text = Gi_Stat_Block_Sent

        Label_Huge_Block_Good.Text = Gi_Stat_Huge_Block_Good
        Label_Huge_Block_CS.Text = Gi_Stat_Huge_Block_CS
        Label_Huge_Block_Short.Text = Gi_Stat_Huge_Block_Short

        Label_Ack_Block_Good.Text = Gi_Stat_Ack_Block_Good
        Label_Ack_Block_CS.Text = Gi_Stat_Ack_Block_CS

        Label_ADC_Block_Good.Text = Gi_Stat_ADC_Block_Good
        Label_ADC_Block_CS.Text = Gi_Stat_ADC_Block_CS

        Label_Large_Block_Good.Text = Gi_Stat_Large_Block_Good
        Label_Large_Block_Short.Text = Gi_Stat_Large_Block_Short
        Label_Large_Block_CS.Text = Gi_Stat_Large_Block_CS

        ' Shows the character count of the raw inbound buffer, not its contents.
        Label_LEN_Gs_Inbound.Text = Len(Gs_Inbound)

        '-------------------------Reply Time
        Label_Reply_Time.Text = Gi_Reply_Time
        Label_Reply_Avg.Text = Gi_Reply_Avg

    End Sub
  
    ''' <summary>
    ''' Sends command 13 with the address from TextBox2 run through FiveCharStr. Unlike the RAM
    ''' read, it passes False as the third SendBlock argument.
    ''' </summary>
    Private Sub Button_Read_fLASH_Block_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Read_fLASH_Block.Click

        Gi_Out_Command = 13
        Gs_OutData = FiveCharStr(TextBox2.Text)
        SendBlock(CType(Gi_Out_Command, Integer), Gs_OutData, False, "Maintenance/Button_Read_fLASH_Block_Click")
    End Sub

    Private Sub Button_Read_RAM_Block_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Read_RAM_Block.Click
        Dim s_Result As String
        s_Result = moComm.CPU_Read_RAM_Sec("Maintenance/Button_Read_RAM_Block_Click", FiveCharStr(TextBox2.Text))
    End Sub

    ''' <summary>
    ''' Command 25 and command 17 (Write RAM) build the same payload: the five-character form of
    ''' TextBox2, a single space, then the three-character form of TextBox1.
    ''' </summary>
    Private Sub Button_Init_Config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Init_Config.Click

        Gi_Out_Command = 25
        Gs_OutData = FiveCharStr(TextBox2.Text) + " " + ThreeCharStr(TextBox1.Text)
        SendBlock(CType(Gi_Out_Command, Integer), Gs_OutData, True, "Maintenance/Button_Init_Config_Click")

    End Sub

    Private Sub Button_Write_RAM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Write_RAM.Click

        Gi_Out_Command = 17
        Gs_OutData = FiveCharStr(TextBox2.Text) + " " + ThreeCharStr(TextBox1.Text)
        SendBlock(CType(Gi_Out_Command, Integer), Gs_OutData, True, "Maintenance/Button_Write_RAM_Click")
    End Sub

    Private Sub Button_Read_RAM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Read_RAM.Click

        Gi_Out_Command = 16
        Gs_OutData = FiveCharStr(TextBox2.Text)
        SendBlock(CType(Gi_Out_Command, Integer), Gs_OutData, True, "Maintenance/Button_Read_RAM_Click")
    End Sub

    Private Sub Button_Mode_Auto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Mode_Auto.Click

        Set_CPU_to_Auto_Mode()
    End Sub

    Private Sub Button_Mode_Manual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Mode_Manual.Click

        Set_CPU_to_Manual_Mode()
    End Sub

    ''' <summary>
    ''' Command 44 with TextBox2 left-padded with zeros to at least five characters. "42" becomes
    ''' "00042", while "123456" is sent unchanged because the loop only adds characters.
    ''' </summary>
    Private Sub Button_TEST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_TEST.Click

        Gi_Out_Command = 44

        Gs_OutData = Trim(TextBox2.Text)

        While Len(Gs_OutData) < 5
            Gs_OutData = "0" + Gs_OutData
        End While


        SendBlock(CType(Gi_Out_Command, Integer), Gs_OutData, True, "Maintenance/Button_REBOOT_Click")

    End Sub

    ''' <summary>
    ''' The port is closed before End, because End stops the process at once and runs no further
    ''' form code.
    ''' </summary>
    Private Sub Button_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_End.Click
        moComm.Close()
        End
    End Sub

    ''' <summary>
    ''' Command 24 always carries the fixed payload "0000", so the text boxes have no effect here.
    ''' </summary>
    Private Sub Button_REBOOT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_REBOOT.Click

        Gi_Out_Command = 24

        Gs_OutData = "0000"

        SendBlock(CType(Gi_Out_Command, Integer), Gs_OutData, True, "Maintenance/Button_REBOOT_Click")

    End Sub

    ''' <summary>
    ''' Gb_Screen_Monitor_Reload is set before Dispose, so the flag is already raised when this form
    ''' goes away.
    ''' </summary>
    Private Sub Button_Monitor_Screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Monitor_Screen.Click

        Gb_Screen_Monitor_Reload = True
        Dispose(True)

    End Sub

    ''' <summary>
    ''' The Calibrations form is shown centered before this form is disposed, so one of the two
    ''' forms is always open.
    ''' </summary>
    Private Sub Button_Cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cal.Click

        Dim fcals As New Calibrations
        fcals.StartPosition = FormStartPosition.CenterScreen
        fcals.Show()
        Me.Dispose(True)
    End Sub

    ''' <summary>
    ''' A message box appears only when the result is not "OK". On "OK" nothing is shown.
    ''' </summary>
    Private Sub Button_Init_LBlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Init_LBlock.Click

        Dim S_Result As String
        S_Result = moComm.Set_CPU_to_Accept_LargeBlock("Calibrations.vb/Button_Save_Click_1")

        If S_Result = "OK" Then
            S_Result = "OK"
        Else
            MsgBox(S_Result)
        End If

    End Sub

    ''' <summary>
    ''' Command 8 with the fixed payload "0000", sent with False as the third SendBlock argument.
    ''' </summary>
    Private Sub Button_Verify_LBlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Verify_LBlock.Click

        Gi_Out_Command = 8

        Gs_OutData = "0000"

        SendBlock(CType(Gi_Out_Command, Integer), Gs_OutData, False, "Maintenance/Button_Verify_LBlock_Click")

    End Sub

    ''' <summary>
    ''' Writes a test block of 253 bytes, with byte values 0 to 252, straight to moComm, then two
    ''' checksum bytes, high byte first. Delay_Between_Char runs before every byte and once more at
    ''' the end.
    ''' </summary>
    Private Sub Button_Send_LBlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Send_LBlock.Click
        Dim hold1 As Int32
        Dim i_CS_accum As Int32
        Dim i_BinPtr As Int32


        i_CS_accum = 0
        ' Sums the byte values modulo 65536. Here the total is 252*253/2 = 31878, so the wrap step
        ' never fires for this data.
        For i_BinPtr = 0 To 252

            Delay_Between_Char()
            moComm.Write(Chr(i_BinPtr))
            i_CS_accum = i_CS_accum + i_BinPtr

            If i_CS_accum > 65535 Then
                i_CS_accum = i_CS_accum - 65536
            End If

        Next
        ' Two's complement of the 16-bit sum, so data plus checksum is 0 modulo 65536. For
        ' example, 65536 - 31878 = 33658, and 31878 + 33658 = 65536.
        i_CS_accum = 65536 - i_CS_accum

        Delay_Between_Char()
        ' High byte: Int(33658 / 256) = 131, and the low byte is 33658 Mod 256 = 122, so 131 then
        ' 122 are sent. A sum of 0 would give 65536, whose high part 256 is forced to 0, so 0 then
        ' 0 is sent.
        hold1 = CInt(Int(i_CS_accum / 256))
        If hold1 > 255 Then hold1 = 0

        moComm.Write(Chr(hold1))
        Delay_Between_Char()
        moComm.Write(Chr(i_CS_accum Mod 256))
        Delay_Between_Char()
    End Sub
   
    Private Sub Button_LLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_LLeft.Click
        TextBox_InString.Text = Trim(TextBox_InString.Text)
        ' Drops the first character after trimming. Empty text stays empty.
        TextBox_InString.Text = Mid(TextBox_InString.Text, 2)


    End Sub

    ''' <summary>
    ''' Turns TextBox_InString from two-character codes into readable text in place. Each pair goes
    ''' through Convert2HEX2int, and values above 31 are appended as that character while control
    ''' values become "~". For example, a pair converting to 65 adds "A" and one converting to 9
    ''' adds "~".
    ''' </summary>
    Private Sub Button_ASCII_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ASCII.Click
        Dim i_ptr As Int32
        Dim i_val As Int32
        Dim s_AsciEcho As String = ""

        ' The text is trimmed only when it starts with "m", and then that first "m" is dropped.
        If Microsoft.VisualBasic.Left(TextBox_InString.Text, 1) = "m" Then
            TextBox_InString.Text = Trim(TextBox_InString.Text)
            TextBox_InString.Text = Microsoft.VisualBasic.Right(TextBox_InString.Text, Len(TextBox_InString.Text) - 1)
        End If


        For i_ptr = 1 To Len(TextBox_InString.Text) Step 2
            i_val = Convert2HEX2int(Mid(TextBox_InString.Text, i_ptr, 2))
            If i_val > 31 Then
                s_AsciEcho = s_AsciEcho + Chr(i_val)
            Else
                s_AsciEcho = s_AsciEcho + "~"
            End If
        Next
        TextBox_InString.Text = s_AsciEcho

    End Sub

    ''' <summary>
    ''' Splits TextBox_InString into four-character groups, runs each group through Convert4HEX2int,
    ''' and replaces the box with a labelled listing of indexes 0 to 35.
    ''' </summary>
    Private Sub Button_ADC_Conv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ADC_Conv.Click
        '**************************************
        'Gi_Inbound(0) = Gi_Data_type
        'Gi_Inbound(1 - 8) = Gi_ADC_VAC_A - Gi_ADC_EXT_C_IN
        'Gi_Inbound(9 - 16) = Gi_ADC_TC1 - Gi_ADC_TC8
        'Gi_Inbound(17 - 24) = Gi_AUX1_QUAD_A_HI - Gi_AUX8
        'Gi_Inbound(25 - 32) = Gi_STAT1_TARGET - Gi_STAT8
        'Gi_Inbound(33 - 35) = Gi_TestID_YYMM - Gi_TestID_MMSS
        Dim i_item As Int32
        Dim i_inbound(36) As Int32
        Dim i_ptr1 As Int32
        Dim s_OutTemp As String = ""

        ' Unlike the ASCII button, there is no Trim here, so leading spaces would shift every
        ' four-character group.
        If Microsoft.VisualBasic.Left(TextBox_InString.Text, 1) = "m" Then
            TextBox_InString.Text = Microsoft.VisualBasic.Right(TextBox_InString.Text, Len(TextBox_InString.Text) - 1)
        End If

        i_ptr1 = 0
        ' 144 characters fill all 36 slots, and any extra text is ignored by the exit at 36.
        ' Shorter input leaves the remaining slots at their default of 0, so they print as 0.
        For i_item = 1 To Len(TextBox_InString.Text) Step 4
            i_inbound(Int(i_ptr1)) = Convert4HEX2int(Mid(TextBox_InString.Text, i_item, 4))
            i_ptr1 = i_ptr1 + 1
            If i_ptr1 = 36 Then
                Exit For
            End If
        Next

        s_OutTemp = ""
        ' The three test ID values are joined with no separator, so 12, 34 and 56 print as
        ' "123456".
        s_OutTemp += "TestID = " + CStr(i_inbound(33)) + CStr(i_inbound(34)) + CStr(i_inbound(35))
        s_OutTemp += vbCrLf
        s_OutTemp += vbCrLf

        s_OutTemp += " Data Type       " + CStr(i_inbound(0)) + vbCrLf
        s_OutTemp += vbCrLf

        s_OutTemp += " Gi_ADC_VAC_A    " + CStr(i_inbound(1)) + vbCrLf
        s_OutTemp += " Gi_ADC_VAC_B    " + CStr(i_inbound(2)) + vbCrLf
        s_OutTemp += " Gi_ADC_MASS_A   " + CStr(i_inbound(3)) + vbCrLf
        s_OutTemp += " Gi_ADC_MASS_B   " + CStr(i_inbound(4)) + vbCrLf
        s_OutTemp += " Gi_ADC_DELTA_P  " + CStr(i_inbound(5)) + vbCrLf
        s_OutTemp += " Gi_ADC_BARO     " + CStr(i_inbound(6)) + vbCrLf
        s_OutTemp += " Gi_ADC_EXT_V_IN " + CStr(i_inbound(7)) + vbCrLf
        s_OutTemp += " Gi_ADC_EXT_C_IN " + CStr(i_inbound(8)) + vbCrLf
        s_OutTemp += vbCrLf

        s_OutTemp += " Gi_ADC_TC1  " + CStr(i_inbound(9)) + vbCrLf
        s_OutTemp += " Gi_ADC_TC2  " + CStr(i_inbound(10)) + vbCrLf
        s_OutTemp += " Gi_ADC_TC3  " + CStr(i_inbound(11)) + vbCrLf
        s_OutTemp += " Gi_ADC_TC4  " + CStr(i_inbound(12)) + vbCrLf
        s_OutTemp += " Gi_ADC_TC5  " + CStr(i_inbound(13)) + vbCrLf
        s_OutTemp += " Gi_ADC_TC6  " + CStr(i_inbound(14)) + vbCrLf
        s_OutTemp += " Gi_ADC_TC7  " + CStr(i_inbound(15)) + vbCrLf
        s_OutTemp += " Gi_ADC_TC8  " + CStr(i_inbound(16)) + vbCrLf
        s_OutTemp += vbCrLf

        s_OutTemp += " Gi_AUX1_QUAD_A_HI  " + CStr(i_inbound(17)) + vbCrLf
        s_OutTemp += " Gi_AUX2_QUAD_A_LO  " + CStr(i_inbound(18)) + vbCrLf
        s_OutTemp += " Gi_AUX3_QUAD_B_HI  " + CStr(i_inbound(19)) + vbCrLf
        s_OutTemp += " Gi_AUX4_QUAD_B_LO  " + CStr(i_inbound(20)) + vbCrLf
        s_OutTemp += " Gi_AUX5_RTC_YYMM   " + CStr(i_inbound(21)) + vbCrLf
        s_OutTemp += " Gi_AUX6_RTC_DDHH   " + CStr(i_inbound(22)) + vbCrLf
        s_OutTemp += " Gi_AUX7_RTC_MMSS   " + CStr(i_inbound(23)) + vbCrLf
        s_OutTemp += " Gi_AUX8_           " + CStr(i_inbound(24)) + vbCrLf

        s_OutTemp += vbCrLf

        s_OutTemp += " Gi_STAT1_TARGET     " + CStr(i_inbound(25)) + vbCrLf
        s_OutTemp += " Gi_STAT2_PWM_A      " + CStr(i_inbound(26)) + vbCrLf
        s_OutTemp += " Gi_STAT3_PWM_B      " + CStr(i_inbound(27)) + vbCrLf
        s_OutTemp += " Gi_STAT4_OPER_      " + CStr(i_inbound(28)) + vbCrLf
        s_OutTemp += " Gi_STAT5_REMAIN_HR  " + CStr(i_inbound(29)) + vbCrLf
        s_OutTemp += " Gi_STAT6_REMAIN_SEC " + CStr(i_inbound(30)) + vbCrLf
        s_OutTemp += " Gi_STAT7_           " + CStr(i_inbound(31)) + vbCrLf
        s_OutTemp += " Gi_STAT8_           " + CStr(i_inbound(32)) + vbCrLf

        s_OutTemp += vbCrLf

        s_OutTemp += " Gi_TestID_YYMM      " + CStr(i_inbound(33)) + vbCrLf
        s_OutTemp += " Gi_TestID_DDHH      " + CStr(i_inbound(34)) + vbCrLf
        s_OutTemp += " Gi_TestID_MMSS      " + CStr(i_inbound(35)) + vbCrLf


        s_OutTemp += vbCrLf
        TextBox_InString.Text = s_OutTemp

        '**************************************


    End Sub

    Private Sub Button_ViewLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ViewLogs.Click

        Get_Internal_Logs()

    End Sub

    ''' <summary>
    ''' Both reset buttons send command 44, the same command as the TEST button, but with a fixed
    ''' text passed through FiveCharStr and with False as the third SendBlock argument.
    ''' </summary>
    Private Sub Button_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Reset.Click
        Gi_Out_Command = 44
        Gs_OutData = FiveCharStr("1Cmd1")

        SendBlock(CType(Gi_Out_Command, Integer), Gs_OutData, False, "Maintenance/Button_Reset_Click")
    End Sub

    Private Sub Button_Reset_Run_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Reset_Run.Click

        Gi_Out_Command = 44
        Gs_OutData = FiveCharStr("1Cmd2")
        '**** In Gauge, this will exit from the Use API routine
        '****************************************************************************************
        SendBlock(CType(Gi_Out_Command, Integer), Gs_OutData, False, "Maintenance/Button_Reset_Run_Click")
    End Sub

    Private Sub Button_Set_LED_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Set_LED.Click

        Set_LED(0, 1)

    End Sub

    ''' <summary>
    ''' Timer1 is stopped while the optional sector read runs and restarted afterwards, so a slow
    ''' read cannot start a second tick's read on top of it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Static gh As Int32
        Timer1.Enabled = False

        If b_Flag = True Then
            Read_RAM_Sector_1028_Bytes("1", "Main/Init: Attempted to get the Calibration Block")
        End If
        Timer1.Enabled = True


        ' Reacts only on seconds that are multiples of ten. gh records the last such second seen,
        ' so later ticks within that same second find it equal and leave it unchanged.
        If Now.Second = 0 Or _
                Now.Second = 10 Or _
                Now.Second = 20 Or _
                Now.Second = 30 Or _
                Now.Second = 40 Or _
                Now.Second = 50 Then

            If gh = Now.Second Then
            Else
                gh = Now.Second


            End If
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the monitor button: the reload flag is raised, then this form is disposed.
    ''' </summary>
    Private Sub Button_Stat_Screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Stat_Screen.Click
        Gb_Screen_Stat_Reload = True
        Dispose(True)
    End Sub

    Private Sub Button_Clear_DGM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_DGM.Click
        moComm.ClearDGM_Counters()
    End Sub

    ''' <summary>
    ''' The block sequence number is lowered by one before the version request, so
    ''' Get_Firmware_version runs with that counter one below its prior value.
    ''' </summary>
    Private Sub Button_Get_Ver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Get_Ver.Click

        Gi_Block_Sequence_Number = Gi_Block_Sequence_Number - 1


        Get_Firmware_version()    '=================================================================================================



    End Sub

    'P O L L   the   C P U   N O W 
    Sub Get_Firmware_version()
        Dim sVersion As String
        Gs_Debug_Last_Processed = ""
        ' The "?" placeholder and Refresh paint before the blocking Get_Firmware_Ver call. The
        ' reply then replaces it and is written to the event log, followed by an end marker line.
        TextBox3.Text = "?"
        Me.Refresh()
        '**************************************************************
        sVersion = moComm.Get_Firmware_Ver()
        TextBox3.Text = sVersion
        Log_Events("PARSER: " + sVersion)
        Log_Events("END OF REQUEST ============================================================================")
    End Sub

    ''' <summary>
    ''' Command 15 carries the five-character form of TextBox1, not TextBox2, which the read and
    ''' write buttons use.
    ''' </summary>
    Private Sub Button_Set_Trap_Prob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Set_Trap_Prob.Click
        Gi_Out_Command = 15
        Gs_OutData = FiveCharStr(TextBox1.Text)
        SendBlock(CType(Gi_Out_Command, Integer), Gs_OutData, False, "Maintenance/Button_Read_fLASH_Block_Click")
    End Sub

    Private Sub Button_Set_Trap_Prob_Bias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Set_Trap_Prob_Bias.Click
        Gi_Out_Command = 20        '" " phi bias value, 2 characters leading zeroes, DC4 goes to command 20
        Gs_OutData = FiveCharStr(TextBox1.Text)
        SendBlock(CType(Gi_Out_Command, Integer), Gs_OutData, False, "Maintenance/Button_Read_fLASH_Block_Click")
    End Sub

   
    
End Class
