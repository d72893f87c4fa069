' Sends commands to a controller and collects its replies, over either a serial port handled by
' Form1 or a TCP socket, depending on _Public.bTCP_Connection. Most request methods fill one row
' of the shared Gs_Message_Queue array. They then pump the UI message loop until that row's
' payload column is emptied, and some also wait until a reply or confirmation global is set, while
' counting down a timeout once per change of Now.Second. On the TCP path the connect runs on a
' background thread, where a chain of async reads appends received text to Gs_TCP_Inbound under
' oInboundLock and GetInbound drains it. Every wait loop checks Gb_End and ends the program when
' it is set.
Imports System.Text
Imports System.Net.Sockets
Imports System.Threading
Imports System.IO 

Public Class Comm
    Private bConnect As Boolean = False
    Private readCallBack As AsyncCallback
    Private tcpClient As TcpClient
    Private networkStream As NetworkStream
    Private streamReader As StreamReader
    Private streamWriter As StreamWriter
    ''' <summary>
    ''' Receive buffer for the async read chain, holding 65535 bytes; the first read asks for up to
    ''' 65534 bytes and each later read for up to 2048.
    ''' </summary>
    Private bytDataRead(65534) As Byte
    ''' <summary>
    ''' Shared, so one lock serves every Comm instance; it guards Gs_TCP_Inbound, which the socket
    ''' callback thread appends to while GetInbound and CPU_Read_RAM_Sec clear it.
    ''' </summary>
    Private Shared ReadOnly oInboundLock As New Object()

    Public Sub Write(ByVal sTemp As String)
        ' Static local, kept per Comm instance across calls; it counts TCP sends so that every
        ' tenth one yields briefly.
        Static iTick As Integer = 0
        If _Public.bTCP_Connection Then
            TCP_Send_Cmd(sTemp)
            iTick += 1
            ' After ten sends, sleep 1 ms and pump UI messages so a burst of writes does not
            ' freeze the form. Example: sends 1 to 9 only count, and send 10 yields and resets the
            ' counter.
            If iTick = 10 Then
                Thread.Sleep(1)
                Application.DoEvents()
                iTick = 0
            End If
        Else
            Form1.Write_COMM(sTemp)
        End If
    End Sub
    Public Function GetInbound() As String
        Dim sTemp As String = ""

        If _Public.bTCP_Connection = True Then
            ' Reading and clearing happen under one lock, so text that SocketIncomingMsg appends
            ' between the read and the clear cannot be lost.
            SyncLock oInboundLock
                If _Public.Gs_TCP_Inbound <> "" Then
                    sTemp = _Public.Gs_TCP_Inbound
                    _Public.Gs_TCP_Inbound = ""
                End If
            End SyncLock

            ' Empty when nothing has arrived since the last call.
            Return sTemp
        Else
            Return Form1.Read_COMM()
        End If
    End Function
    ''' <summary>
    ''' Errors from opening the serial port are swallowed. bUSB_Connected tells whether the open
    ''' worked.
    ''' </summary>
    Public Sub Init(ByVal Gi_XC6000_Comm_Port As Integer, ByVal Gl_BAUD As Long)
        ' The TCP branch only starts the background connect and returns before the socket is up,
        ' so bTCP_Connected stays False until TCP_Start finishes.
        If _Public.bTCP_Connection Then
            TCP_Init()
        Else
            Try
                Form1.Open_COMM(Gi_XC6000_Comm_Port, CInt(Gl_BAUD))
                _Public.bUSB_Connected = True
            Catch exp As Exception
                _Public.bUSB_Connected = False
            End Try
            ' Reading once and discarding the result flushes whatever the serial side had
            ' buffered, so later reads start from fresh data.
            _Public.Gs_Inbound = Form1.Read_COMM()
            _Public.Gs_Inbound = ""
        End If
    End Sub
    Public Sub Close()
        ' The transport that gets closed depends on the current bTCP_Connection, so that flag must
        ' not change between Init and Close.
        If _Public.bTCP_Connection Then
            SocketDispost()
        Else
            Form1.Close_COMM()
        End If

    End Sub
    ''' <summary>
    ''' Sends the value scaled by 10000, rounded to a whole number, zero-padded to eight digits and
    ''' followed by a space, under command code 49. It then blocks until the queue row is served;
    ''' there is no timeout, and only Gb_End ends the wait.
    ''' </summary>
    Public Sub Send_DGM_A_Start(ByVal dSend As Double)
        Dim i As Integer
        Dim dTemp As Double
        Dim sTemp As String

        i = Gi_Q_DGM_A_START
        dTemp = dSend * 10000

        ' CLng rounds to the nearest integer, with ties to even. Example: 1.2345 becomes 12345 and
        ' is padded to "00012345 ".
        sTemp = CStr(CLng(dTemp))
        Do While Len(sTemp) < 8
            sTemp = "0" & sTemp
        Loop
        sTemp = sTemp & " "
        ' Column 0 is set to 1, column 1 holds the command code, column 3 a flag and column 2 the
        ' payload. Column 2 is filled last because a non-empty column 2 is what every wait loop
        ' here treats as pending.
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 49
        Gs_Message_Queue(i, 3) = True
        Gs_Message_Queue(i, 2) = sTemp
        ' The only sign of completion is column 2 being emptied; DoEvents keeps the UI and its
        ' handlers running during the wait.
        Do While Gs_Message_Queue(i, 2) <> ""
            Application.DoEvents()
            If Gb_End Then End
        Loop
    End Sub
    ''' <summary>
    ''' Same encoding and unbounded wait as Send_DGM_A_Start, but with command code 50 and its own
    ''' queue row.
    ''' </summary>
    Public Sub Send_DGM_B_Start(ByVal dSend As Double)
        Dim i As Integer
        Dim dTemp As Double
        Dim sTemp As String

        i = Gi_Q_DGM_B_START
        dTemp = dSend * 10000

        sTemp = CStr(CLng(dTemp))
        Do While Len(sTemp) < 8
            sTemp = "0" & sTemp
        Loop
        sTemp = sTemp & " "
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 50
        Gs_Message_Queue(i, 3) = True
        Gs_Message_Queue(i, 2) = sTemp
        Do While Gs_Message_Queue(i, 2) <> ""
            Application.DoEvents()
            If Gb_End Then End
        Loop
    End Sub
    Public Sub Send_Disable_Active_Alarms(ByVal sTemp As String)
        Dim i As Integer

        i = Gi_Q_DIS_ACT_ALRMS
        ' Pads on the right with spaces to at least eight characters; longer text is sent
        ' unchanged. Example: "AB" becomes "AB      ".
        Do While Len(sTemp) < 8
            sTemp = sTemp & " "
        Loop
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 53
        Gs_Message_Queue(i, 3) = True
        Gs_Message_Queue(i, 2) = sTemp
        Do While Gs_Message_Queue(i, 2) <> ""
            Application.DoEvents()
            If Gb_End Then End
        Loop
    End Sub
    Public Sub Manually_Set_Vales(ByVal iValue As Integer)
        Dim i As Integer

        i = Gi_Q_MANUALLY_SET_VALS
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 41
        Gs_Message_Queue(i, 3) = False
        ' Unlike the other senders, the payload here is the raw integer and column 3 is False.
        Gs_Message_Queue(i, 2) = iValue
        Do While Gs_Message_Queue(i, 2) <> ""
            Application.DoEvents()
            If Gb_End Then End
        Loop
    End Sub
    Public Sub Heater_Change_State()
        Dim i As Integer

        i = Gi_Q_M_HEATER_CHANGE
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 43
        Gs_Message_Queue(i, 3) = True
        Gs_Message_Queue(i, 2) = "Heater"
        Do While Gs_Message_Queue(i, 2) <> ""
            Application.DoEvents()
            If Gb_End Then End
        Loop

    End Sub
    Public Sub Relays_Change_State(ByVal sValue As String)
        Dim i As Integer

        i = Gi_Q_M_RELAYS_CHANGE
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 38
        Gs_Message_Queue(i, 3) = True
        ' Example: sValue "1" is sent as "1Relay".
        Gs_Message_Queue(i, 2) = sValue & "Relay"
        Do While Gs_Message_Queue(i, 2) <> ""
            Application.DoEvents()
            If Gb_End Then End
        Loop
    End Sub
    Public Sub ClearDGM_Counters()
        Dim i As Integer
        ' Static, so iTickCount keeps its last second between calls; a call that starts within
        ' that same second waits for the clock to move before its first countdown step.
        Static iTimeOut As Integer
        Static iTickCount As Integer

        i = Gi_Q_CLEAR_DGM
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 3
        Gs_Message_Queue(i, 3) = True
        Gs_Message_Queue(i, 2) = ".Clr.DGM"
        ' Four countdown steps plus the exit check give about four to five seconds. On timeout the
        ' method just returns, reports no status and leaves the row pending.
        iTimeOut = 4

        Do While Gs_Message_Queue(i, 2) <> ""
            Application.DoEvents()
            If Gb_End Then End
            ' Runs once per change of Now.Second and also advances the progress bar. Trace with
            ' iTimeOut = 4: changes 1 to 4 bring it to 0, and change 5 exits.
            If iTickCount <> Now.Second Then
                iTickCount = Now.Second

                Adv_Message_ProgressBar()
                If iTimeOut <= 0 Then Exit Do
                iTimeOut -= 1
            End If
        Loop
    End Sub
    Public Function Save_Calibrated_2_Flash(ByVal sCaller As String) As String
        Dim i As Integer
        Static iTick As Integer
        Static iTickCount As Integer

        i = Gi_Q_SAVE_CALIBRATE2FLASH
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 18
        Gs_Message_Queue(i, 3) = True
        Gs_Message_Queue(i, 2) = FiveCharStr("")

        ' Ten steps, so the wait lasts roughly ten to eleven seconds.
        iTick = 10
        Do While Gs_Message_Queue(i, 2) <> ""
            Application.DoEvents()
            If Gb_End Then End
            If iTickCount <> Now.Second Then
                iTickCount = Now.Second

                Adv_Message_ProgressBar()
                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If
        Loop

        ' The row still reads pending only on the timeout path. A served request leaves it empty.
        If Gs_Message_Queue(i, 2) <> "" Then Return "Save_Calibrated_2_Flash: Time Out"

        Return "OK"
    End Function
    Public Function Set_CPU_to_Accept_LargeBlock(ByVal sCaller As String) As String
        Dim i As Integer
        Dim j As Integer
        Static iTick As Integer
        Static iTickCount As Integer
        Dim sRet As String

        i = Gi_Q_CPU_LBLOCK_INIT
        ' Up to five attempts; each rewrites the whole row and waits about eight seconds, so a
        ' device that never answers costs roughly 40 to 45 seconds.
        j = 5
        sRet = ""

        Do While j > 0
            If Gb_End Then End
            Gs_Message_Queue(i, 0) = 1
            Gs_Message_Queue(i, 1) = 7
            Gs_Message_Queue(i, 3) = True
            Gs_Message_Queue(i, 2) = "0000"
            iTick = 8
            Do While Gs_Message_Queue(i, 2) <> ""
                Application.DoEvents()
                If Gb_End Then End
                If iTickCount <> Now.Second Then
                    Adv_Message_ProgressBar()
                    iTickCount = Now.Second
                    If iTick <= 0 Then Exit Do
                    iTick -= 1
                End If
            Loop

            ' A row still pending after the wait counts as one failed attempt; the returned text
            ' is the outcome of the last attempt.
            If Gs_Message_Queue(i, 2) <> "" Then
                sRet = "Set_CPU_to_Accept_LargeBlock: Time Out"
                j -= 1
            Else
                sRet = "OK"
                Exit Do
            End If

        Loop
        Return sRet

    End Function
    Public Function Move_Large_Block_2_Calib(ByVal sCaller As String) As String
        Dim i As Integer
        Static iTick As Integer
        Static iTickCount As Integer

        i = Gi_Q_CPU_MOV_LBLOCK_2_CALIB
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 10
        Gs_Message_Queue(i, 3) = True
        Gs_Message_Queue(i, 2) = "0000"
        iTick = 8
        ' Done only when the row has been served and some reply text is present in
        ' Gs_Inbound_Reply_Data.
        Do While Gs_Message_Queue(i, 2) <> "" Or Gs_Inbound_Reply_Data = ""
            Application.DoEvents()
            If Gb_End Then End
            If iTickCount <> Now.Second Then
                Adv_Message_ProgressBar()
                iTickCount = Now.Second

                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If
        Loop
        If Gs_Message_Queue(i, 2) <> "" Or Gs_Inbound_Reply_Data = "" Then Return "Move_Large_Block_2_Calib: Time Out"
        Return "OK"
    End Function
    Public Function Verify_LBlock_OK(ByVal sCaller As String) As String
        Dim i As Integer
        Static iTick As Integer
        Static iTickCount As Integer

        i = Gi_Q_VERIFY_LBLOCK_OK
        ' Cleared before queuing so that only a reply arriving for this request can end the wait.
        Gs_Inbound_Reply_Data = ""
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 8
        Gs_Message_Queue(i, 3) = False
        Gs_Message_Queue(i, 2) = FiveCharStr("Verify_LB")
        iTick = 4
        Do While Gs_Message_Queue(i, 2) <> "" Or Gs_Inbound_Reply_Data = ""
            Application.DoEvents()
            If Gb_End Then End
            If iTickCount <> Now.Second Then
                Adv_Message_ProgressBar()
                iTickCount = Now.Second
                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If
        Loop
        ' Timeout is checked before content. A reply of exactly "00000" means success, and any
        ' other reply is returned as a checksum failure with the reply text appended.
        If Gs_Message_Queue(i, 2) <> "" Or Gs_Inbound_Reply_Data = "" Then
            Return "Verify_LBlock_OK Time out"
        ElseIf Gs_Inbound_Reply_Data <> "00000" Then
            Return "Verify_LBlock_OK CS Fail: " & Gs_Inbound_Reply_Data
        End If
        Return "OK"
    End Function
    Public Function Move_Lblock_2_Specific_Sector(ByVal iSlotNum As Integer, ByVal sCaller As String) As String
        Dim i As Integer
        Static iTick As Integer
        Static iTickCount As Integer

        i = Gi_Q_MOV_LBLOCK_2_SD_SECTOR
        Gs_Inbound_Reply_Data = ""
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 11
        Gs_Message_Queue(i, 3) = False
        Gs_Message_Queue(i, 2) = FiveCharStr(iSlotNum)
        iTick = 5
        Do While Gs_Message_Queue(i, 2) <> "" Or Gs_Inbound_Reply_Data = ""
            Application.DoEvents()
            If Gb_End Then End
            If iTickCount <> Now.Second Then
                Adv_Message_ProgressBar()
                iTickCount = Now.Second
                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If
        Loop

        If Gs_Message_Queue(i, 2) <> "" Or Gs_Inbound_Reply_Data = "" Then Return "Move_Lblock_2_Specific_Sector Time out"
        ' Any reply other than "00000" is a failure; the reply text is not passed back here.
        If Gs_Inbound_Reply_Data <> "00000" Then
            Return "Move_Lblock_2_Specific_Sector Fail!"
        End If
        Return "OK"
    End Function
    Public Function Move_Lblock_2_Operation_Sector(ByVal sCaller As String) As String
        Dim i As Integer
        Static iTick As Integer
        Static iTickCount As Integer

        i = Gi_Q_CPU_MOV_LBLOCK_2_OPER
        Gs_Inbound_Reply_Data = ""

        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 9
        Gs_Message_Queue(i, 3) = False
        Gs_Message_Queue(i, 2) = FiveCharStr(0)
        iTick = 5
        Do While Gs_Message_Queue(i, 2) <> "" Or Gs_Inbound_Reply_Data = ""
            Application.DoEvents()
            If Gb_End Then End
            If iTickCount <> Now.Second Then
                Adv_Message_ProgressBar()
                iTickCount = Now.Second
                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If
        Loop
        If Gs_Message_Queue(i, 2) <> "" Or Gs_Inbound_Reply_Data = "" Then Return "Move_Lblock_2_Operation_Sector Time out"
        If Gs_Inbound_Reply_Data <> "00000" Then
            Return "Move_Lblock_2_Operation_Sector CS Fail"
        End If
        Return "OK"
    End Function
    Public Function CPU_Read_RAM_Sec(ByVal sCaller As String, ByVal iBlockNumber As Integer) As String
        Dim i As Integer
        Static iTick As Integer
        Static iTickCount As Integer

        i = Gi_Q_CPU_READ_RAM_SEC
        Gs_Inbound_Reply_Data = ""
        ' Cleared under the same lock the socket callback uses, so stale TCP text from earlier
        ' requests is not mixed into this read.
        SyncLock oInboundLock
            Gs_TCP_Inbound = ""
        End SyncLock

        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 14
        Gs_Message_Queue(i, 3) = False
        Gs_Inbound = ""
        Gs_Message_Queue(i, 2) = FiveCharStr(iBlockNumber)
        iTick = 5
        ' This method waits on Gs_Block_Type_1020_Status rather than on the queue row, so the
        ' request counts as done only once that status is set; that is why it is cleared right
        ' before the wait.
        Gs_Block_Type_1020_Status = ""
        Do While Gs_Block_Type_1020_Status = ""
            Application.DoEvents()
            If Gb_End Then End

            If iTickCount <> Now.Second Then
                Adv_Message_ProgressBar()
                iTickCount = Now.Second

                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If
        Loop

        If Gs_Block_Type_1020_Status = "" Then Return "Error: CPU_Read_RAM_Sec_ Time out"
        ' On success the status text itself is returned, so callers recognise a timeout by the
        ' "Error:" prefix.
        Return Gs_Block_Type_1020_Status
    End Function
    Public Function Get_Firmware_Ver() As String
        Dim i As Integer
        Static iTick As Integer
        Static iTickCount As Integer

        i = Gi_Q_GET_FIRMWARE_VER
        Gs_Inbound_Reply_Data = ""

        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 42
        Gs_Message_Queue(i, 3) = False
        Gs_Message_Queue(i, 2) = ".Get.Ver"
        iTick = 6
        ' Messages are pumped once before the first countdown check, so a reply already in flight
        ' can be handled at once.
        Application.DoEvents()
        Do While Gs_Message_Queue(i, 2) <> "" Or Gs_Inbound_Reply_Data = ""
            If iTickCount <> Now.Second Then
                Adv_Message_ProgressBar()
                iTickCount = Now.Second
                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If
            Application.DoEvents()
            If Gb_End Then End
        Loop
        If Gs_Message_Queue(i, 2) <> "" Or Gs_Inbound_Reply_Data = "" Then Return "Get_Firmware_Ver: Time out"

        ' Returns the reply text itself; a caller can tell a timeout from a version string only by
        ' comparing it with the timeout message.
        Return Gs_Inbound_Reply_Data
    End Function
    Public Function Delta_P_Zero() As String
        Dim i As Integer
        Static iTick As Integer
        Static iTickCount As Integer

        ' Uses the same queue row as Get_Firmware_Ver, so the two requests cannot be outstanding
        ' at once. The reply is waited for, but its content is not checked.
        i = Gi_Q_GET_FIRMWARE_VER
        Gs_Inbound_Reply_Data = ""

        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 54
        Gs_Message_Queue(i, 3) = False
        Gs_Message_Queue(i, 2) = ".DelP=0."
        iTick = 6
        Application.DoEvents()
        Do While Gs_Message_Queue(i, 2) <> "" Or Gs_Inbound_Reply_Data = ""
            If iTickCount <> Now.Second Then
                Adv_Message_ProgressBar()
                iTickCount = Now.Second
                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If
            Application.DoEvents()
            If Gb_End Then End
        Loop
        If Gs_Message_Queue(i, 2) <> "" Or Gs_Inbound_Reply_Data = "" Then Return "Delta_P Zero: Time out"

        Return "OK"
    End Function
    Public Function Set_Mode(ByVal iMode2Set As Integer) As String
        Dim i As Integer
        Static iTick As Integer
        Static iTickCount As Integer
        Dim TimeDel As Delay

        i = Gi_Q_SET_MODE
        ' Blocks with no timeout until any earlier request on this row has been served, so a new
        ' mode request never overwrites a pending one.
        Do While Gs_Message_Queue(i, 2) <> ""
            Application.DoEvents()
            If Gb_End Then End
        Loop
        ' The confirmation flag is cleared before the pause and before the row is queued, so only
        ' a confirmation arriving after this point can end the wait.
        Gb_Block_Sent_Confirmed = False
        TimeDel = New Delay
        TimeDel.T100ms(5)
        TimeDel = Nothing

        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 22
        Gs_Message_Queue(i, 3) = True
        ' Mode 2 is sent as the fixed text "PC..2"; every other mode goes through FiveCharStr.
        If iMode2Set = 2 Then
            Gs_Message_Queue(i, 2) = "PC..2"
        Else
            Gs_Message_Queue(i, 2) = FiveCharStr(iMode2Set)
        End If
        ' Twenty steps, about 20 to 21 seconds, the longest single wait in this class.
        iTick = 20
        Do While Gs_Message_Queue(i, 2) <> "" Or Gb_Block_Sent_Confirmed = False
            Application.DoEvents()
            If Gb_End Then End
            If iTickCount <> Now.Second Then
                Adv_Message_ProgressBar()
                iTickCount = Now.Second
                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If
        Loop

        If Gs_Message_Queue(i, 2) <> "" Or Gb_Block_Sent_Confirmed = False Then Return "Set_Mode: Time out"
        Return "OK"
    End Function
    Public Function Modbus_CTS() As String
        Dim i As Integer
        Static iTick As Integer
        Static iTickCount As Integer

        ' Shares the Set_Mode row, so it first waits the same way for any pending request on it.
        i = Gi_Q_SET_MODE
        Do While Gs_Message_Queue(i, 2) <> ""
            Application.DoEvents()
            If Gb_End Then End
        Loop
        Gb_Block_Sent_Confirmed = False
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 152
        Gs_Message_Queue(i, 3) = False
        Gs_Message_Queue(i, 2) = FiveCharStr(0)
        ' One step, so the wait ends on the second change of Now.Second, roughly one to two
        ' seconds.
        iTick = 1
        Do While Gs_Message_Queue(i, 2) <> "" Or Gb_Block_Sent_Confirmed = False
            Application.DoEvents()
            If Gb_End Then End
            If iTickCount <> Now.Second Then
                Adv_Message_ProgressBar()
                iTickCount = Now.Second

                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If
        Loop

        If Gs_Message_Queue(i, 2) <> "" Or Gb_Block_Sent_Confirmed = False Then Return "Gi_MODBUS_CTS: Time out"

        Return "OK"
    End Function
    Public Function Clear_Mem_Slot(ByVal iSlotNum As Integer) As String
        Dim i As Integer
        Static iTick As Integer
        Static iTickCount As Integer

        i = Gi_Q_CPU_CLEAR_MEM_SLOT
        Gb_Block_Sent_Confirmed = False
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 4
        Gs_Message_Queue(i, 3) = True
        Gs_Message_Queue(i, 2) = FiveCharStr(iSlotNum)
        iTick = 5
        ' Requires both that the row is served and that Gb_Block_Sent_Confirmed turns True.
        Do While Gs_Message_Queue(i, 2) <> "" Or Gb_Block_Sent_Confirmed = False
            Application.DoEvents()
            If Gb_End Then End
            If iTickCount <> Now.Second Then
                Adv_Message_ProgressBar()
                iTickCount = Now.Second
                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If

        Loop

        If Gs_Message_Queue(i, 2) <> "" Or Gb_Block_Sent_Confirmed = False Then Return "Clear_Mem_Slot: Time out"

        Return "OK"
    End Function
    Public Function End_Early() As String
        Dim i As Integer
        Static iTick As Integer
        Static iTickCount As Integer

        i = Gi_Q_END_EARLY
        Gs_Inbound_Reply_Data = ""
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 37
        Gs_Message_Queue(i, 3) = False
        Gs_Message_Queue(i, 2) = ".End.Ear"
        iTick = 5
        ' Only the row being served is awaited; Gs_Inbound_Reply_Data is cleared but not checked.
        Do While Gs_Message_Queue(i, 2) <> ""
            Application.DoEvents()
            If Gb_End Then End
            If iTickCount <> Now.Second Then
                Adv_Message_ProgressBar()
                iTickCount = Now.Second
                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If
        Loop
        If Gs_Message_Queue(i, 2) <> "" Then Return "End_Early: Time out"
        Return "OK"
    End Function
    Public Function Clear_Alarms() As String
        Dim i As Integer
        Static iTick As Integer
        Static iTickCount As Integer

        ' Shares the End_Early row, so it cannot be outstanding at the same time as End_Early.
        i = Gi_Q_END_EARLY
        Gs_Inbound_Reply_Data = ""

        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 47
        Gs_Message_Queue(i, 3) = False
        Gs_Message_Queue(i, 2) = ".Clr.Alm"
        iTick = 5
        Do While Gs_Message_Queue(i, 2) <> ""
            Application.DoEvents()
            If Gb_End Then End
            If iTickCount <> Now.Second Then
                Adv_Message_ProgressBar()
                iTickCount = Now.Second
                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If
        Loop
        If Gs_Message_Queue(i, 2) <> "" Then Return "Clear_Alarm: Time out"
        Return "OK"
    End Function

    Public Function DGM_Calibration_cmd(ByVal sOut As String) As String
        Dim i As Integer
        Static iTick As Integer
        Static iTickCount As Integer

        i = Gi_Q_M_DGM_CALIBRATIONS
        Gs_Message_Queue(i, 0) = 1
        Gs_Message_Queue(i, 1) = 26
        Gs_Message_Queue(i, 3) = False
        Gs_Message_Queue(i, 2) = sOut
        iTick = 4
        ' The confirmation flag is reset, but the loop below waits on reply text instead.
        Gb_Block_Sent_Confirmed = False
        Gs_Inbound_Reply_Data = ""

        Do While Gs_Message_Queue(i, 2) <> "" Or Gs_Inbound_Reply_Data = ""
            Application.DoEvents()
            If Gb_End Then End
            If iTickCount <> Now.Second Then
                Adv_Message_ProgressBar()
                iTickCount = Now.Second
                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If
        Loop

        If Gs_Message_Queue(i, 2) <> "" Or Gs_Inbound_Reply_Data = "" Then Return "DGM_Calibration_cmd: Time out"
        Return "OK"

    End Function
    ''' <summary>
    ''' Connects on a separate high-priority thread so that the blocking connect and first read in
    ''' TCP_Connect do not stall the caller.
    ''' </summary>
    Public Sub TCP_Init()
        Log_Events("Comm-TCP_Init")
        bTCP_Connected = False
        Dim T As New Thread(AddressOf TCP_Start)
        T.Priority = ThreadPriority.Highest
        T.Start()
    End Sub
    Public Sub TCP_Start()
        Gs_CFG_Target_IP = Trim(Gs_CFG_Target_IP)
        Log_Events("Comm-TCP_Start")
        ' A target whose first character is a digit from 1 to 9 is treated as an address and
        ' connected to directly, with no message box on failure; any other target goes through DNS
        ' first.
        If Len(Gs_CFG_Target_IP) > 0 AndAlso Asc(Left(Gs_CFG_Target_IP, 1)) > 48 AndAlso Asc(Left(Gs_CFG_Target_IP, 1)) <= 57 Then
            Log_Events("Comm-TCP_Start 1")
            bTCP_Connected = (TCP_Connect(Gs_CFG_Target_IP, Gs_CFG_Target_Port) <> "Unable to Connect")
            Log_Events("Comm-TCP_Start 2")
            Exit Sub
        End If
        Try
            Dim entry As System.Net.IPHostEntry = Net.Dns.GetHostEntry(Gs_CFG_Target_IP) 'een host naam

            Log_Events("Comm-TCP_Start 1b")
            TCP_Try_2_Connect()
            Log_Events("Comm-TCP_Start 2b")
        Catch ex As Exception
            ' The flag stops a second failure from showing another box while the first is open;
            ' End then terminates the program.
            If Gb_Program_End_Flag = False Then
                Gb_Program_End_Flag = True
                MsgBox("Unable to connect to: " & Gs_CFG_Target_IP & vbNewLine & "Program will end....")
                End
                Gi_Connection_State = 0
                Gb_Program_End_Flag = False
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the digit path in TCP_Start, this path reports a failed connect to the user with a
    ''' message box, shown from the connecting thread.
    ''' </summary>
    Public Sub TCP_Try_2_Connect()

        Dim sTemp As System.String
        sTemp = TCP_Connect(Gs_CFG_Target_IP, Gs_CFG_Target_Port)
        bTCP_Connected = (sTemp <> "Unable to Connect")
        If sTemp = "Unable to Connect" Then
            MsgBox("TCP_Connect: Unable to Connect!")
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Returns the trimmed target name on success and the exact text "Unable to Connect" on any
    ''' exception; callers compare against that text.
    ''' </summary>
    Public Function TCP_Connect(ByVal sTargetSite As String, ByVal iTargetPort As Integer) As String
        Log_Events("Comm-TCP_Connect")
        Try
            Log_Events("Comm-TCP_Connect: Start trying")
            Log_Events("Comm-TCP_Connect: sTargetSite = " & sTargetSite)
            Log_Events("Comm-TCP_Connect: LEN(sTargetSite) = " & Len(sTargetSite))

            sTargetSite = Trim(sTargetSite)

            SocketConect(sTargetSite, iTargetPort)
            Application.DoEvents()
            If Gb_End Then End

            Log_Events("Comm-TCP_Connect: End trying")
            ' Starts the read chain: SocketIncomingMsg handles each completed read and queues the
            ' next one.
            readCallBack = New AsyncCallback(AddressOf Me.SocketIncomingMsg)
            Log_Events("Comm-TCP_Connect: Get IAsyncResult")
            Dim AsyncRes As IAsyncResult = tcpClient.GetStream().BeginRead(bytDataRead, 0, 65534, readCallBack, tcpClient.GetStream())
            Log_Events("Comm-TCP_Connect: Open handle")
            ' Blocks this thread until the first read completes, so TCP_Connect returns only after
            ' the device has sent data or the stream has ended; running on the TCP_Init thread
            ' keeps the UI free meanwhile.
            AsyncRes.AsyncWaitHandle.WaitOne()
            AsyncRes.AsyncWaitHandle.Close()
        Catch ex As Exception
            Log_Events("Comm-TCP_Connect: Exception in trying to connect.")
            Return "Unable to Connect"
        End Try

        Log_Events("Comm-TCP_Connect: Good connection to " & sTargetSite)
        Return sTargetSite
    End Function
    Public Sub SocketConect(ByVal sTargetSite As String, ByVal iTargetPort As Integer)
        Log_Events("Comm-SocketConnect")
        ' The TcpClient constructor resolves and connects synchronously and throws if it cannot;
        ' that exception lands in the handler in TCP_Connect.
        tcpClient = New TcpClient(sTargetSite, iTargetPort)
        networkStream = tcpClient.GetStream()
        streamReader = New StreamReader(networkStream, System.Text.Encoding.Default)
        streamWriter = New StreamWriter(networkStream, System.Text.Encoding.Default)
        ' AutoFlush pushes each Write onto the socket immediately instead of holding it in the
        ' writer's buffer.
        streamWriter.AutoFlush = True
    End Sub
    Private Sub SocketIncomingMsg(ByVal arMsg As IAsyncResult)
        Static iPtr As Int32
        Dim sRet As String = ""

        Gi_Debug_TCP_Thread_Count = Gi_Debug_TCP_Thread_Count + 1
        Try
            ' EndRead gives the byte count for this chunk; zero means the peer closed the stream.
            Gi_TCP_Inbound_Len = tcpClient.GetStream().EndRead(arMsg)
            For iPtr = 0 To Gi_TCP_Inbound_Len - 1
                ' Each byte is turned into one character through Chr.
                sRet = sRet & Chr(bytDataRead(iPtr))
            Next
            SyncLock oInboundLock
                ' Appends rather than replaces, so text accumulates until GetInbound drains it.
                Gs_TCP_Inbound = Gs_TCP_Inbound & sRet
            End SyncLock
            Gi_TCP_In_Process_Delay = 1
            ' The next read is started after this chunk is converted.
            tcpClient.GetStream().BeginRead(bytDataRead, 0, 2048, New AsyncCallback(AddressOf SocketIncomingMsg), tcpClient.GetStream())
        Catch e As Exception
            ' Any read failure, including a closed socket, tears down the connection, and no
            ' further read is started.
            SocketDispost()
        End Try
    End Sub
    ''' <summary>
    ''' Runs TCP_Start on the calling thread rather than through TCP_Init, so the caller blocks
    ''' until the reconnect and first read finish.
    ''' </summary>
    Public Sub Socket_Reconnect()
        SocketDispost()
        Dim TimeDel As Delay
        TimeDel = New Delay
        TimeDel.T100ms(1)
        TimeDel = Nothing
        TCP_Start()
        Gi_Stat_Socket_Reconnect = Gi_Stat_Socket_Reconnect + 1
    End Sub
    Public Sub SocketDispost()
        Log_Events("Comm-SocketDispost")
        ' Nothing to close if no connection was ever made.
        If tcpClient Is Nothing Then
        Else
            tcpClient.Close()
            networkStream.Close()
            streamReader.Close()
            streamWriter.Close()
        End If
    End Sub
    Public Sub TCP_Send_Cmd(ByVal sCommand As String)
        Static iTick As Integer
        Static iTickCount As Integer
        Dim TimeDel As New Delay
        Dim sTemp As String

        Try
            ' String.Format with no arguments turns "{{" into "{" and throws on a lone format item
            ' such as "{0}"; in that case the command is sent unchanged.
            sTemp = String.Format(sCommand)
        Catch e2 As Exception
            sTemp = sCommand
        End Try

        ' Gi_TCP_Send_TimeOut sets how many changes of Now.Second the retry loop allows.
        iTick = Gi_TCP_Send_TimeOut
        Do
            Try
                ' A failed write is retried after a short Delay pause until it succeeds or the
                ' countdown runs out.
                streamWriter.Write(sTemp)
                Exit Do
            Catch e As Exception
                TimeDel.T100ms(1)
            End Try

            Application.DoEvents()
            If Gb_End Then End
            If iTickCount <> Now.Second Then
                iTickCount = Now.Second
                If iTick <= 0 Then Exit Do
                iTick -= 1
            End If

        Loop
        TimeDel = Nothing
        ' A countdown value of 0 is taken as a timeout, while a successful send normally leaves it
        ' above 0; on that success branch the global timeout is reset to 6 for the next call.
        If iTick = 0 Then
            MsgBox("Unable to send  - TCP_Send_Cmd: Time out")
        Else
            Gi_TCP_Send_TimeOut = 6
        End If
    End Sub

End Class
