Imports System.Threading
Imports System.Net
Imports System.Net.Sockets
Imports System.IO

''' <summary>
''' Wraps one link to the console, TCP when bTCP_Connection is True and serial otherwise. TCP
''' replies pile up in Gs_TCP_Inbound from a background read callback.
''' </summary>
Public Class Comm
    Private bConnect As Boolean = False
    Private readCallBack As AsyncCallback
    '' Socket Stuff
    Dim tcpClient As TcpClient
    Dim networkStream As NetworkStream
    Dim streamReader As StreamReader
    Dim streamWriter As StreamWriter
    Dim bytDataRead(65534) As Byte
    Private Shared ReadOnly oInboundLock As New Object()

    Public Sub Write(ByVal sTemp As String)
        Dim i As Integer
        ' Static, so the count carries across calls. Every tenth TCP write sleeps 1 ms and pumps
        ' messages so the form keeps responding during long sends.
        Static iCount As Integer = 0
        If bTCP_Connection = True Then
            Call TCP_Send_Cmd(sTemp)
            iCount += 1
            If iCount = 10 Then
                System.Threading.Thread.Sleep(1)
                Application.DoEvents()
                iCount = 0
            End If
        Else
            ' The serial path writes one character per call.
            For i = 1 To Len(sTemp)
                moRS232.Write(Mid(sTemp, i, 1))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns everything received since the last call and empties the TCP store. Returns "" when
    ''' nothing arrived.
    ''' </summary>
    Public Function GetInbound() As String
        Dim sTemp As String = ""
        If bTCP_Connection = True Then
            SyncLock oInboundLock
                If Gs_TCP_Inbound <> "" Then
                    sTemp = Gs_TCP_Inbound
                    Gs_TCP_Inbound = ""
                End If
            End SyncLock
        Else
            If moRS232.InBufferCount > 0 Then
                Call moRS232.Read(moRS232.InBufferCount)
                sTemp = moRS232.InputStreamString
            Else
                sTemp = ""
            End If
        End If
        GetInbound = sTemp
    End Function

    Public Function Init(ByVal Gi_XC6000_Comm_Port As Integer, ByVal Gl_BAUD As Long) As Boolean
        Dim strTemp As String
        Init = False
        ' In TCP mode this only starts the connect thread and returns False at once; the outcome
        ' shows later in bTCP_Connected.
        If bTCP_Connection = True Then
            Call TCP_Init()
        Else
            With moRS232
                'The communication port used to connect to the XC6000
                .Port = Gi_XC6000_Comm_Port
                'The BAUD rate used by the XC6000 to communicate
                .BaudRate = Gl_BAUD
                'Set the DataBit to 8
                .DataBit = 8
                'The number of Stop Bits used by the XC6000
                .StopBit = Rs232.DataStopBit.StopBit_1
                'The parity used by the XC6000
                .Parity = Rs232.DataParity.Parity_None
                'Set to one iterration for the RS232 polling timer
                .Timeout = 1
                'Set up the buffer size, make it large so we do not
                'over run the buffer
                .BufferSize = 65535
            End With
            'Initialize the input buffer!
            moRS232.ClearInputBuffer()
            'Try to intialize the XC6000 COMM port
            Try
                'Attempt to open the Communication port
                moRS232.Open()
                ' RTS and DTR are both held low once the port is open.
                moRS232.Rts = False
                'Set the DTR Line Low
                moRS232.Dtr = False
            Catch ex As Exception
                'If we cannot connect to the serial port then EXIT
                Init = True
                Exit Function
            End Try
            '*******************************************
            'The XC6000 is talking, therefore
            'clear the Input Stream
            '*******************************************
            strTemp = moRS232.InputStreamString
            strTemp = ""
            ' Reached only when Open did not throw.
            bUSB_Connected = True
        End If
    End Function

    Public Sub Close()
    End Sub

    ''' <summary>
    ''' Connecting runs on its own thread so the caller is not held by the TcpClient constructor or
    ''' by the wait for the first read.
    ''' </summary>
    Public Sub TCP_Init()
        Log_Events("Comm-TCP_Init")
        ' Cleared before the thread starts so callers can poll it until TCP_Start sets it.
        bTCP_Connected = False
        Dim trd As New System.Threading.Thread(AddressOf TCP_Start)
        trd.Priority = Threading.ThreadPriority.Highest
        trd.Start()
    End Sub

    Public Sub TCP_Start()
        Gs_CFG_Target_IP = Trim(Gs_CFG_Target_IP)
        Log_Events("Comm-TCP_Start")
        ' A first character of 1 to 9 is treated as a numeric address and connected directly.
        ' Anything else goes through a DNS lookup first.
        If Len(Gs_CFG_Target_IP) > 0 AndAlso Asc(Left(Gs_CFG_Target_IP, 1)) > Asc("0") AndAlso Asc(Left(Gs_CFG_Target_IP, 1)) <= Asc("9") Then
            '' numeric
            Log_Events("Comm-TCP_Start 1")
            TCP_Connect(Gs_CFG_Target_IP, Gs_CFG_Target_Port)
            bTCP_Connected = True
            Log_Events("Comm-TCP_Start 2")
        Else
            Try
                Dim hst As System.Net.IPHostEntry
                ' A lookup failure throws, and the empty Catch leaves bTCP_Connected False.
                hst = Dns.GetHostEntry(Gs_CFG_Target_IP)
                Log_Events("Comm-TCP_Start 1b")
                TCP_Try_2_Connect()
                Log_Events("Comm-TCP_Start 2b")
                bTCP_Connected = True
            Catch ex As Exception
            End Try
        End If
    End Sub

    Public Sub TCP_Try_2_Connect()
        Dim sMsg As String
        sMsg = TCP_Connect(Gs_CFG_Target_IP, Gs_CFG_Target_Port)
        If sMsg = "Unable to Connect" Then MsgBox("TCP_Connect: Unable to Connect!") : Exit Sub
    End Sub

    ''' <summary>
    ''' Returns the trimmed target on success and the literal "Unable to Connect" on any exception;
    ''' TCP_Try_2_Connect compares against that text.
    ''' </summary>
    Public Function TCP_Connect(ByVal sTargetSite As String, ByVal iTargetPort As Integer) As String
        '' Sending IP address via quotes causes TcpClient constructor to fail...go figure!
        Log_Events("Comm-TCP_Connect")
        Try

            Log_Events("Comm-TCP_Connect: Start trying")
            Log_Events("Comm-TCP_Connect: sTargetSite = " & sTargetSite)
            Log_Events("Comm-TCP_Connect: LEN(sTargetSite) = " & Len(sTargetSite))
            sTargetSite = Trim(sTargetSite)
            ' The body runs once. Gb_End is checked after messages are pumped so a close request
            ' during the connect ends the program.
            Do While True
                Call SocketConect(sTargetSite, iTargetPort)
                Application.DoEvents()
                If Gb_End = True Then End
                Exit Do
            Loop
            Log_Events("Comm-TCP_Connect: End trying")
            readCallBack = New AsyncCallback(AddressOf SocketIncomingMsg)
            Log_Events("Comm-TCP_Connect: Get IAsyncResult")
            ' Starts the first read; SocketIncomingMsg starts each later one.
            Dim iAsyncRes As IAsyncResult = tcpClient.GetStream().BeginRead(bytDataRead, 0, 65534, readCallBack, tcpClient.GetStream())
            Log_Events("Comm-TCP_Connect: Open handle")
            ' Blocks until the first read completes, so success is not reported until the console
            ' sends data or closes the socket.
            iAsyncRes.AsyncWaitHandle.WaitOne()
            iAsyncRes.AsyncWaitHandle.Close()
        Catch ex As Exception
            Log_Events("Comm-TCP_Connect: Exception in trying to connect.")
            '' Connection refused due to exception
            Return "Unable to Connect"
        End Try
        Log_Events("Comm-TCP_Connect: Good connection to " & sTargetSite)
        '' Returning the server name is the same as requiring
        '' that a connection has been established.
        Return sTargetSite
    End Function

    Public Sub SocketConect(ByVal sTargetSite As String, ByVal iTargetPort As Integer)
        Log_Events("Comm-SocketConnect")
        '' TcpClient is the class that is used for
        '' creating client Sockets
        tcpClient = New TcpClient(sTargetSite, iTargetPort)
        '' NetworkStream allows for sending and receiving
        '' of data while connected to the server
        networkStream = tcpClient.GetStream()
        '' StreamReader and StreamWriter append encoding
        '' to data while being sent and received
        streamReader = New StreamReader(networkStream, System.Text.Encoding.Default)
        ' Encoding.Default is the system ANSI code page, so each command character goes out in
        ' that page.
        streamWriter = New StreamWriter(networkStream, System.Text.Encoding.Default)
        '' AutoFlush ensures that all data written to the
        '' NetworkStream is sent to the server immediately
        '' Alternatively, streamWriter.Flush() could be
        '' called after every call to streamWriter.Write
        streamWriter.AutoFlush = True
    End Sub

    Private Sub SocketIncomingMsg(ByVal arMsg As IAsyncResult)
        Dim strIncoming As String = ""
        Static i As Integer
        Try
            ' EndRead returns 0 when the far end closes; nothing is appended then.
            ' The read is ended and restarted on the stream it was started on, which after a
            ' reconnect is no longer tcpClient's.
            Gi_TCP_Inbound_Len = arMsg.AsyncState.EndRead(arMsg)
            For i = 0 To Gi_TCP_Inbound_Len - 1
                strIncoming &= Chr(bytDataRead(i))
            Next
            SyncLock oInboundLock
                Gs_TCP_Inbound &= strIncoming
            End SyncLock
            ' The next read is started after this chunk is converted.
            arMsg.AsyncState.BeginRead(bytDataRead, 0, 2048, New AsyncCallback(AddressOf SocketIncomingMsg), arMsg.AsyncState)
        Catch ex As Exception
            ' A read error skips the BeginRead, so no further reads are started. Only the
            ' current connection is closed; a closed earlier one leaves the new one alone.
            If arMsg.AsyncState Is networkStream Then SocketDispost()
        End Try
    End Sub

    Public Sub Socket_Reconnect()
        SocketDispost()
        Dim objDwell As New Delay
        objDwell.T100ms(1)
        objDwell = Nothing
        ' Unlike TCP_Init, this reconnects on the caller's thread.
        TCP_Start()

    End Sub

    Public Sub SocketDispost()
        Log_Events("Comm-SocketDispost")
        ' tcpClient is Nothing until the first connect attempt.
        If tcpClient IsNot Nothing Then
            tcpClient.Close()
            networkStream.Close()
            streamReader.Close()
            streamWriter.Close()
        End If
    End Sub

    Public Sub TCP_Send_Cmd(ByVal sCommand As String)
        Dim sTCP_Cmd As String
        Dim iChar As Integer
        Static i As Integer
        Static iSecond_Last As Integer
        Static iCount As Integer
        Static Bb_Violation As Boolean = False

        If Bb_Violation = True Then Exit Sub
        Dim objDwell As Delay = Nothing

        Try
            ' With no arguments, Format still parses braces: "{{" becomes "{". A lone brace throws
            ' and the raw text is sent instead.
            sTCP_Cmd = String.Format(sCommand)
        Catch
            sTCP_Cmd = sCommand
        End Try

        If Bb_Violation = True Then
            Exit Sub
        Else
            objDwell = New Delay
            If bTCP_Connection = True Then
                ' The send budget is six wall-clock second changes.
                Gi_TCP_Send_TimeOut = 6
                i = Gi_TCP_Send_TimeOut
                Try
                    streamWriter.Flush()
                    iCount = 0
                Catch ex As Exception
                    ' Counts consecutive flush failures; any success resets it, and the eleventh
                    ' failure ends the program.
                    iCount += 1
                    If iCount > 10 Then
                        Bb_Violation = True
                        MsgBox("Lost communication with the console.  Program will now END.")
                        End
                    End If
                End Try
                Do While True
                    Try
                        streamWriter.Write(sTCP_Cmd)
                        Exit Do
                    Catch ex As Exception
                        objDwell.T100ms(1)
                    End Try
                    Application.DoEvents()
                    If Gb_End = True Then End
                    ' i drops once per change of Now.Second. From 6 it reaches 0 after six changes
                    ' and the loop exits on the next.
                    If iSecond_Last <> Now.Second Then
                        iSecond_Last = Now.Second
                        If i > 0 Then i -= 1 Else Exit Do
                    End If
                Loop
                objDwell = Nothing
                If i = 0 Then
                    MsgBox("Unable to send  - TCP_Send_Cmd: Time out")
                Else
                    Gi_TCP_Send_TimeOut = 6
                End If
            Else
                For iChar = 1 To Len(sTCP_Cmd)
                    moRS232.Write(Mid(sTCP_Cmd, iChar, 1))
                Next
            End If
        End If
    End Sub


    ''' <summary>
    ''' Same formatting as TCP_Send_Cmd but one write with no flush, retry or timeout; TCP write
    ''' exceptions reach the caller.
    ''' </summary>
    Sub Send_Cmd_Quick(ByVal sCommand As String)
        Dim sTCP_Cmd As String
        Dim i As Integer
        Try
            sTCP_Cmd = String.Format(sCommand)
        Catch ex As Exception
            sTCP_Cmd = sCommand
        End Try

        If bTCP_Connection = True Then
            streamWriter.Write(sTCP_Cmd)
        Else
            For i = 1 To Len(sTCP_Cmd)
                moRS232.Write(Mid(sTCP_Cmd, i, 1))
            Next
        End If
    End Sub


End Class
