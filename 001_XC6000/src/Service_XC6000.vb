' Runs a serial or TCP link to a console from two Windows Forms timers inside a service.
' Timer_System reads inbound text from moComm, frames it into checksummed blocks and routes them
' by type. It then sends any pending Gs_OutString, matches the reply, times resends and feeds the
' outgoing message queue. Streaming blocks fill Gi_Inbound, from which time strings, pause flags,
' override alarms and a stalled-clock check are derived. Timer_100ms services screen requests,
' runs a keep-alive watchdog and counts down shared delays. All coordination goes through shared
' globals, so the order of steps inside each tick matters.
Imports System.ServiceProcess
Imports System.Threading
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Service_XC6000
    Inherits System.ServiceProcess.ServiceBase
    ''' <summary>
    ''' Set to 75 ms in InitializeComponent; its Tick does all receive, parse, send and resend work,
    ''' and the resend delay is derived from its Interval.
    ''' </summary>
    Friend WithEvents Timer_System As System.Windows.Forms.Timer
    ''' <summary>
    ''' No Interval is set, so it runs at the Windows Forms default of 100 ms; it drives screens,
    ''' the keep-alive watchdog and the countdown counters.
    ''' </summary>
    Friend WithEvents Timer_100ms As System.Windows.Forms.Timer
    ''' <summary>
    ''' Number of streaming blocks in a row that may repeat the same seconds value before
    ''' Gb_Clock_Stopped is raised.
    ''' </summary>
    Private Const iSEC_ALLOWED As Integer = 12
    ''' <summary>
    ''' Seconds digits (field 22 Mod 100) from the last streaming block in which they changed.
    ''' </summary>
    Private iOld_Second As Integer
    ''' <summary>
    ''' Remaining allowance of repeated-seconds blocks; refilled whenever the seconds change, and on
    ''' every tick with data in binary transfer mode.
    ''' </summary>
    Private iOld_Sec_Allowed As Integer = iSEC_ALLOWED
    Public Sub New()

        MyBase.New()
        InitializeComponent()

    End Sub
    'UserService overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    'Required by the Component Designer 
    Private components As IContainer
    'NOTE: The following procedure is required by the Component Designer 
    'It can be modified using the Component Designer.   
    'Do not modify it using the code editor. 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Me.Timer_System = New System.Windows.Forms.Timer(components)
        Me.Timer_100ms = New System.Windows.Forms.Timer(components)
        '
        'Timer_System
        '
        Me.Timer_System.Enabled = True
        Me.Timer_System.Interval = 75
        '
        'Timer_100ms
        '
        Me.Timer_100ms.Enabled = True
        '
        'Service_XC6000
        '
        Me.ServiceName = "Service_XC6000"

    End Sub
    Protected Overrides Sub OnStart(ByVal args() As String)
        ' Add code here to start your service. Your service must set
        ' the running state with a call to SetServiceRunning.
    End Sub
    Protected Overrides Sub OnStop()
        ' Add code here to perform any tear-down necessary to stop your service.

    End Sub
    ''' <summary>
    ''' Handles screen requests raised through shared flags, once per 100 ms tick. Each show flag is
    ''' cleared before acting, so a request is handled once. Each reload flag disposes the form and
    ''' sets the matching show flag; because the show check comes earlier in the method, the form
    ''' reopens on the next call, not this one.
    ''' </summary>
    Sub Sevice_Screens()
        If Gb_Screen_Monitor = True Then 'Flag gets set in background thread
            Gb_Screen_Monitor = False 'Reset SO that it doesn't get called again next round
            Try '(Just in Case many rapid button pushes occur)
                ' Console type 2 uses Monitor_B, any other value uses Monitor; the Active flags
                ' stop a second Show of a form already open.
                If Gi_Console_Type = 2 Then
                    If Gb_Monitor_B_Active = False Then '"Don't show Monitor_B, if already shown"
                        ' My.Forms returns the default instance, creating a new one when none
                        ' exists or the last was disposed, which is what lets a reload reopen the
                        ' screen.
                        Dim frm As Monitor_B = My.Forms.Monitor_B
                        frm.StartPosition = FormStartPosition.CenterScreen
                        frm.Show()
                        frm.Focus()
                    End If
                Else
                    If Gb_Monitor_Active = False Then '"Don't show Monitor, if already shown"
                        Dim frm As Monitor = My.Forms.Monitor
                        frm.StartPosition = FormStartPosition.CenterScreen
                        frm.Show()
                        frm.Focus()
                    End If
                End If
            Catch ex As Exception

            End Try
        End If
        ' Reload: dispose the current monitor form, clear its Active flag and request a show,
        ' which the first block handles on the next call.
        If Gb_Screen_Monitor_Reload = True Then
            Gb_Screen_Monitor_Reload = False
            If Gi_Console_Type = 2 Then
                Try
                    Monitor_B.Focus()
                    Monitor_B.Dispose()
                Catch ex As Exception

                End Try
                Gb_Monitor_B_Active = False
            Else
                Try
                    Monitor.Focus()
                    Monitor.Dispose()
                Catch ex As Exception

                End Try
                Gb_Monitor_Active = False

            End If
            Gb_Screen_Monitor = True
        End If

        If Gb_Screen_Stat = True Then 'Flag gets set in background thread
            Gb_Screen_Stat = False 'Reset So that it doesn't get called again next round
            Try '(Just in Case many rapid button pushes occur)
                ' The static instance is created once and is not the one shown; the lines after it
                ' show the default Stat instance.
                Static objStat As New Stat
            Catch ex As Exception

            End Try
            Stat.StartPosition = FormStartPosition.CenterScreen
            Stat.Show()
            Stat.Focus()
        End If

        If Gb_Screen_Stat_Reload = True Then
            Gb_Screen_Stat_Reload = False
            Try
                Stat.Focus()
                Stat.Dispose()
            Catch ex As Exception

            End Try
            Gb_Screen_Stat = True
        End If

        If Gb_Screen_Config = True Then 'Flag gets set in background thread
            Gb_Screen_Config = False    'Reset So that it doesn't get called again next round
            Try                         '(Just in Case many rapid button pushes occur)
                Static objConfig As New Config
            Catch ex As Exception

            End Try
            Config.StartPosition = FormStartPosition.CenterScreen
            Config.Show()
            Config.Focus()
        End If
        If Gb_Screen_Config_Reload = True Then
            Gb_Screen_Config_Reload = False
            Try
                Config.Focus()
                Config.Dispose()
            Catch ex As Exception

            End Try
            Gb_Screen_Config = True
        End If

        If Gb_Screen_Help = True Then
            Gb_Screen_Help = False
            Try
                Static objHelp As New Help
            Catch ex As Exception

            End Try
            Help.StartPosition = FormStartPosition.CenterScreen
            ' ShowDialog is modal, so this call does not return until the Help form closes.
            Help.ShowDialog()
        End If
        If Gb_Screen_Help_Reload = True Then
            Gb_Screen_Help_Reload = False
            Try
                Help.Focus()
                Help.Dispose()
            Catch ex As Exception

            End Try
            Gb_Screen_Help = True
        End If
    End Sub
    ''' <summary>
    ''' While Gi_Queue_Send_Delay is above zero, each call only counts it down, so the queue sends
    ''' nothing for that many calls after power-up; the wait ends at once when Gs_Inbound holds an
    ''' end-block character.
    ''' </summary>
    Sub Do_Message_Queue()

        If Gi_Queue_Send_Delay > 0 Then 'At PowerUP 
            Gi_Queue_Send_Delay -= 1
            If InStr(Gs_Inbound, Gs_EndBlock_Char) > 0 Then
                Gi_Queue_Send_Delay = 0
            End If
        Else
            Do_Message_Queue_()
        End If
    End Sub
    ''' <summary>
    ''' Sends at most one queued message per call. Gs_Message_Queue is a ring of
    ''' Gi_MESSAGE_QUEUE_MAX + 1 rows; a row is pending while column 2 is non-empty. The static
    ''' pointer remembers the last row sent, so rows are served in turn instead of always from row
    ''' 0.
    ''' </summary>
    Sub Do_Message_Queue_()
        Static iMessage_Out_Pointer As Integer = 0
        Static bGot_Reply As Boolean = False
        Dim imsg_Queue_Count As Integer 'Page#
        Dim imsgIn_ID As Integer  'ID#
        Dim smsg_Block As String
        Dim bTemp_Insert_CR As Boolean
        Dim ii As Integer

        ' The row sent on the previous call is emptied on the next call, which the timer tick
        ' makes only while Gb_Message_Queue_CTS is set.
        If bGot_Reply = True Then
            bGot_Reply = False
            Gs_Message_Queue(iMessage_Out_Pointer, 2) = ""
        End If
        ' Copies Gi_Memory_Slot once, when no slot number is known yet and field 27 of the latest
        ' streaming block is nonzero.
        If Gi_Slot_Number = 0 AndAlso Gi_Inbound(27) <> 0 Then
            Gi_Slot_Number = Gi_Memory_Slot
        End If
        ii = 0
        ' Checks at most every row once, starting just after the last row sent and wrapping to 0;
        ' e.g. with a maximum of 9 and the pointer at 9, the scan checks rows 0, 1, up to 9.
        Do While ii <= Gi_MESSAGE_QUEUE_MAX
            iMessage_Out_Pointer += 1
            If iMessage_Out_Pointer > Gi_MESSAGE_QUEUE_MAX Then iMessage_Out_Pointer = 0
            If Gs_Message_Queue(iMessage_Out_Pointer, 2) <> "" Then
                ' Columns: 0 page number, 1 ID, 2 message text, 3 insert-CR flag; each converts
                ' implicitly to its local type.
                imsg_Queue_Count = Gs_Message_Queue(iMessage_Out_Pointer, 0)  'Page#
                imsgIn_ID = Gs_Message_Queue(iMessage_Out_Pointer, 1)  'ID#
                bTemp_Insert_CR = Gs_Message_Queue(iMessage_Out_Pointer, 3)
                smsg_Block = Gs_Message_Queue(iMessage_Out_Pointer, 2)  'message block
                SendBlock(imsgIn_ID, smsg_Block, bTemp_Insert_CR, "Main/Message_Queue")
                bGot_Reply = True
                Exit Do
            End If
            ii += 1
        Loop
    End Sub
    ''' <summary>
    ''' Pulls complete blocks from the front of Gs_Inbound in arrival order and hands each to
    ''' Process_Block. A block is complete only when both a start and an end character are present;
    ''' an incomplete tail stays buffered for later ticks.
    ''' </summary>
    Sub Process_Inbounds()
        Dim iTemp_FirstChar_position As Integer
        Dim iTemp_LastChar_position As Integer
        Dim s As String

        Do
            iTemp_FirstChar_position = InStr(Gs_Inbound, Gs_StartBlock_Char)
            iTemp_LastChar_position = InStr(Gs_Inbound, Gs_EndBlock_Char)
            ' No markers, or a start with no end yet: leave the buffer for more data.
            If iTemp_FirstChar_position = 0 And iTemp_LastChar_position = 0 Then
                Exit Sub
            ElseIf iTemp_FirstChar_position > 0 And iTemp_LastChar_position = 0 Then
                Exit Sub
            ElseIf iTemp_FirstChar_position = 0 And iTemp_LastChar_position > 0 Then
                ' An end with no start: discard through that end character. The positions are not
                ' recomputed, so the checks below reach the Exit Sub for a start at 0, and parsing
                ' resumes on the next call.
                Gs_Inbound = Right(Gs_Inbound, Len(Gs_Inbound) - iTemp_LastChar_position)
            End If

            If iTemp_FirstChar_position > iTemp_LastChar_position Then
                ' End before start: drop everything ahead of the start character, including that
                ' end, and loop to search again.
                Gs_Inbound = Right(Gs_Inbound, Len(Gs_Inbound) - iTemp_FirstChar_position + 1)
            End If
            If iTemp_FirstChar_position < iTemp_LastChar_position Then
                Try

                    If iTemp_FirstChar_position <= 0 Then
                        Exit Sub
                    Else
                        ' Takes from the start character through one character past the end
                        ' character, which carries the reply type; e.g. start at 3 and end at 12
                        ' give Mid(…, 3, 11), positions 3 to 13.
                        s = Mid(Gs_Inbound, iTemp_FirstChar_position, iTemp_LastChar_position - iTemp_FirstChar_position + 2)
                        Gs_Debug_Last_Processed = s
                        Process_Block(s)
                        ' Removes only through the end character, so the type character stays in
                        ' front and goes out with the next consumed block.
                        Gs_Inbound = Right(Gs_Inbound, Len(Gs_Inbound) - iTemp_LastChar_position)
                    End If

                Catch ex As Exception
                    ' A block that throws is dropped too, so later blocks are still handled.
                    Gs_Inbound = Right(Gs_Inbound, Len(Gs_Inbound) - iTemp_LastChar_position)
                    Exit Sub
                End Try
            End If
        Loop
    End Sub
    ''' <summary>
    ''' Validates one framed block and routes it by type. The payload is the text between start and
    ''' end characters minus the character just before the end. Its last four characters are a
    ''' decimal checksum that must equal the sum of the codes before them, reduced below 10000.
    ''' Failing blocks only bump Gs_Debug_CS_Fail; matching ones go to the S, A or 1 parser and set
    ''' Gb_Got_Good_Block. The locals are Static and keep the previous block's values between calls.
    ''' </summary>
    Sub Process_Block(ByVal s_Inbound As String)
        Static iiEND As Integer
        Static iiSTart As Integer
        Static Calculated_CS As Integer
        Static Rcv_CheckSum As Integer
        Static Reply_Type As String
        Static smInbound_String As String
        Dim ii As Integer
        Dim iTemp_LastChar_position As Integer = InStr(s_Inbound, Gs_EndBlock_Char)

        iiEND = iTemp_LastChar_position
        ' Walks back from the end character to the nearest start character before it; if none is
        ' found the loop leaves iiSTart at 0.
        For iiSTart = iiEND To 1 Step -1
            If Mid(s_Inbound, iiSTart, 1) = Gs_StartBlock_Char Then Exit For
        Next
        ' The reply type is the character after the end character, which Process_Inbounds includes
        ' in the block.
        Reply_Type = Right(s_Inbound, 1)
        Gs_Maintenance_OutString = Gs_OutString
 
        ' Counts every block, whether or not it passes the checksum.
        Gi_Block_Counter += 1
        Try  '1/3/2010  Protect against RM type eror
            ' Example: start at 1 and end at 10 give Mid(s, 2, 7), characters 2 to 8; character 9,
            ' just before the end, is left out.
            smInbound_String = Mid(s_Inbound, iiSTart + 1, iiEND - iiSTart - 2)
        Catch ex As Exception
            s_Inbound = ""
        End Try

        Gi_Debug_Last_Inbound_Len = Len(s_Inbound)
        Rcv_CheckSum = 0
        'Calculate Checksum
        For ii = 1 To Len(smInbound_String) - 4
            Rcv_CheckSum += Asc(Mid(smInbound_String, ii, 1))
        Next
        ' Reduces the sum to 0–9999 to fit a four-digit trailer; e.g. 12345 becomes 2345.
        Do While Rcv_CheckSum > 9999
            Rcv_CheckSum -= 10000
        Loop

        Try
            ' Implicit conversion of the four-character trailer; text that is not a number gives
            ' -1, which no sum can equal, so the block is rejected.
            Calculated_CS = Right(smInbound_String, 4)
        Catch ex As Exception
            Calculated_CS = -1
        End Try

        If Rcv_CheckSum = Calculated_CS Then
            ' Types other than S, A and 1 are ignored but still count as a good block.
            Select Case Reply_Type
                Case "S"
                    Pars_Streaming(smInbound_String)
                Case "A"
                    Gs_Inbound_Reply_Data = Pars_Reply_Ack(smInbound_String)
                    Gi_Debug_Reply_Counter += 1
                Case "1" '1024
                    Pars_1024(smInbound_String, Calculated_CS, Rcv_CheckSum)

            End Select
            Gb_Got_Good_Block = True
        Else
            'Don't do anything with this BAD Block
            Gs_Debug_CS_Fail += 1
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Stores a 1024-type block in Gs_In_Block_1024 and updates its counters and status text when
    ''' the two checksum arguments match. The payload always goes to Gs_Maintenance_Display, with
    ''' &lt;CS_OK&gt; appended on a match.
    ''' </summary>
    Sub Pars_1024(ByVal sTemp As String, ByVal iCheckSum_Rcv As Integer, ByVal iCheckSum As Integer)
        If iCheckSum_Rcv = iCheckSum Then
            Gs_In_Block_1024 = sTemp
            Gi_Stat_Ack_Block_Good += 1
            Gs_Block_Type_1020_Status = "OK"
        Else
            Gi_Stat_Ack_Block_CS += 1
            Gs_Block_Type_1020_Status = "ERR:CS"
        End If
        Gs_Maintenance_Display = sTemp
        sTemp = ""

        If iCheckSum_Rcv = iCheckSum Then
            Gs_Maintenance_Display &= "<CS_OK>"
        End If
    End Sub

    ''' <summary>
    ''' Raises the received-update flags for every group after each streaming block and copies field
    ''' 31 into Gi_Calibrated_Values(121).
    ''' </summary>
    Sub Update_Inbound_Flags()
        Gb_Recvd_UpdateFlag_Temperature_A = True
        Gb_Recvd_UpdateFlag_Temperature_B = True
        Gb_Recvd_UpdateFlag_Flow_A = True
        Gb_Recvd_UpdateFlag_Flow_B = True
        Gb_Recvd_UpdateFlag_Vac_A = True
        Gb_Recvd_UpdateFlag_Vac_B = True
        Gb_Recvd_UpdateFlag_Vales_Group_A = True
        Gb_Recvd_UpdateFlag_Vales_Group_B = True
        Gi_Calibrated_Values(121) = Gi_Inbound(31) 'Load this into Calibrated Value
    End Sub
    ''' <summary>
    ''' Decodes the seven low bits of field 67 into seven override-alarm flags, lowest bit first:
    ''' aux temp, chiller temp, trap probe temp, current loop, Modbus, vacuum high, flow tolerance.
    ''' It decodes only when the masked value differs from the last one seen. Example: 4101 Mod 128
    ''' = 5 (binary 101), so aux temp and trap probe are set and the rest cleared.
    ''' </summary>
    Sub Get_Override_Active_Alarms()
        ' 99999 is outside 0–127, so the first call always decodes.
        Static iLast_CP_Override As Integer = 99999
        Static iCP_Override As Single = 3

        iCP_Override = Gi_Inbound(67) Mod 128

        If iLast_CP_Override <> iCP_Override Then
            iLast_CP_Override = iCP_Override
            If iCP_Override Mod 2 = 1 Then
                Gb_AL_OR_Aux_Temp = True
            Else
                Gb_AL_OR_Aux_Temp = False
            End If
            ' Taking Int of half drops the bit just tested and moves the next bit into the lowest
            ' place.
            iCP_Override = Int(iCP_Override / 2)

            If iCP_Override Mod 2 = 1 Then
                Gb_AL_OR_Chiller_Temp = True
            Else
                Gb_AL_OR_Chiller_Temp = False
            End If
            iCP_Override = Int(iCP_Override / 2)

            If iCP_Override Mod 2 = 1 Then
                Gb_AL_OR_Trap_Probe_Temp = True
            Else
                Gb_AL_OR_Trap_Probe_Temp = False
            End If
            iCP_Override = Int(iCP_Override / 2)

            If iCP_Override Mod 2 = 1 Then
                Gb_AL_OR_Cur_Loop = True
            Else
                Gb_AL_OR_Cur_Loop = False
            End If
            iCP_Override = Int(iCP_Override / 2)

            If iCP_Override Mod 2 = 1 Then
                Gb_AL_OR_Modbus = True
            Else
                Gb_AL_OR_Modbus = False
            End If
            iCP_Override = Int(iCP_Override / 2)

            If iCP_Override Mod 2 = 1 Then
                Gb_AL_OR_Vac_Hi = True
            Else
                Gb_AL_OR_Vac_Hi = False
            End If
            iCP_Override = Int(iCP_Override / 2)

            ' After six halvings only 0 or 1 can remain, so this tests the bit worth 64.
            If iCP_Override = 1 Then
                Gb_AL_OR_Flow_Tol = True
            Else
                Gb_AL_OR_Flow_Tol = False
            End If
        End If
    End Sub
 
    ''' <summary>
    ''' Parses an S block into 84 fixed five-character fields in Gi_Inbound. From these fields it
    ''' derives test elapsed and actual time strings, pause countdowns and pause flags, unit
    ''' conversion, override alarms, update flags and the stalled-clock check. The block type is the
    ''' first five of the last ten payload characters, taken Mod 10.
    ''' </summary>
    Sub Pars_Streaming(ByVal sTemp As String)
        Static iTemp As Integer

        Static iData(83) As Integer 'Temp array to hold parced data
        Dim iii As Integer

        Gi_Stat_ADC_Block_Good += 1

        Gs_Maintenance_Display = sTemp

        Dim iDB As Byte

        Dim sBlock As String = Right(sTemp, 10) '<<<Block #

        Try
            ' Example: a tail starting 00021 gives 21, so type 1; text that is not numeric gives
            ' type 0.
            iTemp = CInt(Left(sBlock, 5))
            iTemp = iTemp Mod 10 'Always truncate any CR 
        Catch ex As Exception
            iTemp = 0 'Default to NOT process
        End Try


        Gi_Inbound_Block_Type = iTemp
        If iTemp = 1 Then
            For iii = 0 To 83
                ' Field iii occupies characters 5*iii + 1 to 5*iii + 5, so field 0 is 1–5 and
                ' field 83 is 416–420.
                Dim sTempData As String = Mid(sTemp, 1 + iii * 5, 5)
                Try
                    ' A blank field keeps the previous block's value; a non-numeric one also keeps
                    ' it and counts in Gi_Stat_ADC_Block_CS.
                    If Trim(sTempData) <> "" Then
                        iData(iii) = CInt(sTempData)
                        Gi_Inbound(iii) = CInt(sTempData)
                    End If
                Catch ex As Exception
                    Gi_Stat_ADC_Block_CS += 1
                End Try
                ' This runs once per field, so until field 27 is parsed it tests the value from
                ' the previous block.
                If Gb_Last_Profile_Not_Loaded = True Then   '<<<Does Group Profile also...
                    If Gi_Inbound(27) = 0 Then              '<<<Get cleared during booting.
                        Gb_OK_2_Load = True                 '<<<During lower console stream
                    Else                                    '<<<overrides it with 0...
                        Gb_Last_Profile_Not_Loaded = False
                        '<<<Then TOD seconds gets updated to ABS(negative #)
                    End If
                End If                                      '<<<early in auto_profile program

            Next
        Else
            For iii = 0 To 83
                Dim sTempData As String = Mid(sTemp, 1 + iii * 5, 5)
                Try
                    If Trim(sTempData) <> "" Then
                        iData(iii) = CInt(sTempData)
                        Gi_Inbound(iii) = CInt(sTempData)
                    End If

                Catch ex As Exception
                    Gi_Stat_ADC_Block_CS += 1
                End Try
            Next
        End If

        'Convert ADC2 Time to elasped time
        Dim iElapse As Integer
        Dim iDay As Integer

        Try
            iElapse = CInt(Gi_Inbound(41)) * 10000 + CInt(Gi_Inbound(42))
        Catch ex As Exception
            iElapse = 0
        End Try
        Try
            Dim dtCurrent As Date
            Try
                dtCurrent = CDate(Gs_RTC)
            Catch ex As Exception
                dtCurrent = Now
            End Try
            ' Elapsed seconds run from Gdt_Start_DT to the console clock in Gs_RTC, or to local
            ' time when that does not parse. Any other failure gives 0.
            iElapse = DateDiff(DateInterval.Second, Gdt_Start_DT, dtCurrent)
        Catch ex As Exception
            iElapse = 0
        End Try

        ' Int rounds down to whole days; e.g. 93784 s gives 1 day, then 2 h, 3 m and 4 s, shown as
        ' 1d 2h 3m 04s.
        iDay = Int(iElapse / (3600 * 24))
        Gl_Test_Elapse = iDay

        Gs_Test_Elapse = CStr(iDay) & "d "
        iElapse = iElapse - (iDay * 86400) 'subtract day in seconds

        iDay = Int(iElapse / 3600)
        Gs_Test_Elapse &= CStr(iDay) & "h "
        iElapse = iElapse - (iDay * 3600) 'subtract hour in seconds

        iDay = Int(iElapse / 60)
        Gs_Test_Elapse &= CStr(iDay) & "m "
        iElapse = iElapse - (iDay * 60) 'subtract minute in seconds

        ' Pads single-digit seconds to two digits.
        If Len(CStr(iElapse)) = 1 Then
            Gs_Test_Elapse &= "0" & CStr(iElapse) & "s"
        Else
            Gs_Test_Elapse &= CStr(iElapse) & "s"
        End If
        'Convert Test Actual Time to string
        Try
            ' Combines two fields as high * 10000 + low; e.g. 1 and 2345 give 12345 seconds.
            iElapse = CInt(Gi_Inbound(69)) * 10000 + CInt(Gi_Inbound(70))
        Catch ex As Exception
            iElapse = 0
        End Try
        iDay = Int(iElapse / (3600 * 24))

        Gl_Test_Actual = iDay

        ' Gs_Test_Actual is rebuilt only when elapsed days are at least the actual days; otherwise
        ' it keeps its previous text.
        If Gl_Test_Elapse >= Gl_Test_Actual Then

            Gs_Test_Actual = CStr(iDay) & "d "
            iElapse = iElapse - (iDay * 86400) 'subtract day in seconds
            iDay = Int(iElapse / 3600)
            Gs_Test_Actual &= CStr(iDay) & "h "
            iElapse = iElapse - (iDay * 3600) 'subtract hour in seconds
            iDay = Int(iElapse / 60)
            Gs_Test_Actual &= CStr(iDay) & "m "
            iElapse = iElapse - (iDay * 60) 'subtract minute in seconds

            If Len(CStr(iElapse)) = 1 Then
                Gs_Test_Actual &= "0" & CStr(iElapse) & "s"
            Else
                Gs_Test_Actual &= CStr(iElapse) & "s"
            End If

        End If

        Gl_Auto_Pause_Count_Down = CInt(Gi_Inbound(71)) * 10000 + CInt(Gi_Inbound(72))
        Gl_Auto_UN_Pause_Count_Down = CInt(Gi_Inbound(74)) * 10000 + CInt(Gi_Inbound(75))
        Gi_Pause_Flags_ = Gi_Inbound(73)
        ' CByte throws for values outside 0–255; nothing here catches it, so the rest of this
        ' parse is skipped and Process_Inbounds drops the block.
        iDB = CByte(Gi_Pause_Flags_)

        ' One flag per bit, 1 for manual through 128; e.g. 10 sets auto (2) and alarm (8).
        Gb_Pause_Flag_Manual = (iDB And 1) <> 0
        Gb_Pause_Flag_Auto = (iDB And 2) <> 0
        Gb_Pause_Flag_Modbus = (iDB And 4) <> 0
        Gb_Pause_Flag_Alarm = (iDB And 8) <> 0
        Gb_Pause_Flag_External = (iDB And 16) <> 0
        Gb_Pause_Flag_PowerFail = (iDB And 32) <> 0
        Gb_Pause_Flag_TBD0 = (iDB And 64) <> 0
        Gb_Pause_Flag_TBD1 = (iDB And 128) <> 0

        Gl_Auto_Pause_Count_Down = CInt(Gi_Inbound(71)) * 10000 + CInt(Gi_Inbound(72))

        ' The extra parentheses pass a copy of iTemp, the block type.
        Convert_ADC2_Units((iTemp))

        ' Values above 4095 have the bit worth 4096 or a higher one set; the low seven bits are
        ' decoded separately below.
        If Gi_Inbound(67) > 4095 Then
            Gb_Override_Proportional = True
        Else
            Gb_Override_Proportional = False
        End If

        Get_Override_Active_Alarms()

        Update_Inbound_Flags()

        ' Runs only when Gi_Clock_Checking_Delay is 0: the seconds digits of field 22 may repeat
        ' for 12 blocks, and Gb_Clock_Stopped is set on the thirteenth repeat; any change refills
        ' the allowance.
        If Gi_Clock_Checking_Delay = 0 Then
            If iOld_Second = Gi_Inbound(22) Mod 100 Then
                If iOld_Sec_Allowed <> 0 Then
                    iOld_Sec_Allowed -= 1
                Else
                    Gb_Clock_Stopped = True
                End If
            Else
                iOld_Second = Gi_Inbound(22) Mod 100
                iOld_Sec_Allowed = iSEC_ALLOWED
                Gb_Clock_Stopped = False
            End If
        Else
            Gb_Clock_Stopped = False
        End If
    End Sub
    ''' <summary>
    ''' Returns payload characters 2–6 as the block number. When the payload starts with R, its
    ''' first 13 characters go to Gs_InboundBlock, which Timer_System_Tick compares against the
    ''' reply expected at send time.
    ''' </summary>
    Function Pars_Reply_Ack(ByVal sTemp As String) As String
        Dim sStr As String = Mid(Left(sTemp, 13), 2, 5)
        If Mid(sTemp, 1, 1) = "R" Then
            Gs_InboundBlock = Left(sTemp, 13)
        End If

        Return sStr 'Return Block # as string
    End Function

    ''' <summary>
    ''' Each tick first receives and parses inbound data, then sends Gs_OutString when Gb_Ready2Send
    ''' is set. While Gb_Reply_Flag is set it counts down to timed resends and checks
    ''' Gs_InboundBlock for the matching reply. The statics keep resend and reply state between
    ''' ticks.
    ''' </summary>
    Private Sub Timer_System_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_System.Tick
        Static Old_Inbound_Block As String
        Static iii As Integer
        Static sTemp As String

        sTemp = moComm.GetInbound()
        If Len(sTemp) > 0 Then

            'Remove 0XAA & 0X62 Preamable
            sTemp = Clean_Str_0xAA_0x62(sTemp) 'Remove 0xAA & 0x62 SR high speed RF preamable



            If Gb_Binary_Transfer_Mode = True Then
                ' Refilling the allowance on each tick with data keeps the stalled-clock check
                ' from firing during a binary transfer.
                iOld_Sec_Allowed = iSEC_ALLOWED

                ' Checked again because removing the preamble can leave nothing.
                If Len(sTemp) > 0 Then  '<<<This changed from "> 67"
                    If InStr(sTemp, "`!*^") <> 0 Then Gs_Normal_Block_String_Count += 1
                    Gs_LB_Inbound &= sTemp
                    Gi_No_Data_Delay = 0
                    If InStr(sTemp, "!*+") <> 0 Then
                        Gb_Found_Huge_Block_EOB_Marker = True
                    End If
                    Gb_New_Data_Arrived = True
                End If
                Gi_Lblock_Len = Len(Gs_LB_Inbound)  '<<<For Packet debugging

                ' Once the end string is present, everything through the !*~ start marker is
                ' dropped; e.g. ab!*~data keeps data. Without a start marker the buffer is
                ' emptied.
                If InStr(Gs_LB_Inbound, Gs_LB_EOB_String) > 0 Then
                    iii = InStr(Gs_LB_Inbound, "!*~") 'Find Start
                    If iii > 0 Then
                        Gs_LB_Inbound = Right(Gs_LB_Inbound, Len(Gs_LB_Inbound) - (iii + 2)) 'Remove text before start
                        Gb_EOF_Marker = True
                    Else
                        Gs_LB_Inbound = ""
                    End If
                    Gs_Debug_Gs_LB_EOB_Count += 1
                End If


            Else
                If Len(sTemp) > 0 Then
                    Gs_Inbound &= sTemp
                    ' Keeps this timer from raising another Tick while the buffer is parsed.
                    Timer_System.Enabled = False
                    Process_Inbounds()
                    Timer_System.Enabled = True
                End If
            End If
        End If
        Static imax_Resend As Integer = 5

        Static iResend_Delay As Integer = 100
        Static iRS_232_Delay As Integer
        Static sTemp_InboundBlock As String
        Dim iTemp As Integer
        Dim ii As Integer

        If Gb_Ready2Send Then
            Gi_Stat_Block_Sent += 1
            Gi_Elapse_Start = Int(Now.TimeOfDay.TotalMilliseconds)
            ' Over TCP the whole string goes out in one write with CR LF appended. Otherwise each
            ' character is written separately after a delay, errors on single characters are
            ' ignored, and CR and LF follow as separate writes.
            If bTCP_Connection = True Then
                Gs_OutString &= vbCrLf
                moComm.Write(Gs_OutString)
            Else
                For iii = 1 To Len(Gs_OutString)
                    Delay_Between_Char() 'To simulate Normal modem behavior
                    Try
                        moComm.Write(Mid(Gs_OutString, iii, 1))
                    Catch ex As Exception

                    End Try
                    Gs_Debug_Output &= Mid(Gs_OutString, iii, 1)
                Next
                Delay_Between_Char() 'To simulate Normal modem behavior
                moComm.Write(CStr(Chr(13)))
                Gs_Debug_Output &= CStr(Chr(13))
                Delay_Between_Char() 'To simulate Normal modem behavior
                moComm.Write(CStr(Chr(10)))
                Gs_Debug_Output &= CStr(Chr(10))
                Delay_Between_Char() 'To simulate Normal modem behavior
            End If
            Gb_Ready2Send = False
            Gb_Clear2Send = False
            Old_Inbound_Block = Gs_InboundBlock  'Store old inbound block for a later compare
            ' The expected reply is R plus characters 3–14 of the sent string, 13 characters to
            ' match what Pars_Reply_Ack stores.
            sTemp_InboundBlock = "R" & Mid(Gs_OutString, 3, 12) 'Calculate & Load expected reply block
            Gs_Maintenance_ExpectedReplyBlock = sTemp_InboundBlock
            ' 1000 / 75 rounds to 13 ticks, about 975 ms; the two RS-232 steps below add one tick
            ' each, so a resend is due about 15 ticks after a send.
            iResend_Delay = 1000 / (Timer_System.Interval * 1) '1 Sec
            iRS_232_Delay = 2
            ' Each send and each timed resend take one from the budget of 5, so the original send
            ' and two resends go out before the attempt is abandoned.
            If imax_Resend > 0 Then imax_Resend -= 1
        End If

        ' With no reply awaited, the resend state is reset every tick and both send permissions
        ' are granted.
        If Gb_Reply_Flag = False Then
            iResend_Delay = 0
            imax_Resend = 5
            Gb_Clear2Send = True
            Gb_Message_Queue_CTS = True
        Else
            If iResend_Delay > 0 Then
                iResend_Delay -= 1
                If iResend_Delay = 0 Then

                    If iRS_232_Delay > 0 Then
                        ' One more tick per step of the RS-232 delay, then the resend below.
                        iRS_232_Delay -= 1
                        iResend_Delay = 1
                    ElseIf imax_Resend > 0 Then
                        imax_Resend -= 1
                        Gb_Ready2Send = True
                        Gi_Re_send_Counter += 1
                        Gi_Stat_Retries += 1
                        iRS_232_Delay = 1
                    Else
                        ' Out of retries: end the reply wait, free sending and raise
                        ' b_Fail_2_Send.
                        Gb_Clear2Send = True
                        iResend_Delay = 0
                        imax_Resend = 5
                        Gb_Reply_Flag = False
                        b_Fail_2_Send = True
                    End If
                End If
            Else
                ' Reply awaited but no countdown running, e.g. the flag was set without a send:
                ' the wait is cleared at once.
                Gb_Clear2Send = True
                iResend_Delay = 0
                Gb_Reply_Flag = False
            End If


            If Gs_InboundBlock = sTemp_InboundBlock Then
                'Got Good reply 
                Gi_Reply_Time = Int(Now.TimeOfDay.TotalMilliseconds) - Gi_Elapse_Start
                ' Times of 4000 ms or more stay out of the average, but the reply still counts as
                ' confirmed below.
                If Gi_Reply_Time < 4000 Then
                    ' Slot 0 is 0 only before the first sample, so slots 1–9 are seeded with the
                    ' first time.
                    If Gi_Reply_(0) = 0 Then
                        For ii = 1 To 9
                            Gi_Reply_(ii) = Gi_Reply_Time
                        Next
                    End If

                    ' Shifts the last nine samples down one slot and sums them with the new one;
                    ' e.g. a first reply of 200 ms leaves slot 1 holding the old 0, so the sum is
                    ' 1800 and the first average is 180.
                    iTemp = 0
                    For ii = 9 To 1 Step -1
                        Gi_Reply_(ii) = Gi_Reply_(ii - 1)
                        iTemp += Gi_Reply_(ii)
                    Next
                    Gi_Reply_(0) = Gi_Reply_Time
                    iTemp += Gi_Reply_Time
                    'Moving Avg. reply time 
                    Gi_Reply_Avg = CInt(iTemp / 10)
                    Log_Events("Gi_Reply_Time = " & Gi_Reply_Time)
                    Log_Events("Gi_Reply_Avg = " & Gi_Reply_Avg)
                End If
                iResend_Delay = 0
                imax_Resend = 5
                Gb_Clear2Send = True
                Gb_Message_Queue_CTS = True
                Gb_Block_Sent_Confirmed = True
                Gb_Reply_Flag = False
                Old_Inbound_Block = Gs_InboundBlock     'Store old inbound block for a later compare
            End If
            'Got reply From last message
            If Old_Inbound_Block <> Gs_InboundBlock Then
                Old_Inbound_Block = Gs_InboundBlock     'Cycle Inbound ID
            End If
            ' Cleared on every tick while a reply is awaited, so each received reply block is
            ' compared only once.
            Gs_InboundBlock = ""

        End If
        If Gb_Message_Queue_CTS Then
            Do_Message_Queue() 'Check Message_Queue feven if No reply flag active.

        End If
    End Sub

    ''' <summary>
    ''' Each tick services screen requests, runs the keep-alive watchdog, counts shared delay
    ''' counters down to zero and refreshes Gb_Auto_Pause_ONLY_Flag.
    ''' </summary>
    Private Sub Timer_100ms_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_100ms.Tick
        Static Last_KeepAlive As Integer
        Static iKA_Count As Integer = 0


        Sevice_Screens()
        ' Last_KeepAlive is never assigned, so it stays 0. A nonzero Gi_KeepAlive is reset to 0
        ' and restarts the count; more than 80 ticks in a row at 0, about 8 seconds, dispose the
        ' service.
        If Gi_KeepAlive = Last_KeepAlive Then
            iKA_Count += 1
            If iKA_Count > 80 Then
                Me.Dispose()
            End If
        Else
            Gi_KeepAlive = Last_KeepAlive
            iKA_Count = 0
        End If
        If Gi_KeepAlive > 1000 Then Gi_KeepAlive = 0
        Gl_100ms_Counter += 1
        If Gi_XC6000_Locator_Count_Down > 0 Then Gi_XC6000_Locator_Count_Down -= 1
        If Gi_Timer1_Delay > 0 Then Gi_Timer1_Delay -= 1
        If Gi_Timer1_100ms > 0 Then Gi_Timer1_100ms -= 1
        Gi_100msCounter += 1
        Update_ms_Counter()
        If Gi_Button_Delay > 0 Then Gi_Button_Delay -= 1
        If Gi_Busy_Uploading <> 0 Then
            Gi_Busy_Uploading -= 1
        End If
        ' True only when auto pause is the sole active cause among the six named flags; the two
        ' spare bits are not considered.
        If Gb_Pause_Flag_Auto = True And Gb_Pause_Flag_Manual = False And Gb_Pause_Flag_Modbus = False _
        And Gb_Pause_Flag_Alarm = False And Gb_Pause_Flag_External = False And Gb_Pause_Flag_PowerFail = False _
        Then
            Gb_Auto_Pause_ONLY_Flag = True
        Else
            Gb_Auto_Pause_ONLY_Flag = False
        End If
    End Sub
End Class
