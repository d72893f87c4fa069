''' <summary>
''' Drives a firmware upload to a target device from a Windows form, over either TCP/IP or a USB
''' serial port, through the shared moComm link and global settings. DL_Load fills the file name and
''' connection fields from saved files. Timer_100ms_Tick refreshes the UI and advances
''' Gl_100ms_Counter, the tick count that every wait loop here measures time against.
''' Button_Firmware_Upload_Click runs the whole sequence: connect at 460800 baud, repeat a command
''' until the device answers with "&gt;m", reconnect at 115200, hand the file to Upload_FW, send
''' resets, and for TCP restore 460800 through XPort_Set_BAUD. While a sequence owns the link,
''' Gb_Uploading stops the timer from draining inbound data.
''' </summary>
Public Class DL
    Inherits System.Windows.Forms.Form
    Private stream_writer As System.IO.StreamWriter
    Public Gs_TCP_Inbound As String = ""
    ''' <summary>
    ''' True for the whole of Button_Firmware_Upload_Click, whereas Gb_Uploading is also cleared by
    ''' Upload_FW partway through; the timer uses this flag to keep Button_Set_460K disabled until
    ''' the sequence ends or fails.
    ''' </summary>
    Public b_Uploading_Flag As Boolean = False
    Public Const sTAB = vbTab

    Private Sub DL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sTemp As String
        Dim stream_reader_DEFAULT As System.IO.StreamReader
        ' Gs_Hex_File is shown first; when the default file exists, its first line replaces only
        ' the text box, not Gs_Hex_File.
        TextBox_File_Name.Text = Gs_Hex_File

        If Is_File_Exist(Gs_XC6000_DL_DEFAULT) = True Then
            stream_reader_DEFAULT = New System.IO.StreamReader(Gs_XC6000_DL_DEFAULT)
            TextBox_File_Name.Text = stream_reader_DEFAULT.ReadLine()
            stream_reader_DEFAULT.Dispose()
        End If

        ' The config file is read as four lines in fixed order: connection mode, TCP address, TCP
        ' port, USB port. Any mode value other than TCP selects USB.
        If Is_File_Exist(Gs_XC6000_CFG_NAME) = True Then
            Dim stream_reader As System.IO.StreamReader = Nothing
            Try
                stream_reader = New System.IO.StreamReader(Gs_XC6000_CFG_NAME)
                sTemp = Extract_CFG_Value_From_Line(stream_reader.ReadLine())
                If sTemp = "TCP" Then
                    RadioButton_TCP_IP.Checked = True
                Else
                    RadioButton_USB.Checked = True
                End If
                TextBox_TCP_Address.Text = Extract_CFG_Value_From_Line(stream_reader.ReadLine())
                TextBox_TCP_Port.Text = Extract_CFG_Value_From_Line(stream_reader.ReadLine())
                TextBox_USB_Port.Text = Extract_CFG_Value_From_Line(stream_reader.ReadLine())
            Catch ex As Exception
                ' Any exception while reading resets the three connection fields to built-in
                ' values and keeps the radio button choice already made; when the config file is
                ' missing, neither happens and the fields keep their designer values.
                Default_Values()
            Finally
                If stream_reader IsNot Nothing Then stream_reader.Dispose()
            End Try
        Else
        End If


    End Sub

    ''' <summary>
    ''' Fallback connection fields, used by DL_Load when the config file cannot be read.
    ''' </summary>
    Sub Default_Values()
        TextBox_USB_Port.Text = "0"
        TextBox_TCP_Address.Text = "192.168.1.2"
        TextBox_TCP_Port.Text = "81"
    End Sub

    ''' <summary>
    ''' Besides refreshing the UI, this handler advances Gl_100ms_Counter, so every wait loop in
    ''' this class finishes only while this timer keeps firing and DoEvents lets its ticks through.
    ''' </summary>
    Private Sub Timer_100ms_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_100ms.Tick

        ' While an upload runs, Panel_Defaults keeps whatever state it had, so the override
        ' checkbox cannot unlock it mid-sequence.
        If Gb_Uploading = False Then
            If CheckBox_Override_Defaults.Checked = True Then
                Panel_Defaults.Enabled = True
            Else
                Panel_Defaults.Enabled = False

            End If
        End If

        'RadioButton_Set_Changed
        If RadioButton_TCP_IP.Checked = True Then
            ' bTCP_Connection is re-derived from the radio button on every tick, and Connect and
            ' the upload and reset sequences branch on it.
            bTCP_Connection = True
        Else
            bTCP_Connection = False
            Button_Set_460K.Enabled = False
        End If

        ' Button_Set_460K is usable only in TCP mode and only while no upload sequence is running.
        If b_Uploading_Flag = True Then
            Button_Set_460K.Enabled = False
        Else
            If RadioButton_TCP_IP.Checked = True Then
                Button_Set_460K.Enabled = True
            Else
                Button_Set_460K.Enabled = False
            End If
        End If

        ' Copied only when non-empty; the upload handler clears it after Upload_FW so that later
        ' progress texts are not overwritten here.
        If Gs_Firmware_Upload_Status <> "" Then
            Label_Progress.Text = Gs_Firmware_Upload_Status
        End If

        Dim sResults As String
        ' Inbound data is consumed here only when no upload is in progress, which leaves replies
        ' for the handshake loops to read. A chunk containing a line feed replaces the RX text,
        ' and any other chunk is appended.
        If Not Gb_Uploading Then
            sResults = moComm.GetInbound()
            If InStr(sResults, vbLf) > 0 Then
                TextBox_RX.Text = sResults
            Else
                TextBox_RX.Text += sResults
            End If
        End If
        Gl_100ms_Counter = Gl_100ms_Counter + 1


    End Sub

    ''' <summary>
    ''' Runs the full upload on the UI thread and keeps the form responsive by pumping DoEvents
    ''' inside each wait. Each wait adds a tick count to Gl_100ms_Counter; for example, +20 is
    ''' twenty ticks, two seconds at a 100 ms interval.
    ''' </summary>
    Private Sub Button_Firmware_Upload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Firmware_Upload.Click
        Dim Start_Time As Long
        Dim End_Time As Long
        Dim sResults As String
        Label_Uploading_Firmware.Visible = True
        b_Uploading_Flag = True


        ' Settings are copied to globals before connecting; CInt throws if the USB port box holds
        ' non-numeric text.
        Gi_USB_Port = CInt(TextBox_USB_Port.Text)
        Gs_CFG_Target_IP = TextBox_TCP_Address.Text
        Gs_CFG_Target_Port = TextBox_TCP_Port.Text


        Label_Progress_.Visible = True
        Label_Progress.Visible = True

        Button_Select_File.Enabled = False
        Button_Firmware_Upload.Enabled = False
        TextBox_File_Name.Enabled = False

        CheckBox_Override_Defaults.Enabled = False
        ' Set before any connection so the timer stops reading the inbound data that the handshake
        ' below needs.
        Gb_Uploading = True

        Label_Progress.Text = "Init...."
        Refresh()
        System.Windows.Forms.Application.DoEvents()
        ' TCP first sets 460800 through Set_XPORT_460K, then calls Connect twice with a 20-tick
        ' pause between. The second connection must deliver some inbound data within 20 ticks, or
        ' the sequence is abandoned and the controls are re-enabled.
        If bTCP_Connection = True Then

            Set_XPORT_460K()
            Connect("Connect")
            Refresh()
            System.Windows.Forms.Application.DoEvents()
            Start_Time = Gl_100ms_Counter + 20
            While (Start_Time > Gl_100ms_Counter)
                System.Windows.Forms.Application.DoEvents()
            End While
            Refresh()
            System.Windows.Forms.Application.DoEvents()
            Connect("Connect")
            sResults = ""
            Start_Time = Gl_100ms_Counter + 20
            While (Start_Time > Gl_100ms_Counter)
                System.Windows.Forms.Application.DoEvents()
                sResults = moComm.GetInbound()
                If sResults <> "" Then
                    Exit While
                End If
            End While
            If sResults = "" Then
                MsgBox("ERROR: Unable to connect (1)")
                Gb_Uploading = False
                Button_Select_File.Enabled = True
                Button_Firmware_Upload.Enabled = True
                TextBox_File_Name.Enabled = True
                CheckBox_Override_Defaults.Enabled = True
                b_Uploading_Flag = False
                Exit Sub
            End If
        Else
            ' USB opens at 460800 through Connect, which returns the result of moComm.Init; this
            ' branch stops with an error when that result is True.
            Gi_USB_BAUD = 460800
            If Connect("Connect") = True Then

                MsgBox("ERROR: Unable to connect using COM: " + TextBox_USB_Port.Text)
                Button_Select_File.Enabled = True
                Button_Firmware_Upload.Enabled = True
                TextBox_File_Name.Enabled = True
                CheckBox_Override_Defaults.Enabled = True
                Gb_Uploading = False
                Label_Progress_.Visible = False
                Label_Progress.Visible = False

                Exit Sub


            End If
        End If

        Label_Progress.Text = "Sending >>>>>AA1Cmd3"
        Refresh()
        System.Windows.Forms.Application.DoEvents()
        sResults = moComm.GetInbound()

        ' Handshake time budget is 20 ticks for TCP and 10 for USB. Each pass sends the command
        ' and then collects for 5 ticks, so TCP allows about four sends and USB about two.
        If bTCP_Connection = True Then
            Start_Time = Gl_100ms_Counter + 20
            Label_Progress.Text = Label_Progress.Text + " TCP/IP"
        Else
            Start_Time = Gl_100ms_Counter + 10

        End If

        ' Repeats until the collected text contains ">m" or the budget is spent, and the sequence
        ' continues in either case. Clearing the buffer past 1024 characters keeps it bounded
        ' across repeated sends.
        While (InStr(sResults, ">m") = 0) And (Start_Time > Gl_100ms_Counter)

            If Len(sResults) > 1024 Then
                sResults = ""
            End If
            moComm.TCP_Send_Cmd(">>>>>AA1Cmd3")
            End_Time = Gl_100ms_Counter + 5
            While (End_Time > Gl_100ms_Counter)
                System.Windows.Forms.Application.DoEvents()
                sResults = sResults + moComm.GetInbound()

            End While

        End While
        ' The link is rebuilt at 115200 for the upload. TCP disconnects, reconfigures through
        ' XPort_Set_BAUD, waits 50 ticks, then reconnects and allows up to 100 ticks for any
        ' inbound data before giving up.
        If bTCP_Connection = True Then
            Label_Progress.Text = "Disconnecting 1"
            Refresh()
            System.Windows.Forms.Application.DoEvents()
            Connect("Dis-Connect")
            Refresh()
            System.Windows.Forms.Application.DoEvents()

            Label_Progress.Text = "Set XPORT 115200"
            Refresh()
            System.Windows.Forms.Application.DoEvents()
            XPort_Set_BAUD(115200)
            Refresh()
            System.Windows.Forms.Application.DoEvents()

            Label_Progress.Text = "5-Second Wait."
            Refresh()
            System.Windows.Forms.Application.DoEvents()
            Start_Time = Gl_100ms_Counter + 50
            While (Start_Time > Gl_100ms_Counter)
                System.Windows.Forms.Application.DoEvents()
            End While

            Label_Progress.Text = "Re-Connecting"
            Refresh()
            System.Windows.Forms.Application.DoEvents()

            ' Connect re-reads port and address from the text boxes, which matters because
            ' XPort_Set_BAUD left Gs_CFG_Target_Port at 9999.
            Connect("Connect")
            sResults = ""
            Start_Time = Gl_100ms_Counter + 100
            While (Start_Time > Gl_100ms_Counter)
                System.Windows.Forms.Application.DoEvents()
                sResults = moComm.GetInbound()
                If sResults <> "" Then
                    Exit While
                End If
            End While
            If sResults = "" Then
                MsgBox("ERROR: Unable to connect (1)")
                Gb_Uploading = False
                Button_Select_File.Enabled = True
                Button_Firmware_Upload.Enabled = True
                TextBox_File_Name.Enabled = True
                CheckBox_Override_Defaults.Enabled = True
                b_Uploading_Flag = False
                Exit Sub
            End If
        Else
            ' Both strings passed to Connect below differ from "Connect", so each reaches the
            ' disconnect branch. The 50-tick wait drains inbound data before the link reopens at
            ' 115200.
            Label_Progress.Text = "Disconnecting 1 (USB)"
            Refresh()
            System.Windows.Forms.Application.DoEvents()

            Connect("Dis-Connect")
            Refresh()
            System.Windows.Forms.Application.DoEvents()
            Connect("Disconnect")

            Start_Time = Gl_100ms_Counter + 50
            While (Start_Time > Gl_100ms_Counter)
                System.Windows.Forms.Application.DoEvents()
                sResults = moComm.GetInbound()
            End While
            Label_Progress.Text = "Re-Connecting #2"
            Refresh()
            System.Windows.Forms.Application.DoEvents()

            Gi_USB_BAUD = 115200
            Connect("Connect")


        End If

        Label_Progress.Text = "Uploading"
        Refresh()
        System.Windows.Forms.Application.DoEvents()

        ' Upload_FW clears Gb_Uploading when it returns, so from here on the timer may again read
        ' inbound data.
        Upload_FW(">AA1Cmd3")
        Gs_Firmware_Upload_Status = ""

        Start_Time = Gl_100ms_Counter + 1
        While (Start_Time > Gl_100ms_Counter)
            System.Windows.Forms.Application.DoEvents()
            sResults = moComm.GetInbound()
        End While

        ' Console_Reset is sent twice, each time followed by a tick wait; inbound text read during
        ' the waits is overwritten and not used.
        Console_Reset(">AA1Cmd4")

        Start_Time = Gl_100ms_Counter + 1
        While (Start_Time > Gl_100ms_Counter)
            System.Windows.Forms.Application.DoEvents()
            sResults = moComm.GetInbound()
        End While

        Console_Reset(">AA1Cmd4")
        Start_Time = Gl_100ms_Counter + 20
        While (Start_Time > Gl_100ms_Counter)
            System.Windows.Forms.Application.DoEvents()
            sResults = moComm.GetInbound()
        End While
        ' For TCP, the baud goes back to 460800 after a 20-tick pause, matching what
        ' Set_XPORT_460K set before the upload.
        If bTCP_Connection = True Then
            Label_Progress.Text = "Disconnecting 2"
            Refresh()
            System.Windows.Forms.Application.DoEvents()

            Connect("Dis-Connect")
            Refresh()
            System.Windows.Forms.Application.DoEvents()

            Label_Progress.Text = "2-Second Wait."
            Refresh()
            System.Windows.Forms.Application.DoEvents()

            Start_Time = Gl_100ms_Counter + 20
            While (Start_Time > Gl_100ms_Counter)
                System.Windows.Forms.Application.DoEvents()

            End While


            Label_Progress.Text = "Set XPORT 460800"
            Refresh()
            System.Windows.Forms.Application.DoEvents()
            XPort_Set_BAUD(460800)
            Refresh()
            System.Windows.Forms.Application.DoEvents()
        End If


        Gb_Uploading = False

        Label_Progress.Text = "D O N E !"
        b_Uploading_Flag = False

        Label_Progress.ForeColor = Color.White
        Label_Progress.BackColor = Color.Green
        Label_Uploading_Firmware.Visible = False
    End Sub

    ''' <summary>
    ''' Sends a short prefix, then blocks the UI thread for 100 ms with Thread.Sleep, during which
    ''' no ticks or repaints are processed. It then runs Firmware_Upload.Upload_Firmware on
    ''' Gs_Hex_File with the given reset string. The path comes from Gs_Hex_File, which
    ''' Button_Select_File_Click sets, not from the text box.
    ''' </summary>
    Sub Upload_FW(ByVal sReset_String As String)

        moComm.Send_Cmd_Quick(">>>>>")
        Refresh()


        System.Threading.Thread.Sleep(100)


        Refresh()
        Gb_Uploading = True
        Label_Uploading_Firmware.Visible = True
        Dim F As New Firmware_Upload
        F.Upload_Firmware(Gs_Hex_File, sReset_String)
        Gb_Uploading = False

    End Sub

    ''' <summary>
    ''' Only the exact string "Connect" opens a link; any other value, including "Dis-Connect" and
    ''' "Disconnect", closes it. The return value carries the moComm.Init result in the USB connect
    ''' case only; every other path falls through and returns False, the Boolean default.
    ''' </summary>
    Function Connect(ByVal sWhat2Do As String) As Boolean

        If sWhat2Do = "Connect" Then

            ' TCP settings are re-read from the text boxes on each connect, replacing any earlier
            ' global values.
            If bTCP_Connection = True Then
                Gs_CFG_Target_Port = Trim(TextBox_TCP_Port.Text)
                Gs_CFG_Target_IP = Trim(TextBox_TCP_Address.Text)
                moComm.TCP_Start()
            Else
                Return moComm.Init(Gi_USB_Port, Gi_USB_BAUD)
            End If

            ' MAJOR HACK - the start should change the flag
            Gb_TCP_Connected = True
        Else
            If bTCP_Connection = True Then

                ' Connection flags are reset before the socket is torn down. Exceptions from
                ' disposing and from closing are each caught, so both steps are attempted.
                Gi_Got_Inbound = 0
                Gb_Not_Connected = True
                Gb_TCP_Connected = False
                Try
                    moComm.SocketDispost()
                Catch ex As Exception
                End Try
                Try
                    moComm.Close()
                Catch ex As Exception
                End Try
            Else
                ' USB disconnect closes moRS232, not moComm; an exception only sets a local
                ' string.
                Try
                    moRS232.Close()
                Catch ex As Exception
                    Dim sTemp As String
                    sTemp = "error"
                End Try
            End If
        End If

    End Function

    ''' <summary>
    ''' Closes both links, ignoring errors, disposes the form, and then End terminates the whole
    ''' application.
    ''' </summary>
    Private Sub Button_End_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_End.Click

        Try
            moComm.Close()
        Catch ex As Exception

        End Try
        Try
            moRS232.Close()
        Catch ex As Exception

        End Try
        Dispose()
        End

    End Sub

    ''' <summary>
    ''' Five ticks of Gl_100ms_Counter while pumping messages; because the call can land mid-tick,
    ''' that is between four and five timer intervals.
    ''' </summary>
    Sub Wait_500ms()
        Dim iLastCount As Long
        iLastCount = Gl_100ms_Counter + 5
        While (iLastCount > Gl_100ms_Counter)
            System.Windows.Forms.Application.DoEvents()
        End While
    End Sub

    ''' <summary>
    ''' Ends at the next tick, so the delay ranges from almost nothing up to one full timer
    ''' interval.
    ''' </summary>
    Sub Wait_100ms()
        Dim iLastCount As Long
        iLastCount = Gl_100ms_Counter + 1
        While (iLastCount > Gl_100ms_Counter)
            System.Windows.Forms.Application.DoEvents()
        End While
    End Sub

    ''' <summary>
    ''' Reconfigures the baud over a separate TCP session on port 9999 at the text-box address.
    ''' After a one-second wait, it sends a blank line, then "1", then the baud number, each
    ''' followed by sNEWLINE and a one-tick pause. It leaves Gs_CFG_Target_Port at 9999, so later
    ''' connections go through Connect, which restores the port from the text box.
    ''' </summary>
    Sub XPort_Set_BAUD(ByVal iBAUD As Integer)


        Gs_CFG_Target_Port = "9999"
        Gs_CFG_Target_IP = Trim(TextBox_TCP_Address.Text)

        moComm.TCP_Start()
        Wait_500ms()
        Wait_500ms()

        moComm.TCP_Send_Cmd(sNEWLINE)
        Wait_100ms()
        moComm.TCP_Send_Cmd("1" + sNEWLINE)
        Wait_100ms()
        moComm.TCP_Send_Cmd(CStr(iBAUD) + sNEWLINE)
        Wait_100ms()

        ' Twenty-five blank lines, one per tick, take about 2.5 seconds at a 100 ms interval.
        For i As Integer = 1 To 25
            moComm.TCP_Send_Cmd(sNEWLINE)
            Wait_100ms()
        Next
        'Move Out of Config Mode
        moComm.TCP_Send_Cmd("9" + sNEWLINE)
        Wait_100ms()
        moComm.Close()
        moComm.SocketDispost()

    End Sub

    ''' <summary>
    ''' Keeps Gs_Hex_File, the path Upload_FW actually uses, in step with the text box.
    ''' </summary>
    Private Sub Button_Select_File_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Select_File.Click

        If dlgOpenFile.ShowDialog() = Windows.Forms.DialogResult.OK Then

            TextBox_File_Name.Text = dlgOpenFile.FileName
            Gs_Hex_File = TextBox_File_Name.Text
        End If

    End Sub

    Private Sub Button_Set_460K_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Set_460K.Click
        Set_XPORT_460K()
        Label_Progress.Text = "Done!"

    End Sub
    ''' <summary>
    ''' Shared by the Set 460K button and the TCP branch of the upload; it sets the baud through
    ''' XPort_Set_BAUD and then waits 20 ticks.
    ''' </summary>
    Sub Set_XPORT_460K()
        Dim iLastCount As Long
        Label_Progress_.Visible = True
        Label_Progress.Visible = True

        Label_Progress.Text = "Set XPORT 460800"
        Refresh()
        System.Windows.Forms.Application.DoEvents()
        XPort_Set_BAUD(460800)
        Refresh()
        System.Windows.Forms.Application.DoEvents()

        Label_Progress.Text = "5 Seconds Wait."
        Refresh()
        System.Windows.Forms.Application.DoEvents()
        iLastCount = Gl_100ms_Counter + 20
        While (iLastCount > Gl_100ms_Counter)
            System.Windows.Forms.Application.DoEvents()
        End While


    End Sub

    Private Sub Label_Progress__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Progress_.Click

    End Sub

    ''' <summary>
    ''' Follows the same connect and handshake pattern as the upload handler, but sends
    ''' "&gt;&gt;&gt;&gt;&gt;AA1Cmd4" until "&gt;m" arrives or the budget ends, then disconnects
    ''' without uploading.
    ''' </summary>
    Private Sub Reset()
        Dim Start_Time As Long
        Dim sResults As String
        Label_Uploading_Firmware.Visible = True

        Gi_USB_Port = CInt(TextBox_USB_Port.Text)
        Gs_CFG_Target_IP = TextBox_TCP_Address.Text
        Gs_CFG_Target_Port = TextBox_TCP_Port.Text


        Label_Progress_.Visible = True
        Label_Progress.Visible = True

        Button_Select_File.Enabled = False
        Button_Firmware_Upload.Enabled = False
        TextBox_File_Name.Enabled = False
        Button_End.Visible = False
        CheckBox_Override_Defaults.Enabled = False
        Gb_Uploading = True

        Label_Progress.Text = "Init...."
        Refresh()
        System.Windows.Forms.Application.DoEvents()
        If bTCP_Connection = True Then
            Label_Progress.Text = "Connecting...."
            Refresh()
            System.Windows.Forms.Application.DoEvents()
            Connect("Connect")
            sResults = ""
            Start_Time = Gl_100ms_Counter + 20
            While (Start_Time > Gl_100ms_Counter)
                System.Windows.Forms.Application.DoEvents()
                sResults = moComm.GetInbound()
                If sResults <> "" Then
                    Exit While
                End If
            End While
            If sResults = "" Then
                MsgBox("ERROR: Unable to connect (1)")
                Gb_Uploading = False
                Exit Sub
            End If

        Else
            Gi_USB_BAUD = 460800
            Connect("Connect")
        End If


        Label_Progress.Text = "Sending >>>>>AA1Cmd1"
        Refresh()
        System.Windows.Forms.Application.DoEvents()

        sResults = moComm.GetInbound()

        If bTCP_Connection = True Then
            Start_Time = Gl_100ms_Counter + 20
            Label_Progress.Text = Label_Progress.Text + " TCP/IP"
        Else
            Start_Time = Gl_100ms_Counter + 10

        End If


        ' Same budget as the upload handshake: 20 ticks for TCP or 10 for USB, in 5-tick
        ' collection passes.
        While (InStr(sResults, ">m") = 0) And (Start_Time > Gl_100ms_Counter)

            If Len(sResults) > 1024 Then
                sResults = ""
            End If
            moComm.TCP_Send_Cmd(">>>>>AA1Cmd4")
            Dim End_Time As Long
            End_Time = Gl_100ms_Counter + 5
            While (End_Time > Gl_100ms_Counter)
                System.Windows.Forms.Application.DoEvents()
                sResults = sResults + moComm.GetInbound()

            End While

        End While

        ' Closes whichever link bTCP_Connection selects.
        Connect("Dis-Connect")



        Label_Progress.Text = "RESET - Done!"
        Button_End.Visible = True

    End Sub

End Class
