' STAND-IN for the measuring console (XC6000), its firmware boot loader, the XPort serial
' adapter's set-up menu, and the reference flow meter (RFD). A plain device stand-in: the state
' lives in ConsoleModel; this file carries the bytes.
'   mono ConsoleStandIn.exe --tcp PORT [--setup-port 9999]   console link on 127.0.0.1:PORT
'   mono ConsoleStandIn.exe --stdio                          the same protocol on stdin/stdout
'   mono ConsoleStandIn.exe --rfd FLOW --stdio               reference flow meter, FLOW cc/min
'   --refuse N (with --tcp or --stdio): the boot loader answers "N" to the first N blocks, as to
'   blocks garbled on the line.
' One line per event goes to stderr.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Module Program
    Public ReadOnly Model As New ConsoleModel
    Public ReadOnly Cp1252 As Encoding = Encoding.GetEncoding(1252)

    Public Sub Log(ByVal text As String)
        Console.Error.WriteLine(DateTime.Now.ToString("HH:mm:ss.fff") & " " & text)
    End Sub

    ''' <summary>Shows a byte string with control and high bytes as \xNN.</summary>
    Public Function Printable(ByVal s As String) As String
        Dim sb As New StringBuilder
        For Each c As Char In s
            If AscW(c) < 32 OrElse AscW(c) > 126 Then sb.Append("\x" & Hex(AscW(c)).PadLeft(2, "0"c)) Else sb.Append(c)
        Next
        Return sb.ToString()
    End Function

    Public Function Main(ByVal args As String()) As Integer
        Dim tcpPort As Integer = 0, setupPort As Integer = 9999, rfdFlow As Integer = -1
        Dim stdio As Boolean = False
        Dim i As Integer = 0
        While i < args.Length
            Select Case args(i)
                Case "--tcp" : i += 1 : tcpPort = CInt(args(i))
                Case "--setup-port" : i += 1 : setupPort = CInt(args(i))
                Case "--rfd" : i += 1 : rfdFlow = CInt(args(i))
                Case "--stdio" : stdio = True
                Case "--refuse" : i += 1 : Model.FirmwareRefuse = CInt(args(i))
                Case Else
                    Console.Error.WriteLine("usage: ConsoleStandIn.exe --tcp PORT [--setup-port N] [--refuse N] | --stdio [--refuse N] | --rfd FLOW --stdio")
                    Return 2
            End Select
            i += 1
        End While
        If rfdFlow >= 0 Then
            RunRfd(rfdFlow)
        ElseIf stdio Then
            Log("console stand-in on stdin/stdout")
            Dim link As New Link(Console.OpenStandardInput(), Console.OpenStandardOutput(), False, "stdio")
            link.Run()
        ElseIf tcpPort > 0 Then
            If setupPort > 0 Then
                Dim t As New Thread(Sub() Listen(setupPort, AddressOf SetupSession))
                t.IsBackground = True
                t.Start()
            End If
            Listen(tcpPort, Sub(c As TcpClient)
                                Dim link As New Link(c.GetStream(), c.GetStream(), True, c.Client.RemoteEndPoint.ToString())
                                link.Run()
                                c.Close()
                            End Sub)
        Else
            Console.Error.WriteLine("usage: ConsoleStandIn.exe --tcp PORT [--setup-port N] [--refuse N] | --stdio [--refuse N] | --rfd FLOW --stdio")
            Return 2
        End If
        Return 0
    End Function

    ''' <summary>Accepts connections on 127.0.0.1:port and serves each on its own thread.</summary>
    Private Sub Listen(ByVal port As Integer, ByVal serve As Action(Of TcpClient))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        Try
            listener.Start()
        Catch ex As SocketException
            Log("cannot listen on 127.0.0.1:" & port & ": " & ex.Message)
            Environment.Exit(1)
        End Try
        Log("listening on 127.0.0.1:" & port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim t As New Thread(Sub()
                                    Try
                                        serve(client)
                                    Catch ex As Exception
                                        Log("port " & port & ": " & ex.Message)
                                    End Try
                                End Sub)
            t.IsBackground = True
            t.Start()
        Loop
    End Sub

    ''' <summary>Reads one text line from a TCP stream (UTF-8, BOM dropped); Nothing at the end.</summary>
    Private Function ReadLine(ByVal s As Stream, ByVal dec As Decoder, ByVal pending As StringBuilder) As String
        Dim buf(255) As Byte, chars(511) As Char
        Do
            Dim nl As Integer = pending.ToString().IndexOf(vbLf)
            If nl >= 0 Then
                Dim line As String = pending.ToString(0, nl).TrimEnd(vbCr(0))
                pending.Remove(0, nl + 1)
                Return line
            End If
            Dim n As Integer = s.Read(buf, 0, buf.Length)
            If n <= 0 Then Return Nothing
            Dim m As Integer = dec.GetChars(buf, 0, n, chars, 0)
            pending.Append(New String(chars, 0, m).Replace(ChrW(&HFEFF), ""))
        Loop
    End Function

    ''' <summary>
    ''' The serial adapter's set-up menu on the set-up port: Enter shows the menu, "1" asks the
    ''' channel 1 settings (baud first, then a few more, Enter keeps each), "9" saves and exits.
    ''' </summary>
    Private Sub SetupSession(ByVal client As TcpClient)
        ' Static keeps the chosen baud for every later set-up session, but only while this process
        ' runs; parameters the real adapter reports as stored would survive a restart, and these
        ' do not.
        Static baud As Integer = 460800
        Dim s As NetworkStream = client.GetStream()
        Dim say As Action(Of String) = Sub(t As String)
                                           Dim b As Byte() = Encoding.ASCII.GetBytes(t)
                                           s.Write(b, 0, b.Length)
                                       End Sub
        Dim questions As String() = {"I/F Mode (4C) ? ", "Flow (00) ? ", "Port No (10001) ? ", "ConnectMode (C0) ? ",
                                     "Remote IP Address : (000.000.000.000) ? ", "Remote Port (0) ? ", "DisConnMode (00) ? ",
                                     "FlushMode (00) ? ", "DisConnTime (00:00) ? "}
        Dim menu As String = vbCrLf & "Change Setup:" & vbCrLf & "  0 Server" & vbCrLf & "  1 Channel 1" & vbCrLf &
                             "  8 Exit without save" & vbCrLf & "  9 Save and exit" & vbCrLf & "Your choice ? "
        Log("set-up port: connected")
        say("Serial adapter set-up (stand-in)" & vbCrLf & "Press Enter for Setup Mode" & vbCrLf)
        Dim dec As Decoder = New UTF8Encoding(False).GetDecoder()
        Dim pending As New StringBuilder
        Dim newBaud As Integer = baud, question As Integer = -2    ' -2 before Enter, -1 at the menu
        Do
            Dim line As String = ReadLine(s, dec, pending)
            If line Is Nothing Then Exit Do
            line = line.Trim()
            If question = -2 Then
                question = -1 : say(menu)
            ElseIf question = -1 Then
                ' Of the listed choices only "1", "8" and "9" are handled; "0", shown as Server,
                ' just brings the menu back here instead of opening the server settings.
                Select Case line
                    Case "1" : question = 0 : say("Baudrate (" & newBaud & ") ? ")
                    Case "9"
                        baud = newBaud
                        Log("set-up port: baud set to " & baud)
                        say("Parameters stored ..." & vbCrLf)
                        Exit Do
                    Case "8" : say("Exit without save" & vbCrLf) : Exit Do
                    Case Else : say(menu)
                End Select
            Else
                ' Only the baud answer is kept; the answers to the other channel questions are
                ' read and dropped, so none of those settings change here.
                If question = 0 AndAlso line <> "" AndAlso IsNumeric(line) Then newBaud = CInt(line)
                If question < questions.Length Then
                    say(questions(question))
                    question += 1
                Else
                    question = -1 : say(menu)
                End If
            End If
        Loop
        client.Close()
        Log("set-up port: closed")
    End Sub

    ''' <summary>
    ''' The reference flow meter: every 0.5 s a line "&gt;WTM_001 pulses flow f5 f1 f05 time CCCC|",
    ''' pulses (1 cc each) counted at FLOW cc/min since the last "&gt;R" reset.
    ''' </summary>
    Private Sub RunRfd(ByVal flow As Integer)
        Dim output As Stream = Console.OpenStandardOutput()
        Dim input As Stream = Console.OpenStandardInput()
        Dim zero As DateTime = DateTime.Now
        Dim lockObj As New Object
        Log("RFD stand-in, flow " & flow & " cc/min")
        Dim reader As New Thread(Sub()
                                     Dim line As New StringBuilder
                                     Dim b(255) As Byte
                                     Do
                                         Dim n As Integer = input.Read(b, 0, b.Length)
                                         If n <= 0 Then Environment.Exit(0)
                                         For k As Integer = 0 To n - 1
                                             If b(k) <> 10 Then line.Append(ChrW(b(k))) : Continue For
                                             Dim t As String = line.ToString().TrimEnd(vbCr(0))
                                             line.Clear()
                                             If t.Length < 68 OrElse Not t.StartsWith(">") Then Continue For
                                             Dim sum As Integer = 0
                                             For Each c As Char In t.Substring(0, 64) : sum += AscW(c) : Next
                                             If sum.ToString("0000") <> t.Substring(64).Trim() Then
                                                 Log("RFD: bad checksum: " & Printable(t))
                                             ElseIf t(1) = "R"c Then
                                                 SyncLock lockObj
                                                     zero = DateTime.Now
                                                 End SyncLock
                                                 Log("RFD: volume reset")
                                             Else
                                                 Log("RFD: command " & Printable(t.Substring(0, 64).Trim()))
                                             End If
                                         Next
                                     Loop
                                 End Sub)
        reader.IsBackground = True
        reader.Start()
        Do
            Dim secs As Double
            SyncLock lockObj
                secs = (DateTime.Now - zero).TotalSeconds
            End SyncLock
            Dim pulses As Long = CLng(Math.Floor(flow / 60.0 * secs))
            Dim body As String = ">WTM_001 " & pulses & " " & flow & " " & flow & " " & flow & " " & flow & " " & CLng(Math.Floor(secs)) & " "
            Dim sum As Integer = 0
            For Each c As Char In body : sum += AscW(c) : Next
            Dim bytes As Byte() = Encoding.ASCII.GetBytes(body & sum.ToString("0000") & "|" & vbCrLf)
            output.Write(bytes, 0, bytes.Length)
            output.Flush()
            Thread.Sleep(500)
        Loop
    End Sub
End Module

''' <summary>
''' One console link (a TCP connection or stdin/stdout): parses the PC's frames, acks and answers
''' them, streams "S" blocks, takes large blocks, serves binary sector reads and plays the boot
''' loader.
''' </summary>
Public Class Link
    ' Commands the PC sends with its reply flag set: they get an "R" echo block.
    Private Shared ReadOnly AckIds As New HashSet(Of Integer)({1, 2, 3, 4, 5, 6, 7, 10, 16, 17, 18, 21, 22, 24, 25, 36, 38, 43, 44, 48, 49, 50, 53})
    Private Const LARGE_BLOCK_BYTES As Integer = 513            ' 510 data + 2 checksum + NUL
    Private Const BOOT_BLOCK_BYTES As Integer = 69              ' 3 address + length + 64 data + checksum

    Private ReadOnly mIn As Stream
    Private ReadOnly mOut As Stream
    Private ReadOnly mUtf8 As Boolean
    Private ReadOnly mName As String
    Private ReadOnly mDecoder As Decoder = New UTF8Encoding(False).GetDecoder()
    Private ReadOnly mWriteLock As New Object
    Private ReadOnly mBuf As New StringBuilder                  ' received bytes as characters 0..255
    Private mAlive As Boolean = True
    Private mBinaryBusy As Boolean
    Private mQuietUntil As DateTime                             ' no streaming for a moment after a RAM block
    Private mLargeBlock As List(Of Byte)
    Private mLastByte As DateTime = DateTime.Now
    Private mBootReady As Boolean                               ' "J" sent: 69-byte blocks follow
    Private mBootBlock As List(Of Byte)

    Public Sub New(ByVal input As Stream, ByVal output As Stream, ByVal utf8 As Boolean, ByVal name As String)
        mIn = input : mOut = output : mUtf8 = utf8 : mName = name
    End Sub

    ''' <summary>Greets at once (the PC's connect waits for the first data), then reads until closed.</summary>
    Public Sub Run()
        Log(mName & ": connected")
        Dim streamer As New Thread(AddressOf StreamLoop)
        streamer.IsBackground = True
        If Model.BootMode Then Send(">m") Else Send(Model.StreamBlock())
        streamer.Start()
        Dim b(4095) As Byte, chars(4095) As Char
        Try
            Do While mAlive
                Dim n As Integer = mIn.Read(b, 0, b.Length)
                If n <= 0 Then Exit Do
                SyncLock mBuf
                    If mUtf8 Then
                        Dim m As Integer = mDecoder.GetChars(b, 0, n, chars, 0)
                        For k As Integer = 0 To m - 1
                            If chars(k) <> ChrW(&HFEFF) Then mBuf.Append(ChrW(Cp1252.GetBytes(chars, k, 1)(0)))
                        Next
                    Else
                        For k As Integer = 0 To n - 1 : mBuf.Append(ChrW(b(k))) : Next
                    End If
                    mLastByte = DateTime.Now
                    Process()
                End SyncLock
            Loop
        Catch ex As IOException
        End Try
        mAlive = False
        Log(mName & ": closed")
    End Sub

    Private Sub Send(ByVal data As String)
        Dim bytes(data.Length - 1) As Byte
        For k As Integer = 0 To data.Length - 1 : bytes(k) = CByte(AscW(data(k)) And 255) : Next
        Try
            SyncLock mWriteLock
                mOut.Write(bytes, 0, bytes.Length)
                mOut.Flush()
            End SyncLock
        Catch ex As Exception
            mAlive = False
        End Try
    End Sub

    Private Sub StreamLoop()
        Dim ticks As Integer = 0
        Do While mAlive
            Thread.Sleep(250)
            ticks += 1
            SyncLock mBuf
                If mLargeBlock IsNot Nothing AndAlso (DateTime.Now - mLastByte).TotalSeconds > 2 Then FinishLargeBlock()
                If mBootBlock IsNot Nothing AndAlso (DateTime.Now - mLastByte).TotalSeconds > 1 Then
                    Log(mName & ": boot loader: incomplete block (" & mBootBlock.Count & " bytes) dropped")
                    mBootBlock = Nothing : Model.FirmwareBad += 1 : Send("N")
                End If
            End SyncLock
            If Not Model.BootMode AndAlso Not mBinaryBusy AndAlso DateTime.Now >= mQuietUntil Then Send(Model.StreamBlock(ticks Mod 4 = 0))
        Loop
    End Sub

    ''' <summary>Consumes what can be consumed from mBuf (called under SyncLock mBuf).</summary>
    Private Sub Process()
        Do While mBuf.Length > 0
            If mLargeBlock IsNot Nothing Then
                Dim take As Integer = Math.Min(LARGE_BLOCK_BYTES - mLargeBlock.Count, mBuf.Length)
                For k As Integer = 0 To take - 1 : mLargeBlock.Add(CByte(AscW(mBuf(k)))) : Next
                mBuf.Remove(0, take)
                If mLargeBlock.Count = LARGE_BLOCK_BYTES Then FinishLargeBlock()
                Continue Do
            End If
            If Model.BootMode Then
                ProcessBoot()
                Return
            End If
            Dim s As String = mBuf.ToString()
            Dim p As Integer = s.IndexOf(ChrW(255) & ">")
            Dim text As String = If(p < 0, s, s.Substring(0, p))
            Dim k1 As Integer = text.IndexOf("1Cmd")
            If k1 >= 0 AndAlso k1 + 4 < text.Length Then              ' unframed "1CmdN"
                RawCommand(text(k1 + 4))
                mBuf.Remove(0, k1 + 5)
                Continue Do
            End If
            If p < 0 Then
                If s.Length > 5 Then mBuf.Remove(0, s.Length - 5)      ' keep a possibly split "1Cmd"
                Return
            End If
            Dim e As Integer = s.IndexOf(vbCrLf, p)
            If e < 0 Then
                If s.Length - p > 4096 Then mBuf.Clear()
                If p > 0 Then mBuf.Remove(0, p)
                Return
            End If
            mBuf.Remove(0, e + 2)
            Frame(s.Substring(p, e - p))
        Loop
    End Sub

    Private Sub RawCommand(ByVal n As Char)
        Log(mName & ": raw 1Cmd" & n)
        Select Case n
            Case "3"c
                Model.BootMode = True
                mBootReady = False : mBootBlock = Nothing
                Log(mName & ": boot loader entered")
                Send(">m")
            Case "4"c
                Model.RawCommand(n)
                Send(">m")
            Case Else
                Model.RawCommand(n)
        End Select
    End Sub

    ''' <summary>Chr(255) "&gt;" BODY CCCC SEQ "&lt;" id, BODY = "A" Chr(id+97) data, CCCC = sum of BODY.</summary>
    Private Sub Frame(ByVal f As String)
        Dim lt As Integer = f.LastIndexOf("<"c)
        Dim id As Integer = If(lt >= 0, ConsoleModel.LeadingInt(f.Substring(lt + 1)), 0)
        Dim sum As Integer = -1, cs As Integer = -2
        If lt >= 9 Then
            sum = 0
            For Each c As Char In f.Substring(2, lt - 7) : sum += AscW(c) : Next
            If Not Integer.TryParse(f.Substring(lt - 5, 4), cs) Then cs = -2
        End If
        If sum <> cs OrElse id <= 0 Then
            Model.CountFrame(False)
            Log(mName & ": bad frame dropped: " & Printable(f))
            Return
        End If
        Model.CountFrame(True)
        Dim body As String = f.Substring(2, lt - 7)
        Dim raw As String = body.Substring(2)
        Dim data As String = raw.TrimEnd("."c)
        Log(mName & ": cmd " & id & " """ & Printable(data) & """")
        If AckIds.Contains(id) Then Send(ConsoleModel.Block("R" & body.Substring(0, 12), "A"c))
        Select Case id
            Case 7
                mLargeBlock = New List(Of Byte)
            Case 14
                Dim n As Integer = ConsoleModel.LeadingInt(data)
                Dim hex As New StringBuilder("1")
                For Each b As Byte In Model.RamBlock(n) : hex.Append(b.ToString("X2")) : Next
                mQuietUntil = DateTime.Now.AddSeconds(1)            ' the console reads the block, then streams again
                Send(ConsoleModel.Block(hex.ToString(), "1"c))
                Log(mName & ": RAM block " & n & " sent")
            Case 39, 40, 151
                If raw.Length >= 107 Then
                    Dim start As Integer = ConsoleModel.LeadingInt(raw.Substring(0, 6))
                    Dim map As String = raw.Substring(7, 100)
                    mBinaryBusy = True
                    Dim t As New Thread(Sub() ServeBinary(id, start, map))
                    t.IsBackground = True
                    t.Start()
                End If
            Case Else
                Dim reply As String = Model.Command(id, data)
                If reply IsNot Nothing Then Send(ConsoleModel.Block("D" & reply, "A"c))
        End Select
    End Sub

    Private Sub FinishLargeBlock()
        Dim b As List(Of Byte) = mLargeBlock
        mLargeBlock = Nothing
        If b.Count > 0 AndAlso b(b.Count - 1) = 0 AndAlso b.Count = LARGE_BLOCK_BYTES Then b.RemoveAt(b.Count - 1)
        Dim good As Boolean = Model.StoreLargeBlock(b.ToArray())
        Log(mName & ": large block of " & b.Count & " bytes, checksum " & If(good, "good", "BAD"))
    End Sub

    ''' <summary>
    ''' "!*~", then per wanted sector "-?" NNNN, 512 bytes, S mod 10000, S mod 7002 (S = sum of
    ''' NNNN and data), then "1```````". 0xAA goes out as 0xAA "b" (the PC collapses that pair).
    ''' </summary>
    Private Sub ServeBinary(ByVal type As Integer, ByVal start As Integer, ByVal map As String)
        Dim count As Integer = 0
        Dim out As New StringBuilder("!*~")
        For i As Integer = 0 To 99
            If map(i) <> "1"c Then Continue For
            Dim num As String = i.ToString("0000")
            Dim sum As Integer = 0
            For Each c As Char In num : sum += AscW(c) : Next
            out.Append("-?").Append(num)
            For Each b As Byte In Model.Sector(type, start + i)
                sum += b
                out.Append(ChrW(b))
                If b = &HAA Then out.Append("b"c)
            Next
            out.Append((sum Mod 10000).ToString("0000")).Append((sum Mod 7002).ToString("0000"))
            count += 1
        Next
        out.Append("1```````")
        Dim s As String = out.ToString()
        Dim pos As Integer = 0
        Do While pos < s.Length AndAlso mAlive                  ' about 1 KB every 30 ms
            Dim n As Integer = Math.Min(1024, s.Length - pos)
            If pos + n < s.Length AndAlso s(pos + n - 1) = ChrW(&HAA) Then n += 1
            Send(s.Substring(pos, n))
            pos += n
            Thread.Sleep(30)
        Loop
        mBinaryBusy = False
        Log(mName & ": binary read type " & type & " from " & start & ": " & count & " sectors sent")
    End Sub

    ''' <summary>
    ''' Boot loader: byte 193 is answered "J"; then blocks of 69 bytes, "K" when the checksum byte
    ''' makes the sum of all 69 zero (mod 256), "N" when not. Between blocks, text is scanned for
    ''' "1Cmd4" (leave) and "1Cmd3" (restart); address bytes are below 0x20, text is not.
    ''' </summary>
    Private Sub ProcessBoot()
        Do While mBuf.Length > 0 AndAlso Model.BootMode
            Dim c As Integer = AscW(mBuf(0))
            If mBootBlock IsNot Nothing Then
                mBootBlock.Add(CByte(c))
                mBuf.Remove(0, 1)
                If mBootBlock.Count = BOOT_BLOCK_BYTES Then BootBlockDone()
            ElseIf c = 193 Then
                mBuf.Remove(0, 1)
                mBootReady = True
                Send("J")
                Log(mName & ": boot loader: 193 -> J")
            ElseIf c < &H20 AndAlso mBootReady Then
                mBootBlock = New List(Of Byte)
            Else
                Dim s As String = mBuf.ToString()
                Dim k As Integer = s.IndexOf("1Cmd")
                If k >= 0 AndAlso k + 4 < s.Length Then
                    mBuf.Remove(0, k + 5)
                    If s(k + 4) = "4"c Then
                        Model.BootMode = False
                        Log(mName & ": boot loader left: " & Model.FirmwareGood & " good blocks, " & Model.FirmwareBad & " bad, image " & ImageSummary())
                        Send(">m")
                    ElseIf s(k + 4) = "3"c Then
                        mBootReady = False
                    End If
                ElseIf k >= 0 OrElse s.EndsWith("1") OrElse s.EndsWith("1C") OrElse s.EndsWith("1Cm") Then
                    Return                                      ' wait for the rest of the text
                Else
                    mBuf.Remove(0, 1)
                End If
            End If
        Loop
    End Sub

    Private Sub BootBlockDone()
        Dim b As List(Of Byte) = mBootBlock
        mBootBlock = Nothing
        Dim sum As Integer = 0
        For Each x As Byte In b : sum += x : Next
        Dim address As Integer = b(0) * 65536 + b(1) * 256 + b(2)
        If sum Mod 256 = 0 AndAlso b(3) = 64 AndAlso Model.FirmwareRefuse = 0 Then
            Model.Firmware(address) = b.GetRange(4, 64).ToArray()
            Model.FirmwareGood += 1
            Send("K")
        Else
            If Model.FirmwareRefuse > 0 Then Model.FirmwareRefuse -= 1
            Model.FirmwareBad += 1
            Log(mName & ": boot loader: bad block at 0x" & Hex(address) & " (sum " & (sum Mod 256) & ", length " & b(3) & ")")
            Send("N")
        End If
    End Sub

    Private Shared Function ImageSummary() As String
        If Model.Firmware.Count = 0 Then Return "empty"
        Dim lo As Integer = Integer.MaxValue, hi As Integer = 0, sum As Long = 0
        For Each kv As KeyValuePair(Of Integer, Byte()) In Model.Firmware
            lo = Math.Min(lo, kv.Key) : hi = Math.Max(hi, kv.Key + 63)
            For Each x As Byte In kv.Value : sum += x : Next
        Next
        Return Model.Firmware.Count & " blocks, 0x" & Hex(lo) & "-0x" & Hex(hi) & ", byte sum " & sum
    End Function
End Class
