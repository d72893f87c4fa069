Imports System.Diagnostics
Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports XC6000

''' <summary>
''' Utilities (Config), Maintenance, Audit and Leak_Test as a user runs them, against the console
''' stand-in: message boxes are answered from a timer, and the paths that end the program (End)
''' are left by throwing from a timer once the result shows.
''' </summary>
Public Class UtilitiesTests
    ''' <summary>
    ''' Thrown from timer ticks to unwind out of a modal wait or a path that would run End; tests
    ''' expect it with Assert.Throws.
    ''' </summary>
    Private Class StopHere
        Inherits Exception
    End Class

    ''' <summary>Answers every message box (and Msg_Screen) that opens, and keeps their texts.</summary>
    Private Class Answerer
        Implements IDisposable
        ''' <summary>
        ''' Every message text seen, in the order the boxes showed up.
        ''' </summary>
        Public ReadOnly Texts As New List(Of String)
        ''' <summary>
        ''' The 100 ms Tick runs on the UI thread inside the message loop of whatever modal box is
        ''' open, so the box gets answered from within the call that showed it.
        ''' </summary>
        Private ReadOnly mTimer As New Timer With {.Interval = 100}
        Private ReadOnly mAnswer As Func(Of String, String)
        ''' <summary>
        ''' By default nothing stops; a test sets this to leave at one specific message.
        ''' </summary>
        Public StopOn As Func(Of String, Boolean) = Function(s) False

        Public Sub New(Optional ByVal fAnswer As Func(Of String, String) = Nothing)
            ' The default answer "" matches no button, so the OK/Yes fallback below is clicked.
            mAnswer = If(fAnswer, Function(s) "")
            AddHandler mTimer.Tick, AddressOf Tick
            mTimer.Start()
        End Sub

        Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
            ' The forms are copied to a list first, because closing a form during the loop changes
            ' Application.OpenForms.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If TypeOf f Is Msg_Screen Then
                    ' A Msg_Screen is recorded and then closed through its own close button.
                    Texts.Add(CType(f, Msg_Screen).Label_Msg.Text)
                    CType(f, Msg_Screen).Button_Close.PerformClick()
                ElseIf f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                    ' Message boxes are recognised by their form's type name, and their text is
                    ' read from its private msgbox_text field.
                    Dim sText As String = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                    ' This is a reference comparison: a box still open on the next tick returns
                    ' the same string object and is skipped, while a new box with equal text is
                    ' still recorded.
                    If Texts.Count > 0 AndAlso Texts.Last() Is sText Then Continue For
                    Texts.Add(sText)
                    If StopOn(sText) Then
                        ' The timer stops before throwing so that no further tick throws again,
                        ' and disposing the box ends its modal loop; the exception then travels
                        ' out through the call that showed the box.
                        mTimer.Stop()
                        f.Dispose()
                        Throw New StopHere
                    End If
                    Dim sWant As String = mAnswer(sText)
                    Dim aButtons As List(Of Button) = f.Controls.OfType(Of Button)().ToList()
                    ' Button texts are compared with the "&" mnemonic marker removed.
                    Dim b As Button = aButtons.FirstOrDefault(Function(x) x.Text.Replace("&", "") = sWant)
                    ' If the answer matches no button, the first OK or Yes button is clicked
                    ' instead.
                    If b Is Nothing Then b = aButtons.FirstOrDefault(Function(x) {"OK", "Yes"}.Contains(x.Text.Replace("&", "")))
                    b.PerformClick()
                End If
            Next
        End Sub

        ''' <summary>
        ''' Disposing the timer stops answering, which is why tests scope an Answerer with Using.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            mTimer.Dispose()
        End Sub
    End Class

    ''' <summary>Throws StopHere from a timer once the condition holds (to leave a wait that ends in End).</summary>
    Private Shared Function StopWhen(ByVal bCondition As Func(Of Boolean)) As Timer
        ' Same pattern as Answerer: the handler stops its own timer before throwing, so StopHere
        ' is raised once, out of the message loop the test is blocked in.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               If bCondition() Then t.Stop() : Throw New StopHere
                           End Sub
        t.Start()
        Return t
    End Function

    Private Shared Function Count(ByVal sLog As String, ByVal sPattern As String) As Integer
        ' The pattern is a regex, so callers escape quotes and use \d for the digits of console
        ' commands in the log.
        Return Regex.Matches(sLog, sPattern).Count
    End Function

    Private Shared Sub SetField(ByVal o As Object, ByVal sName As String, ByVal v As Object)
        ' Writes a private field directly; the leak tests use it to cut their countdowns short.
        o.GetType().GetField(sName, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(o, v)
    End Sub

    ''' <summary>Clicks once the button delay of the last click has run out, as a user would.</summary>
    Private Shared Sub Click(ByVal b As Button)
        ' The result of Wait is ignored, so after 3 s the click happens even if the delay has not
        ' reached 0.
        XC6000Session.Wait(Function() Gi_Button_Delay = 0, 3)
        b.PerformClick()
    End Sub

    Private Shared Function Open_Config() As Config
        Dim f As New Config
        f.Show()
        ' A condition that is never true turns Wait into a 0.5 s pause, which gives the form's
        ' load handlers and timers time to run.
        XC6000Session.Wait(Function() False, 0.5)
        Return f
    End Function

    ''' <summary>socat joins a port name in the working folder to a stand-in on stdin/stdout.</summary>
    Private Shared Function Link_Port(ByVal sPort As String, ByVal sArgs As String) As Process
        ' socat creates a pseudo-terminal whose link is the port name and runs ConsoleStandIn.exe
        ' through mono on its other end; the stale link is deleted first so that File.Exists below
        ' proves the new one is in place.
        Dim sExe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ConsoleStandIn.exe")
        File.Delete(sPort)
        Dim p As Process = Process.Start(New ProcessStartInfo("socat", "PTY,link=" & sPort & ",raw,echo=0 ""EXEC:mono " & sExe & " " & sArgs & """") With {
                                         .UseShellExecute = False, .RedirectStandardError = True, .WorkingDirectory = Environment.CurrentDirectory})
        ' Waits up to 5 s for the link; the result is not checked, and the process is returned so
        ' the caller can kill it.
        XC6000Session.Wait(Function() File.Exists(sPort), 5)
        Return p
    End Function

    ' ------------------------------------------------------------------ 1 Utilities: scan, choose, close, restart

    <Fact>
    Public Sub ScanFindsTheConsoleOnItsComPortOnlyAndARestartConnectsAsWritten()
        Using s As New XC6000Session()
            ' Only COM7 carries the plain "--stdio" setup; COM8 runs with "--rfd 1000", and the
            ' scan is expected to list only COM7.
            Dim pConsole As Process = Link_Port("COM7", "--stdio")
            Dim pRfd As Process = Link_Port("COM8", "--rfd 1000 --stdio")
            Try
                Dim f As Config = Open_Config()
                f.Scan_Ports()
                Assert.True(f.RadioButton1.Visible)
                ' The radio button shows the port with a space ("COM 7"), while Gs_Connection_Type
                ' later holds "COM7".
                Assert.Equal("COM 7", f.RadioButton1.Text)
                Assert.False(f.RadioButton2.Visible)
                f.RadioButton_Comm.Checked = True
                f.RadioButton1.Checked = True
                Click(f.Button_Return)
                Assert.True(f.IsDisposed)
                Dim asLines As String() = File.ReadAllLines(Gs_XC6000_CFG_NAME)
                Assert.Equal("Connection_Type        :Comm", asLines(0))
                Assert.Equal("Target_CommPort        :7", asLines(3))

                ' The main form is disposed and the connection state and calibration flag are
                ' cleared, so that a fresh Form1 must repeat the startup connection from the file
                ' just written.
                s.Main.Dispose()
                Gi_Connection_State = 0 : bCalibrated_Values_Read = False
                Dim fRestart As New Form1
                fRestart.Show()
                Assert.True(XC6000Session.Wait(Function() Gi_Connection_State = 1 AndAlso bCalibrated_Values_Read, 20))
                Assert.Equal("COM7", Gs_Connection_Type)
                Assert.False(bTCP_Connection)
                Assert.True(bUSB_Connected)
                fRestart.Dispose()
                ' Closing the comm link and opening port 9, for which no link was created, shows
                ' that a failed open clears bUSB_Connected.
                XC6000.My.MyProject.Forms.Form1.Close_COMM()
                moComm.Init(9, Gl_BAUD)                              ' no COM9 here
                Assert.False(bUSB_Connected)
            Finally
                pConsole.Kill() : pRfd.Kill()
                ' The restart left the program on a comm connection; TCP is restored for the tests
                ' that follow.
                bTCP_Connection = True
            End Try
        End Using
    End Sub

    ' ------------------------------------------------------------------ 2 Set Clock

    <Fact>
    Public Sub SetClockGivesTheConsoleThePcTimeAndTheMonitorShowsIt()
        Using s As New XC6000Session()
            ' Queues command 6 with data "200101"; once the console has taken it, Gi_Inbound(20)
            ' reads yy*100+mm, which is 20*100+1 = 2001.
            Gs_Message_Queue(Gi_Q_SET_MODE, 0) = 1 : Gs_Message_Queue(Gi_Q_SET_MODE, 1) = 6
            Gs_Message_Queue(Gi_Q_SET_MODE, 3) = True : Gs_Message_Queue(Gi_Q_SET_MODE, 2) = "200101"
            Assert.True(XC6000Session.Wait(Function() Gi_Inbound(20) = 2001, 5))
            Dim f As Config = Open_Config()
            Using a As New Answerer()
                Click(f.Button_SetClock)
                Assert.Contains("set according to the PC Clock", a.Texts.Single())
            End Using
            Dim dt As Date = Now
            ' Set Clock must send command 5 with six digits and later command 6 with today's
            ' yyMMdd.
            Assert.Matches("cmd 5 ""\d{6}""(.|\n)*cmd 6 """ & dt.ToString("yyMMdd") & """", s.Console.Log)
            ' For March 2025 the expected value would be 25*100+3 = 2503.
            Assert.True(XC6000Session.Wait(Function() Gi_Inbound(20) = (dt.Year Mod 100) * 100 + dt.Month, 5))
            Gb_Screen_Monitor = True
            ' The "\/" escapes keep a literal slash instead of the culture's date separator.
            Assert.True(XC6000Session.Wait(Function() Gb_Monitor_Active AndAlso XC6000.My.MyProject.Forms.Monitor.Label_Time.Text.Contains(dt.ToString("MM\/dd\/yy")), 10))
            ' Disposing the Monitor and clearing its active flag keeps the shared globals clean
            ' for later tests.
            XC6000.My.MyProject.Forms.Monitor.Dispose()
            Gb_Monitor_Active = False
            f.Dispose()
        End Using
    End Sub

    ' ------------------------------------------------------------------ 3 Reset, Clear Current Run, Clear All Slots

    <Fact>
    Public Sub ResetClearRunAndClearAllSlotsReachTheConsoleAndItsStateFollows()
        Using s As New XC6000Session()
            Dim f As Config = Open_Config()
            Using a As New Answerer()
                ' Set_Mode(3) returns "OK", and the console then reports mode 3 in Gi_Inbound(27);
                ' Reset must bring it back to 0.
                Assert.Equal("OK", moComm.Set_Mode(3))
                Assert.True(XC6000Session.Wait(Function() Gi_Inbound(27) = 3, 5))
                Click(f.Button_Reset)
                Assert.True(XC6000Session.Wait(Function() Gi_Inbound(27) = 0, 5))
                Assert.Equal("Reset command sent.", a.Texts.Last())

                Assert.Equal("OK", moComm.Set_Mode(3))
                Assert.True(XC6000Session.Wait(Function() Gi_Inbound(27) = 3, 5))
                Click(f.Button_Reset_Clear_Run)
                Assert.True(XC6000Session.Wait(Function() Gi_Inbound(27) = 0, 5))
                ' Clear Current Run sends "1Cmd1" and then "1Cmd2", and the regex demands that
                ' order.
                Assert.Matches("cmd 44 ""1Cmd1""(.|\n)*cmd 44 ""1Cmd2""", s.Console.Log)

                ' The run above made slot 1's name block; "Factory" shows Clear All Slots, whose
                ' last message box is followed by End: leave there.
                Assert.NotEqual(255, Asc(Mid(Read_SDRAM_Sectors_Binary_(0, 40, "test"), 512 + 257, 1)))
                ' The password "Factory" makes the Clear Data button visible.
                f.TextBox_Password.Text = "Factory"
                Assert.True(XC6000Session.Wait(Function() f.Button_Clear_Data.Visible, 2))
                ' Only the final message before End throws; every earlier box is answered
                ' normally.
                a.StopOn = Function(sMsg) sMsg.StartsWith("Please click OK to end")
                Assert.Throws(Of StopHere)(Sub() f.Button_Clear_Data.PerformClick())
                ' Clear All Slots must send command 25 with a single blank as its data.
                Assert.True(XC6000Session.Wait(Function() s.Console.Log.Contains("cmd 25 "" """), 3))
                XC6000Session.Wait(Function() False, 0.5)
                ' Mid is 1-based, so 512 + 257 selects zero-based byte 768 of the read; it changes
                ' from a written value to 255 after the clear.
                Assert.Equal(255, Asc(Mid(Read_SDRAM_Sectors_Binary_(0, 40, "test"), 512 + 257, 1)))
            End Using
            f.Dispose()
        End Using
    End Sub

    ' ------------------------------------------------------------------ 4 Comm. Check

    <Fact>
    Public Sub CommCheckWaitsForAStoppedConsoleThenShowsItsResult()
        Using s As New XC6000Session()
            Dim f As Config = Open_Config()
            ' The port is kept before the console is disposed, so a new StandIn can listen on the
            ' same port later.
            Dim iPort As Integer = s.Console.Port
            s.Console.Dispose()
            Assert.True(XC6000Session.Wait(Function() Not Gb_Clock_is_Updating, 10))
            Dim oConsole As StandIn = Nothing
            ' Three seconds into Comm. Check, the handler checks the progress message and only
            ' then brings a console back (with "--setup-port 0"), so the check sees a stopped
            ' console first.
            Dim t As New Timer With {.Interval = 3000}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   Assert.Equal("Testing the Quality of Communication with the console using TCP/IP: 127.0.0.1", Gs_Msg)
                                   oConsole = New StandIn("--setup-port 0", iPort)
                               End Sub
            t.Start()
            ' Comm. Check ends in End, so the wait is left by throwing once the pass message is
            ' flagged.
            Using StopWhen(Function() Gb_Msg_OK_Flag AndAlso Gs_Msg = "Passed using TCP/IP")
                Assert.Throws(Of StopHere)(Sub() f.Button_Comm_Check.PerformClick())
            End Using
            ' The new console's log must show two 100-sector reads of type 40.
            Assert.Equal(2, Count(oConsole.Log, "binary read type 40 from 0: 100 sectors sent"))
            Assert.Equal("The program must end now, but you can immediately re-lauch it.", Gs_Msg2)
            ' The Msg forms and the message globals are cleared because later tests wait on these
            ' same flags.
            For Each m As Msg In Application.OpenForms.OfType(Of Msg)().ToList() : m.Dispose() : Next
            Gb_Msg_OK_Flag = False : Gs_Msg = "" : Gs_Msg2 = "" : Gb_Msg_Closed = True
            oConsole.Dispose()
            f.Dispose()
        End Using
    End Sub

    ' ------------------------------------------------------------------ 5 Units and formats, console type

    <Fact>
    Public Sub UnitsTimeAndDateFormatsAndConsoleTypeReachTheScreens()
        Using s As New XC6000Session()
            Dim f As Config = Open_Config()
            Try
                ' Checking these boxes changes the global units and formats at once; the Audit
                ' opened next shows 29.92 inHg as 760 mmHg, and the 16 inHg minimum as 40.6 cmHg
                ' (16 × 2.54 = 40.64).
                f.RadioButton_Metric.Checked = True
                f.CheckBox_12_24Hr.Checked = True
                f.CheckBox_DDMMYY.Checked = True
                Dim fAudit As New Audit
                fAudit.Show()
                Assert.True(XC6000Session.Wait(Function() fAudit.Label_Baro.Text = "760", 3))
                Assert.Equal("(mmHg)", fAudit.Label_Baro_Text2.Text)
                Assert.Equal("Minimum 40.6 cmHg", fAudit.Label_Vac_Min.Text)
                fAudit.Dispose()
                Gb_Screen_Monitor = True
                ' The pattern is day first, then two spaces and a 24-hour hour.
                Assert.True(XC6000Session.Wait(Function() Gb_Monitor_Active AndAlso XC6000.My.MyProject.Forms.Monitor.Label_Time.Text.Contains(Now.ToString("dd\/MM\/yy  HH:")), 10))
                ' The text after "]" holds no "M", so no AM or PM marker is shown.
                Assert.DoesNotContain("M", XC6000.My.MyProject.Forms.Monitor.Label_Time.Text.Split("]"c)(1))
                XC6000.My.MyProject.Forms.Monitor.Dispose()
                Gb_Monitor_Active = False

                ' The private click handler is invoked with Button_XC600_Mode as the sender, which
                ' switches the form to console type 2.
                f.GetType().GetMethod("Button1_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.Button_XC600_Mode, EventArgs.Empty})
                Assert.Equal(2, Gi_Console_Type)
                Assert.Equal("XC-30B: Config/Utilities", f.Text)
                Assert.False(f.Panel_Conn_Method.Visible)
                Gb_Screen_Monitor = True
                ' With console type 2, the monitor flag opens Monitor_B instead of Monitor.
                Assert.True(XC6000Session.Wait(Function() Gb_Monitor_B_Active AndAlso XC6000.My.MyProject.Forms.Monitor_B.Visible, 10))
                XC6000.My.MyProject.Forms.Monitor_B.Dispose()
                Gb_Monitor_B_Active = False
                Assert.True(f.Update_Info())
                Dim asLines As String() = File.ReadAllLines(Gs_XC6000_CFG_NAME)
                Assert.Equal({"Metric ONLY            :TRUE", "Military Time          :TRUE", "DDMMYY Date Format     :TRUE"}, asLines.Skip(5).Take(3))
                Assert.Equal("Console Type           :2", asLines(14))
            Finally
                f.Dispose()
                ' These globals are shared across tests, so their defaults are restored even when
                ' an assertion fails.
                Gb_English_Unit = True : Gb_Military_Time_Format = False : Gb_dd_mm_yy = False : Gi_Console_Type = 1
            End Try
        End Using
    End Sub

    ' ------------------------------------------------------------------ 6 MODBUS simulation

    <Fact>
    Public Sub ModbusSimulationReachesTheConsole()
        Using s As New XC6000Session()
            Dim f As Config = Open_Config()
            f.TextBox_Password.Text = "Modbus"
            Assert.True(XC6000Session.Wait(Function() f.GroupBox_ModBus.Visible, 2))
            ' The expected data "055016110" fits the three values zero-padded to four, two and
            ' three digits: "0550", "16", "110".
            f.TextBox_Test.Text = "550" : f.TextBox_Al_MAC.Text = "16" : f.TextBox_Alarm_Modbus.Text = "110"
            f.Button_Test.PerformClick()
            Assert.True(XC6000Session.Wait(Function() s.Console.Log.Contains("cmd 156 ""055016110"""), 3))
            f.Dispose()
        End Using
    End Sub

    ' ------------------------------------------------------------------ 7 Check Data File

    ''' <summary>Picks a file in the open-file dialog as a user does: types the name, clicks Open.</summary>
    Private Shared Function Pick_File(ByVal sFile As String) As Timer
        ' Every 200 ms the handler looks for open-file dialogs and fills any it finds; it keeps
        ' doing so until the caller disposes the timer.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "DialogForm").ToList()
                                   Dim aAll As New List(Of Control)
                                   ' Add_All is declared as Nothing first so that the lambda can
                                   ' call itself and collect controls at every depth of the
                                   ' dialog.
                                   Dim Add_All As Action(Of Control) = Nothing
                                   Add_All = Sub(c)
                                                 For Each k As Control In c.Controls : aAll.Add(k) : Add_All(k) : Next
                                             End Sub
                                   Add_All(d)
                                   ' The file-name box is the dialog's only editable (DropDown)
                                   ' combo box, and First throws if none is found.
                                   aAll.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = sFile
                                   aAll.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    <Fact>
    Public Sub CheckDataFileAcceptsAnExportedFileAndRejectsAnEditedCopy()
        Using s As New XC6000Session()
            ' A data file as Memory Slots' export writes it: the CSV, then its validation string.
            Dim sFile As String = Path.Combine(Environment.CurrentDirectory, "export.csv")
            ' Add_Validation_String appends a validation string for this content, and the edited
            ' copy keeps that string while "7.00" becomes "7.50".
            File.WriteAllText(sFile, "'Test','Slot 1'" & vbCrLf & "'12/14/26 10:00:00',29.92,7.00,1.000" & vbCrLf)
            Using m As New Mem_Slots
                m.Add_Validation_String(sFile, "")
            End Using
            Dim sEdited As String = Path.Combine(Environment.CurrentDirectory, "edited.csv")
            File.WriteAllText(sEdited, File.ReadAllText(sFile).Replace("7.00", "7.50"))
            Dim f As Config = Open_Config()
            Using a As New Answerer()
                ' PerformClick returns only after the dialog and the result box have closed, so
                ' each picker timer is disposed before the next file.
                For Each sPick As String In {sFile, sEdited}
                    Using Pick_File(sPick)
                        f.Button_Check_Data_File.PerformClick()
                    End Using
                Next
                ' The exact list shows the exported file passing and the edited copy failing, in
                ' that order.
                Assert.Equal({"Check Data File Result: YES", "Check Data File Result: NO"}, a.Texts)
            End Using
            f.Dispose()
        End Using
    End Sub

    ' ------------------------------------------------------------------ 8 Maintenance

    <Fact>
    Public Sub MaintenanceButtonsReachTheConsoleAndShowItsAnswers()
        Using s As New XC6000Session()
            ' The Answerer is not scoped with Using; it is disposed at the end, after asserting
            ' that no box appeared at all.
            Dim a As New Answerer()
            Dim f As New Maintenance
            f.Show()
            ' These two boxes feed the commands expected below: 6 gives "00006" and 250 gives
            ' "00250", and both appear together in "00006 250".
            f.TextBox2.Text = "6" : f.TextBox1.Text = "250"
            Dim iAcks As Integer = Gi_Stat_Ack_Block_Good
            f.Button_Read_RAM_Block.PerformClick()
            ' A block read must raise the good-ack counter by exactly one.
            Assert.True(XC6000Session.Wait(Function() f.Label_Ack_Block_Good.Text = CStr(iAcks + 1), 2))
            f.Button_Get_Ver.PerformClick()
            Assert.Equal("00095", f.TextBox3.Text)
            ' The file is deleted first, so its content proves View Logs wrote it anew.
            File.Delete(Gs_XC6000_INTERNAL_STAT)
            f.Button_ViewLogs.PerformClick()
            Assert.Contains("CONSOLE POWER-ON TIME IN SECONDS", File.ReadAllText(Gs_XC6000_INTERNAL_STAT))
            Dim aSteps As New List(Of Tuple(Of Button, String)) From {
                Tuple.Create(f.Button_Mode_Manual, "cmd 2 "".Man.Mode1"""), Tuple.Create(f.Button_Mode_Auto, "cmd 1 "".Auto.Mode"""),
                Tuple.Create(f.Button_Set_LED, "cmd 36 "), Tuple.Create(f.Button_Clear_DGM, "cmd 3 "".Clr.DGM"""),
                Tuple.Create(f.Button_Set_Trap_Prob, "cmd 15 ""00250"""), Tuple.Create(f.Button_Set_Trap_Prob_Bias, "cmd 20 ""00250"""),
                Tuple.Create(f.Button_Init_LBlock, "cmd 7 ""0000"""), Tuple.Create(f.Button_Send_LBlock, "large block of 255 bytes"),
                Tuple.Create(f.Button_Verify_LBlock, "cmd 8 ""0000"""), Tuple.Create(f.Button_Read_RAM, "cmd 16 ""00006"""),
                Tuple.Create(f.Button_Write_RAM, "cmd 17 ""00006 250"""), Tuple.Create(f.Button_TEST, "cmd 44 ""00006"""),
                Tuple.Create(f.Button_Reset, "cmd 44 ""1Cmd1"""), Tuple.Create(f.Button_Reset_Run, "cmd 44 ""1Cmd2"""),
                Tuple.Create(f.Button_REBOOT, "cmd 24 ""0000""")}
            For Each st As Tuple(Of Button, String) In aSteps
                st.Item1.PerformClick()
                ' Each click has 4 s to show its command in the log, and the command text is the
                ' failure message; the next wait is unchecked and gives the link up to 2 s to go
                ' idle before the next click.
                Assert.True(XC6000Session.Wait(Function() s.Console.Log.Contains(st.Item2), 4), st.Item2)
                XC6000Session.Wait(Function() Gb_Clear2Send AndAlso Not Gb_Ready2Send, 2)
            Next
            ' After the last command, the out and expected boxes must show the matching pair
            ' ">Ay0000" and "RAy0000".
            Assert.True(XC6000Session.Wait(Function() f.TextBox_OutString.Text.Contains(">Ay0000") AndAlso f.TextBox_Expected.Text.StartsWith("RAy0000"), 2))

            ' The Stat button closes Maintenance, so a new instance is created for each following
            ' screen button.
            f.Button_Stat_Screen.PerformClick()
            Assert.True(f.IsDisposed)
            Assert.True(XC6000Session.Wait(Function() XC6000.My.MyProject.Forms.Stat.Visible, 3))
            XC6000.My.MyProject.Forms.Stat.Dispose()
            f = New Maintenance : f.Show()
            f.Button_Monitor_Screen.PerformClick()
            Assert.True(XC6000Session.Wait(Function() Gb_Monitor_Active AndAlso XC6000.My.MyProject.Forms.Monitor.Visible, 10))
            XC6000.My.MyProject.Forms.Monitor.Dispose() : Gb_Monitor_Active = False
            f = New Maintenance : f.Show()
            f.Button_Cal.PerformClick()
            ' Single demands exactly one open Calibrations form.
            Dim fCal As Calibrations = Application.OpenForms.OfType(Of Calibrations)().Single()
            fCal.Dispose()
            Assert.True(f.IsDisposed)
            Assert.Empty(a.Texts)
            a.Dispose()
        End Using
    End Sub

    ' ------------------------------------------------------------------ 9 Audit

    ''' <summary>Both pumps on, valves open, as the leak test sends them (id 46): capped lines reach 20 inHg.</summary>
    Private Shared Sub Pumps_On()
        ' Queues command 46 with data ending "11"; the leak tests' logs show pump-on commands
        ' ending "11" and pump-off commands ending "00".
        Gs_Message_Queue(Gi_Q_FLOW_CONTROL_A, 0) = 1 : Gs_Message_Queue(Gi_Q_FLOW_CONTROL_A, 1) = 46
        Gs_Message_Queue(Gi_Q_FLOW_CONTROL_A, 3) = False : Gs_Message_Queue(Gi_Q_FLOW_CONTROL_A, 2) = "99999911"
    End Sub

    ''' <summary>
    ''' One meter's two-click step: the console flows until the volume typed; then the reference
    ''' meter's end reading (its start + dRatio times the console's volume) and an end temperature
    ''' that makes its average the DGM's temperature.
    ''' </summary>
    Private Shared Sub Audit_DGM(ByVal bNext As Button, ByVal tVolume As TextBox, ByVal tStartTemp As TextBox, ByVal tEnd As TextBox,
                                 ByVal tEndTemp As TextBox, ByVal lEncoder As Label, ByVal lTemp As Label, ByVal dRatio As Double)
        ' The test waits until the encoder reads below 0.003 before starting, so the count after
        ' the first click covers only this run.
        tVolume.Text = ".05"
        Assert.True(XC6000Session.Wait(Function() CDbl(lEncoder.Text) < 0.003, 5))
        bNext.PerformClick()
        Assert.True(XC6000Session.Wait(Function() tEnd.Visible, 20))
        ' The end reading assumes a reference start of 2: with an encoder reading of 0.06 and a
        ' ratio of 1.06, the value is 2.0636.
        tEnd.Text = CStr(2 + dRatio * CDbl(lEncoder.Text))
        ' Choosing end = 2 × DGM − start makes the average equal the DGM temperature; a start of
        ' 68 and a DGM of 70 give an end of 72.
        tEndTemp.Text = CStr(2 * CDbl(lTemp.Text) - CDbl(tStartTemp.Text))
        bNext.PerformClick()
    End Sub

    <Fact>
    Public Sub AuditRunsOnTheConsoleReadingsToThePassedReport()
        Using s As New XC6000Session()
            Using a As New Answerer()
                ' The wait holds until the barometer has come in from the console as 29.92.
                Assert.True(XC6000Session.Wait(Function() Format4Two(Gd_U_Baro) = "29.92", 3))
                Dim f As New Audit
                f.Show()
                Assert.True(XC6000Session.Wait(Function() f.Label_Baro.Text = "29.92", 3))
                Assert.Equal("1.0000", f.Label_Gamma_A.Text)
                f.Button_Baro.PerformClick()
                Assert.Equal("PASSED", f.Label_Baro_Pass.Text)
                ' The first click starts the vacuum step; after 2 s, the console's own reading is
                ' typed as the reference, and the second click judges it.
                f.Button_Vac_A.PerformClick()
                XC6000Session.Wait(Function() False, 2)
                f.TextBox_Vac_Ref_A.Text = Format4Two(Gd_U_Vac_A)
                f.Button_Vac_A.PerformClick()
                f.Button_Vac_B.PerformClick()
                XC6000Session.Wait(Function() False, 2)
                f.TextBox_Vac_Ref_B.Text = Format4Two(Gd_U_Vac_B)
                f.Button_Vac_B.PerformClick()
                ' Without the pumps, B stays between 5 and 7.5 inHg, under the 16 inHg minimum, so
                ' it fails.
                Assert.InRange(CDbl(f.Label_Vac_B.Text), 5.0, 7.5)
                Assert.Equal(" Fail Min. Vac. ", f.Label_Vac_PassFail_B.Text)
                ' The cmd 26 sequence is 70000, 91000, 80000 for A and then 70000, 80000 for B.
                Assert.Matches("cmd 26 ""70000""\n.*cmd 26 ""91000""\n.*cmd 26 ""80000""(.|\n)*cmd 26 ""70000""\n.*cmd 26 ""80000""", s.Console.Log)
                Assert.True(XC6000Session.Wait(Function() f.Label_Ice_A.Text <> "29.9" AndAlso f.Label_Stack.Text = "70.0", 2))
                ' The console's own ice reading is typed as the reference, so A agrees exactly.
                f.TextBox_Ice_A.Text = f.Label_Ice_A.Text
                f.Button_TC_Ice.PerformClick()
                f.Button_Stack.PerformClick()
                f.Button_Chiller.PerformClick()
                Assert.Equal({"PASSED", "PASSED", "PASSED", "PASSED"}, {f.Label_TC_Pass_Ice_A.Text, f.Label_TC_Pass_Ice_B.Text, f.Label_TC_Pass_Stack.Text, f.Label_TC_Pass_Chiller.Text})
                Audit_DGM(f.Button_DGM_Next_A, f.TextBox_Vol2Test_A, f.TextBox_TC_Start_A, f.TextBox_WTM_End_A, f.TextBox_TC_End_A, f.Label_Encoder_A, f.Label_DGM_Temp_A, 1)
                ' The encoder has counted past the typed 0.05 volume but stays below 0.08.
                Assert.InRange(CDbl(f.Label_Encoder_A.Text), 0.05, 0.08)
                ' A ratio of 1 gives gamma 1.0000 and a 0.0% difference.
                Assert.Equal({"1.0000", "0.0%", "PASSED"}, {f.Label_Audit_Gamma_A.Text, f.Label_Diff_A.Text, f.Label_DGM_Result_A.Text})
                Audit_DGM(f.Button_DGM_Next_B, f.TextBox_Vol2Test_B, f.TextBox_TC_Start_B, f.TextBox_WTM_End_B, f.TextBox_TC_End_B, f.Label_Encoder_B, f.Label_DGM_Temp_B, 1)
                Assert.Equal({"1.0000", "0.0%", "PASSED"}, {f.Label_Audit_Gamma_B.Text, f.Label_Diff_B.Text, f.Label_DGM_Result_B.Text})
                Assert.True(XC6000Session.Wait(Function() f.TextBox_Final.Visible, 2))
                Assert.Equal("**** Console Audit PASSED  ****  ", f.TextBox_Final.Text)
                f.Dispose()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Baro: inside reference +- 0.3937 inHg (bounds excluded). Vacuum: off by more than 1 inHg is
    ''' out of tolerance, under 16 inHg fails. Thermocouples: inside +- 1.5 % of the absolute
    ''' reference. Gamma: at most 5 % off the calibrated one.
    ''' </summary>
    <Fact>
    Public Sub AuditToleranceDecisions()
        Using s As New XC6000Session()
            ' "No" to testing DGM_B keeps its panel hidden after A fails; every other box gets OK.
            Using a As New Answerer(Function(sMsg) If(sMsg.Contains("test DGM_B anyway"), "No", "OK"))
                ' Pumps on through the valves with the inlet capped (as by the gauge): 20 inHg.
                Pumps_On()
                Assert.True(XC6000Session.Wait(Function() Format4Two(Gd_U_Baro) = "29.92", 3))
                Dim f As New Audit
                f.Show()
                Assert.True(XC6000Session.Wait(Function() f.Label_Baro.Text = "29.92", 3))
                ' 29.52 is 0.40 below 29.92, which is beyond the 0.3937 band, so the result is
                ' FAIL.
                f.TextBox_Baro.Text = "29.52"
                f.Button_Baro.PerformClick()
                Assert.Equal("FAIL", f.Label_Baro_Pass.Text)
                Assert.StartsWith("Barometric Sensor FAIL!", a.Texts.Last())

                Assert.True(XC6000Session.Wait(Function() Gd_U_Vac_A > 19.5 AndAlso Gd_U_Vac_B > 19.5, 8))
                ' A reading above 19.5 against a reference of 18.5 is more than 1 off, so A is out
                ' of tolerance; B at 19.5 is within 1 and above 16, so it passes.
                f.Button_Vac_A.PerformClick() : f.TextBox_Vac_Ref_A.Text = "18.5" : f.Button_Vac_A.PerformClick()
                f.Button_Vac_B.PerformClick() : f.TextBox_Vac_Ref_B.Text = "19.5" : f.Button_Vac_B.PerformClick()
                Assert.Equal("Out of Tolerance", f.Label_Vac_PassFail_A.Text)
                Assert.Equal("PASSED", f.Label_Vac_PassFail_B.Text)
                Set_CPU_to_Auto_Mode()

                ' About 70 F read in a 60 F bath: 294 K is outside 288.7 K +- 4.3 K.
                Assert.True(XC6000Session.Wait(Function() f.Label_Ice_A.Text <> "29.9" AndAlso f.Label_Stack.Text = "70.0", 2))
                ' Both ice channels are judged against this one reference, so both fail.
                f.TextBox_Ice_A.Text = "60"
                f.Button_TC_Ice.PerformClick()
                Assert.Equal({"FAIL", "FAIL"}, {f.Label_TC_Pass_Ice_A.Text, f.Label_TC_Pass_Ice_B.Text})
                Assert.Contains("must agree to within +1.5 percent", f.TextBox_Vac.Text)
                f.Button_Stack.PerformClick()
                Assert.Equal("Out of Tolerance", f.Label_TC_Pass_Stack.Text)
                f.Button_Chiller.PerformClick()

                ' The reference meter counts 6 % more than the console at the same temperature.
                Audit_DGM(f.Button_DGM_Next_A, f.TextBox_Vol2Test_A, f.TextBox_TC_Start_A, f.TextBox_WTM_End_A, f.TextBox_TC_End_A, f.Label_Encoder_A, f.Label_DGM_Temp_A, 1.06)
                Assert.Equal("FAIL", f.Label_DGM_Result_A.Text)
                ' Here the reference counts 6% more than the console, so the difference shows as
                ' about −6% and the gamma is more than 5% off.
                Assert.InRange(CDbl(f.Label_Diff_A.Text.TrimEnd("%"c)), -6.2, -5.8)
                Assert.Contains("DGM_A Failed Audit.  Do you want to test DGM_B anyway?", a.Texts)
                Assert.False(f.Panel_DGM_B.Visible)
                ' Because the answer was No, the audit ends failed without testing B.
                Assert.Equal(">>> Audit FAILED <<<", f.TextBox_Final.Text)
                f.Dispose()
            End Using
        End Using
    End Sub

    ' ------------------------------------------------------------------ 10 Leak test

    ''' <summary>Starts both trains; the 60-second pump delays are cut short once fReady holds.</summary>
    Private Shared Sub Start_Both(ByVal f As Leak_Test, Optional ByVal fReady As Func(Of Boolean) = Nothing)
        f.Button_Test_A.PerformClick()
        f.Button_Test_B.PerformClick()
        ' Both trains must reach above 4 inHg (or meet fReady) within 20 s before the private
        ' pump-delay counters are zeroed, so the check starts without waiting the 60 s.
        Assert.True(XC6000Session.Wait(If(fReady, Function() Gd_U_Vac_A > 4 AndAlso Gd_U_Vac_B > 4), 20))
        SetField(f, "i_Pump_Delay_A", 0) : SetField(f, "i_Pump_Delay_B", 0)
    End Sub

    <Fact>
    Public Sub PreLeakTestPassesOnTheConsoleCountersAndAcceptCloses()
        Using s As New XC6000Session()
            Using a As New Answerer()
                Gb_LeakTestScreen_Mode_Preleakcheck = True
                Gb_LeakTest_Passed = False
                Dim f As New Leak_Test
                f.Show()
                ' The limit label is filled only after the form has loaded its values, so this
                ' wait proves the screen is ready.
                Assert.True(XC6000Session.Wait(Function() f.Label_Max_Target_Flow_A.Text = "20 ccm", 10))
                Start_Both(f)
                Assert.True(XC6000Session.Wait(Function() f.Label_A_PassedFail.Text = "PASSED" AndAlso f.Label_B_PassedFail.Text = "PASSED", 10))
                ' The log must show cmd 32 and cmd 34 with "01022" before the pumps go on.
                Assert.Matches("cmd 32 ""01022""(.|\n)*cmd 34 ""01022""(.|\n)*cmd 46 ""\d{6}11""", s.Console.Log)
                ' The pump-off commands are counted now, so the increase after the first Accept
                ' proves that Accept turned the pumps off.
                Dim iOff As Integer = Count(s.Console.Log, "cmd 46 ""\d{6}00""")
                f.Button_Accept.PerformClick()
                Assert.StartsWith("-The pumps are still running", a.Texts.Last())
                Assert.True(XC6000Session.Wait(Function() Count(s.Console.Log, "cmd 46 ""\d{6}00""") > iOff, 3))
                ' The second Accept, with the pumps off, closes the form and sets the global
                ' passed flag, which is cleared again afterwards.
                f.Button_Accept.PerformClick()
                Assert.True(f.IsDisposed)
                Assert.True(Gb_LeakTest_Passed)
                Gb_LeakTest_Passed = False
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub PostLeakTestAfterARunPassesAndAcceptUploadsTheResultsToTheSlot()
        Using s As New XC6000Session()
            Using a As New Answerer()
                ' The averages are zeroed so that values above 100 prove this run produced them;
                ' End_Early then moves the console to mode 4.
                Gi_U_Mass_A_R = 0 : Gi_U_Mass_B_R = 0
                Assert.Equal("OK", moComm.Set_Mode(3))
                Assert.True(XC6000Session.Wait(Function() Gi_U_Mass_A_R > 100 AndAlso Gi_U_Mass_B_R > 100, 10), "no run average")
                Assert.Equal("OK", moComm.End_Early())
                Assert.True(XC6000Session.Wait(Function() Gi_Inbound(27) = 4, 5))
                Gb_LeakTestScreen_Mode_Preleakcheck = False
                Dim f As New Leak_Test
                f.Show()
                ' The allowed leak is 4 % of the run's average flow.
                Assert.True(XC6000Session.Wait(Function() f.Label_Max_Target_Flow_B.Text = CInt(Gi_U_Mass_B_R * 0.04) & " ccm", 10))
                Assert.Equal(CInt(Gi_U_Mass_A_R * 0.04) & " ccm", f.Label_Max_Target_Flow_A.Text)
                Assert.StartsWith("POST-LEAK TEST: Prior to preforming the test", a.Texts.Single())
                Start_Both(f)
                Assert.True(XC6000Session.Wait(Function() f.Label_A_PassedFail.Text = "PASSED" AndAlso f.Label_B_PassedFail.Text = "PASSED", 10))
                ' The first Accept stops the pumps and the second saves; the save prompt must be
                ' among the answered texts.
                f.Button_Accept.PerformClick()
                f.Button_Accept.PerformClick()
                Assert.Contains("Click <OK> to save Post_Leak Results to Memory", a.Texts)
                Assert.True(f.IsDisposed)
                ' The upload order is cmd 7, a 512-byte block with a good checksum, cmd 8 "Verif",
                ' then cmd 11 with 00029 and 00030.
                Assert.Matches("cmd 7 ""0000""\n.*large block of 512 bytes, checksum good\n.*cmd 8 ""Verif""\n.*cmd 11 ""00029""(.|\n)*cmd 11 ""00030""", s.Console.Log)
                Assert.Contains("Sample A: POST-Leak Test PASSED", Gs_Leak_Test_Result_A)
                Assert.Contains("Sample B: POST-Leak Test PASSED", Gs_Leak_Test_Result_B)
                Assert.Equal("Test name: " & Gs_Profile_Name & " is now completed.  Congratulations!", Gs_Msg)
                ' After saving, the console is sent "1Cmd1", which brings its mode back to 0.
                Assert.True(XC6000Session.Wait(Function() Gi_Inbound(27) = 0, 5), "the console was not reset")
                Assert.Contains("cmd 44 ""1Cmd1""", s.Console.Log)
                ' Every global that the post-test and save touched is reset for later tests.
                Gb_LeakTestScreen_Mode_Preleakcheck = True : Gb_LeakTest_Passed = False
                Gi_U_Mass_A_R = 0 : Gi_U_Mass_B_R = 0 : Gs_Msg = "" : Gb_Msg_OK_Flag = False
                Gb_Form1_Active = False : Gb_Restart_Run = False : Gb_Mem_Slot_Set_Flag_4_NewLoad = False : Gb_Clear_Test_Run_Buttons = False
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' A train passes when the flow its DGM counted over the last 60 seconds is below the limit, 4 %
    ''' of the flow (the profile's initial flow before a test, the run's average after one), once the
    ''' pump delay has run out; a limit of 0 passes only at no flow. A post-test fails after 900 s.
    ''' </summary>
    <Fact>
    Public Sub LeakRatePassFailRule()
        Using s As New XC6000Session()
            Using a As New Answerer()
                ' A run whose highest vacuum was 20 inHg: the post-test holds that level.
                Pumps_On()
                Assert.True(XC6000Session.Wait(Function() Gd_U_Vac_B > 19, 8))
                Assert.Equal("OK", moComm.Set_Mode(3))
                Assert.Equal("OK", moComm.End_Early())
                ' Gd_U_Vac_MAX_B above 19 shows that the run recorded the 20 inHg level the
                ' post-test must hold.
                Assert.True(XC6000Session.Wait(Function() Gi_Inbound(27) = 4 AndAlso Gd_U_Vac_MAX_B > 19, 5))
                Gb_LeakTestScreen_Mode_Preleakcheck = False
                ' 4% of 500 is 20 ccm; 4% of 10 is 0.4, which CInt makes 0, so B passes only with
                ' no flow at all.
                Gi_U_Mass_A_R = 500 : Gi_U_Mass_B_R = 10
                Dim f As New Leak_Test
                f.Show()
                Assert.True(XC6000Session.Wait(Function() f.Label_Max_Target_Flow_B.Text = "0 ccm", 10))
                Assert.Equal("20 ccm", f.Label_Max_Target_Flow_A.Text)
                ' B's start waits until its flow shows at least 1 ccm, so B cannot pass a 0 ccm
                ' limit.
                Start_Both(f, Function() Val(f.Label_Flow_B.Text) >= 1)
                Assert.True(XC6000Session.Wait(Function() f.Label_A_PassedFail.Text = "PASSED", 3))
                Assert.True(XC6000Session.Wait(Function() f.Label_B_Msg.Text = "Waiting for the Flow Rate (B)  to drop below 0 ccm", 3))
                Assert.NotEqual("PASSED", f.Label_B_PassedFail.Text)
                ' Setting the remaining time to 1 makes the 900 s limit run out on the next tick,
                ' so B fails and its button returns to "Start Test".
                SetField(f, "i_Time_Remained_B", 1)
                Assert.True(XC6000Session.Wait(Function() f.Label_B_PassedFail.Text = "FAIL !", 3))
                Assert.Equal("Start Test", f.Button_Test_B.Text)
                f.Button_End.PerformClick()
                Assert.True(f.IsDisposed)
                Gb_LeakTestScreen_Mode_Preleakcheck = True : Gi_U_Mass_A_R = 0 : Gi_U_Mass_B_R = 0
            End Using
        End Using
    End Sub

    ' ------------------------------------------------------------------ rules

    <Fact>
    Public Sub ConfigFileWriteReadRoundTrip()
        Using s As New XC6000Session()
            Dim f As Config = Open_Config()
            Try
                f.RadioButton_Metric.Checked = True
                f.CheckBox_12_24Hr.Checked = True
                f.CheckBox_Auto_Numbering.Checked = True
                f.TextBox_IP.Text = "10.1.2.3" : f.TextBox_Port.Text = "10001"
                f.TextBox_USB_Delay.Text = "0.0025"
                ' Update_Info writes the file and returns True when every field is accepted.
                Assert.True(f.Update_Info())
                ' The globals are cleared before reading, so each one asserted afterwards can only
                ' have come back from the file.
                Gb_English_Unit = True : Gb_Military_Time_Format = False : Gb_Auto_Profile_Numbering = False
                Gd_USB_Delay = 0 : Gs_CFG_Target_IP = "" : Gs_CFG_Target_Port = ""
                Get_Program_Config_From_File()
                Assert.Equal({"TCP", "10.1.2.3", "10001", "7"}, {Gs_CFG_Connection_Type, Gs_CFG_Target_IP, Gs_CFG_Target_Port, Gs_CFG_Target_CommPort})
                Assert.False(Gb_English_Unit)
                Assert.True(Gb_Military_Time_Format)
                Assert.False(Gb_dd_mm_yy)
                Assert.True(Gb_Auto_Profile_Numbering)
                Assert.Equal(0.0025, Gd_USB_Delay)
                Assert.Equal(1, Gi_Console_Type)
                ' A USB delay of 1 or more is refused with a single message, and Update_Info
                ' returns False.
                f.TextBox_USB_Delay.Text = "2"
                Using a As New Answerer()
                    Assert.False(f.Update_Info())
                    Assert.Equal("USB Delay must be less than one", a.Texts.Single())
                End Using
            Finally
                f.Dispose()
                ' The defaults are restored even on failure, because these globals are shared
                ' across tests.
                Gb_English_Unit = True : Gb_Military_Time_Format = False : Gb_Auto_Profile_Numbering = False : Gd_USB_Delay = 0.0015
            End Try
        End Using
    End Sub
End Class
