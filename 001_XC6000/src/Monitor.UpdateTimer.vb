' Refreshes the monitor form on each tick of Timer_Updates. It turns the shared readings (the
' Gi_Inbound array, the Gd_U_* and Gi_U_* values, alarm flags and Gs_Profile entries) into label
' text, colours, visibility and trackbar positions. Each tick bails out during an upload, then
' sets the next interval and handles a pending run/pause request. It advances the blink cycle and
' connection watchdog and calls Parse_Alarm_Bits and Parse_Alarm_Bits_H before any alarm flag is
' read. The status in Gi_Inbound(27) picks the status text and button states: 0 idle, 1 baseline,
' 2 paused, 3 running, 4 completed, as the texts set for each show. Form-level fields here carry
' the blink phase, watchdog countdown and run-button lockout from one tick to the next.
#Region "Imported Namespaces"

Imports System.IO.Ports
Imports System.Threading
Imports System.ServiceProcess
Imports System.Math

#End Region

Partial Public Class Monitor
    Inherits System.Windows.Forms.Form

#Region "Local Variables, Constants, Enumerations, Declarations"

    'Timer Variables / Handles
    Dim iDisconnect_Delay As Int32
    ''' <summary>
    ''' Blink phase shared by every flashing alarm display: alarm colours appear only while this is
    ''' True, so toggling it each cycle makes them flash.
    ''' </summary>
    Dim b_Alarm_Blinker_Enabled As Boolean
    ''' <summary>
    ''' Tick counter for the blink cycle. Traced from 0, the phase goes False at count 3 and True at
    ''' count 5, which resets it to 0, so alarms show for three ticks out of every five.
    ''' </summary>
    Dim iBlinker As Integer
    ''' <summary>
    ''' Label_Time text seen on the previous tick. The watchdog compares it with the current text to
    ''' tell whether the incoming clock is still advancing.
    ''' </summary>
    Dim Old_Time_String As String
    ''' <summary>
    ''' Counted down once per tick, so the lockout length in seconds depends on the 200 or 500 ms
    ''' interval chosen each tick. Button_Run is re-enabled only once it reaches 0.
    ''' </summary>
    Dim iRunButtonDelay As Int32 'After RUN or PAUSE Disable Control BUTTON for a few seconds to avoid multiple Error Alerts by Client Pacing button
    ''' <summary>
    ''' Recomputed on every tick from Gs_Profile(93) and the lowest bit of Gi_Ext_Digi_Inputs. The
    ''' paused state reads it to decide whether Resume may be clicked.
    ''' </summary>
    Dim b_Ext_Paused As Boolean
    ''' <summary>
    ''' Only read in this tick. While False, the mass-flow labels keep the back colour left by the
    ''' last alarm blink instead of returning to the channel colours.
    ''' </summary>
    Dim b_Over_A, b_Over_B As Boolean 'Mass Flow Over 3 Boolean
    ''' <summary>
    ''' Rebuilt from empty on each tick before being copied into Label_Time_Remain.
    ''' </summary>
    Dim sTimeRemain As String
    Dim myPen As Pen
    Dim b_OneTime As Boolean = True
    ''' <summary>
    ''' Normal colours for channel A and B labels, restored whenever their alarm is off or the blink
    ''' phase is off.
    ''' </summary>
    Dim Color_A As Color = Color.Indigo
    Dim Color_B As Color = Color.RoyalBlue
    Dim Color_back_A As Color = Color.LavenderBlush
    Dim Color_back_B As Color = Color.AliceBlue

#End Region

#Region "Event Procedures"

    ''' <summary>
    ''' Runs on the UI thread, so every control here can be touched directly. Later blocks in the
    ''' method can overwrite text or enabled states set by earlier ones in the same tick.
    ''' </summary>
    Private Sub Timer_Updates_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Updates.Tick

        ' While an upload is flagged, only the busy box is shown and the tick ends here. Blink,
        ' watchdog, lockout and clock counters all freeze until the upload ends.
        If Gi_Busy_Uploading = 0 Then
            TextBox_Busy.Visible = False
        Else
            TextBox_Busy.Visible = True
            Exit Sub
        End If

        Dim s As String

        ' Idle (0) and completed (4) poll every 500 ms, other states every 200 ms. The blink and
        ' watchdog count ticks, so their real periods change with this.
        If Gi_Inbound(27) = 0 Or Gi_Inbound(27) = 4 Then
            Timer_Updates.Interval = 500
        Else
            Timer_Updates.Interval = 200
        End If

        ' The request flag is cleared before the handler runs, so each request is processed once.
        If Gb_Process_Button_Run_Pause = True Then
            Gb_Process_Button_Run_Pause = False
            Process_Button_Run_Pause()
        End If

        'If this test was a "Quick Testing" run (Pressing "Run" Too Soon and aborting the run)
        'then sModified_Date_Time is not valid. We will not save "run info" until "RUNNING"

        If Gdt_Start_DT = Nothing Then Get_Test_Start_Date_Time()

        ' Advance the blink cycle: counts 3 and 4 are the off phase; at 5 the phase turns on and
        ' the count restarts.
        iBlinker = iBlinker + 1
        If iBlinker = 3 Then b_Alarm_Blinker_Enabled = False
        If iBlinker = 5 Then
            b_Alarm_Blinker_Enabled = True
            iBlinker = 0
        End If

        ' Label_Time is rewritten near the end of each tick from the clock fields, so unchanged
        ' text means no new clock data. A change reloads the countdown to DISCONNECT_DELAY;
        ' otherwise it counts down and stops at 0.
        If Old_Time_String = Label_Time.Text Then
            If iDisconnect_Delay > 0 Then iDisconnect_Delay = iDisconnect_Delay - 1
        Else
            Old_Time_String = Label_Time.Text
            iDisconnect_Delay = DISCONNECT_DELAY
        End If

        ' The disconnect picture appears only after the countdown has run out, and it blinks in
        ' step with the alarms.
        If iDisconnect_Delay = 0 And b_Alarm_Blinker_Enabled = True Then
            PictureBox_Connection.Visible = True
        Else
            PictureBox_Connection.Visible = False
        End If

        ' Called before any alarm flag is tested, so the colours below reflect whatever these
        ' leave in the shared flags this tick.
        Parse_Alarm_Bits()
        Parse_Alarm_Bits_H()

        'Tried to roll these IF statements together, but three cases:
        '   No Alarm-->Transparent, 
        '   Alarm and Cannot Clear--> Yellow
        '   Alarm and Can Clear--> Red

        'Pneumatic & Flow Alarms
        If Gb_Al_Vac_A = True And b_Alarm_Blinker_Enabled = True Then
            ' Alarm shows white on red only in the blink-on phase. In the off phase the normal
            ' colours return, which produces the flashing.
            Label_Vac_A.BackColor = Color.Red
            Label_Vac_A.ForeColor = Color.White
        Else
            Label_Vac_A.BackColor = Color_back_A
            Label_Vac_A.ForeColor = Color_A
        End If

        If Gb_Al_Vac_B = True And b_Alarm_Blinker_Enabled = True Then
            Label_Vac_B.BackColor = Color.Red
            Label_Vac_B.ForeColor = Color.White
        Else
            Label_Vac_B.BackColor = Color_back_B
            Label_Vac_B.ForeColor = Color_B
        End If

        If Gb_Al_Flow_A = True And b_Alarm_Blinker_Enabled = True Then
            Label_MassFlow_A.BackColor = Color.Red
            Label_MassFlow_A.ForeColor = Color.White
        Else
            ' Unlike the vacuum labels, normal colours come back only when b_Over_A is True.
            If b_Over_A = True Then
                Label_MassFlow_A.BackColor = Color_back_A
                Label_MassFlow_A.ForeColor = Color_A
            End If
        End If

        If Gb_Al_Flow_B = True And b_Alarm_Blinker_Enabled = True Then
            Label_MassFlow_B.BackColor = Color.Red
            Label_MassFlow_B.ForeColor = Color.White
        Else
            If b_Over_B = True Then
                Label_MassFlow_B.BackColor = Color_back_B
                Label_MassFlow_B.ForeColor = Color_B
            End If
        End If

        If (Gb_Al_Flow_B = True Or Gb_Al_Flow_A = True) And b_Alarm_Blinker_Enabled = True Then
            ' Either flow alarm makes this label flash yellow.
            Label_Maintain.BackColor = Color.Yellow
        Else
            Label_Maintain.BackColor = Color.Transparent
        End If


        'Temperature Controller Alarms
        If Gb_Al_TC_Trap = True And b_Alarm_Blinker_Enabled = True Then
            ' Temperature controller labels share a dark green on honeydew normal scheme.
            Label_TC_Trap.BackColor = Color.Red
            Label_TC_Trap.ForeColor = Color.White
        Else
            Label_TC_Trap.BackColor = Color.Honeydew
            Label_TC_Trap.ForeColor = Color.DarkGreen
        End If

        If Gb_Al_TC_Probe = True And b_Alarm_Blinker_Enabled = True Then
            Label_TC_Probe.BackColor = Color.Red
            Label_TC_Probe.ForeColor = Color.White
        Else
            Label_TC_Probe.BackColor = Color.Honeydew
            Label_TC_Probe.ForeColor = Color.DarkGreen
        End If

        If Gb_Al_TC_Chiller = True And b_Alarm_Blinker_Enabled = True Then
            Label_TC_Chiller.BackColor = Color.Red
            Label_TC_Chiller.ForeColor = Color.White
        Else
            Label_TC_Chiller.BackColor = Color.Honeydew
            Label_TC_Chiller.ForeColor = Color.DarkGreen
        End If

        If Gb_Al_TC_Aux = True And b_Alarm_Blinker_Enabled = True Then
            Label_TC_Aux.BackColor = Color.Red
            Label_TC_Aux.ForeColor = Color.White
        Else
            Label_TC_Aux.BackColor = Color.Honeydew
            Label_TC_Aux.ForeColor = Color.DarkGreen
        End If

        If Gb_Al_Ret_Pwr = True And b_Alarm_Blinker_Enabled = True Then
            TextBox_Pwr.Visible = True
        Else
            TextBox_Pwr.Visible = False
        End If

        If Gb_Al_Flow_mA = True Then
            ' Current-failure indicators follow their flags directly and do not blink.
            TextBox_Flow_Cur_Fail_Flow.Visible = True
        Else
            TextBox_Flow_Cur_Fail_Flow.Visible = False
        End If

        'Stack Flow Alarm- change the LABEL Color instead of textbox since flow is so important
        'we want something a little more subtle than a CATASTROPHIC ERROR MESSAGE
        If Gb_Al_Flow_mA = True Then
            Label_StackFlow.ForeColor = Color.Red
        Else
            Label_StackFlow.ForeColor = Color.Brown
        End If


        If Gb_Al_MAC_mA = True Then
            TextBox_Flow_Cur_Fail_Mac.Visible = True
        Else
            TextBox_Flow_Cur_Fail_Mac.Visible = False
        End If

        If Gb_Al_MAC_mA = True Then
            Label_Moisture.ForeColor = Color.Red
        Else
            Label_Moisture.ForeColor = Color.Brown
        End If

        'Modbus Alarms
        If Gb_AL_Modbus_Inactiv = True And b_Alarm_Blinker_Enabled = True Then
            TextBox_AL_Modbus.Visible = True
        Else
            TextBox_AL_Modbus.Visible = False
        End If

        If Gb_AL_Modbus_Flow = True And b_Alarm_Blinker_Enabled = True Then
            ' A Modbus flow alarm also turns the Modbus caption red. The off phase returns that
            ' caption to black.
            Label_Ext_Flow.BackColor = Color.Red
            Label_Ext_Flow.ForeColor = Color.White
            If Gb_AL_Modbus_Flow = True Then
                Label_Ext_Modbus.ForeColor = Color.Red
            End If
        Else
            Label_Ext_Flow.BackColor = Color.SeaShell
            Label_Ext_Flow.ForeColor = Color.Brown
            Label_Ext_Modbus.ForeColor = Color.Black
        End If

        If Gb_AL_Current_MAC = True And b_Alarm_Blinker_Enabled = True Then
            ' The MAC alarm flashes both the value label and its Modbus caption, whose normal
            ' colour is brown.
            Label_Ext_Mac.BackColor = Color.Red
            Label_Ext_Mac.ForeColor = Color.White
            Label_Ext_Modbus_MAC.ForeColor = Color.Red
        Else
            Label_Ext_Mac.BackColor = Color.SeaShell
            Label_Ext_Mac.ForeColor = Color.Brown
            Label_Ext_Modbus_MAC.ForeColor = Color.Brown
        End If

        ' The run-button lockout counts down on every tick, whatever the status.
        If iRunButtonDelay > 0 Then iRunButtonDelay = iRunButtonDelay - 1

        ' Static locals keep their values across ticks. hh wraps 0 to 99, hm 0 to 999 and ho 1 to
        ' DISCONNECT_DELAY. hq stops at 10, and hs paces the RUNNING dots.
        Static hh As Int32 = 0 'Increment every time to use in hundreths column of clock
        Static hm As Int32 = 0 'Increment every TENTH of SECOND
        Static ho As Int32 = 0 'Increment every HALF of SECOND
        Static hq As Int32 = 0 'Increment every SECOND
        Static hs As Int32 = 0 'Incircmet kill Baseline after 50
        Dim s2, s_U_Min, s_U_Sec As String
        Static si As String

        ' hs keeps growing in every state; only the running block resets it, after it passes 20.
        hs = hs + 1

        If hq < 10 Then hq = hq + 1

        s2 = Strings.Right(Now, 5)
        s2 = Strings.Left(s2, 2)

        hh = hh + 1
        If hh > 99 Then hh = 0

        hm = hm + 1
        If hm > 999 Then hm = 0


        Dim s3 As String
        s3 = hh

        ho = ho + 1
        If ho > DISCONNECT_DELAY Then ho = 1

        ' Gi_Inbound(28) is treated as hours and Gi_Inbound(29) as seconds. Traced: 26 and 314
        ' give "1 d   02 h   05 m   14 s". The text stays empty when both are 0 unless the status
        ' is 4.
        sTimeRemain = ""

        'If Gi_Inbound(28) = Time_Left say remaining "0 hrs   05 min   14 sec"
        If Gi_Inbound(28) = 0 And Gi_Inbound(29) = 0 And Gi_Inbound(27) <> 4 Then
            'Leave sTimeRemain empty
        Else

            ' Days appear only from 24 hours up, as the whole part of hours/24. Hours show the
            ' remainder, padded to two digits.
            If Gi_Inbound(28) > 23 Then
                sTimeRemain = Int(Gi_Inbound(28) / 24) & " d   "
            End If

            s_U_Min = Int(Gi_Inbound(28) Mod 24)

            If Len(s_U_Min) > 1 Then
                sTimeRemain = sTimeRemain & s_U_Min & " h   "
            Else
                sTimeRemain = sTimeRemain & "0" & s_U_Min & " h   "
            End If

            If Gi_Inbound(29) > 59 Then

                ' Whole minutes come from the seconds count divided by 60. Values of 100 or more
                ' show three digits, since padding only fills a single digit.
                s_U_Min = Int(Gi_Inbound(29) / 60)

                If Len(s_U_Min) > 1 Then
                    sTimeRemain = sTimeRemain & s_U_Min & " m   "
                Else
                    sTimeRemain = sTimeRemain & "0" & s_U_Min & " m   "
                End If
            Else
                ' Under 60 seconds the minutes field is a fixed "00", followed by two spaces
                ' rather than three.
                sTimeRemain = sTimeRemain & "00 m  "
            End If
            ' Seconds are the remainder after whole minutes, padded to two digits.
            s_U_Sec = Int(Gi_Inbound(29) Mod 60)
            If Len(s_U_Sec) = 1 Then s_U_Sec = "0" & s_U_Sec
            sTimeRemain = sTimeRemain & s_U_Sec & " s"
        End If

        Label_Time_Remain.Text = sTimeRemain


        ' Any status above 1 re-enables Run once the lockout has expired. The paused block below
        ' can still disable it again in the same tick.
        If Gi_Inbound(27) > 1 Then

            If iRunButtonDelay = 0 Then Button_Run.Enabled = True

        End If


        ' Gas counters are the quad value times the matching gamma factor, with three decimals.
        Label_Gas_Counter_A.Text = Format4Three(Gd_U_Quad_A * Gd_DGM_A_Gamma)
        Label_Gas_Counter_b.Text = Format4Three(Gd_U_Quad_B * Gd_DGM_B_Gamma)


        Dim ra As Single
        ra = CSng(Gd_U_Baro)

        If Not Gb_English_Unit Then
            ' In metric, barometer shows the Conv_in2cm result times 10, rounded half up to a
            ' whole number.
            ra = Conv_in2cm(ra) * 10
            Label_Baro.Text = Int(ra + 0.5)
        Else
            Label_Baro.Text = Format4Two(ra)
        End If
        Dim i_Conv_Temp As Int32

        Try
            ' Rounds to the nearest whole unit by adding 0.5 before Int. Any exception leaves 0.
            i_Conv_Temp = Int(Gd_U_Vac_A + 0.5)
        Catch ex As Exception
            i_Conv_Temp = 0
        End Try


        ' Metric conversion is applied to the already rounded value.
        If Gb_English_Unit = False Then i_Conv_Temp = Conv_in2cm(i_Conv_Temp)

        ' Clamped into 0..Maximum because setting TrackBar.Value outside its range throws. Int
        ' floors negatives, so a reading of -0.7 becomes -1 before this clamp.
        If i_Conv_Temp < 0 Then i_Conv_Temp = 0
        If i_Conv_Temp > TrackBar_A.Maximum Then i_Conv_Temp = TrackBar_A.Maximum
        TrackBar_A.Value = i_Conv_Temp


        Try
            i_Conv_Temp = Int(Gd_U_Vac_B + 0.5)
        Catch ex As Exception
            i_Conv_Temp = 0
        End Try

        ' Same rounding, conversion and clamping as channel A, against TrackBar_B's own Maximum.
        If Gb_English_Unit = False Then i_Conv_Temp = Conv_in2cm(i_Conv_Temp)

        If i_Conv_Temp < 0 Then i_Conv_Temp = 0
        If i_Conv_Temp > TrackBar_B.Maximum Then i_Conv_Temp = TrackBar_B.Maximum
        TrackBar_B.Value = i_Conv_Temp


        ' Vacuum readings and their maxima use two decimals, with every value converted in metric.
        If Gb_English_Unit = True Then
            Label_Vac_A.Text = Format4Two(Gd_U_Vac_A)
            Label_Vac_B.Text = Format4Two(Gd_U_Vac_B)
            Label_Vac_MAX_A.Text = Format4Two(Gd_U_Vac_MAX_A)
            Label_Vac_MAX_B.Text = Format4Two(Gd_U_Vac_MAX_B)
        Else
            Label_Vac_A.Text = Format4Two(Conv_in2cm(Gd_U_Vac_A))
            Label_Vac_B.Text = Format4Two(Conv_in2cm(Gd_U_Vac_B))
            Label_Vac_MAX_A.Text = Format4Two(Conv_in2cm(Gd_U_Vac_MAX_A))
            Label_Vac_MAX_B.Text = Format4Two(Conv_in2cm(Gd_U_Vac_MAX_B))
        End If

        'ALWAYS ZERO IF UNDER SPEC.: 50 slpm: DGM GREATEST (no matter ENGLISH or METRIC)
        If Gi_U_Mass_A > 50 Then
            ' Mass flow readings of 50 or less display as 0 in either unit system.
            Label_MassFlow_A.Text = Gi_U_Mass_A
        Else
            Label_MassFlow_A.Text = 0
        End If

        If Gi_U_Mass_B > 50 Then
            Label_MassFlow_B.Text = Gi_U_Mass_B
        Else
            Label_MassFlow_B.Text = 0
        End If

        ' The target shown here is parsed back as a number below to compute the delta.
        Label_Target.Text = Gi_Initial_Flow_Rate_


        'Cancelled Por: If Por > 100 then shown as 100%:  ("12.1" instead of "120.0")
        If 10 * (Gi_Inbound(25) / 25.5) / 4 > 100 Then
            ' Raw values go through 10 * (x / 25.5) / 4, so 255 gives 25.0 and 102 gives 10.0. The
            ' display is capped at "100.0".
            Label_Por_A.Text = "100.0"
        Else
            Label_Por_A.Text = Format4One(10 * (Gi_Inbound(25) / 25.5) / 4)
        End If

        If 10 * (Gi_Inbound(26) / 25.5) / 4 > 100 Then
            Label_Por_B.Text = "100.0"
        Else
            Label_Por_B.Text = Format4One(10 * (Gi_Inbound(26) / 25.5) / 4)
        End If

        If Gi_Inbound(27) = 0 Then
            ' In the idle state, monitor-only mode shows the heater panel and a dash for remaining
            ' time. Otherwise it sets up Run.
            If Gb_Monitor_View_ONLY Then
                Label_Stat.Text = "Monitoring ONLY"
                Label_Time_Remain.Text = "-"

                Panel_Heater_Control.Visible = True
                Label_Heater_Control.Visible = True
            Else
                Label_Stat.Text = "Click RUN below to start...."
                Label_Time_Rem.Text = "Time Remaining"
                Button_Run.Text = "Run"
                If iRunButtonDelay = 0 Then Button_Run.Enabled = True
            End If
        End If

        'Check Auto/Manual Mode- If NOT External Control then check internal RELAY
        'Only check Relay when PAUSED..eliminate open/close twitches
        'Relay Auto Pause MUST be HELD open: so, for AUTO PAUSE you need to pay
        'External control box a high amperage current to hold the relay open.

        If Gs_Profile(93) = "0" Then
            ' Profile entry 93 picks the pause logic. "0" never pauses; "1" pauses when
            ' Gi_Ext_Digi_Inputs is even; any other value pauses when it is odd. 2 * Int(x / 2)
            ' equals x only for even x, so 6 gives 6 but 7 gives 6.
            b_Ext_Paused = False

        ElseIf Gs_Profile(93) = "1" Then
            'NORMALLY OPEN
            If Gi_Ext_Digi_Inputs = 2 * Int(Gi_Ext_Digi_Inputs / 2) Then
                b_Ext_Paused = True
            Else
                b_Ext_Paused = False
            End If
        Else
            'NORMALLY CLOSED
            If Gi_Ext_Digi_Inputs = 2 * Int(Gi_Ext_Digi_Inputs / 2) Then
                b_Ext_Paused = False
            Else
                b_Ext_Paused = True
            End If

        End If

        If Gi_Inbound(27) = 2 Then
            ' Paused state: an external pause disables Resume regardless of the lockout, while a
            ' manual pause lets it re-enable once the lockout ends.
            Button_Why_Paused.Visible = True
            If b_Ext_Paused Then
                Label_Stat.Text = ">> EXTERNAL CONTROL PAUSED <<"
                Label_Time_Rem.Text = "Waiting for External Signal to continue"
                Button_Run.Text = "Resume"
                Button_Run.Enabled = False
            Else
                Label_Stat.Text = ">> PAUSED <<"
                Label_Time_Rem.Text = "Click RUN below to resume...."
                Button_Run.Text = "Resume"
                If iRunButtonDelay = 0 Then Button_Run.Enabled = True
            End If
        Else
            Button_Why_Paused.Visible = False
        End If

        If Gi_Inbound(27) = 3 Then
            ' Running state: dots are added at hs 3, 6, 9, 12, 15 and 18, so RUNNING grows to six
            ' dots. Past 20 the counter and the dots start over.
            Set_Color(1)
            If hs = 3 Or hs = 6 Or hs = 9 Or hs = 12 Or hs = 15 Or hs = 18 Then
                si = si & "."
            End If
            Label_Stat.Text = "RUNNING" & si
            If hs > 20 Then
                hs = 0
                si = ""
            End If
            Button_Run.Text = "Pause"
            If iRunButtonDelay = 0 Then Button_Run.Enabled = True
            Label_Time_Rem.Text = "Time Remaining"
        End If

        If Gi_Inbound(27) = 4 Then
            ' The flag is set before ShowDialog. The modal loop keeps dispatching timer ticks,
            ' which re-enter this method, and the flag stops them from opening a second dialog.
            ' The form is disabled until the dialog is dismissed.
            If Gs_Verify_Cartridges <> 1 Then
                Gs_Verify_Cartridges = 1
                Dim VERIFY As New Verify_Cartridges
                VERIFY.StartPosition = FormStartPosition.CenterScreen
                Me.Enabled = False
                VERIFY.ShowDialog()
                VERIFY.Focus()
                VERIFY.Dispose()
                Me.Enabled = True
            End If
            If Gs_Verify_Cartridges = 1 Then
                ' Completed state: End Run is disabled and the end button is shown. Run becomes a
                ' green Post-Leak Test button, subject to the lockout.
                Label_Stat.Text = ">>> Test Completed <<<"
                Label_Time_Rem.Text = ""
                Button_End_Run.Enabled = False
                Button_end.Enabled = True
                Button_end.Visible = True
                Gb_LeakTestScreen_Mode_Preleakcheck = False
                Button_Run.Text = "Post-Leak Test"
                Button_Run.ForeColor = Color.White
                Button_Run.BackColor = Color.Green
                If iRunButtonDelay = 0 Then Button_Run.Enabled = True
                Label_Auto_Pause.Visible = False
                Label_Alarm_Delay.Visible = False
            End If

        End If

        If Gi_Inbound(27) = 1 Then
            ' Baseline state: derived values show "-?-" and End Run becomes a red Abort Test.
            ' Stack flow copies the external flow text only when Gi_Stack_Vel is positive.
            Set_Color(0)
            Label_Stat.Text = "Establishing Baseline ( - " & Gi_Baseline & " sec )"
            Label_Per.Text = "-?-"
            Label_Delta.Text = "-?-"
            Label_Base_Line.Text = "-?-"
            If Gi_Stack_Vel > 0 Then Label_Stack_Flow.Text = Label_Ext_Flow.Text
            Button_End_Run.Text = "Abort Test"
            Button_End_Run.ForeColor = Color.Red
            Button_End_Run.Enabled = True
        Else
            ' Outside the baseline state, derived values are computed only once Gi_Baseline is
            ' nonzero, which also avoids dividing by zero below.
            Button_End_Run.Text = "End Test"
            Button_End_Run.ForeColor = Color.DarkGreen

            If Gi_Baseline <> 0 Then
                ' An internal flow source shows the baseline as is. Otherwise the baseline is
                ' divided by 10 with one decimal when the input translation entry is below 1000.
                If Gs_Profile(71) = "Internal" Then
                    Label_Base_Line.Text = CDbl(Gi_Baseline)
                Else
                    If Gs_Profile(PRO_FLOW_INPUT_HI_TRANSL) < 1000 Then
                        Label_Base_Line.Text = Format4One(Gi_Baseline / 10)
                    Else
                        Label_Base_Line.Text = CDbl(Gi_Baseline)
                    End If
                End If


                'Only updating stack velocity
                Label_Stack_Flow.Text = Label_Ext_Flow.Text
                'Dont allow change in stack velocity at +/- 200 cm sec
                If Abs(Gi_Stack_Vel_Old - Gi_Stack_Vel) < 200 Then
                    ra = CSng(100 * (Gi_Stack_Vel / Gi_Baseline) - 100)
                    If ra > 0 Then
                        Label_Per.Text = "+" & Format4One(ra)
                    Else
                        Label_Per.Text = Format4One(ra)
                    End If
                Else
                    Gi_Stack_Vel_Old = Gi_Stack_Vel
                End If


                Try
                    Dim rj As Decimal
                    ' Delta is the moving target minus the target text set earlier this tick,
                    ' rounded half up. For example, -2.3 gives Int(-1.8) = -2. A text that fails
                    ' to convert shows "-?-".
                    rj = Gi_Moving_Target_Mass_Flow - CType(Label_Target.Text, Double)
                    If rj > 0 Then
                        Label_Delta.Text = "+" & Int([Decimal].ToDouble(rj) + 0.5)
                    Else
                        Label_Delta.Text = Int([Decimal].ToDouble(rj) + 0.5)
                    End If
                Catch ex As Exception
                    Label_Delta.Text = "-?-"
                End Try
            End If
        End If

        'Change Temperature Controller Unit and Value Displayed
        If Gd_U_TP_Gas_A = 0 Then
            ' A zero temperature reading shows "n/a". Readings are treated as °F and, in metric,
            ' are passed through Conv_F2C before rounding. The same pattern repeats for every
            ' sensor below.
            Label_TC_Gas_A.Text = "n/a"
        Else
            If Gb_English_Unit = True Then
                Label_TC_Gas_A.Text = Int(Gd_U_TP_Gas_A + 0.5) & "°F"
            Else
                Label_TC_Gas_A.Text = Int(Conv_F2C(CType(Gd_U_TP_Gas_A, Single)) + 0.5) & "°C"
            End If
        End If


        If Gd_U_TP_Gas_B = 0 Then
            Label_TC_Gas_B.Text = "n/a"
        Else
            If Gb_English_Unit = True Then
                Label_TC_Gas_B.Text = Int(Gd_U_TP_Gas_B + 0.5) & "°F"
            Else
                Label_TC_Gas_B.Text = Int(Conv_F2C(CType(Gd_U_TP_Gas_B, Single)) + 0.5) & "°C"
            End If
        End If

        If Gd_U_TP_Probe = 0 Then
            Label_TC_Probe.Text = "n/a"
        Else
            If Gb_English_Unit = True Then
                Label_TC_Probe.Text = Int(Gd_U_TP_Probe + 0.5) & "°F"
            Else
                Label_TC_Probe.Text = Int(Conv_F2C(CType(Gd_U_TP_Probe, Single)) + 0.5) & "°C"
            End If
        End If

        If Gd_U_TP_Trap = 0 Then
            Label_TC_Trap.Text = "n/a"
        Else
            If Gb_English_Unit = True Then
                Label_TC_Trap.Text = Int(Gd_U_TP_Trap + 0.5) & "°F"
            Else
                Label_TC_Trap.Text = Int(Conv_F2C(CType(Gd_U_TP_Trap, Single)) + 0.5) & "°C"
            End If
        End If


        If Gd_U_TP_Aux = 0 Then
            Label_TC_Aux.Text = "n/a"
        Else
            If Gb_English_Unit = True Then
                Label_TC_Aux.Text = Int(Gd_U_TP_Aux + 0.5) & "°F"
            Else
                Label_TC_Aux.Text = Int(Conv_F2C(CType(Gd_U_TP_Aux, Single)) + 0.5) & "°C"
            End If
        End If


        If Gd_U_TP_Internal = 0 Then
            Label_TC_Internal.Text = "n/a"
        Else
            If Gb_English_Unit = True Then
                Label_TC_Internal.Text = Int(Gd_U_TP_Internal + 0.5) & "°F"
            Else
                Label_TC_Internal.Text = Int(Conv_F2C(CType(Gd_U_TP_Internal, Single)) + 0.5) & "°C"
            End If
        End If


        If Gd_U_TP_Chiller = 0 Then
            Label_TC_Chiller.Text = "n/a"
        Else
            If Gb_English_Unit = True Then
                Label_TC_Chiller.Text = Int(Gd_U_TP_Chiller + 0.5) & "°F"
            Else
                Label_TC_Chiller.Text = Int(Conv_F2C(CType(Gd_U_TP_Chiller, Single)) + 0.5) & "°C"
            End If
        End If

        If Gd_U_TP_Stack = 0 Then
            Label_TC_Stack.Text = "n/a"
        Else
            If Gb_English_Unit = True Then
                Label_TC_Stack.Text = Int(Gd_U_TP_Stack + 0.5) & "°F"
            Else
                Label_TC_Stack.Text = Int(Conv_F2C(CType(Gd_U_TP_Stack, Single)) + 0.5) & "°C"
            End If
        End If
        ' DP is the raw delta pressure over 10 and drives the over-range check and the trackbar,
        ' while the label shows the raw value over 100. Raw 612 gives DP 61.2, label "!6.12" and
        ' trackbar 50.
        Dim DP As Double = Gd_U_Delta_P / 10


        If Gb_English_Unit = True Then
            ' A "!" prefix marks values outside 0..50. The over-range label appears only for an
            ' internal flow source.
            If DP > 50 Or DP < 0 Then
                Label_DeltaP_10.Text = "!" & Format4Two(CStr(Gd_U_Delta_P / 100)) 'cm
            Else
                Label_DeltaP_10.Text = Format4Two(Gd_U_Delta_P / 100) 'cm
            End If

            If DP > 50 And Gs_Profile(71) = "Internal" Then
                Label_Delta_P_Over.Visible = True
            Else
                Label_Delta_P_Over.Visible = False
            End If

            If DP > 50 Then DP = 50
            If DP < 0 Then DP = 0
            ' Any exception setting the trackbar is ignored, leaving the bar where it was.
            Try
                TrackBar_Flow_Rate.Value = DP
            Catch : End Try

        Else

            If DP > 50 Or DP < 0 Then
                Label_DeltaP_10.Text = "!" & Format4Two(CStr(Conv_in2cm(Gd_U_Delta_P / 100))) 'cm
            Else
                Label_DeltaP_10.Text = Format4Two(Conv_in2cm(Gd_U_Delta_P / 100)) 'cm
            End If

            If DP > 50 And Gs_Profile(71) = "Internal" Then
                Label_Delta_P_Over.Visible = True
            Else
                Label_Delta_P_Over.Visible = False
            End If

            If DP > 50 Then DP = 50
            If DP < 0 Then DP = 0

            Try
                ' In metric the clamped DP is converted before setting the bar, so its range
                ' follows Conv_in2cm of 0..50.
                TrackBar_Flow_Rate.Value = Conv_in2cm(DP)
            Catch : End Try

        End If

        Static sElapse As String
        Dim sclock As String


        ' The clock text is built from the shared hour, minute and second strings, with AM/PM
        ' added only when military format is off.
        sclock = Gs_Hr & ":" & Gs_Min & ":" & Gs_Sec

        If Gb_Military_Time_Format = False Then
            If Gb_PM_Flag Then
                sclock = sclock & " PM"
            Else
                sclock = sclock & " AM"
            End If
        End If

        sElapse = "[Elapse: " & Gs_Test_Elapse & "]    "

        If Gb_dd_mm_yy = False Then
            Try
                ' Date part is the first 8 characters of Gs_Inbound_RTC, or the last 8 of
                ' Gs_ddmmyy. This text is what the watchdog compares on the next tick, and any
                ' exception shows "Err.".
                Label_Time.Text = sElapse & Strings.Left(Gs_Inbound_RTC, 8) & "  " & sclock
            Catch ex As Exception : Label_Time.Text = "Err."
            End Try
        Else
            Try
                Label_Time.Text = sElapse & Strings.Right(Gs_ddmmyy, 8) & "  " & sclock
            Catch : Label_Time.Text = "Err."
            End Try
        End If


        ' With the unit option checked and not monitor-only, the external flow label shows the
        ' converted value, chosen by profile entries 71 and 73. Otherwise it shows the raw input.
        If RadioButton_Flow_Unit.Checked = True And Gb_Monitor_View_ONLY = False Then

            If Gs_Profile(71) = "External" And Gs_Profile(73) = "Modbus" Then
                Label_Ext_Flow.Text = Gi_Inbound(54)
            ElseIf Gs_Profile(71) = "Constant" Then
                Label_Ext_Flow.Text = "n/a"
            Else 'External Input in VDC

                If Gf_External_Flow_Input_Unit > 0 Then
                    ' Decimal places shrink with magnitude: 250 shows as is, 42.37 gets one
                    ' decimal, 3.14159 two and 0.5 three. Zero or below shows an error text.
                    s = CStr(Gf_External_Flow_Input_Unit)
                    If Gf_External_Flow_Input_Unit < 100 Then s = Format4One(Gf_External_Flow_Input_Unit)
                    If Gf_External_Flow_Input_Unit < 10 Then s = Format4Two(Gf_External_Flow_Input_Unit)
                    If Gf_External_Flow_Input_Unit < 1 Then s = Format4Three(Gf_External_Flow_Input_Unit)
                    Label_Ext_Flow.Text = s
                Else
                    Label_Ext_Flow.Text = "Err: < 0.0"
                End If


            End If
        Else ' Provide Current ALWAYS
            If Gb_Ext_Flow_Relay_Energized = True Then
                ' The raw input is divided by 100 and labelled mA when the flow relay is
                ' energized, V otherwise.
                Label_Ext_Flow.Text = Format4Two(Gi_External_Flow_Input_V_mA / 100) & "mA"
            Else
                Label_Ext_Flow.Text = Format4Two(Gi_External_Flow_Input_V_mA / 100) & " V"


            End If
        End If

        If RadioButton_MAC_Unit.Checked = True And Gb_Monitor_View_ONLY = False Then

            ' InStr returns a position, so any nonzero match counts as True in these tests.
            If InStr(Gs_Profile(PRO_MAC_FLOW_SELECT), "External") And Gs_Profile(PRO_MAC_EXT_INPUT_TYPE) = "Modbus" Then
                Label_Ext_Mac.Text = Gi_Inbound(55)
            ElseIf InStr(Gs_Profile(PRO_MAC_FLOW_SELECT), "Constant") <> 0 Then
                ' Constant mode shows profile entry 83 as a percentage and hides the unit option
                ' for good.
                Label_Ext_Mac.Text = Trim$(Gs_Profile(83)) & "%"
                RadioButton_MAC_Unit.Visible = False 'Can't convert to "Source" when Modbus is on
            Else 'External Input in VDC
                'Can never convert moisture # to MAC external
                If Gi_External_MAC_Input_Unit > 0 Then
                    ' The external MAC unit is shown as a percentage of the raw value over 100.
                    ' Zero or below shows an error text.
                    Label_Ext_Mac.Text = Format4One(CStr(Gi_External_MAC_Input_Unit / 100)) & "%"
                Else
                    Label_Ext_Mac.Text = "Err: < 0.0"
                End If
            End If
        Else 'If Moisture
            If Gb_Ext_MAC_Relay_Energized = True Then
                ' Same mA or V choice as for flow, following the MAC relay.
                Label_Ext_Mac.Text = Format4Two(Gi_External_MAC_Input_V_mA / 100) & "mA"
            Else
                Label_Ext_Mac.Text = Format4Two(Gi_External_MAC_Input_V_mA / 100) & " V"
            End If
        End If

        ' Gi_Inbound(53) zero means no active alarms. The button then offers viewing only, and the
        ' mass-flow fore colours are reset, overriding those set in the alarm blocks above.
        If Gi_Inbound(53) = 0 Then 'No Alarms Active
            Button_Alarm_Clr.Text = "View Alarms"
            Button_Alarm_Clr.BackColor = oOld_Color
            Button_Alarm_Clr.ForeColor = Color.Blue
            Label_MassFlow_A.ForeColor = Color.Purple
            Label_MassFlow_B.ForeColor = Color.RoyalBlue
        Else
            Button_Alarm_Clr.Text = "Clear Alarms"
            Button_Alarm_Clr.BackColor = Color.Red
            Button_Alarm_Clr.ForeColor = Color.Yellow
        End If

        If Gb_First_into_Monitor_Scr = True Then
            ' Runs last so its placeholders override every derived value set earlier in this tick.
            ' The flag is not cleared here, and Refresh repaints immediately.
            Label_Base_Line.Text = "-?-"
            Label_Delta.Text = "-?-"
            Label_Per.Text = "-?-"
            Label_Stack_Flow.Text = "-?-"
            Refresh()
        End If

    End Sub 'Timer_Updates_Tick

#End Region


End Class 'Monitor
