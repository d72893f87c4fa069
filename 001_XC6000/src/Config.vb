''' <summary>
''' Runs a connection-and-utilities settings form for the console: it shows version, state and
''' heater levels, finds serial ports that answer with a marker, and saves the chosen settings to
''' the config file. Timer1_Tick refreshes the display and button states on every tick.
''' Scan_4_Comm_Ports uses Timer_SER_Inbound to count down its per-port wait. Nearly all state lives
''' in shared globals, such as Gi_Inbound for console readings, the Gs_CFG_ settings and the command
''' buffers passed to SendBlock. A help mode, switched by Button_Help_Me, makes the other handlers
''' publish a help key instead of doing their work.
''' </summary>
Public Class Config
    ''' <summary>
    ''' Late-bound array whose slots 1 to 8 hold the eight port radio buttons assigned in Init; slot
    ''' 0 is never filled, so loops run 1 To 8. Members such as text, checked and visible are
    ''' resolved at run time.
    ''' </summary>
    Dim Button(16)
    ''' <summary>
    ''' Lets Timer1_Tick set the title with the user-assigned console name on its first tick only.
    ''' </summary>
    Dim b_OneTime As Boolean = True
    ''' <summary>
    ''' Countdown for one port probe in Scan_4_Comm_Ports, decremented by Timer_SER_Inbound_Tick. A
    ''' probe gives up when it reaches 0.
    ''' </summary>
    Dim iSer_Timeout As Integer
    ''' <summary>
    ''' Prefix for help keys; each handler adds its own name, giving keys such as
    ''' Config\Button_Reset_Click.
    ''' </summary>
    Dim sScreenName As String = "Config\"
    ''' <summary>
    ''' While True, handlers that check it only set Gs_Help and Gb_Screen_Help and then return, so
    ''' the button's real action is skipped.
    ''' </summary>
    Dim bHelp_Flag As Boolean = False
    ''' <summary>
    ''' Holds the Enabled state of ten buttons in slots 0 to 9 while help mode forces all of them
    ''' on. Button_Help_Me_Click restores them from here.
    ''' </summary>
    Dim mButton_Enable(16) As Boolean
    Dim mButton_Visible(16) As Boolean

    ''' <summary>
    ''' Called on every Timer1_Tick. Gi_Inbound(68) packs two character codes as hundreds and
    ''' remainder; for example 6566 gives Temp1 = 65 for the Modbus label and Temp2 = 66 for the DSP
    ''' label, and each is turned into a character by Chr. A zero part shows "?".
    ''' </summary>
    Public Sub Display_Versions_Number()
        Label_Ver_Software.Text = "Software: " + Gs_SoftwareVer


        If Gs_FirmwareVer <> "" Then Label_Ver_Firmware.Text = "Firmware: " + Gs_FirmwareVer Else Label_Ver_Firmware.Text = "Firmware: ?"
        Try
            Dim Temp1, Temp2 As Integer

            ' Int floors the Double from "/", so 6566 / 100 = 65.66 becomes 65.
            Temp1 = Int(Gi_Inbound(68) / 100)
            Temp2 = Int(Gi_Inbound(68) Mod 100)

            If Temp2 <> 0 Then Label_Ver_DSP.Text = "DSP: " + Chr(Temp2) Else Label_Ver_DSP.Text = "DSP: ?"
            If Temp1 <> 0 Then Label_Ver_Modbus.Text = "Modbus: " + Chr(Temp1) Else Label_Ver_Modbus.Text = "Modbus: ?"

        Catch ex As Exception
            Label_Ver_DSP.Text = "DSP: ?"
            Label_Ver_Modbus.Text = "Modbus: ?"
        End Try



    End Sub

    Private Sub Button_SetClock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SetClock.Click
        ' In this handler B_Delay is tested before the help check, so it runs even in help mode.
        If B_Delay(0) Then Exit Sub

        If bHelp_Flag Then
            Gs_Help = sScreenName + "Button_SetClock_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If

        ' Sets the console clock from the PC clock first. The message that follows only reports
        ' that this was done.
        Set_CPU_Clock()
        Gs_Msg_Screen_Text = "The MercSampler Internal Realtime Clock is now" + vbCrLf + _
            "set according to the PC Clock." + vbCrLf + vbCrLf
        Gs_Msg_Screen_Text = Gs_Msg_Screen_Text + _
            "NOTE: If the Date and/or time is incorrect, correct it on the PC first, then try again!"
        ' Clears the stopped-clock flag and loads 60 into Gi_Clock_Checking_Delay, which holds off
        ' the next clock check.
        Gb_Clock_Stopped = False
        Gi_Clock_Checking_Delay = 60

        Dim Msg_Screen As New Msg_Screen
        Msg_Screen.StartPosition = FormStartPosition.CenterScreen
        ' Modal, so this handler waits until the user closes the message.
        Msg_Screen.ShowDialog()


    End Sub

    Private Sub Button_Maint_Screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Maint_Screen.Click

        If B_Delay(0) Then Exit Sub

        Dim Maintenance As New Maintenance
        Maintenance.StartPosition = FormStartPosition.CenterScreen
        Maintenance.Show()

    End Sub

    Private Sub RadioButton_English_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_English.CheckedChanged
        ' Each radio button of the pair writes Gb_English_Unit directly; Init checks one of them
        ' to match the stored value, so loading the form writes back the same value.
        Gb_English_Unit = True
    End Sub

    Private Sub RadioButton_Metric_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Metric.CheckedChanged
        Gb_English_Unit = False
    End Sub

    Private Sub CheckBox_DDMMYY_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_DDMMYY.CheckedChanged
        If CheckBox_DDMMYY.Checked Then Gb_dd_mm_yy = True Else Gb_dd_mm_yy = False
    End Sub

    Private Sub CheckBox_12_24Hr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_12_24Hr.CheckedChanged

        ' A checked box means 24-hour (military) time.
        If CheckBox_12_24Hr.Checked Then Gb_Military_Time_Format = True Else Gb_Military_Time_Format = False
    End Sub

    ''' <summary>
    ''' The help check comes before B_Delay here, unlike Button_SetClock_Click.
    ''' </summary>
    Private Sub Button_Factory_Cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Factory_Cal.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName + "Button_Factory_Cal_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        If B_Delay(0) Then Exit Sub
        ' Debug mode skips the confirmation and keeps this form open. Otherwise the user must
        ' confirm, and this form is disposed once Calibrations is shown.
        If Gb_Console_Debug_Mode Then
            Dim Temp As New Calibrations
            Temp.StartPosition = FormStartPosition.CenterScreen
            Temp.Show()
            Temp.Focus()
        Else
            If MsgBox("WARNING: Calibration table is crucial to the operation and accuracy of the XC6000.  Are you sure you want to continue?", MsgBoxStyle.YesNo) _
                = MsgBoxResult.No Then Exit Sub
            Dim Temp As New Calibrations
            Temp.StartPosition = FormStartPosition.CenterScreen
            Temp.Show()
            Temp.Focus()
            Me.Dispose()
        End If

    End Sub

    Private Sub Button_Stat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Stat.Click
        If B_Delay(0) Then Exit Sub
        If bHelp_Flag Then
            Gs_Help = sScreenName + "Button_Stat_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        ' Only raises the reload flag; whatever watches Gb_Screen_Stat_Reload shows the statistics
        ' screen.
        Gb_Screen_Stat_Reload = True

    End Sub

    ''' <summary>
    ''' Runs for the whole life of the form. It ends the program once Gb_End is set, refreshes
    ''' titles, button states, labels and heater bars, and redraws the heater bars on each tick
    ''' because drawings made with CreateGraphics are not kept across repaints.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Gb_End Then End

        If b_OneTime Then
            b_OneTime = False
            If Gs_User_Assigned_Console_Name <> "" Then
                ' Gi_Console_Type 1 chooses the XC6000 title; any other value chooses the XC-30B
                ' title.
                If Gi_Console_Type = 1 Then Text = "XC6000: Config/Utilities: - " + Gs_User_Assigned_Console_Name _
                Else Text = "XC-30B: Config/Utilities - " + Gs_User_Assigned_Console_Name
            End If
        End If

        'Check to see if console is connected

        If Gi_Console_Type = 0 Then
        End If

        ' With neither TCP nor USB connected, the console commands are disabled. Button_Stat is
        ' turned off here but never turned back on by this timer.
        If Not bTCP_Connected And Not bUSB_Connected Then
            Button_Comm_Check.Enabled = False
            Button_Reset.Enabled = False
            Button_Reset_Clear_Run.Enabled = False
            Button_SetClock.Enabled = False
            Button_Stat.Enabled = False

        Else

            Button_Comm_Check.Enabled = True
            Button_Reset.Enabled = True
            Button_Reset_Clear_Run.Enabled = True
            Button_SetClock.Enabled = True

            ' Replaces the True set two lines above: the clock can be set only while
            ' Gi_Inbound(27) is 0, unless debug mode is on.
            If Gi_Inbound(27) = 0 Or Gb_Console_Debug_Mode Then Button_SetClock.Enabled = True Else Button_SetClock.Enabled = False
        End If

        ' Matching fixed words in the password box reveals extra controls. Nothing hides them
        ' again, so they stay visible after the text changes.
        If Trim(TextBox_Password.Text) = "Factory" Then
            Button_Maint_Screen.Visible = True
            Button_Clear_Data.Visible = True
            TextBox_USB_Delay.Visible = True
            Label_USB_Delay.Visible = True
            Label_USB_Delay_Unit.Visible = True
        End If

        If Trim(TextBox_Password.Text) = "Help" Then Gb_Help_Admin = True

        If Trim(TextBox_Password.Text) = "Modbus" Then
            GroupBox_ModBus.Visible = True
        End If


        ' An empty Gs_Connection_Type means not connected. A value starting with "IP" is shown as
        ' a network link, and any other value is shown as a USB port name.
        If Gs_Connection_Type = "" Then
            Label_Status.Text = "Currently not connected to console"
            Button_Monitor_Scr.Enabled = False
            Button_Factory_Cal.Enabled = False
        ElseIf Microsoft.VisualBasic.Left(Gs_Connection_Type, 2) = "IP" Then
            Label_Status.Text = "Currently Connected Using " + Gs_Connection_Type
        Else : Label_Status.Text = "Currently Connected Using  USB: " + Gs_Connection_Type
        End If

        Plot_Heaters_Levels()

        ' A connection state of 1 hides the port-scan and mode buttons. Audit is then enabled only
        ' while Gi_Inbound(27) is 0.
        If Gi_Connection_State = 1 Then
            Button_Scan4Com_Ports.Visible = False
            Button_XC600_Mode.Visible = False
            If Gi_Inbound(27) = 0 Then Button_Audit.Enabled = True Else Button_Audit.Enabled = False
        Else
            Button_Scan4Com_Ports.Visible = True
            Button_XC600_Mode.Visible = True
        End If

        Display_Versions_Number()
    End Sub

    Private Sub Button_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Reset.Click
        If B_Delay(0) Then Exit Sub
        If bHelp_Flag Then
            Gs_Help = sScreenName + "Button_Reset_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        ' Only a saved connection type of "TCP" or "Comm" sends the reset; any other value is
        ' reported as USB.
        If Gs_CFG_Connection_Type = "TCP" Or Gs_CFG_Connection_Type = "Comm" Then
            Reset_()
            MsgBox("Reset command sent.")
        Else
            MsgBox("This command is not available while connected using USB.")
        End If
    End Sub

    Private Sub Button_Reset_Clear_Run_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Reset_Clear_Run.Click

        If B_Delay(0) Then Exit Sub
        If bHelp_Flag Then
            Gs_Help = sScreenName + "Button_Reset_Clear_Run_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        If MsgBox("This will clear the current run.  Only use this option if the XC6000 is locked.  Do you want to continue?", MsgBoxStyle.YesNo) = _
           MsgBoxResult.No Then Exit Sub
        ' A port number above 0 means a port is already chosen, so the clear command 44 goes out
        ' directly. Otherwise the configured port is opened just long enough for
        ' Clear_Current_Run, and the same command is sent afterward.
        If Gi_XC6000_Comm_Port > 0 Then
            Gi_Out_Command = 44
            Gs_OutData = FiveCharStr("1Cmd2")
            SendBlock(Gi_Out_Command, Gs_OutData, False, "Config/Button_Reset_Clear_Run_Click")
        Else
            Dim Local_Com_Port As Integer
            ' Implicit conversion of the saved port text to Integer; text that is not a number
            ' throws here.
            Local_Com_Port = Gs_CFG_Target_CommPort
            moComm.Init(Local_Com_Port, Gl_BAUD)
            Clear_Current_Run()
            moComm.Close()
            Gi_Out_Command = 44
            Gs_OutData = FiveCharStr("1Cmd2")
            SendBlock(Gi_Out_Command, Gs_OutData, False, "Config/Button_Reset_Clear_Run_Click")

        End If
    End Sub

    ''' <summary>
    ''' Lays the form out for the console type and copies the stored globals into the controls.
    ''' Called from Config_Load and again after the mode toggle. For type 1 it leaves the IP and
    ''' port controls as they are, which is why Button1_Click shows them before calling this.
    ''' </summary>
    Private Sub Init()
        If Gi_Console_Type = 1 Then
            Text = "XC6000: Config/Utilities"
            ' Checking a radio button fires its CheckedChanged handler, so settings set in the
            ' designer are overwritten from the globals here.
            If Gs_CFG_Connection_Type = "TCP" Then RadioButton_TCP.Checked = True Else RadioButton_Comm.Checked = True
            Panel_Com.Location = New System.Drawing.Point(258, 90)
            Label_Status.Location = New System.Drawing.Point(258, 398)
            Panel_Inside.Location = New System.Drawing.Point(30, 56)
        Else
            Text = "XC-30B: Config/Utilities"

            Label_Ver_Modbus.Visible = False
            RadioButton_Comm.Checked = True
            Panel_Conn_Method.Visible = False
            Label_IP_Address.Visible = False
            TextBox_IP.Visible = False
            Label_Port.Visible = False
            TextBox_Port.Visible = False
            ' Without the connection-method panel, the type-2 layout moves the port panel, status
            ' label and inner panel up by 58, 58 and 37 pixels.
            Panel_Com.Location = New System.Drawing.Point(258, 32)
            Label_Status.Location = New System.Drawing.Point(258, 340)
            Panel_Inside.Location = New System.Drawing.Point(30, 19)
        End If


        Dim bTemp_Flag As Boolean
        If Gi_XC6000_Comm_Port > 0 Then bTemp_Flag = True Else bTemp_Flag = False
        If Gb_Auto_Profile_Numbering Then CheckBox_Auto_Numbering.Checked = True Else CheckBox_Auto_Numbering.Checked = False
        bTemp_Flag = True
        Button_Stat.Enabled = bTemp_Flag
        Panel_Units.Enabled = bTemp_Flag
        Panel_Factory.Enabled = bTemp_Flag


        ' Fills slots 1 to 8 so later loops can reach the port radio buttons by index.
        Button(1) = RadioButton1
        Button(2) = RadioButton2
        Button(3) = RadioButton3
        Button(4) = RadioButton4
        Button(5) = RadioButton5
        Button(6) = RadioButton6
        Button(7) = RadioButton7
        Button(8) = RadioButton8
        TextBox_IP.Text = Gs_CFG_Target_IP
        TextBox_Port.Text = Gs_CFG_Target_Port

        If Gb_English_Unit = True Then RadioButton_English.Checked = True Else RadioButton_Metric.Checked = True
        If Gb_Military_Time_Format = True Then CheckBox_12_24Hr.Checked = True Else CheckBox_12_24Hr.Checked = False
        If Gb_dd_mm_yy = True Then CheckBox_DDMMYY.Checked = True Else CheckBox_DDMMYY.Checked = False

        If Gb_Console_Debug_Mode Then Button_Maint_Screen.Visible = True

        ' A stored USB delay of 0 is replaced by the default before it is shown, so the box never
        ' shows 0.
        If Gd_USB_Delay = 0 Then Gd_USB_Delay = Gd_DEFAULT_USB_DELAY
        TextBox_USB_Delay.Text = Gd_USB_Delay
    End Sub

    Private Sub Config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The button is labelled with the mode it switches to, the opposite of the current type.
        If Gi_Console_Type = 2 Then Button_XC600_Mode.Text = "XC6000 Mode" Else Button_XC600_Mode.Text = "XC-30B Mode"

        Init()
        ' When not connected, ports are scanned right away and the one-time skip option is
        ' offered.
        If Gi_Connection_State <> 1 Then

            Scan_Ports()
            CheckBox_OneTime_SKIP.Visible = True
            Label_Onetime_Skip.Visible = True


        End If

    End Sub

    ''' <summary>
    ''' Shows a wait message while the scan runs, then checks the radio button whose port matches
    ''' the saved one. Gi_Button_Delay is raised to 50 during the scan and set back to 1 afterward.
    ''' </summary>
    Public Sub Scan_Ports()
        Gi_Button_Delay = 50
        Gs_Msg = "Scanning Comm Ports for XC6000 Console(s)"
        Gs_Msg2 = "<<< Please Wait >>>"
        Dim Msg As New Msg
        Msg.StartPosition = FormStartPosition.CenterScreen


        ' Modeless, so the scan continues while the message is shown.
        Msg.Show()

        Scan_4_Comm_Ports()

        Gs_Msg = "" : Gs_Msg2 = ""

        Try
            Dim i, temp As Integer
            For i = 1 To 8
                ' Strips the four-character "COM " prefix; "COM 12" has length 6, so Right keeps 2
                ' characters, giving 12.
                temp = CInt(Microsoft.VisualBasic.Right(Button(i).text, Len(Button(i).text) - 4))

                ' Any text that fails to convert throws, and the catch below ends the search
                ' silently.
                If temp = CInt(Gs_CFG_Target_CommPort) Then Button(i).checked = True : Exit For
            Next i
        Catch ex As Exception


        End Try
        Gi_Button_Delay = 1

    End Sub

    ''' <summary>
    ''' Tries ports 2 to 255 in turn. Each port gets a timed read that waits for a fixed
    ''' four-character marker. Each port that answers fills the next of the eight radio buttons, and
    ''' the scan stops early once all eight are used. Gi_XC6000_Comm_Port is left one past the last
    ''' port tried, such as 256 after a full scan; Update_Info later sets it from the selected
    ''' button.
    ''' </summary>
    Public Sub Scan_4_Comm_Ports()
        Dim b_Console_ID_Acquired As Boolean = False

        Dim iCOMM_Port_No As Integer


        Dim i As Integer
        For i = 1 To 8
            ' Hides all eight buttons so only ports found by this scan are shown.
            Button(i).visible = False
        Next

        iCOMM_Port_No = 1
        Gi_XC6000_Comm_Port = 2

        Do
            Try
                Form1.Open_COMM(Gi_XC6000_Comm_Port, Gl_BAUD)
                b_Console_ID_Acquired = False
                ' The wait lasts 10 ticks of Timer_SER_Inbound, not a fixed time.
                iSer_Timeout = 10
                Gs_Inbound += Form1.Read_COMM
                ' A non-zero Integer counts as True, so the loop runs until the countdown reaches
                ' 0 or the marker arrives.
                Do While (iSer_Timeout)
                    ' Lets the timer tick and the form repaint during the wait.
                    Application.DoEvents()

                    If Gb_End Then End

                    Gs_Inbound += Form1.Read_COMM


                    If InStr(Gs_Inbound, Chr(96) & Chr(33) & Chr(42) & Chr(94), vbBinaryCompare) Then

                        b_Console_ID_Acquired = True
                        ' Replaces the buffer so the marker just found cannot match again on the
                        ' next port.
                        Gs_Inbound = "FOO"
                        Exit Do
                    End If
                Loop

                If b_Console_ID_Acquired Then
                    b_Console_ID_Acquired = False
                    Button(iCOMM_Port_No).visible = True
                    Button(iCOMM_Port_No).Text = "COM " & Gi_XC6000_Comm_Port
                    ' Val gives 0 for text that is not a number, so no button is checked in that
                    ' case.
                    If Val(Gs_CFG_Target_CommPort) = Gi_XC6000_Comm_Port Then Button(iCOMM_Port_No).checked = True
                    iCOMM_Port_No = iCOMM_Port_No + 1
                    If iCOMM_Port_No > 8 Then Exit Do
                End If
            Catch ex As Exception

            End Try

            ' Runs after the Try block, so it runs whether or not an open or read failed.
            Form1.Close_COMM()
            Gi_XC6000_Comm_Port = Gi_XC6000_Comm_Port + 1
        Loop While Gi_XC6000_Comm_Port <= 255
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Builds a status sentence from Gi_Inbound(27) for states 1 to 4. Any other state leaves only
    ''' the opening words in Gs_Msg and sets view-only monitoring. Then it asks for the monitor
    ''' screen to reload.
    ''' </summary>
    Private Sub Button_Monitor_Scr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Monitor_Scr.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName + "Button_Monitor_Scr_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        If B_Delay(0) Then Exit Sub
        Gs_Msg = "The console is currently "
        Select Case Gi_Inbound(27)
            Case 1 : Gs_Msg = Gs_Msg & "obtaining the Baseline "
            Case 2 : Gs_Msg = Gs_Msg & "'PAUSED' "
            Case 3 : Gs_Msg = Gs_Msg & "Running "
            Case 4 : Gs_Msg = Gs_Msg & "completed collecting data, but will need" & vbCrLf
                Gs_Msg = Gs_Msg & "additional user inputs to complete."
            Case Else : Gb_Monitor_View_ONLY = True
        End Select
        Gb_Screen_Monitor_Reload = True
    End Sub

    ''' <summary>
    ''' Checks the USB delay, copies the controls into the Gs_CFG_ globals, and rewrites the config
    ''' file. It returns False only when the delay text is rejected; a failed file write shows a
    ''' message and still returns True.
    ''' </summary>
    Function Update_Info() As Boolean
        Dim dTemp As Double

        Try

            dTemp = CDbl(Trim(TextBox_USB_Delay.Text))
            ' Only values above 1 are rejected, so 1 itself passes: 0.5 and 1 are kept, and 1.5 is
            ' refused.
            If dTemp > 1 Then MsgBox("USB Delay must be less than one") : Update_Info = False : Exit Function
        Catch ex As Exception
            MsgBox("USB Delay must be a number.") : Update_Info = False
            Exit Function
        End Try

        Gd_USB_Delay = dTemp

        If CheckBox_Auto_Numbering.Checked Then Gb_Auto_Profile_Numbering = True Else Gb_Auto_Profile_Numbering = False

        If RadioButton_TCP.Checked Then
            Gs_CFG_Connection_Type = "TCP"
            bTCP_Connection = True
        Else
            Gs_CFG_Connection_Type = "Comm"
            bTCP_Connection = False
        End If

        Gs_CFG_Target_IP = TextBox_IP.Text : Gs_CFG_Target_Port = TextBox_Port.Text
        Dim i As Integer
        For i = 1 To 8
            ' The first button that is both checked and visible sets the target port. If none
            ' qualifies, the earlier value stays.
            If Button(i).checked = True AndAlso Button(i).visible = True Then
                Gs_CFG_Target_CommPort = Microsoft.VisualBasic.Right(Button(i).text, Len(Button(i).text) - 4)
                Exit For
            End If
        Next i


        Try
            ' The False argument truncates the file, so every run writes the full list of fields
            ' again. The labels are padded so each colon lines up.
            Dim s_Temp As New IO.StreamWriter(Gs_XC6000_CFG_NAME, False)
            s_Temp.WriteLine("Connection_Type        :" + Gs_CFG_Connection_Type)
            s_Temp.WriteLine("Target_IP              :" + Gs_CFG_Target_IP)
            s_Temp.WriteLine("Target_Port            :" + Gs_CFG_Target_Port)
            s_Temp.WriteLine("Target_CommPort        :" + Gs_CFG_Target_CommPort)
            s_Temp.WriteLine("Default Profile        :" + Gs_Default_Profile)

            ' Stored as the inverse of Gb_English_Unit: English units write FALSE.
            If Gb_English_Unit = True Then s_Temp.WriteLine("Metric ONLY            :FALSE") Else s_Temp.WriteLine("Metric ONLY            :TRUE")
            If CheckBox_12_24Hr.Checked = True Then s_Temp.WriteLine("Military Time          :TRUE") Else s_Temp.WriteLine("Military Time          :FALSE")
            If CheckBox_DDMMYY.Checked = True Then s_Temp.WriteLine("DDMMYY Date Format     :TRUE") Else s_Temp.WriteLine("DDMMYY Date Format     :FALSE")
            s_Temp.WriteLine("Default Profile        :" + Gs_Location_4_Manual)
            s_Temp.WriteLine("Comm Test # Tries      :" + CStr(Gi_Gi_COMM_TEST_TRIES))
            s_Temp.WriteLine("Comm Test threshold    :" + CStr(Gi_Gi_COMM_TEST_THRESHOLD))
            s_Temp.WriteLine("Auto Profile Numbering :" + CStr(Gb_Auto_Profile_Numbering))
            s_Temp.WriteLine("Baro Hi Limit (Inches) :" + CStr(Gi_Baro_Inch_Limit_Hi))
            s_Temp.WriteLine("Baro Lo Limit (Inches) :" + CStr(Gi_Baro_Inch_Limit_Lo))
            s_Temp.WriteLine("Console Type           :" + CStr(Gi_Console_Type))
            s_Temp.WriteLine("Firmware Ver           :" + Gs_FirmwareVer)
            s_Temp.WriteLine("USB Delay Value        :" + CStr(Gd_USB_Delay))

            s_Temp.Close()
        Catch ex As Exception
            MsgBox("Unable to write to the File: " + Gs_XC6000_CFG_NAME)
        End Try
        ' String to Integer conversion through Val. Text that is not a number gives 0.
        Gi_XC6000_Comm_Port = CInt(Val(Gs_CFG_Target_CommPort))
        ' Reached even after a failed write.
        Update_Info = True
    End Function


    ''' <summary>
    ''' Leaves the form only when Update_Info accepts the input; otherwise the form stays open for
    ''' correction.
    ''' </summary>
    Private Sub Button_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Return.Click

        If bHelp_Flag Then
            Gs_Help = sScreenName + "Button_Return_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        If B_Delay(0) Then Exit Sub
        If Update_Info() Then
            ' Sets the flag only when the box is checked; an unchecked box leaves the earlier
            ' value unchanged.
            If CheckBox_OneTime_SKIP.Checked Then Gb_OneTime_Skip_Loading_From_Console = True
            Me.Dispose()
            Form1.Focus()
        End If
        Me.Focus()

    End Sub

    ''' <summary>
    ''' Sends command 156 built from the integer in TextBox_Test and the two alarm text boxes. Input
    ''' that is not an integer shows "Err!" in the box, and nothing is sent.
    ''' </summary>
    Private Sub Button_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Test.Click
        TextBox_Test.Text = Trim(TextBox_Test.Text)
        Dim Temp As Integer
        Try
            Temp = CInt(TextBox_Test.Text)
        Catch ex As Exception
            TextBox_Test.Text = "Err!"
            Exit Sub
        End Try
        Gi_Out_Command = 156
        Gs_OutData = FourCharStr(CStr(Temp)) + TwoCharStr(Trim(TextBox_Al_MAC.Text)) + ThreeCharStr(Trim(TextBox_Alarm_Modbus.Text))
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Monitor - Test Button")
    End Sub

    Private Sub Timer_SER_Inbound_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_SER_Inbound.Tick
        ' Stops at 0 because of the If, so the count never goes negative.
        If iSer_Timeout Then iSer_Timeout = iSer_Timeout - 1
    End Sub

    ''' <summary>
    ''' Draws two vertical bars, trap at x = 44 and probe at x = 76. Each has a light-gray
    ''' full-height track of 7 units at 12 pixels each, from y = 388 up to y = 304, a red fill for
    ''' the current level, and a black outline with eight tick marks.
    ''' </summary>
    Public Sub Plot_Heaters_Levels()
        Dim x1, xh, xc As Integer
        Dim y1, yc As Integer
        Dim ymax As Integer = 7
        Dim ychange As Integer
        Dim ystart, ysw As Integer
        Dim yscale As Integer = 12
        Dim Trap_Scaled As Integer
        Dim Probe_Scaled As Integer
        Dim span As Integer = 6

        xc = 44 ' center of Trap Bar (x-axis)
        ystart = 388 'bottom (y-axis)
        x1 = 76 ' center of Probe Bar (x-axis)
        ysw = ystart
        ' Overwritten by the two lines below.
        Trap_Scaled = 5
        Probe_Scaled = 6


        ' Division gives a Double, which is rounded when stored in an Integer; 3400 gives 3.4,
        ' which becomes 3, and 3500 gives 4.
        Trap_Scaled = Gi_Inbound(65) / 1000
        Probe_Scaled = Gi_Inbound(64) / 1000

        Dim Pen As New System.Drawing.Pen(Color.LightGray, span)  'Reset the line width and color
        Dim Red_Pen As New System.Drawing.Pen(Color.IndianRed, span)  'Reset the line width and color
        Dim Black_Pen As New System.Drawing.Pen(Color.Black, 1)  'Reset the line width and color
        Dim ypoint1, ypoint2, xpoint1, xpoint2 As Integer
        ' Draws straight onto the form surface, so anything drawn here is lost at the next repaint
        ' until the timer draws it again.
        Dim g As System.Drawing.Graphics = CreateGraphics()

        'Trap
        g.DrawLine(Pen, xc, ystart, xc, ystart - yscale * ymax)
        g.DrawLine(Red_Pen, xc, ystart, xc, ystart - yscale * Trap_Scaled)

        ' For the trap bar this gives x = 41 and x = 47, the outline edges 3 pixels each side of
        ' the centre.
        xpoint1 = xc - span / 2 : xpoint2 = xc + span / 2
        ypoint1 = ystart - yscale * ymax : ypoint2 = ystart
        g.DrawLine(Black_Pen, xpoint1, ypoint2, xpoint1, ypoint1)
        g.DrawLine(Black_Pen, xpoint2, ypoint2, xpoint2, ypoint1)
        Dim ii As Integer
        ' ii runs from 0 to 7 inclusive, giving eight ticks from y = 388 up to y = 304.
        For ii = 0 To ymax
            ypoint2 = ystart - ii * yscale
            g.DrawLine(Black_Pen, xpoint1, ypoint2, xpoint1 + span, ypoint2)
        Next 'each tick
        'Probe
        g.DrawLine(Pen, x1, ysw, x1, ysw - yscale * ymax)
        g.DrawLine(Red_Pen, x1, ysw, x1, ysw - yscale * Probe_Scaled)


        xpoint1 = x1 - span / 2 : xpoint2 = x1 + span / 2
        ypoint1 = ysw - yscale * ymax : ypoint2 = ysw
        g.DrawLine(Black_Pen, xpoint1, ypoint2, xpoint1, ypoint1)
        g.DrawLine(Black_Pen, xpoint2, ypoint2, xpoint2, ypoint1)

        For ii = 0 To ymax
            ypoint2 = ysw - ii * yscale
            g.DrawLine(Black_Pen, xpoint1, ypoint2, xpoint1 + span, ypoint2)
        Next 'each tick

        ' Disposes the Graphics and the three pens that were created for this drawing.
        g.Dispose()
        Pen.Dispose() : Red_Pen.Dispose() : Black_Pen.Dispose()

    End Sub

    Private Sub Button_Clear_Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_Data.Click
        ' Asks for two confirmations, then sends command 25 with a one-space payload. It tells the
        ' user to restart, then closes the port and ends the program.
        If MsgBox("WARNING: This will erase all data in all the memory slots.  Are you sure you want to continue?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        If MsgBox("LAST WARNING: If you click YES, all that data will be erased.  Are you REALLY sure that you want to continue?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Gi_Out_Command = 25
        Gs_OutData = " "
        SendBlock(Gi_Out_Command, Gs_OutData, True, "Maintenance/Button_Init_Config_Click")
        MsgBox("Please click OK to end the program.  Then wait about 10 seconds and the restart the program")
        moComm.Close()
        End
    End Sub

    Private Sub Button_Audit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Audit.Click
        ' The form object is created before the help check, so in help mode it is built but never
        ' shown.
        Dim Audit As New Audit
        If bHelp_Flag Then
            Gs_Help = sScreenName + "Button_Audit_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        Audit.StartPosition = FormStartPosition.CenterScreen
        Audit.Show()
        Audit.Focus()
        ' Disposes this form once the audit form is shown.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Saves settings, then forces a connection if none exists and waits for the clock-update flag.
    ''' It reads with arguments 0 and 40 once per configured try, averages the first-try error
    ''' counts and compares the average to the threshold. Whatever the result, the program ends
    ''' after the user closes the message.
    ''' </summary>
    Private Sub Button_Comm_Check_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Comm_Check.Click

        Dim i, count As Integer
        count = 0
        If bHelp_Flag Then
            Gs_Help = sScreenName + "Button_Comm_Check_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If

        ' The return value is ignored, so rejected settings do not stop the test.
        Update_Info()
        Dim Msg As Msg

        Dim sRead, SS As String
        If RadioButton_TCP.Checked Then
            Gs_Msg = "Testing the Quality of Communication with the console using TCP/IP: " + Trim(TextBox_IP.Text)
            SS = "Passed using TCP/IP"
        Else
            Gs_Msg = "Testing the Quality of Communication with the console using USB."
            SS = "Passed using USB"
        End If
        Gs_Msg2 = "<<< Please Wait >>>"
        Msg = New Msg
        Msg.StartPosition = FormStartPosition.CenterScreen

        Msg.Show()

        If Gi_Connection_State <> 1 Then
            Gb_Comm_Test = True
            Gi_Connection_State = 1
            bConnect = True
        End If

        ' Busy-waits with DoEvents until other code sets Gb_Clock_is_Updating; if that never
        ' happens, this handler never returns.
        Do While Gb_Clock_is_Updating = False
            Application.DoEvents()
        Loop

        Gi_First_Try_Error_Count = 0

        For i = 1 To Gi_Gi_COMM_TEST_TRIES
            sRead = Read_SDRAM_Sectors_Binary_(0, 40, "Config/Button_Comm_Check_Click: Unable to communicate with the XC-6000 Console")
            count = count + Gi_First_Try_Error_Count
        Next

        ' Averages the summed counts; CInt rounds, so 12 errors over 5 tries gives 2.4, which
        ' becomes 2.
        count = CInt(count / Gi_Gi_COMM_TEST_TRIES)

        ' These flags turn the open message into the final report with an OK button.
        Gb_Msg_OK_Flag = True : Gs_Msg2 = "The program must end now, but you can immediately re-lauch it."
        Gb_Comm_Test = False
        ' The test fails only when the average is strictly above the threshold; an average equal
        ' to it passes.
        If count > Gi_Gi_COMM_TEST_THRESHOLD Then Gs_Msg = "High error rate in the attempt to communicate with the console (" _
                 + CStr(count) + ")""" _
                 Else Gs_Msg = SS
        Do Until Gb_Msg_Closed
            Application.DoEvents()
        Loop
        End

    End Sub

    Private Sub Label_Connection_Method_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Connection_Method.Click
        Gs_Help = sScreenName + "Label_Connection_Method_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_IP_Address_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_IP_Address.Click
        Gs_Help = sScreenName + "Label_IP_Address_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Port_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Port.Click
        Gs_Help = sScreenName + "Label_Port_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' Toggles help mode. Entering it saves the Enabled and Visible state of ten buttons into slots
    ''' 0 to 9, then enables and shows all of them so any one can be clicked for help. Leaving it
    ''' restores the saved state. The slot order must match in the save and restore blocks.
    ''' </summary>
    Private Sub Button_Help_Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Help_Me.Click
        If bHelp_Flag Then
            bHelp_Flag = False
            Button_Help_Me.BackColor = Color.Honeydew
            Button_Help_Me.Text = "Help"
            Button_Stat.Enabled = mButton_Enable(0)
            Button_SetClock.Enabled = mButton_Enable(1)
            Button_Audit.Enabled = mButton_Enable(2)
            Button_Comm_Check.Enabled = mButton_Enable(3)
            Button_Reset.Enabled = mButton_Enable(4)
            Button_Reset_Clear_Run.Enabled = mButton_Enable(5)
            Button_Scan4Com_Ports.Enabled = mButton_Enable(6)
            Button_Monitor_Scr.Enabled = mButton_Enable(7)
            Button_Factory_Cal.Enabled = mButton_Enable(8)
            Button_Return.Enabled = mButton_Enable(9)
            Button_Stat.Visible = mButton_Visible(0)
            Button_SetClock.Visible = mButton_Visible(1)
            Button_Audit.Visible = mButton_Visible(2)
            Button_Comm_Check.Visible = mButton_Visible(3)
            Button_Reset.Visible = mButton_Visible(4)
            Button_Reset_Clear_Run.Visible = mButton_Visible(5)
            Button_Scan4Com_Ports.Visible = mButton_Visible(6)
            Button_Monitor_Scr.Visible = mButton_Visible(7)
            Button_Factory_Cal.Visible = mButton_Visible(8)
            Button_Return.Visible = mButton_Visible(9)
        Else
            bHelp_Flag = True
            Button_Help_Me.BackColor = Color.Orange
            Button_Help_Me.Text = "Exit Help"
            ' Entering help mode also publishes the help key for this button.
            Gs_Help = sScreenName + "Button_Help_Me_Click"
            Gb_Screen_Help = True

            mButton_Enable(0) = Button_Stat.Enabled
            mButton_Enable(1) = Button_SetClock.Enabled
            mButton_Enable(2) = Button_Audit.Enabled
            mButton_Enable(3) = Button_Comm_Check.Enabled
            mButton_Enable(4) = Button_Reset.Enabled
            mButton_Enable(5) = Button_Reset_Clear_Run.Enabled
            mButton_Enable(6) = Button_Scan4Com_Ports.Enabled
            mButton_Enable(7) = Button_Monitor_Scr.Enabled
            mButton_Enable(8) = Button_Factory_Cal.Enabled
            mButton_Enable(9) = Button_Return.Enabled

            mButton_Visible(0) = Button_Stat.Visible
            mButton_Visible(1) = Button_SetClock.Visible
            mButton_Visible(2) = Button_Audit.Visible
            mButton_Visible(3) = Button_Comm_Check.Visible
            mButton_Visible(4) = Button_Reset.Visible
            mButton_Visible(5) = Button_Reset_Clear_Run.Visible
            mButton_Visible(6) = Button_Scan4Com_Ports.Visible
            mButton_Visible(7) = Button_Monitor_Scr.Visible
            mButton_Visible(8) = Button_Factory_Cal.Visible
            mButton_Visible(9) = Button_Return.Visible


            Button_Stat.Enabled = True
            Button_SetClock.Enabled = True
            Button_Audit.Enabled = True
            Button_Comm_Check.Enabled = True
            Button_Reset.Enabled = True
            Button_Reset_Clear_Run.Enabled = True
            Button_Scan4Com_Ports.Enabled = True
            Button_Monitor_Scr.Enabled = True
            Button_Factory_Cal.Enabled = True
            Button_Return.Enabled = True

            Button_Stat.Visible = True
            Button_SetClock.Visible = True
            Button_Audit.Visible = True
            Button_Comm_Check.Visible = True
            Button_Reset.Visible = True
            Button_Reset_Clear_Run.Visible = True
            Button_Scan4Com_Ports.Visible = True
            Button_Monitor_Scr.Visible = True
            Button_Factory_Cal.Visible = True
            Button_Return.Visible = True

        End If


    End Sub

    Private Sub Button_Scan4Com_Ports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Scan4Com_Ports.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName + "Button_Scan4Com_Ports_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        ' The same scan that runs at load; found ports are listed again from slot 1.
        Scan_Ports()
    End Sub


    Private Sub Label_Units_n_Formats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Units_n_Formats.Click
        Gs_Help = sScreenName + "Label_Units_n_Formats_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Trap_Probe_Heater_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Trap_Probe_Heater.Click
        Gs_Help = sScreenName + "Label_Trap_Probe_Heater_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Heater_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Heater.Click
        ' Uses the same help key as Label_Trap_Probe_Heater_Click, so both labels open the same
        ' help text.
        Gs_Help = sScreenName + "Label_Trap_Probe_Heater_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Password_Protection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Password_Protection.Click
        Gs_Help = sScreenName + "Label_Password_Protection_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Status_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Status.Click
        Gs_Help = sScreenName + "Label_Status_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Enable_Pro_Numbering_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Enable_Pro_Numbering.Click
        Gs_Help = sScreenName + "Label_Enable_Pro_Numbering_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Onetime_Skip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Onetime_Skip.Click
        Gs_Help = sScreenName + "Label_Onetime_Skip_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Button_Check_Data_File_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Check_Data_File.Click
        Dim result As String

        Dim dialog_result As DialogResult

        ' Lets the user pick only .txt or .csv files.
        dlgOpenFile.Filter = "File Extension: (*.txt;*.csv)|*.txt;*.csv"
        dialog_result = dlgOpenFile.ShowDialog()
        If (dialog_result = Windows.Forms.DialogResult.OK) Then

            System.Threading.Thread.Sleep(500)
            ' Passes the chosen path to the validator and shows whatever text it returns.
            result = Data_File_Validations.File_Validation_Result(dlgOpenFile.FileName)

            MsgBox("Check Data File Result: " + result)
        End If


    End Sub

    ''' <summary>
    ''' Switches Gi_Console_Type between 1 and 2 and relabels the button with the mode it would
    ''' switch to next. Going to type 1, it shows the IP, port and method controls first, because
    ''' Init does not show them for that type. Init then redoes the layout.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_XC600_Mode.Click

        If Button_XC600_Mode.Text = "XC6000 Mode" Then
            Button_XC600_Mode.Text = "XC-30B Mode"
            Gi_Console_Type = 1
            Label_Ver_Modbus.Visible = True
            Panel_Conn_Method.Visible = True
            Label_IP_Address.Visible = True
            TextBox_IP.Visible = True
            Label_Port.Visible = True
            TextBox_Port.Visible = True
        Else : Button_XC600_Mode.Text = "XC6000 Mode" : Gi_Console_Type = 2
        End If

        Init()


    End Sub
End Class
