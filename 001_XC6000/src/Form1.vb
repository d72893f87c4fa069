''' <summary>
''' The start form: reads the configuration, opens the link, creates Service_XC6000 (whose timers
''' run the link) and opens the screens that only it opens. Its timer keeps the service alive,
''' tracks the link, builds the console clock strings from streaming words 20-22 and resets the
''' console when a screen asks for it (Gi_Restart_Test).
''' </summary>
Public Class Form1
    Private moPort As New Rs232
    Private moService As Service_XC6000
    ''' <summary>
    ''' Counts consecutive ticks with no good block; every good block puts it back to 0, so the
    ''' lost-link work below starts only after 50 quiet ticks in a row.
    ''' </summary>
    Private iQuiet_Ticks As Integer = 0
    ''' <summary>
    ''' Stays True only after Read_Link_Info has succeeded; a failed read clears it, so the next
    ''' good block tries again.
    ''' </summary>
    Private bLink_Read As Boolean = False
    ''' <summary>
    ''' Holds the seconds text from the previous good block; it starts empty, so the first block
    ''' alone never marks the clock as advancing.
    ''' </summary>
    Private sOld_Sec As String = ""
    Private Const iQUIET_LIMIT As Integer = 50  '5 seconds of 100 ms ticks

    ''' <summary>
    ''' Any open port is closed first, so calling this again reopens with the new settings at 8 data
    ''' bits, no parity and one stop bit.
    ''' </summary>
    Public Sub Open_COMM(ByVal iPort As Integer, ByVal lBaud As Integer)
        moPort.Close()
        moPort.Open(iPort, lBaud, 8, Rs232.DataParity.Parity_None, Rs232.DataStopBit.StopBit_1, 65535)
    End Sub

    ''' <summary>
    ''' All waiting characters, "" when none or when the port has gone (a USB adapter pulled).
    ''' </summary>
    Public Function Read_COMM() As String
        ' Reads exactly the count waiting, then returns it as one string; an empty buffer and an
        ' exception both give "".
        Try
            If moPort.InBufferCount = 0 Then Return ""
            moPort.Read(moPort.InBufferCount)
            Return moPort.InputStreamString
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Sub Write_COMM(ByVal sTemp As String)
        ' An exception from the write is dropped, so the caller gets no sign that nothing was
        ' sent.
        Try
            moPort.Write(sTemp)
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Close_COMM()
        moPort.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Init_Values()
        Init_Profile()
        Get_Program_Config_From_File()
        LoadData(Gs_Default_Profile)
        ' The trimmed, upper-cased type must equal "TCP", so " tcp " counts; any other text
        ' selects the serial port.
        bTCP_Connection = (UCase(Trim(Gs_CFG_Connection_Type)) = "TCP")
        ' Val reads leading digits, so "3" gives 3 and text starting with a letter gives 0.
        Gi_XC6000_Comm_Port = Val(Gs_CFG_Target_CommPort)
        QueryPerformanceFrequency(Gl_Freq)
        moComm.Init(Gi_XC6000_Comm_Port, Gl_BAUD)
        ' The service is created after moComm.Init, and the timer is enabled last, so the first
        ' tick runs with both in place.
        moService = New Service_XC6000
        Timer_Main.Enabled = True
    End Sub

    Private Sub Timer_Main_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Main.Tick
        Gi_KeepAlive += 1
        ' Counts down one per tick and stops at 0.
        If Gi_Clock_Checking_Delay > 0 Then Gi_Clock_Checking_Delay -= 1
        ' Ticks left before the console is reset (2 from Calibrations' "Reset Console on Exit" and
        ' the post-leak Accept).
        If Gi_Restart_Test > 0 Then
            Gi_Restart_Test -= 1
            ' Reset_ runs once, on the tick where the count reaches 0: a value of 2 drops to 1 on
            ' the next tick and resets on the one after.
            If Gi_Restart_Test = 0 Then Reset_()
        End If
        If Gb_Got_Good_Block Then
            ' Clearing the flag makes several good blocks between two ticks count as one.
            Gb_Got_Good_Block = False
            iQuiet_Ticks = 0
            Gi_Connection_State = 1
            If bTCP_Connection Then
                Gs_Connection_Type = "IP: " & Gs_CFG_Target_IP & ":" & Gs_CFG_Target_Port
            Else
                Gs_Connection_Type = "COM" & Gi_XC6000_Comm_Port
            End If
            ' The strings are rebuilt first because the seconds test below reads Gs_Sec.
            Update_Clock_Strings()
            ' Back at idle: the next run's start is read again.
            If Gi_Inbound(27) = 0 Then Gdt_Start_DT = Nothing
            ' The console clock is known to advance once its seconds change.
            If sOld_Sec <> "" And Gs_Sec <> sOld_Sec Then Gb_Clock_is_Updating = True
            sOld_Sec = Gs_Sec
            ' A stopped clock overrides the seconds test on every good tick.
            If Gb_Clock_Stopped Then Gb_Clock_is_Updating = False
            Label_Status.Text = "Connected (" & Gs_Connection_Type & ")   " & Gs_Inbound_RTC
            If Not bLink_Read Then Read_Link_Info()
        Else
            iQuiet_Ticks += 1
            ' The test is equality, so the notice and the status change happen once per quiet
            ' spell, at tick 50; the Lost_Connection form opens only if Gb_Lost_Comm_Active is
            ' False.
            If iQuiet_Ticks = iQUIET_LIMIT Then
                Gi_Connection_State = 0
                Gb_Clock_is_Updating = False
                Gs_Connection_Type = ""
                Label_Status.Text = "Not connected"
                If Not Gb_Lost_Comm_Active Then
                    Dim frm As New Lost_Connection
                    frm.StartPosition = FormStartPosition.CenterScreen
                    frm.Show()
                End If
            End If
            ' While the link is quiet, reconnect every 5 seconds.
            If iQuiet_Ticks >= iQUIET_LIMIT And iQuiet_Ticks Mod iQUIET_LIMIT = 0 Then
                ' Only a TCP link has its socket dropped before Init runs again.
                If bTCP_Connection Then moComm.SocketDispost()
                moComm.Init(Gi_XC6000_Comm_Port, Gl_BAUD)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Words 20-22 hold YYMM, DDHH and MMSS. Gs_Inbound_RTC is "MM/DD/YY   HH:MM:SS".
    ''' </summary>
    Sub Update_Clock_Strings()
        Dim sYY, sMo, sDD, sMi, sSS As String
        Dim iHH As Integer
        ' Each word packs two fields as high*100+low: word 22 = 3007 gives minutes "30" and
        ' seconds "07".
        sYY = Format(Gi_Inbound(20) \ 100, "00")
        sMo = Format(Gi_Inbound(20) Mod 100, "00")
        sDD = Format(Gi_Inbound(21) \ 100, "00")
        iHH = Gi_Inbound(21) Mod 100
        sMi = Format(Gi_Inbound(22) \ 100, "00")
        sSS = Format(Gi_Inbound(22) Mod 100, "00")
        Gs_Inbound_RTC = sMo & "/" & sDD & "/" & sYY & "   " & Format(iHH, "00") & ":" & sMi & ":" & sSS
        ' Takes the first 8 characters (date) and the 8 starting at position 12 (time), joining
        ' them with one space instead of three.
        Gs_RTC = Strings.Left(Gs_Inbound_RTC, 8) & " " & Mid(Gs_Inbound_RTC, 12, 8)
        ' Same fields in day-first order.
        Gs_ddmmyy = sDD & "/" & sMo & "/" & sYY
        ' The PM flag is taken from the 24-hour value, before any 12-hour change.
        Gb_PM_Flag = (iHH >= 12)
        ' Maps 0 to 12, 12 to 12 and 13 to 1: (13 + 11) Mod 12 + 1 = 1.
        If Not Gb_Military_Time_Format Then iHH = ((iHH + 11) Mod 12) + 1
        Gs_Hr = Format(iHH, "00")
        Gs_Min = sMi
        Gs_Sec = sSS
    End Sub

    ''' <summary>
    ''' Once the link is up: the firmware version and the calibration block (block 1).
    ''' </summary>
    Sub Read_Link_Info()
        Dim sTemp As String
        ' Set before the reads; only the success path leaves it True, while a non-numeric firmware
        ' reply or a block reply starting with "Error" clears it.
        bLink_Read = True
        sTemp = moComm.Get_Firmware_Ver()
        If IsNumeric(sTemp) Then
            Gs_FirmwareVer = sTemp
            sTemp = Read_RAM_Sector_1028_Bytes(1, "Form1")
            If Strings.Left(sTemp, 5) <> "Error" Then
                ParString2Cal_Values(sTemp)
                Exit Sub
            End If
        End If
        bLink_Read = False
    End Sub

    Private Sub Button_Monitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Monitor.Click
        ' These screen buttons only set a flag; no form is opened here.
        Gb_Screen_Monitor = True
    End Sub

    Private Sub Button_Utilities_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Utilities.Click
        Gb_Screen_Config = True
    End Sub

    Private Sub Button_Stat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Stat.Click
        Gb_Screen_Stat = True
    End Sub

    Private Sub Button_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Help.Click
        Gs_Help = "Main\Button_Help"
        Gb_Screen_Help = True
    End Sub

    Private Sub Button_Test_Setup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Test_Setup.Click
        Show_Dialog(New Sample1)
    End Sub

    Private Sub Button_Load_Profile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Load_Profile.Click
        Show_Mem_Slots(1)
    End Sub

    Private Sub Button_Save_Profile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save_Profile.Click
        ' The rename dialog is modal, so the slot list opens only after it closes.
        Show_Dialog(New Rename_Profile_Option)
        Show_Mem_Slots(3)
    End Sub

    Private Sub Button_Export_Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Export_Data.Click
        Show_Mem_Slots(2)
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the form closes, while Show_Mem_Slots uses Show and returns at once.
    ''' </summary>
    Sub Show_Dialog(ByVal frm As Form)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub

    Sub Show_Mem_Slots(ByVal iState As Integer)
        ' The state is set before the form is created: callers pass 1 for load, 2 for export and 3
        ' for save.
        Gi_SD_MEM_Slot_State = iState
        Dim frm As New Mem_Slots
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.Show()
    End Sub

    Private Sub Button_Verify_Cartridges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Verify_Cartridges.Click
        Gs_Verify_Cartridges = 0
        Show_Dialog(New Verify_Cartridges)
    End Sub

    Private Sub Button_Set_Probe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Set_Probe.Click
        Show_Dialog(New Set_Probe)
    End Sub

    Private Sub Button_Pre_Leak_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Pre_Leak_Test.Click
        ' The mode flag is set before the dialog is created.
        Gb_LeakTestScreen_Mode_Preleakcheck = True
        Show_Dialog(New Leak_Test)
    End Sub

    Private Sub Button_Mass_Flow_Cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Mass_Flow_Cal.Click
        Show_Dialog(New Calibrate_MF)
    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ' Gb_End is set first, then End stops the whole process at once.
        Gb_End = True
        End
    End Sub
End Class
