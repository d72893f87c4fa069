''' <summary>
''' Reads the console's maintenance log sector, shows it as a numbered, labelled report and saves
''' that report to a text file. The Get Logs handler puts the CPU in manual mode, requests the
''' sector, waits for TextBox1 to contain "&lt;CS_OK&gt;", decodes the hex text into 32-bit
''' counters, and calls Set_CPU_to_Auto_Mode on each exit path. The bUpdate field is shared with the
''' timer: while True the timer shows incoming display text, while False the report is kept and
''' Resume Update replaces Get Logs.
''' </summary>
Public Class Console_Stat
    Dim bUpdate As Boolean = True

    Private Sub Button_Get_Logs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Get_Logs.Click
        Dim data As Long() = New Long(512) {}
        Dim index, x, loop_timeout, Now_Second As Integer
        Dim d As Delay
        loop_timeout = 3
        d = New Delay

        ' Indexed by log number; numbers without a name are set empty and then show as dots only.
        Dim LogLegend(64) As String
        Button_Get_Logs.Visible = False
        Me.Refresh()
        Call Set_CPU_to_Manual_Mode()

        d.T100ms(10)


        For index = 0 To 63
            LogLegend(index) = ""
        Next

        LogLegend(1) = "PRIMARY_CALI_SEC_FAILED"
        LogLegend(2) = "RTC_BATT_FAILED"
        LogLegend(3) = ""
        LogLegend(4) = "FLASH_FAILED"
        LogLegend(5) = "FLASH_SEND_CMD1_FAILED"
        LogLegend(6) = "FLASH_SEND_CMD0_FAILED"
        LogLegend(7) = "FLASH_WRITE_ERR1"
        LogLegend(8) = "FLASH_WRITE_ERR2"
        LogLegend(9) = ""
        LogLegend(10) = "ADC_RECV_CS_FAILED"
        LogLegend(11) = "TC_RECV_CS_FAILED"
        LogLegend(12) = ""
        LogLegend(13) = "PC_BLOCK_ERR_AUTO_CLEARED"
        LogLegend(14) = "PC_CS_FAILED"
        LogLegend(15) = "PC_BLOCK_ERR_INCOMPLETE"
        LogLegend(17) = "DGM_A"
        LogLegend(18) = "DGM_B"
        LogLegend(30) = "TEST_RUN_START"
        LogLegend(31) = "TEST_RUN_PAUSED"
        LogLegend(32) = "TEST_RUN_COMPLETE"
        LogLegend(50) = "> SD_WRITE_FAIL_2_VERIFY_CONT' - marked SD_RAM block as bad and continued"
        LogLegend(51) = "> SD_WRITE_FAILURE_MAJOR! - give up after marking 32 blocks as BAD."
        LogLegend(52) = "PWR_ON_TIME - Console Power On state in sec."
        LogLegend(53) = "RUNNING_TIME - Console in Running State in sec."
        LogLegend(54) = "LOG_PC_100_BLOCKS_CS"
        LogLegend(55) = "PC_LARGE_BLOCK_MODE_COUNT"
        LogLegend(56) = "PC_LARGE_BLOCK_CS_OK_COUNT"
        LogLegend(57) = "PC_BLOCK_PASS_THROUGH"
        LogLegend(58) = "PC_BLOCK_TO_CPU_BOARD"
        LogLegend(59) = "PC_CS_GOOD"
        LogLegend(60) = "PC_BLOCK_RECVD"
        LogLegend(61) = "POWER_ON"


        ' Entries 0 to 63 end exactly 80 characters long so the values line up: "POWER_ON" gets 72
        ' dots, and a longer text is cut to 79 characters plus one dot.
        For index = 0 To 63
            If Len(LogLegend(index)) > 79 Then
                LogLegend(index) = Microsoft.VisualBasic.Left(LogLegend(index), 79)
            End If
            While Len(LogLegend(index)) < 80
                LogLegend(index) += "."
            End While
        Next

        TextBox1.Text = ""
        x = &H400 + 5
        ' Only the exact reply "OK" continues; any other text is shown and the CPU goes back to
        ' auto mode.
        Dim sContent As String = _Public.moComm.CPU_Read_RAM_Sec("Maintenance/Button_ViewLogs_Click", CInt(FiveCharStr(Gs_GET_LOGFILE_FROM_SD)))
        If sContent <> "OK" Then
            MsgBox("Maintenance/Button_ViewLogs_Click: " & sContent)
            Call Set_CPU_to_Auto_Mode()
            Exit Sub
        Else
            ' DoEvents lets other UI events run while polling. loop_timeout drops each time the
            ' clock second changes, so without "<CS_OK>" the wait ends after about three to four
            ' seconds.
            While InStr(TextBox1.Text, "<CS_OK>") = 0
                Application.DoEvents()
                If Gb_End Then End
                If Now_Second <> Now.Second Then
                    Now_Second = Now.Second
                    If loop_timeout > 0 Then loop_timeout -= 1 Else Exit While
                End If
            End While
        End If

        ' No "<CS_OK>" here means the wait ended on the timeout.
        If InStr(TextBox1.Text, "<CS_OK>") = 0 Then
            MsgBox("Critical Error in Maintenance.vb/Button_ViewLogs_Click")
            Call Set_CPU_to_Auto_Mode()
            Return
        End If

        Dim Buffs As String
        Dim Buffr As String
        ' The first character of the reply is skipped before the hex pairs are read.
        Buffr = Microsoft.VisualBasic.Right(TextBox1.Text, Len(TextBox1.Text) - 1)
        Buffs = ""
        ' 512 hex pairs give 512 characters, each high*16+low, so digit values 4 and 12 become
        ' Chr(76).
        For index = 1 To 1024 Step 2 ' Convert from Hex to Dec value
            Buffs &= Chr(Convert1HEX2int(Mid(Buffr, index, 1)) * 16 +
            Convert1HEX2int(Mid(Buffr, index + 1, 1)))
        Next


        If Microsoft.VisualBasic.Left(Buffs, 4) = "Logs" Then
            Dim j As Integer
            j = 1
            ' After the 4-character "Logs" tag, positions 5 to 512 are read four at a time: 127
            ' counters in data(1) to data(127).
            For i = 5 To 512 Step 4
                Try
                    ' Big-endian: bytes 0, 0, 1, 2 give 258. A read past the end of Buffs, or a
                    ' first byte of 128 or more overflowing the Integer product, lands in the
                    ' Catch and stores 0.
                    data(j) = (Asc(Mid(Buffs, i, 1)) * 16777216 + Asc(Mid(Buffs, i + 1, 1)) * 65536 + _
                                Asc(Mid(Buffs, i + 2, 1)) * 256 + Asc(Mid(Buffs, i + 3, 1)))
                Catch ex As Exception
                    data(j) = 0
                End Try
                j += 1
            Next
            TextBox1.Text = ""
            ' Counters 1 to 64 are listed; the leading "0" keeps numbers two digits wide, as in
            ' "07 FLASH_WRITE_ERR1... 3".
            For index = 1 To 64
                If index < 10 Then TextBox1.Text &= "0"
                TextBox1.Text &= CStr(index) & " " & LogLegend(index) & " " & CStr(data(index)) & vbCrLf
            Next
        Else
            TextBox1.Text = "Content is NOT the logs sector"
        End If

        ' Stops the timer from overwriting the report (the stream goes on during the delay below)
        ' and shows the Resume Update button.
        bUpdate = False
        Write_Internal_Stat_2_File(TextBox1.Text)


        d.T100ms(10)
        d = Nothing
        Call Set_CPU_to_Auto_Mode()
    End Sub
    ''' <summary>
    ''' Overwrites the file each time with console name, serial number and current time, then the
    ''' report; Label1 shows success or the exception message.
    ''' </summary>
    Sub Write_Internal_Stat_2_File(ByVal sTemp As String)
        Dim MyFile As IO.StreamWriter = Nothing
        Dim e As Exception

        Try
            MyFile = New IO.StreamWriter("c:\Fabrikam\XC6000_Internal_Stat.txt", False)
            MyFile.Write("Console Name: " & Gs_User_Assigned_Console_Name & vbCrLf)
            MyFile.Write("SR#: " & Gs_Console_Serial_Number & vbCrLf)
            MyFile.Write(Now & vbCrLf & vbCrLf)
            MyFile.Write(sTemp)
            MyFile.Close()
            Label1.Text = "File saved to: " & "c:\Fabrikam\XC6000_Internal_Stat.txt"
        Catch e
            Label1.Text = "File not saved: " & e.Message
            Try
                ' If the StreamWriter constructor failed, MyFile is still Nothing and this Close
                ' throws; the empty Catch swallows it.
                MyFile.Close()
            Catch e
            End Try
        End Try

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Gb_End Then End
        ' Display text is consumed only while bUpdate is True, so it waits in
        ' Gs_Maintenance_Display until Resume Update is pressed.
        If Gs_Maintenance_Display <> "" And bUpdate Then
            TextBox1.Text = Gs_Maintenance_Display
            Gs_Maintenance_Display = ""
        End If

        ' Visibility follows bUpdate on each tick, so Button_Update_Click only flips the flag and
        ' the swap shows on the next tick.
        If bUpdate Then
            Button_Update.Visible = False
            Button_Get_Logs.Visible = True
        Else
            Button_Update.Visible = True
            Button_Get_Logs.Visible = False
        End If
    End Sub

    Private Sub Button_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Update.Click
        bUpdate = True
    End Sub

    Private Sub Button_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear.Click
        Dim r As MsgBoxResult
        r = MsgBox("This will clear all logs.  Do you want to continue?", MsgBoxStyle.YesNo)
        ' Command 24 with data "0000" is sent only after both prompts get Yes; any No leaves the
        ' logs alone.
        If r = MsgBoxResult.Yes Then
            r = MsgBox("This is your LAST chance to back out.  Do you STILL want to continue?", MsgBoxStyle.YesNo)
            If r = MsgBoxResult.Yes Then
                Gi_Out_Command = CStr(24)
                Gs_OutData = "0000"
                SendBlock(CInt(Gi_Out_Command), Gs_OutData, True, "Console_Stat/Button_Clear_Click")
            End If
        End If
    End Sub

End Class
