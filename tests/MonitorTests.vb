Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports XC6000

''' <summary>
''' The live run screens against the console stand-in: Monitor (console type 1) and Monitor_B
''' (type 2), Adjust, Test_Paused, Verify_Cartridges, Help and the message screens, opened and
''' clicked through their own handlers. Modal windows they open are answered from a WinForms timer.
''' </summary>
Public Class MonitorTests

    ''' <summary>
    ''' Answers the modal windows the screens open: a message box gets its button clicked (its text
    ''' is kept), a dialog of a registered type is handed to its action once.
    ''' </summary>
    Private Class Answerer
        Implements IDisposable
        ''' <summary>
        ''' Texts of the message boxes answered so far, in the order they were clicked; each is read
        ''' before its click, while the box still holds it.
        ''' </summary>
        Public ReadOnly Texts As New List(Of String)
        ''' <summary>
        ''' A message box is answered by the first of its buttons whose text, without the &amp;
        ''' mnemonic marker, is this reply or OK; a box with neither stays open.
        ''' </summary>
        Public Reply As String = "Yes"
        ''' <summary>
        ''' A WinForms timer ticks on the UI thread and keeps ticking inside the message loop that a
        ''' modal ShowDialog or MsgBox runs, which is how screens blocked on a modal window get
        ''' answered.
        ''' </summary>
        Private ReadOnly mTimer As New Timer With {.Interval = 100}
        ''' <summary>
        ''' Dialog actions keyed by exact form type; a subclass of a registered type is not matched.
        ''' </summary>
        Private ReadOnly mActions As New Dictionary(Of Type, Action(Of Form))
        ''' <summary>
        ''' Forms already answered, so a window that stays open for a while after its answer is not
        ''' answered a second time.
        ''' </summary>
        Private ReadOnly mDone As New HashSet(Of Form)

        Public Sub New()
            AddHandler mTimer.Tick, AddressOf Tick
            mTimer.Start()
        End Sub

        ''' <summary>
        ''' Registering a type again replaces its earlier action; the stored wrapper casts the form
        ''' back to T before calling it.
        ''' </summary>
        Public Sub OnDialog(Of T As Form)(ByVal act As Action(Of T))
            mActions(GetType(T)) = Sub(f) act(CType(f, T))
        End Sub

        Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
            ' A copy of OpenForms is walked, since a click or action below can close or open forms
            ' during the loop.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If mDone.Contains(f) OrElse Not f.Visible Then Continue For
                ' The message box's form is recognised by its type name, and its text is read from
                ' the non-public msgbox_text field by reflection.
                If f.GetType().Name = "MessageBoxForm" Then
                    Dim b As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(x) x.Text.Replace("&", "") = Reply OrElse x.Text.Replace("&", "") = "OK")
                    If b Is Nothing Then Continue For                ' not laid out yet
                    mDone.Add(f)
                    Texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                    b.PerformClick()
                    ' Only one window is answered per tick; a window the click opens is handled on
                    ' a later tick.
                    Return
                End If
                If mActions.ContainsKey(f.GetType()) Then
                    ' Marked done before the action runs, so a tick that comes while the action is
                    ' still running does not start it a second time.
                    mDone.Add(f)
                    mActions(f.GetType())(f)
                    Return
                End If
            Next
        End Sub

        ''' <summary>
        ''' Stopping the timer ends all answering; windows still open after this stay unanswered.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            mTimer.Stop()
            mTimer.Dispose()
        End Sub
    End Class

    Private Shared Function Count(ByVal sLog As String, ByVal sPattern As String) As Integer
        Return Regex.Matches(sLog, sPattern).Count
    End Function

    ''' <summary>Asserts the stand-in logged the pattern n times (its log may come a little late).</summary>
    Private Shared Sub Logged(ByVal s As XC6000Session, ByVal sPattern As String, ByVal n As Integer)
        ' The result of the wait is ignored: after up to 3 seconds the exact count is asserted, so
        ' too few and too many both fail, with the whole log in the message.
        XC6000Session.Wait(Function() Count(s.Console.Log, sPattern) >= n, 3)
        Assert.True(n = Count(s.Console.Log, sPattern), sPattern & " not " & n & " times in:" & vbLf & s.Console.Log)
    End Sub

    ''' <summary>
    ''' Clicks a button once the screen lets it be clicked (button delay over, enabled, shown) and
    ''' the frame a previous click left for the service is out, as at a person's pace.
    ''' </summary>
    Private Shared Sub Click(ByVal b As Button)
        ' PerformClick does nothing on a button that cannot be selected, hence the CanSelect test;
        ' a button that never gets there fails the test by name after 10 seconds.
        Assert.True(XC6000Session.Wait(Function() Gi_Button_Delay = 0 AndAlso Not Gb_Ready2Send AndAlso b.Visible AndAlso b.Enabled AndAlso b.CanSelect, 10), b.Name & " never became clickable")
        b.PerformClick()
    End Sub

    ''' <summary>Raises a label's Click, as a mouse click on it does.</summary>
    Private Shared Sub ClickLabel(ByVal l As Control)
        ' OnClick is protected on Control and labels have no PerformClick, so it is called through
        ' reflection with empty event arguments.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l, {EventArgs.Empty})
    End Sub

    Private Shared Function Shown(Of T As Form)() As T
        Dim f As T = Nothing
        Assert.True(XC6000Session.Wait(Function()
                                           ' Only a visible instance counts, so a hidden or
                                           ' not-yet-shown form of the same type is passed over;
                                           ' the lambda hands the form it finds out through f.
                                           f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                           Return f IsNot Nothing
                                       End Function, 10), GetType(T).Name & " was not shown")
        Return f
    End Function

    ''' <summary>
    ''' Form1's Monitor button: the service shows Monitor or Monitor_B by console type. Returns once
    ''' the screen's first update has replaced the Run button's designer text ("Post-Leak Test"),
    ''' which a click would take for the post-leak test.
    ''' </summary>
    Private Shared Function OpenMonitor(Of T As Form)(ByVal s As XC6000Session) As T
        ' Button_Monitor on the main form opens the screen; which class appears depends on the
        ' console type, hence the generic T.
        s.Main.Button_Monitor.PerformClick()
        Dim f As T = Shown(Of T)()
        Dim b As Button = CType(f.Controls.Find("Button_Run", True)(0), Button)
        ' State 4 and view-only are accepted as well: at state 4 the updated text is Post-Leak
        ' Test too, and the view-only screen hides Run, so its text shows no update there.
        Assert.True(XC6000Session.Wait(Function() b.Text <> "Post-Leak Test" OrElse Gi_Inbound(27) = 4 OrElse Gb_Monitor_View_ONLY, 5), "the screen was not updated")
        Return f
    End Function

    ''' <summary>Closes every screen but the main one and clears what they leave set.</summary>
    Private Shared Sub CloseScreens(ByVal s As XC6000Session)
        ' Every form but the main one is disposed directly, including any left open by a failed
        ' test.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f IsNot s.Main Then f.Dispose()
        Next
        ' The active and view-only flags and the verify count are put back by hand, so the next
        ' test's screen opens from these defaults.
        Gb_Monitor_Active = False
        Gb_Monitor_B_Active = False
        Gb_Pause_Screen_Active = False
        Gb_Monitor_View_ONLY = False
        Gs_Verify_Cartridges = 0
    End Sub

    ''' <summary>Waits until the stand-in's run state (word 27) is the given one.</summary>
    Private Shared Sub WaitState(ByVal iState As Integer)
        ' As the tests below use word 27: 0 idle, 1 baseline, 2 paused, 3 running and 4 ended.
        Assert.True(XC6000Session.Wait(Function() Gi_Inbound(27) = iState, 10), "run state " & iState & " not reached")
    End Sub

    <Fact>
    Public Sub MonitorLiveDisplayFollowsTheStandIn()
        Using s As New XC6000Session()
            Try
                Dim m As Monitor = OpenMonitor(Of Monitor)(s)
                ' Before any run the screen asks for Run and shows the idle readings the console
                ' reports: 29.92 barometer, 70°F stack, no flow and no remaining time.
                Assert.True(XC6000Session.Wait(Function() m.Label_Stat.Text = "Click RUN below to start....", 5))
                Assert.True(XC6000Session.Wait(Function() m.Label_Baro.Text = "29.92", 5), m.Label_Baro.Text)
                Assert.Equal("70°F", m.Label_TC_Stack.Text)
                Assert.Equal("0", m.Label_MassFlow_A.Text)
                Assert.Equal("", m.Label_Time_Remain.Text)

                ' Run sends command 22 with payload 00003, the request for run state 3.
                Click(m.Button_Run)
                Logged(s, "cmd 22 ""00003""", 1)
                ' Flow and vacuum settle in about 2 s: 1000 sccm, 3 + 4 * 1.0 = 7 inHg.
                Assert.True(XC6000Session.Wait(Function() m.Label_Stat.Text.StartsWith("RUNNING") AndAlso CInt(m.Label_MassFlow_A.Text) > 990, 10))
                Assert.True(XC6000Session.Wait(Function() m.Label_Vac_A.Text = "7.00" AndAlso m.Label_Vac_B.Text = "7.00", 5))
                ' The test has just started: 59 minutes and some seconds from 00 to 59 are left.
                Assert.Matches("^00 h   59 m   [0-5]\d s$", m.Label_Time_Remain.Text)
                ' Label_Maintain shows the 1000 target that the flow readings settle on.
                Assert.Equal("1000", m.Label_Maintain.Text)
                Assert.True(CDbl(m.Label_Gas_Counter_A.Text) > 0)
                Assert.Equal("0.0", m.Label_Por_A.Text)
                Assert.Equal("Pause", m.Button_Run.Text)
                ' The heaters climb toward 248 °F and the chiller cools toward 40 °F while running.
                Assert.True(XC6000Session.Wait(Function() CInt(m.Label_TC_Probe.Text.TrimEnd("°"c, "F"c)) > 80 AndAlso CInt(m.Label_TC_Chiller.Text.TrimEnd("°"c, "F"c)) < 70, 5))
            Finally
                ' Screens are closed even when an assertion fails, so the next test in this
                ' process starts with only the main form.
                CloseScreens(s)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub MonitorRunPauseResumeEndAndReopen()
        ' The Answerer clicks Yes on every confirmation this test raises.
        Using s As New XC6000Session(), a As New Answerer()
            Try
                ' End Test with no run: the screen just closes, and opens again.
                Dim m0 As Monitor = OpenMonitor(Of Monitor)(s)
                Click(m0.Button_End_Run)
                Assert.True(m0.IsDisposed)
                Assert.False(Gb_Monitor_Active)
                Dim m As Monitor = OpenMonitor(Of Monitor)(s)
                ' A new instance, not the disposed one brought back.
                Assert.NotSame(m0, m)
                Click(m.Button_Run)
                WaitState(3)
                Click(m.Button_Run)                                 ' Pause, confirmed Yes
                WaitState(2)
                ' The pause shows both in the status text and in the Run button, which turns into
                ' Resume.
                Assert.True(XC6000Session.Wait(Function() m.Label_Stat.Text = ">> PAUSED <<" AndAlso m.Button_Run.Text = "Resume", 5))
                ' Dots are regex wildcards here, so any two characters may sit between PC and 2.
                Logged(s, "cmd 22 ""PC..2""", 1)
                Click(m.Button_Run)                                 ' Resume
                WaitState(3)
                ' Resume sends the same 00003 request as Run, making two in the log.
                Logged(s, "cmd 22 ""00003""", 2)

                Click(m.Button_End_Run)                             ' End Test, confirmed Yes
                WaitState(4)
                ' The end request is command 37; its dots also match any character.
                Logged(s, "cmd 37 "".End.Ear""", 1)
                ' Both confirmation texts were shown and answered Yes.
                Assert.Contains(a.Texts, Function(t) t.Contains("PAUSE the current test"))
                Assert.Contains(a.Texts, Function(t) t.Contains("immediately end this test"))
                ' Without meter readings the verification closes in its Load, and the screen
                ' offers the post-leak test.
                Assert.True(XC6000Session.Wait(Function() m.Label_Stat.Text = ">>> Test Completed <<<" AndAlso m.Button_Run.Text = "Post-Leak Test", 5))
                ' The verification count rises to 1 for this test's end.
                Assert.Equal(1, Gs_Verify_Cartridges)
                ' The monitor is enabled again after the verification step.
                Assert.True(m.Enabled)

                Click(m.Button_end)                                 ' Close (heater on: no question)
                Assert.True(m.IsDisposed)
                Assert.False(Gb_Monitor_Active)
                ' Reopened after Close, the new screen marks itself active.
                Dim m2 As Monitor = OpenMonitor(Of Monitor)(s)
                Assert.NotSame(m, m2)
                Assert.True(Gb_Monitor_Active)
                ' Post-Leak Test, OK to its caps message, then Cancel once the dialog is shown (its
                ' Load is over) and the timer that showed the message runs again: the screen closes
                ' and opens again.
                a.OnDialog(Of Leak_Test)(Sub(f)
                                             Dim bShown As Boolean
                                             AddHandler f.Shown, Sub() bShown = True
                                             ' The action itself runs only once, so a private
                                             ' timer polls every 100 ms until all three conditions
                                             ' hold; it is disposed before the click, so Cancel is
                                             ' pressed only once.
                                             Dim t As New Timer With {.Interval = 100, .Enabled = True}
                                             AddHandler t.Tick, Sub()
                                                                    If Not bShown OrElse Not f.Timer1.Enabled OrElse Not a.Texts.Exists(Function(x) x.StartsWith("POST-LEAK TEST")) Then Return
                                                                    t.Dispose()
                                                                    f.Button_End.PerformClick()
                                                                End Sub
                                         End Sub)
                ' State 4 persists, so the new screen also offers the post-leak test.
                Assert.True(XC6000Session.Wait(Function() m2.Button_Run.Text = "Post-Leak Test", 5))
                Click(m2.Button_Run)
                ' Cancelling the post-leak dialog disposes the monitor.
                Assert.True(m2.IsDisposed)
                ' The screen opened again still offers the post-leak test.
                Assert.Equal("Post-Leak Test", OpenMonitor(Of Monitor)(s).Button_Run.Text)
            Finally
                CloseScreens(s)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub NextRunAfterAClearedRunCountsItsElapsedTimeFromItsOwnStart()
        Using s As New XC6000Session(), a As New Answerer()
            Try
                Dim m As Monitor = OpenMonitor(Of Monitor)(s)
                ' A nonzero Gd_U_TP_Stack shows the first data have arrived before Run is pressed.
                Assert.True(XC6000Session.Wait(Function() Gd_U_TP_Stack > 0, 5))
                Click(m.Button_Run)
                WaitState(3)
                ' The start date is read from the console once running; until then it stays
                ' Nothing.
                Assert.True(XC6000Session.Wait(Function() Gdt_Start_DT <> Nothing, 5))
                Dim dtFirst As Date = Gdt_Start_DT
                ' Three idle seconds separate the two runs' starts.
                XC6000Session.Wait(Function() False, 3)
                Click(m.Button_end)
                Clear_Current_Run()                                 ' Utilities' Clear Current Run
                ' Clear_Current_Run brings the console back to state 0 before the second run.
                WaitState(0)
                m = OpenMonitor(Of Monitor)(s)
                Click(m.Button_Run)
                WaitState(3)
                ' The second run's start must be at least 3 seconds after the first, so it is the
                ' new value being read.
                Assert.True(XC6000Session.Wait(Function() Gdt_Start_DT >= dtFirst.AddSeconds(3), 5), "the second run's start was not read")
                ' An elapsed time of 0 days, 0 hours, 0 minutes and single-digit seconds, counted
                ' from the second start.
                Assert.Matches("^0d 0h 0m 0\ds$", Gs_Test_Elapse)
            Finally
                CloseScreens(s)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub RunOfADeltaPProfileInTheSlotStartsWithTheBaselineWhoseEndButtonAborts()
        Using s As New XC6000Session(), a As New Answerer()
            Try
                Gs_Profile(71) = "Internal" : Gs_Profile(92) = "1"       ' Delta-P, one minute of baseline
                ' The profile with the two changed words is saved to slot 1 before Run.
                Using ms As New Mem_Slots
                    ms.Save_Profile_To_Slot(1)
                End Using
                Dim m As Monitor = OpenMonitor(Of Monitor)(s)
                Assert.True(XC6000Session.Wait(Function() Gd_U_TP_Stack > 0, 5))
                Click(m.Button_Run)
                ' This run starts at state 1, the baseline, not at 3.
                WaitState(1)
                ' The status counts down the baseline seconds, and End Test becomes Abort Test.
                Assert.True(XC6000Session.Wait(Function() Regex.IsMatch(m.Label_Stat.Text, "^Establishing Baseline \( - [1-9]\d* sec \)$") AndAlso m.Button_End_Run.Text = "Abort Test", 5))
                a.Reply = "No"                                      ' not now: it ends the program
                Click(m.Button_End_Run)
                ' The abort question mentions ending the program; answered No, the run stays at
                ' state 1 and the screen stays open.
                Assert.Contains(a.Texts, Function(t) t.Contains("This will Abort the current test run and END PROGRAM."))
                Assert.Equal(1, Gi_Inbound(27))
                Assert.False(m.IsDisposed)
            Finally
                ' Words 71 and 92 go back to Constant and 60, the values the other tests run with.
                Gs_Profile(71) = "Constant" : Gs_Profile(92) = "60"
                CloseScreens(s)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub MonitorAlarmsClearedBeforeRunAndViewedReadOnly()
        Using s As New XC6000Session(), a As New Answerer()
            Try
                Dim m As Monitor = OpenMonitor(Of Monitor)(s)
                Click(m.Button_Run)
                WaitState(3)
                ' 999 ccm more: about 11 inHg, above the stand-in's high-vacuum limit of 10.
                SendBlock(45, FiveCharStr(999), False, "test")
                ' Both trains' vacuum alarms are raised and the alarm button becomes Clear Alarms.
                Assert.True(XC6000Session.Wait(Function() m.Button_Alarm_Clr.Text = "Clear Alarms", 10))
                Assert.True(Gb_Al_Vac_A AndAlso Gb_Al_Vac_B)
                Click(m.Button_Alarm_Clr)
                ' Clear Alarms sends command 47 once.
                Logged(s, "cmd 47 "".Clr.Alm""", 1)
                ' Still above the limit: the alarm comes back; pause, then Run clears it first.
                Assert.True(XC6000Session.Wait(Function() Gi_Inbound(53) <> 0, 10))
                Click(m.Button_Run)
                WaitState(2)
                ' Taking the extra flow away lets the vacuum fall while paused, but the alarm
                ' stays shown until it is cleared.
                SendBlock(45, FiveCharStr(0), False, "test")
                Assert.True(XC6000Session.Wait(Function() m.Button_Run.Text = "Resume" AndAlso m.Button_Alarm_Clr.Text = "Clear Alarms", 5))
                Click(m.Button_Run)
                WaitState(3)
                ' The second command 47 comes from Resume, and the next check places it before
                ' that resume's run request in the log.
                Logged(s, "cmd 47 "".Clr.Alm""", 2)
                Dim sLog As String = s.Console.Log
                Assert.True(sLog.LastIndexOf("cmd 47") < sLog.LastIndexOf("cmd 22 ""00003"""))
                ' With no alarm standing, the button reads View Alarms.
                Assert.True(XC6000Session.Wait(Function() m.Button_Alarm_Clr.Text = "View Alarms", 5))

                ' No alarm: the button opens the profile's alarm actions read-only.
                Dim bViewOnly As Boolean
                ' The flag is captured while Sample4 is open, and Return closes it.
                a.OnDialog(Of Sample4)(Sub(f)
                                           bViewOnly = Gb_Alarm_View_Only
                                           f.Button_Return.PerformClick()
                                       End Sub)
                Click(m.Button_Alarm_Clr)
                Assert.True(bViewOnly)
                ' The read-only flag holds only while the dialog is open.
                Assert.False(Gb_Alarm_View_Only)
                ' Viewing sends nothing, so command 47 still appears twice.
                Logged(s, "cmd 47", 2)
            Finally
                CloseScreens(s)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub MonitorHeaterStageAndRelaysInTheViewOnlyScreen()
        Using s As New XC6000Session()
            Try
                Gb_Monitor_View_ONLY = True                         ' as Utilities opens it at state 0
                Dim m As Monitor = OpenMonitor(Of Monitor)(s)
                ' View-only hides Run and shows Monitoring ONLY.
                Assert.True(XC6000Session.Wait(Function() m.Label_Stat.Text = "Monitoring ONLY" AndAlso Not m.Button_Run.Visible, 5))
                ' The heater panel appears in this mode, starting at ON.
                Assert.True(m.Panel_Heater_Control.Visible)
                Assert.Equal("ON", m.Label_Heater_Status.Text)
                Click(m.Button_Change_Heater_Stage)
                ' Each press sends command 43 Heater and flips the shown status.
                Logged(s, "cmd 43 ""Heater""", 1)
                Assert.True(XC6000Session.Wait(Function() m.Label_Heater_Status.Text = "OFF", 5))
                Click(m.Button_Change_Heater_Stage)
                Assert.True(XC6000Session.Wait(Function() m.Label_Heater_Status.Text = "ON", 5))

                ' Current on the stack-flow input: flow relay on, MAC relay kept.
                m.RadioButton_Flow_VA.Checked = True
                ' Relay command 38 carries the two relay states, 10 for the flow relay alone and
                ' 11 once the MAC relay is on as well; the flow label then reads in mA.
                Assert.True(XC6000Session.Wait(Function() s.Console.Log.Contains("cmd 38 ""10Relay""") AndAlso m.Label_Ext_Flow.Text.EndsWith("mA"), 5))
                Assert.True(Gb_Ext_Flow_Relay_Energized)
                Assert.False(Gb_Ext_MAC_Relay_Energized)
                m.RadioButton_MAC_VA.Checked = True
                Assert.True(XC6000Session.Wait(Function() s.Console.Log.Contains("cmd 38 ""11Relay""") AndAlso Gb_Ext_MAC_Relay_Energized, 5))

                Click(m.Button_end)
                Assert.True(m.IsDisposed)
                Assert.False(Gb_Monitor_View_ONLY)                   ' the run monitor is whole again
            Finally
                ' Both relays go back off, so the console leaves this test as it came.
                moComm.Relays_Change_State("00")
                CloseScreens(s)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TestPausedShowsTheCausesAndCloseResumeResumes()
        Using s As New XC6000Session(), a As New Answerer()
            Try
                Dim m As Monitor = OpenMonitor(Of Monitor)(s)
                Click(m.Button_Run)
                WaitState(3)
                Click(m.Button_Run)
                WaitState(2)
                Dim bManual, bOthers As Boolean
                a.OnDialog(Of Test_Paused)(Sub(f)
                                               ' The Manual box may be set a moment after the
                                               ' dialog shows, so it is waited on for up to 3
                                               ' seconds.
                                               XC6000Session.Wait(Function() f.CheckBox_Manual_Pause.Checked, 3)
                                               bManual = f.CheckBox_Manual_Pause.Checked
                                               ' Every other cause must stay unchecked for a manual
                                               ' pause.
                                               bOthers = f.CheckBox_Auto_Pause.Checked Or f.CheckBox_Alarm_Pause.Checked Or f.CheckBox_Modbus.Checked Or f.CheckBox_Power_Fail.Checked
                                               f.Button_Close_Resume.PerformClick()
                                           End Sub)
                Click(m.Button_Why_Paused)
                Assert.True(bManual)
                Assert.False(bOthers)
                ' Close/Resume clears the pause-screen flag, resumes to state 3 and logs a second
                ' run request.
                Assert.False(Gb_Pause_Screen_Active)
                Assert.True(m.Enabled)                              ' the dialog gave the monitor back
                WaitState(3)
                Logged(s, "cmd 22 ""00003""", 2)
            Finally
                CloseScreens(s)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AdjustSendsEachSettingAsTyped()
        ' Word 71 is saved here and restored in Finally, since the test changes it.
        Dim sFlow As String = Gs_Profile(71)
        Using s As New XC6000Session(), a As New Answerer()
            Try
                Dim m As Monitor = OpenMonitor(Of Monitor)(s)   ' Adjust is opened from it
                Click(m.Button_Run)
                WaitState(3)
                Gs_Profile(71) = "Internal"                          ' a flow type can be changed
                ' Shown modeless here, apart from the monitor.
                Dim f As New Adjust
                f.Show()
                ' Absolute 300 is logged as command 15 00300; the relative steps that follow are
                ' logged as command 20.
                f.RadioButton_Temp_Absolute.Checked = True
                f.TextBox_Temper_Absolute.Text = "300"
                Click(f.Button_Apply_Temp)
                f.RadioButton_Temp_Relative.Checked = True
                f.TextBox_Temp_Relative.Text = "-5"
                Click(f.Button_Apply_Temp)
                Gb_English_Unit = False                              ' 3 °C apart is 5.4 °F apart, sent as 5
                f.TextBox_Temp_Relative.Text = "3"
                Click(f.Button_Apply_Temp)
                Gb_English_Unit = True
                ' Default sends command 15 with the profile's word 80.
                f.RadioButton_Temp_Default.Checked = True
                Click(f.Button_Apply_Temp)

                f.TextBox_Flow_Adj.Text = "-50"
                ' The estimate is the 1000 target plus the adjustment, so -50 gives 950 ccm.
                Assert.True(XC6000Session.Wait(Function() f.Label_Est_Flow.Text = "950 ccm" AndAlso f.GroupBox_Flow.Enabled, 5))
                Click(f.Button_Apply_Flow_Adj)
                f.TextBox_Flow_Adj.Text = "1000"                     ' outside -998..999: nothing sent
                ' The estimate still follows, 1000 + 1000 = 2000 ccm, though Apply refuses the
                ' value.
                Assert.True(XC6000Session.Wait(Function() f.Label_Est_Flow.Text = "2000 ccm", 5))
                Click(f.Button_Apply_Flow_Adj)

                ' Zero days, one hour and thirty minutes make 0 × 1440 + 60 + 30 = 90 minutes,
                ' sent as command 51 00090.
                f.TextBox_Dur_Day.Text = "0" : f.TextBox_Dur_Hr.Text = "1" : f.TextBox_Dur_Min.Text = "30"
                Click(f.Button_New_Test_Duration)                    ' confirmed Yes
                ' Change Flow Type sends command 52 here, with word 71 set to Internal.
                Click(f.Button_Change_Flow_Type)
                ' The Vac_Hi box gives the second flag of command 53's payload, and the rest stay
                ' 0.
                f.CheckBox_AL_OR_Vac_Hi.Checked = True
                Click(f.Button_Dis_Act_Alrms)

                Logged(s, "cmd 53 ""0100000 """, 1)
                Logged(s, "cmd 15 ""00300""", 1)
                Logged(s, "cmd 20 ""09994""", 1)
                Logged(s, "cmd 20 ""00005""", 1)
                Logged(s, "cmd 15 """ & FiveCharStr(Gs_Profile(80)) & """", 1)
                Logged(s, "cmd 45 ""09949""", 1)
                ' Exactly one command 45 in all, so the out-of-range 1000 was never sent.
                Logged(s, "cmd 45 ", 1)
                Assert.Contains("Flow Adjust must be within -998 to 999", a.Texts)
                Logged(s, "cmd 51 ""00090""", 1)
                Logged(s, "cmd 52 ", 1)
                Logged(s, "cmd 53 ""0100000 """, 1)
                ' The console's answer: the override flags and the proportional override.
                Assert.True(XC6000Session.Wait(Function() Gb_AL_OR_Vac_Hi AndAlso Gb_Override_Proportional AndAlso f.Label_Flow_Type.Text = "Put back Porportional Flow Control", 5))
                ' After Default the heat target is the profile's word 80 again; the remaining time
                ' from words 28 and 29 (hours × 3600 + seconds) is at most 1 × 3600 + 1800 = 5400
                ' seconds.
                Assert.True(XC6000Session.Wait(Function() Gi_Heat_Set_Temp_ = CInt(Gs_Profile(80)) AndAlso Gi_Flow_Target_Adj_ = -50 AndAlso Gi_Inbound(28) * 3600 + Gi_Inbound(29) <= 5400, 5))

                Click(f.Button_Return)
                Assert.True(f.IsDisposed)
                ' Return disposes the screen and clears its active flag.
                Assert.False(Gb_Adjust_Screen_Active)
                ' Opened from the monitor it is modal; Return gives the monitor back.
                a.OnDialog(Of Adjust)(Sub(d) d.Button_Return.PerformClick())
                Click(m.Button_Adjust)
                ' Return from the modal Adjust gives the monitor back enabled.
                Assert.True(m.Enabled)
            Finally
                Gs_Profile(71) = sFlow
                ' All alarms are enabled again on the console.
                moComm.Send_Disable_Active_Alarms("0000000")
                CloseScreens(s)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub VerifyCartridgesAfterTheTestStoresTheEndReadings()
        ' Profile words 91, 40 and 41 are saved to be restored in Finally.
        Dim sDgm As String = Gs_Profile(91), sA As String = Gs_Profile(40), sB As String = Gs_Profile(41)
        Using s As New XC6000Session(), a As New Answerer()
            Try
                Gs_Profile(91) = "1"                                 ' a profile with meter readings
                Gs_Profile(40) = "TA-1" : Gs_Profile(41) = "TB-2"
                ' The end readings start at 0, so the values checked later can only come from the
                ' dialog.
                Gd_DGM_A_End = 0 : Gd_DGM_B_End = 0
                Dim sSeen As New List(Of String)
                a.OnDialog(Of Verify_Cartridges)(Sub(f)
                                                     ' The first snapshot: cartridge ids from words 40
                                                     ' and 41, A's id not editable, A's start volume 0
                                                     ' and A's end editable.
                                                     sSeen.Add(f.TextBox_A.Text & "|" & f.TextBox_B.Text & "|" & f.TextBox_A.Enabled & "|" & f.TextBox_Vol_A_Start.Text & "|" & f.TextBox_Vol_A_End.Enabled)
                                                     ' An A end of 0 is not above its start of 0, so
                                                     ' Accept shows an error and the dialog stays open;
                                                     ' Gi_Button_Delay is cleared before each Accept.
                                                     f.TextBox_Vol_A_End.Text = "0"
                                                     f.TextBox_Vol_B_End.Text = "12.5"
                                                     Gi_Button_Delay = 0
                                                     f.Button_Accept.PerformClick()
                                                     sSeen.Add(f.Label_Msg.Text)
                                                     ' With 10.25 above the start, Accept stores both
                                                     ' ends and closes the dialog.
                                                     f.TextBox_Vol_A_End.Text = "10.25"
                                                     Gi_Button_Delay = 0
                                                     f.Button_Accept.PerformClick()
                                                     sSeen.Add(CStr(f.IsDisposed))
                                                 End Sub)
                Dim m As Monitor = OpenMonitor(Of Monitor)(s)
                ' The run is driven through moComm directly, Set_Mode(3) to run and End_Early to
                ' end it.
                moComm.Set_Mode(3)
                WaitState(3)
                moComm.End_Early()
                Assert.True(XC6000Session.Wait(Function() m.Label_Stat.Text = ">>> Test Completed <<<", 10))
                Assert.Equal({"TA-1|TB-2|False|0|True", "ERROR: Vol. A End must be greater than Start", "True"}, sSeen)
                Assert.Equal(10.25, Gd_DGM_A_End)
                Assert.Equal(12.5, Gd_DGM_B_End)
                Assert.Equal(1, Gs_Verify_Cartridges)
                Assert.True(m.Enabled)
            Finally
                Gs_Profile(91) = sDgm : Gs_Profile(40) = sA : Gs_Profile(41) = sB
                CloseScreens(s)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub MonitorBRunPauseFlowTemperatureAndEnd()
        Using s As New XC6000Session(), a As New Answerer()
            Try
                Gi_Console_Type = 2                                  ' as chosen in Utilities
                Dim m As Monitor_B = OpenMonitor(Of Monitor_B)(s)
                ' Monitor_B shows the barometer and stack as 29.92 and 70.0.
                Assert.True(XC6000Session.Wait(Function() m.Label_Baro_Current.Text = "29.92" AndAlso m.Label_Stack_Current.Text = "70.0", 5))
                Click(m.Button_Run)
                WaitState(3)
                Assert.True(XC6000Session.Wait(Function() m.Label_Stat.Text.StartsWith("RUNNING") AndAlso CInt(m.Label_Mass_Flow_A_Current.Text) > 990, 10))
                Assert.Equal("1000", m.Label_Target_Flow_Rate.Text)
                ' The run-average and sample-average blocks fill their columns.
                Assert.True(XC6000Session.Wait(Function() Val(m.Label_Mass_Flow_A_Run.Text) > 0 AndAlso Val(m.Label_Mass_Flow_B_Sample.Text) > 0, 5))

                ' A target of 1500 is logged below as command 45 00500 and 300 as command 15
                ' 00300; both target labels then show what was typed.
                m.TextBox_Adj_Flow.Text = "1500"
                Click(m.Button_Flow)
                m.TextBox_Temper_Absol.Text = "300"
                Click(m.Button_Apply_Temp)
                Assert.True(XC6000Session.Wait(Function() m.Label_Target_Flow_Rate.Text = "1500" AndAlso m.Label_Heater_Target.Text = "300", 5))

                Click(m.Button_Run)                                 ' Pause, confirmed Yes
                WaitState(2)
                Click(m.Button_Run)                                 ' Resume
                WaitState(3)
                Click(m.Button_End_Run)                             ' End Test, confirmed Yes
                WaitState(4)
                Assert.True(XC6000Session.Wait(Function() m.Label_Stat.Text = ">>> Test Completed <<<", 5))
                Logged(s, "cmd 37 ", 1)
                Logged(s, "cmd 45 ""00500""", 1)
                Logged(s, "cmd 15 ""00300""", 1)
                Logged(s, "cmd 22 ""PC..2""", 1)
                Logged(s, "cmd 22 ""00003""", 3)
                Logged(s, "cmd 37 ", 1)

                Click(m.Button_end)
                Assert.True(m.IsDisposed)
                ' Close clears Monitor_B's active flag.
                Assert.False(Gb_Monitor_B_Active)
            Finally
                ' Console type 1 selects Monitor again for later tests.
                Gi_Console_Type = 1
                CloseScreens(s)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub HelpShowsTheRecordAndTheAdminSavesAnEdit()
        Using s As New XC6000Session(), a As New Answerer()
            Try
                ' A help file made of a version header and records of screen\handler ~ text;
                ' Chr(248) marks a line break inside a text.
                File.WriteAllLines(Gs_Help_File, {"Help test - Version 1", "Monitor\Button_Help_Me_Click ~ Click any label.", "Monitor\Label_Mass_Flow_Click ~ Mass flow of" & Chr(248) & "trains A and B."})
                Dim lShown As New List(Of String)
                Dim sEdit As String = Nothing
                a.OnDialog(Of Help)(Sub(f)
                                        ' Each snapshot holds the header, the help text with
                                        ' carriage returns removed, and whether Save is shown.
                                        lShown.Add(f.Label_Header.Text & "|" & f.TextBox_Help.Text.Replace(vbCr, "") & "|" & f.Button_Save.Visible)
                                        ' Until sEdit is set the dialog is only closed; after that
                                        ' the edit is typed and saved.
                                        If sEdit Is Nothing Then
                                            f.Button_Close.PerformClick()
                                        Else
                                            f.TextBox_Help.Text = sEdit
                                            f.Button_Save.PerformClick()
                                        End If
                                    End Sub)
                Dim m As Monitor = OpenMonitor(Of Monitor)(s)
                Click(m.Button_Help)                                ' help mode: its own record
                Assert.True(XC6000Session.Wait(Function() lShown.Count = 1, 5))
                ' In help mode a label click shows that label's record.
                ClickLabel(m.Label_Mass_Flow)
                Assert.True(XC6000Session.Wait(Function() lShown.Count = 2, 5))
                ' A non-admin sees the file's header line and no Save button.
                Assert.Equal("Help test - Version 1|Click any label.|False", lShown(0))
                Assert.Equal("Help test - Version 1|Mass flow of" & vbLf & "trains A and B.|False", lShown(1))
                Assert.True(m.Enabled)

                Gb_Help_Admin = True                                 ' password "Help" in Utilities
                ' The edit carries a CR LF line break.
                sEdit = "Flow of" & vbCrLf & "A and B."
                ClickLabel(m.Label_Mass_Flow)
                Assert.True(XC6000Session.Wait(Function() lShown.Count = 3, 5))
                sEdit = "Click a label."
                Click(m.Button_Help)                                ' leave help mode
                Click(m.Button_Help)                                ' and enter it again
                Assert.True(XC6000Session.Wait(Function() lShown.Count = 4, 5))
                ' An admin sees the record's key as the header, and a Save button.
                Assert.Equal("Monitor\Label_Mass_Flow_Click|Mass flow of" & vbLf & "trains A and B.|True", lShown(2))
                ' Saved records store the CR LF break as Chr(248) and end in a space; the header
                ' line is kept.
                Assert.Equal({"Help test - Version 1", "Monitor\Button_Help_Me_Click ~ Click a label. ", "Monitor\Label_Mass_Flow_Click ~ Flow of" & Chr(248) & "A and B. "}, File.ReadAllLines(Gs_Help_File))
                ' A file matching *_Backup_* is in the working folder after the saves.
                Assert.NotEmpty(Directory.GetFiles(".", "*_Backup_*"))
            Finally
                Gb_Help_Admin = False
                CloseScreens(s)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub MessageScreensShowTheirTexts()
        Using s As New XC6000Session(), a As New Answerer()
            Try
                Dim sMsg As String = ""
                ' Msg reads these two texts; the OK flag is set, and the dialog's action waits for
                ' Button_OK to show.
                Gs_Msg = "Saving the profile" : Gs_Msg2 = "Done - press OK" : Gb_Msg_OK_Flag = True
                a.OnDialog(Of Msg)(Sub(f)
                                       XC6000Session.Wait(Function() f.Button_OK.Visible, 2)
                                       sMsg = f.Label1.Text & "|" & f.Label2.Text
                                       f.Button_OK.PerformClick()
                                   End Sub)
                Dim fMsg As New Msg
                ' ShowDialog blocks until the Answerer's action presses OK.
                fMsg.ShowDialog(s.Main)
                Assert.Equal("Saving the profile|Done - press OK", sMsg)
                ' Gb_Msg_Closed is set when it closes, and the main form is enabled again.
                Assert.True(Gb_Msg_Closed)
                Assert.True(s.Main.Enabled)

                Gs_Msg_Screen_Text = "The clock is now set."
                a.OnDialog(Of Msg_Screen)(Sub(f)
                                              sMsg = f.Label_Msg.Text
                                              f.Button_Close.PerformClick()
                                          End Sub)
                Dim fScreen As New Msg_Screen
                fScreen.ShowDialog(s.Main)
                Assert.Equal("The clock is now set.", sMsg)
                Assert.True(s.Main.Enabled)

                Gs_Error_LastSender = "Sample2"
                ' ErrorScreen shows the message with Gs_Error_LastSender as its detail, modeless,
                ' so Shown can find it.
                ErrorScreen("Fuel F-Factor: must be a numeric number.")
                Dim fErr As Error_Screen = Shown(Of Error_Screen)()
                Assert.Equal("Fuel F-Factor: must be a numeric number.", fErr.Label_Message.Text)
                Assert.Equal("Sample2", fErr.Label_Detail.Text)
                fErr.Button_Close.PerformClick()
                ' Close disposes the error screen.
                Assert.True(fErr.IsDisposed)

                ' Shown when the link went quiet; fresh data closes it by itself.
                Dim fLost As New Lost_Connection
                ' Showing it raises the lost-link flag at once.
                fLost.Show()
                Assert.True(Gb_Lost_Comm_Active)
                ' With the console still sending, the screen closes within 5 seconds and lowers
                ' the flag.
                Assert.True(XC6000Session.Wait(Function() fLost.IsDisposed, 5))
                Assert.False(Gb_Lost_Comm_Active)
            Finally
                ' The message texts and flags are reset, together with Gb_NoReplied_CPU.
                Gs_Msg = "" : Gs_Msg2 = "" : Gb_Msg_OK_Flag = False : Gs_Error_LastSender = "" : Gb_NoReplied_CPU = False
                CloseScreens(s)
            End Try
        End Using
    End Sub

    ' ------------------------------------------------------------------ rules

    ''' <summary>Builds an "S" block: the given words set, all others 0, word 83 = 1 (live).</summary>
    Private Shared Function Block(ByVal words As Dictionary(Of Integer, Integer)) As String
        ' With an empty dictionary the data is 419 zero characters, one 1 and the dot: 419 × 48 +
        ' 49 + 46 = 20207, a checksum of 0207.
        Dim sData As String = ""
        For i As Integer = 0 To 83
            Dim v As Integer = 0
            If i = 83 Then v = 1
            ' A given word wins over the default, word 83 included.
            If words.ContainsKey(i) Then v = words(i)
            sData &= Format(v, "00000")
        Next
        sData &= "."
        ' The frame is >, the data, the sum of its character codes mod 10000 as four digits, then
        ' x<S.
        Return ">" & sData & Format(sData.Sum(Function(c) AscW(c)) Mod 10000, "0000") & "x<S"
    End Function

    <Fact>
    Public Sub PauseBitsOfWord73ShowAsTheirCauses()
        Using oService As New Service_XC6000, f As New Test_Paused
            Try
                ' The cases fix the bit meanings: 1 Manual, 2 Auto, 4 Modbus, 8 Alarm, 16 External
                ' and 32 power fail; 9 = 1 + 8 and 48 = 16 + 32 test two at once.
                For Each c In {New With {.Bits = 9, .Checks = "Manual,Alarm"},
                               New With {.Bits = 2, .Checks = "Auto"},
                               New With {.Bits = 4, .Checks = "Modbus"},
                               New With {.Bits = 48, .Checks = "External,PowerFail"},
                               New With {.Bits = 0, .Checks = ""}}
                    ' Each block is paused (word 27 = 2), with words 71 = 1 and 72 = 5, which come
                    ' out as a count-down of 10005.
                    oService.Process_Block(Block(New Dictionary(Of Integer, Integer) From {{27, 2}, {73, c.Bits}, {71, 1}, {72, 5}}))
                    Assert.Equal(c.Bits, Gi_Pause_Flags_)
                    Assert.Equal(10005, Gl_Auto_Pause_Count_Down)
                    ' Do_Pause_Flags is called directly to map the flags onto the checkboxes.
                    f.Do_Pause_Flags()
                    Dim l As New List(Of String)
                    If f.CheckBox_Manual_Pause.Checked Then l.Add("Manual")
                    If f.CheckBox_Auto_Pause.Checked Then l.Add("Auto")
                    If f.CheckBox_Modbus.Checked Then l.Add("Modbus")
                    If f.CheckBox_Alarm_Pause.Checked Then l.Add("Alarm")
                    If f.CheckBox_External_Pause_.Checked Then l.Add("External")
                    If f.CheckBox_Power_Fail.Checked Then l.Add("PowerFail")
                    Assert.Equal(c.Checks, String.Join(",", l))
                    ' Only the external signal resumes an external pause.
                    Assert.Equal((c.Bits And 16) = 0, f.Button_Close_Resume.Enabled)
                Next
                ' A pause word that is no byte stops its block; the next block is still taken.
                Gs_Inbound = Block(New Dictionary(Of Integer, Integer) From {{73, 300}}) & Block(New Dictionary(Of Integer, Integer))
                ' Gs_Inbound holds both frames back to back, the first with 300, over 255; two
                ' Process_Inbounds calls go through them, and the flags end at 0 from the all-zero
                ' block.
                oService.Process_Inbounds()
                oService.Process_Inbounds()
                Assert.Equal(0, Gi_Pause_Flags_)
            Finally
                ' The run state and the pause screen flag are put back for the tests that follow.
                Gi_Inbound(27) = 0
                Gb_Pause_Screen_Active = False
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AdjustAndMonitorBKeepTheirValueLimits()
        Dim bEnglish As Boolean = Gb_English_Unit
        Using a As New Answerer(), f As New Adjust, b As New Monitor_B
            Try
                ' Validation messages here are answered with OK.
                a.Reply = "OK"
                f.Timer_Adjust.Enabled = False                      ' Validate_Flow reads the estimate label
                ' Monitor_B's timer is off as well while its validators are called directly.
                b.Timer1.Enabled = False
                ' Temp checks the chosen radio button, fills its text box and returns
                ' Validate_Temp's verdict.
                Dim Temp = Function(sMode As String, sValue As String) As Boolean
                               f.RadioButton_Temp_Absolute.Checked = sMode = "abs"
                               f.RadioButton_Temp_Relative.Checked = sMode = "rel"
                               If sMode = "abs" Then f.TextBox_Temper_Absolute.Text = sValue Else f.TextBox_Temp_Relative.Text = sValue
                               Return f.Validate_Temp()
                           End Function
                ' Flow sets both the adjustment and the estimate label, since Validate_Flow reads
                ' both.
                Dim Flow = Function(sAdj As String, iEst As Integer) As Boolean
                               f.TextBox_Flow_Adj.Text = sAdj
                               f.Label_Est_Flow.Text = iEst & " ccm"
                               Return f.Validate_Flow()
                           End Function
                Gb_English_Unit = True
                ' In Fahrenheit, absolute accepts 100 to 999 inclusive and rejects an empty box.
                Assert.Equal({False, True, True, False, False}, {Temp("abs", "99"), Temp("abs", "100"), Temp("abs", "999"), Temp("abs", ""), Temp("abs", "1000")})
                ' Relative accepts -99 to 99.
                Assert.Equal({False, True, True, False}, {Temp("rel", "-100"), Temp("rel", "-99"), Temp("rel", "99"), Temp("rel", "100")})
                ' Adjustments from -998 to 999 pass with an estimate in range; estimates of 99 and
                ' 2000 fail even with a 0 adjustment, while 1999 passes.
                Assert.Equal({False, True, True, False, False, False}, {Flow("-999", 500), Flow("-998", 500), Flow("999", 1999), Flow("1000", 1500), Flow("0", 99), Flow("0", 2000)})
                b.TextBox_Temper_Absol.Text = "99" : Assert.False(b.Validate_Temp())
                b.TextBox_Temper_Absol.Text = "999" : Assert.True(b.Validate_Temp())
                ' Monitor_B takes an absolute flow of 200 to 2000 and rejects text that is not a
                ' number.
                For Each c In {New With {.Flow = "199", .Ok = False}, New With {.Flow = "200", .Ok = True},
                               New With {.Flow = "2000", .Ok = True}, New With {.Flow = "2001", .Ok = False}, New With {.Flow = "x", .Ok = False}}
                    b.TextBox_Adj_Flow.Text = c.Flow
                    Assert.Equal(c.Ok, b.Validate_Flow())
                Next
                Gb_English_Unit = False
                ' In Celsius the absolute limits are 37 to 536 and the relative ones -50 to 50.
                Assert.Equal({False, True, True, False}, {Temp("abs", "36"), Temp("abs", "37"), Temp("abs", "536"), Temp("abs", "537")})
                Assert.Equal({False, True, True, False}, {Temp("rel", "-51"), Temp("rel", "-50"), Temp("rel", "50"), Temp("rel", "51")})
                ' Monitor_B keeps the same 37 to 536 Celsius range.
                b.TextBox_Temper_Absol.Text = "537" : Assert.False(b.Validate_Temp())
                b.TextBox_Temper_Absol.Text = "37" : Assert.True(b.Validate_Temp())
                Assert.Contains("The Set temperature must be 37-536°C", a.Texts)
                Assert.Contains("Flow Adjust must be 200 to 2000", a.Texts)
            Finally
                ' The unit setting is restored for later tests.
                Gb_English_Unit = bEnglish
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TimeRemainingTextFromWords28And29()
        Dim iOld(2) As Integer
        ' Words 27 to 29 are saved here and copied back in Finally.
        Array.Copy(Gi_Inbound, 27, iOld, 0, 3)
        Using m As New Monitor, b As New Monitor_B
            Try
                ' All update timers are off, so the labels change only through the handler calls
                ' below.
                m.Timer_Updates.Enabled = False : m.Timer_Graph_Update.Enabled = False : b.Timer1.Enabled = False
                Gs_Verify_Cartridges = 1                            ' state 4 here is no new test end
                Gi_Skip_Pause_Form_Delay = 100
                ' Invokes a non-public tick handler by name through reflection, with a Nothing
                ' sender.
                Dim Tick = Sub(f As Form, sName As String) f.GetType().GetMethod(sName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
                ' Word 28 is hours and word 29 seconds into the hour: 26 h and 314 s give 1 d 02 h
                ' and 5 × 60 + 14, so 05 m 14 s; state 3 with nothing left shows nothing, while
                ' state 4 shows zeros. The expected texts also pin the spacing, two spaces before
                ' the seconds when the minutes are 00 and three otherwise.
                For Each c In {New With {.State = 3, .Hours = 0, .Secs = 0, .Text = "", .Short = ""},
                               New With {.State = 4, .Hours = 0, .Secs = 0, .Text = "00 h   00 m  00 s", .Short = "0d  0h  00m  00s"},
                               New With {.State = 3, .Hours = 26, .Secs = 314, .Text = "1 d   02 h   05 m   14 s", .Short = "1d  2h  5m  14s"},
                               New With {.State = 2, .Hours = 1, .Secs = 59, .Text = "01 h   00 m  59 s", .Short = "0d  1h  00m  59s"},
                               New With {.State = 3, .Hours = 12, .Secs = 600, .Text = "12 h   10 m   00 s", .Short = "0d  12h  10m  00s"}}
                    Gi_Inbound(27) = c.State : Gi_Inbound(28) = c.Hours : Gi_Inbound(29) = c.Secs
                    Tick(m, "Timer_Updates_Tick")
                    Assert.Equal(c.Text, m.Label_Time_Remain.Text)
                    Tick(b, "Timer1_Tick")
                    Assert.Equal(c.Text, b.Label_Time_Remain.Text)
                    ' TimeRemained2 gives the short form, which always shows the days.
                    Assert.Equal(c.Short, b.TimeRemained2())
                Next
            Finally
                Array.Copy(iOld, 0, Gi_Inbound, 27, 3)
                Gs_Verify_Cartridges = 0
                Gi_Skip_Pause_Form_Delay = 0
            End Try
        End Using
    End Sub
End Class
