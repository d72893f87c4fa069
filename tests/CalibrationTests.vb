Imports System.Diagnostics
Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports XC6000

''' <summary>
''' The calibration screens (Calibrations, Calibrations2, Cal_Gas_Flow, Calibrate_MF,
''' Console_Stat) as the program joins them, against the console stand-in (and the reference flow
''' meter stand-in on a pseudo-terminal).
''' </summary>
Public Class CalibrationTests

    ''' <summary>
    ''' Answers the modal dialogs a job shows (message boxes, file dialogs) from a WinForms timer,
    ''' which ticks inside their modal loops: records each message, presses Button on a message
    ''' box, types FileName into a file dialog and presses Open/Save.
    ''' </summary>
    Private Class DialogAnswers
        Implements IDisposable
        ''' <summary>
        ''' Drives the calibration forms in xUnit facts, each inside an XC6000Session whose console
        ''' log is matched with regular expressions to see which commands the screens sent.
        ''' DialogAnswers runs beside a test and answers the modal boxes and file dialogs that would
        ''' otherwise block it. Wait, Logged, Click, ScreenOne, Upgrade and SaveToConsole are the
        ''' shared steps the facts build on. Most values pass between screens and tests through the
        ''' program's globals (Gi_Calibrated_Values, Gi_Inbound and others). Round-trip tests
        ''' therefore set fields, save, clear the globals and call Read_Link_Info before checking.
        ''' Forms are disposed in Finally blocks so a failed assertion does not leave them open.
        ''' </summary>
        Private ReadOnly mTimer As New Timer With {.Interval = 100}
        ''' <summary>
        ''' Forms already answered. A form leaves this set once it is no longer visible, so a later
        ''' showing of the same instance is answered again.
        ''' </summary>
        Private ReadOnly mDone As New HashSet(Of Form)
        ''' <summary>
        ''' Visible ticks counted per file dialog. File dialogs are never put in mDone, so this
        ''' count alone decides when they are answered.
        ''' </summary>
        Private ReadOnly mSeen As New Dictionary(Of Form, Integer)
        ''' <summary>
        ''' Message texts in the order they appeared; the tests search it and count it.
        ''' </summary>
        Public ReadOnly Shown As New List(Of String)
        ''' <summary>
        ''' Preferred button on a message box. Press falls back to "OK", so a box with only OK still
        ''' closes when this is "Yes" or "No".
        ''' </summary>
        Public Button As String = "OK"
        ''' <summary>
        ''' Typed into the editable combo box of every file dialog answered, for Open and Save
        ''' alike.
        ''' </summary>
        Public FileName As String = ""

        Public Sub New()
            ' A WinForms timer raises Tick from the UI message loop, which keeps running inside
            ' ShowDialog and MessageBox. Answers therefore arrive while the code under test is
            ' blocked in a modal call.
            AddHandler mTimer.Tick, AddressOf Tick
            mTimer.Start()
        End Sub

        Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
            ' A snapshot list, because pressing a button can close a form and change
            ' Application.OpenForms during the loop.
            Dim oOpen As New List(Of Form)(Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible))
            mDone.RemoveWhere(Function(x) Not oOpen.Contains(x))
            For Each f As Form In oOpen
                If mDone.Contains(f) Then Continue For
                ' Matched by type name. The message box text is then read through reflection from
                ' a non-public field.
                Select Case f.GetType().Name
                    Case "MessageBoxForm"
                        mDone.Add(f)
                        Shown.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                        ' Button is tried first and then "OK"; Press clicks at most one button.
                        Press(f, Button, "OK")
                    Case "Msg"                                       ' the program's own message form
                        mDone.Add(f)
                        Shown.Add(Gs_Msg)
                        ' Find searches nested controls too. It throws if the form has no
                        ' Button_OK.
                        CType(f.Controls.Find("Button_OK", True)(0), Button).PerformClick()
                    Case "DialogForm"
                        ' The same form serves each showing of a dialog: act once it is set up,
                        ' then count again (a dialog that stays up is answered again).
                        mSeen(f) = If(mSeen.ContainsKey(f), mSeen(f), 0) + 1
                        ' The first two visible ticks are skipped (about 200 ms at the 100 ms
                        ' interval). On the third the count resets, so a dialog still up after the
                        ' press is answered again three ticks later.
                        If mSeen(f) < 3 Then Continue For
                        mSeen(f) = 0
                        For Each c As Control In f.Controls
                            ' Only an exact ComboBox the user can type into gets FileName;
                            ' DropDownList boxes are left as they are.
                            If c.GetType() Is GetType(ComboBox) AndAlso CType(c, ComboBox).DropDownStyle <> ComboBoxStyle.DropDownList Then c.Text = FileName
                        Next
                        ' Whichever of Open or Save the dialog shows is pressed.
                        Press(f, "Open", "Save")
                End Select
            Next
        End Sub

        ''' <summary>
        ''' Only direct children of the form are searched, not nested controls. The texts are tried
        ''' in order, and the first match is clicked.
        ''' </summary>
        Private Shared Sub Press(ByVal f As Form, ByVal ParamArray sTexts As String())
            For Each s As String In sTexts
                For Each c As Control In f.Controls
                    ' Both the click and the Return belong to the single-line If, so the method
                    ' returns after the first button it presses.
                    If TypeOf c Is Button AndAlso c.Text = s Then CType(c, Button).PerformClick() : Return
                Next
            Next
        End Sub

        ''' <summary>
        ''' Disposing the timer stops all answering. The tests' Using blocks end it together with
        ''' the session.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            mTimer.Dispose()
        End Sub
    End Class

    Private Shared Function Wait(ByVal bCondition As Func(Of Boolean), Optional ByVal dSeconds As Double = 5) As Boolean
        Return XC6000Session.Wait(bCondition, dSeconds)
    End Function

    ''' <summary>Waits until the stand-in's log holds a line matching the pattern.</summary>
    Private Shared Function Logged(ByVal s As XC6000Session, ByVal sPattern As String, Optional ByVal dSeconds As Double = 5) As Boolean
        ' The pattern runs over the whole log. Patterns joined with [\s\S]* therefore check the
        ' order of commands across lines as well as their presence.
        Return Wait(Function() Regex.IsMatch(s.Console.Log, sPattern), dSeconds)
    End Function

    Private Shared Sub Click(ByVal b As Button)
        ' Each press through this helper starts with the global Gi_Button_Delay at 0, whatever an
        ' earlier screen left in it.
        Gi_Button_Delay = 0
        b.PerformClick()
    End Sub

    ''' <summary>Screen 1 shown, after its first tick filled it and the debug code enabled it.</summary>
    Private Shared Function ScreenOne(Optional ByVal f As Calibrations = Nothing) As Calibrations
        ' A screen already opened through Config is passed in; otherwise a new one is made and
        ' shown.
        If f Is Nothing Then
            f = New Calibrations
            f.Show()
        End If
        ' Entry 89 is vacuum A's low ADC. The round-trip test reads entries 89 to 96 back as the
        ' eight vacuum fields.
        Assert.True(Wait(Function() f.Label_Warning1.Visible AndAlso f.TextBox_Vac_A_Lo_ADC.Text = CStr(Gi_Calibrated_Values(89))), "screen 1 was not filled")
        Return f
    End Function

    ''' <summary>The "upgrade" code spreads mass-flow points 6-10 from point 5 up to 8192 ADC counts.</summary>
    Private Shared Sub Upgrade(ByVal f As Calibrations)
        f.TextBox_Protect.Text = "upgrade"
        ' The Double quotient is rounded on assignment to Integer. Example: point 5 = 3400 gives
        ' (8192 - 3400) / 6 = 798.67, so iStep = 799 and point 10 must become 3400 + 5 * 799 =
        ' 7395.
        Dim iStep As Integer = (8192 - CDbl(f.TextBox_Mass_B_ADC_5.Text)) / 6
        Assert.True(Wait(Function() f.TextBox_Mass_B_ADC_10.Text = CStr(CInt(f.TextBox_Mass_B_ADC_5.Text) + 5 * iStep)))
        f.TextBox_Protect.Text = "enable"
    End Sub

    Private Shared Sub SaveToConsole(ByVal f As Calibrations)
        Assert.True(Wait(Function() f.Button_Save.Enabled), "Save was not enabled")
        Click(f.Button_Save)
        ' Checked without waiting, so the label has to be set before PerformClick returns.
        Assert.Equal("Saved", f.Label_Msg.Text)
    End Sub

    ' ------------------------------------------------------------------------------- jobs

    <Fact>
    Public Sub ScreenOneTakesLiveValuesDrivesPumpsAndValvesAndACodeUnlocksItsFields()
        Using s As New XC6000Session()
            Dim oConfig As New Config
            oConfig.Show()
            ' The Factory Cal button must leave exactly one Calibrations open; Single throws for
            ' none or for more than one.
            Click(oConfig.Button_Factory_Cal)                       ' Utilities > Calibrations
            Dim f As Calibrations = ScreenOne(Application.OpenForms.OfType(Of Calibrations)().Single())
            Try
                ' Live words: Gi_Inbound(2) feeds the mass A field and Gi_Inbound(9) the TC2
                ' field.
                Assert.True(Wait(Function() f.TextBox_Mass_A.Text = CStr(Gi_Inbound(2)) AndAlso f.TextBox_TC2.Text = CStr(Gi_Inbound(9))))
                ' Button12 shows stored entry 12 until it is pressed, then takes the live TC2
                ' reading.
                Assert.Equal(CStr(Gi_Calibrated_Values(12)), f.Button12.Text)
                f.Button12.PerformClick()                            ' probe TC, first point
                Assert.Equal(f.TextBox_TC2.Text, f.Button12.Text)
                f.Button93.PerformClick()                            ' mass A point 1 takes the live ADC
                Assert.Equal(f.TextBox_Mass_A.Text, f.TextBox_Mass_A_ADC_1.Text)
                ' Any edit marks the screen as not saved.
                Assert.Equal("not saved", f.Label_Msg.Text)

                f.Button_Pump_A_Up.PerformClick()
                Assert.True(Logged(s, "cmd 31 ""00010"""))
                ' Setting Value from code does not raise Scroll, so the private handler is invoked
                ' through reflection. A value of 40 is sent in tenths as "00400".
                f.TrackBar_Pump_B.Value = 40
                f.GetType().GetMethod("TrackBar_Pump_B_Scroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.TrackBar_Pump_B, EventArgs.Empty})
                Assert.True(Logged(s, "cmd 33 ""00400"""))
                f.RadioButton_Fine.Checked = True
                ' A condition that never holds makes this a plain 0.3 s pause; the result is
                ' ignored.
                Wait(Function() False, 0.3)
                ' Fine steps count in tenths of a percent, so 20% plus one step is sent as 201
                ' tenths, "00201".
                f.Button_Por_A_Up.PerformClick()                     ' 20% + 0.1 in tenths
                Assert.True(Logged(s, "cmd 32 ""00201"""))
                Assert.Equal("20.1%", f.Label_Por_A.Text)

                ' The valve-close boxes are enabled later by the screen, so the test waits instead
                ' of checking at once.
                Assert.True(Wait(Function() f.CheckBox_Val_A.Enabled), "valve-close boxes stay locked")
                f.CheckBox_Val_A.Checked = True
                Assert.True(Logged(s, "cmd 41 ""1"""))

                Assert.False(f.TextBox_Console_SN.Enabled)
                ' The code "Console" unlocks the serial number but not the gamma fields.
                f.TextBox_Protect.Text = "Console"
                Assert.True(Wait(Function() f.TextBox_Console_SN.Enabled, 3))
                Assert.False(f.TextBox_DGM_A_Gamma.Enabled)
            Finally
                ' Disposed here so a failed assertion does not leave forms open for later tests.
                f.Dispose()
                oConfig.Dispose()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Save uploads the calibration block (id 7, 512 bytes, id 8, id 10 to the calibration area,
    ''' id 18 to flash); the block read at start (RAM block 1, ParString2Cal_Values) gives every
    ''' field back: the layout of Send_Cal_Values against the layout ParString2Cal_Values reads.
    ''' </summary>
    <Fact>
    Public Sub SaveUploadsTheCalibrationBlockAndTheReadAtStartGivesEveryFieldBack()
        Using s As New XC6000Session()
            Dim f As Calibrations = ScreenOne()
            Try
                Dim oTC As New List(Of Integer), oMass As New List(Of Integer)
                For i As Integer = 1 To 88
                    ' Button i holds entry i. Button1 = 1007 and Button88 = 1616, and both come
                    ' back into Gi_Calibrated_Values(1..88).
                    CType(f.Controls.Find("Button" & i, True)(0), Button).Text = CStr(1000 + 7 * i)
                Next
                For i As Integer = 1 To 11
                    ' Thermocouple points 10, 160, ..., 1510, read back into TC_Cal_Pts(1..11).
                    CType(f.Controls.Find("TextBox_Calib_pt_" & i, True)(0), TextBox).Text = CStr(i * 150 - 140)
                Next
                ' inHg figures return multiplied by 100 (1.25 as 125, 19.5 as 1950). Entries 89-96
                ' hold, for A and then B, low ADC, low inHg, high ADC and high inHg.
                f.TextBox_Vac_A_Lo_ADC.Text = "111" : f.TextBox_Vac_A_Lo_inHg.Text = "1.25"
                f.TextBox_Vac_A_Hi_ADC.Text = "3333" : f.TextBox_Vac_A_Hi_inHg.Text = "19.5"
                f.TextBox_Vac_B_Lo_ADC.Text = "222" : f.TextBox_Vac_B_Lo_inHg.Text = "2.5"
                f.TextBox_Vac_B_Hi_ADC.Text = "4444" : f.TextBox_Vac_B_Hi_inHg.Text = "18.75"
                ' Points 0-5 return in 97-102 (A ADC), 103-108 (A sccm), 109-114 (B ADC) and
                ' 115-120 (B sccm). Points 6-10 return in 140-144, 145-149, 150-154 and 155-159.
                For i As Integer = 0 To 10                           ' ascending, A and B apart
                    CType(f.Controls.Find("TextBox_Mass_A_ADC_" & i, True)(0), TextBox).Text = CStr(600 + 700 * i)
                    CType(f.Controls.Find("TextBox_Mass_A_sccm_" & i, True)(0), TextBox).Text = CStr(190 * i)
                    CType(f.Controls.Find("TextBox_Mass_B_ADC_" & i, True)(0), TextBox).Text = CStr(650 + 710 * i)
                    CType(f.Controls.Find("TextBox_Mass_B_sccm_" & i, True)(0), TextBox).Text = CStr(195 * i)
                Next
                f.TextBox_Console_SN.Text = "SN-RT-0042"
                f.TextBox_DGM_A_SN.Text = "DGMA-77" : f.TextBox_DGM_B_SN.Text = "DGMB-88"
                f.TextBox_DGM_A_Gamma.Text = "0.9876" : f.TextBox_DGM_B_Gamma.Text = "1.0123"
                f.TextBox_User_Assigned_Name.Text = "Round trip console"
                ' Values screen 2 hands over through the globals.
                Gi_DeltaP_Lo_ADC_ = 3901 : Gf_DeltaP_Lo_inH2O_ = 0.25 : Gi_DeltaP_Hi_ADC_ = 1902 : Gf_DeltaP_Hi_inH2O_ = 4.5
                Gi_Baro_ADC_ = 4003 : Gf_Baro_inHg100_ = 29.5
                Gi_Ext_Flow_0V_ = 11 : Gi_Ext_Flow_10V_ = 12 : Gi_Ext_Flow_4mA_ = 13 : Gi_Ext_Flow_20mA_ = 14
                Gi_Ext_Mac_0V_ = 15 : Gi_Ext_Mac_10V_ = 16 : Gi_Ext_Mac_4mA_ = 17 : Gi_Ext_Mac_20mA_ = 18
                For i As Integer = 0 To 7
                    Gi_Trap_Dif(i) = 10 + i : Gi_Trap_Pwr(i) = 30 + i : Gi_Probe_Dif(i) = 50 + i : Gi_Probe_Pwr(i) = 70 + i
                Next
                Gb_Single_Heater_ = True
                Gb_Totalizer_Present = True
                Gi_Calibrated_Values(161) = 1
                ' The multiplier asserted at the end, 1.23456789, carries the digits of entries
                ' 174 to 176 in this order.
                Gi_Calibrated_Values(173) = 9999 : Gi_Calibrated_Values(174) = 1 : Gi_Calibrated_Values(175) = 2345 : Gi_Calibrated_Values(176) = 6789

                SaveToConsole(f)
                ' The whole upload in order: calibration area (7), a 512-byte block with a good
                ' checksum, verify (8), entry 10, then flash (18).
                Assert.True(Logged(s, "cmd 7 ""0000""[\s\S]*large block of 512 bytes, checksum good[\s\S]*cmd 8 ""Verif""[\s\S]*cmd 10 ""0000""[\s\S]*cmd 18 "))
            Finally
                f.Dispose()
            End Try

            ' What the program knows is forgotten, then read back as at start.
            Array.Clear(Gi_Calibrated_Values, 0, Gi_Calibrated_Values.Length)
            ' Cleared so every value checked below can only have come from the console's block.
            ' For two of the heater arrays, only the first 8 entries are cleared.
            Array.Clear(TC_Cal_Pts, 0, TC_Cal_Pts.Length)
            Array.Clear(Gi_Trap_Dif, 0, 8) : Array.Clear(Gi_Probe_Pwr, 0, 8)
            Gs_Console_Serial_Number = "" : Gs_DGM_A_Gamma = "" : Gs_User_Assigned_Console_Name = "" : Gs_Single_Heater = ""
            s.Main.Read_Link_Info()
            ' The log must hold two reads of block 1, the one at start and this one.
            Assert.True(Logged(s, "cmd 14 ""00001""[\s\S]*cmd 14 ""00001"""))

            For i As Integer = 1 To 88 : Assert.Equal(1000 + 7 * i, Gi_Calibrated_Values(i)) : Next
            Assert.Equal({111, 125, 3333, 1950, 222, 250, 4444, 1875}, Enumerable.Range(89, 8).Select(Function(i) Gi_Calibrated_Values(i)).ToArray())
            ' A calibration point converts back to its own inHg to two decimals, which shows the
            ' points landed in the right slots.
            Assert.Equal(1.25, Convert_Vac_ADC_to_Realworld(111, "A"), 2)   ' a calibration point reads as its inHg
            Assert.Equal(18.75, Convert_Vac_ADC_to_Realworld(4444, "B"), 2)
            For i As Integer = 0 To 5
                Assert.Equal(600 + 700 * i, Gi_Calibrated_Values(97 + i)) : Assert.Equal(190 * i, Gi_Calibrated_Values(103 + i))
                Assert.Equal(650 + 710 * i, Gi_Calibrated_Values(109 + i)) : Assert.Equal(195 * i, Gi_Calibrated_Values(115 + i))
            Next
            For i As Integer = 6 To 10
                Assert.Equal(600 + 700 * i, Gi_Calibrated_Values(134 + i)) : Assert.Equal(190 * i, Gi_Calibrated_Values(139 + i))
                Assert.Equal(650 + 710 * i, Gi_Calibrated_Values(144 + i)) : Assert.Equal(195 * i, Gi_Calibrated_Values(149 + i))
            Next
            Assert.Equal({3901, 25, 1902, 450, 4003, 2950, 11, 12, 13, 14, 15, 16, 17, 18}, Enumerable.Range(121, 14).Select(Function(i) Gi_Calibrated_Values(i)).ToArray())
            ' Trim allows for padding the block may carry around the text fields.
            Assert.Equal("SN-RT-0042", Trim(Gs_Console_Serial_Number))
            Assert.Equal("DGMA-77", Trim(Gs_DGM_A_Serial_Number)) : Assert.Equal("DGMB-88", Trim(Gs_DGM_B_Serial_Number))
            Assert.Equal("0.9876", Trim(Gs_DGM_A_Gamma)) : Assert.Equal("1.0123", Trim(Gs_DGM_B_Gamma))
            Assert.Equal("Round trip console", Trim(Gs_User_Assigned_Console_Name))
            ' The Boolean single-heater flag returns as the string "1".
            Assert.Equal("1", Gs_Single_Heater)
            Assert.True(Gb_Use_Extended_Func)
            For i As Integer = 0 To 7
                Assert.Equal({10 + i, 30 + i, 50 + i, 70 + i}, {Gi_Trap_Dif(i), Gi_Trap_Pwr(i), Gi_Probe_Dif(i), Gi_Probe_Pwr(i)})
            Next
            Assert.True(Gb_Totalizer_Present)
            Assert.Equal(1, Gi_Calibrated_Values(161))
            For i As Integer = 1 To 11 : Assert.Equal(i * 150 - 140, TC_Cal_Pts(i)) : Next
            Assert.Equal(1.23456789, Gd_DGM_Index_Multiplier, 8)

            ' A fresh screen fills from the globals just read: Button1 = "1007", and mass A point
            ' 10 = 600 + 700 * 10 = "7600".
            Dim g As Calibrations = ScreenOne()                      ' and screen 1 shows them
            Try
                Assert.Equal("1007", g.Button1.Text)
                Assert.Equal("SN-RT-0042", g.TextBox_Console_SN.Text)
                Assert.Equal("7600", g.TextBox_Mass_A_ADC_10.Text)
                Assert.Equal("1.25", g.TextBox_Vac_A_Lo_inHg.Text)
            Finally
                g.Dispose()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Save To File writes the .cal file with its check; Restore From File puts all values back,
    ''' or only the thermocouple points; a file edited by hand fails the check and, answered No,
    ''' loads nothing.
    ''' </summary>
    <Fact>
    Public Sub CalFileSavesAndRestoresAllOrTcOnlyAndAnEditedFileIsReportedAsAltered()
        Using s As New XC6000Session(), d As New DialogAnswers()
            Dim f As Calibrations = ScreenOne()
            Try
                f.TextBox_User_Assigned_Name.Text = "Stand-in console 1"    ' the table as the console gave it
                SaveToConsole(f)
                ' Written in the working directory, with the session's port in the name.
                Dim sFile As String = Path.Combine(Environment.CurrentDirectory, "cal-" & s.Console.Port & ".cal")
                d.FileName = sFile
                ' Despite its name, this button writes the file; DialogAnswers types sFile into
                ' its save dialog.
                Click(f.Button_Restore_To_File)                      ' "Save To File"
                Assert.Contains("File " & sFile & " saved.", d.Shown)
                Dim sLines As String() = File.ReadAllLines(sFile)
                ' A header line with the CRC, then 180 value lines. Line k holds entry k: a
                ' right-aligned number, a dot and a name padded with dots to 40 characters, then
                ' the value.
                Assert.Equal(181, sLines.Length)
                ' As a .NET pattern: a literal backslash, digits, and a backslash ending the line.
                Assert.Matches("File CRC:\\\d+\\$", sLines(0))
                Assert.Equal("  1.TC_Stack_Pt_1".PadRight(40, "."c) & "200", sLines(1))
                Assert.Equal("102.MASS_A_ADC_5".PadRight(40, "."c) & Gi_Calibrated_Values(102), sLines(102))

                f.Button1.Text = "1" : f.TextBox_Mass_A_ADC_1.Text = "2"
                Click(f.Button_Restore_From_File)
                Assert.Equal("200", f.Button1.Text)
                Assert.Equal(sLines(98).Substring(40), f.TextBox_Mass_A_ADC_1.Text)
                Assert.DoesNotContain(d.Shown, Function(m) m.Contains("altered"))

                f.CheckBox_Restore_TC_Only.Checked = True
                d.Button = "Yes"
                f.Button1.Text = "1" : f.TextBox_Mass_A_ADC_1.Text = "2"
                Click(f.Button_Restore_From_File)
                Assert.Equal("200", f.Button1.Text)
                ' With TC only, the thermocouple point is restored but the mass field keeps the
                ' hand-set "2".
                Assert.Equal("2", f.TextBox_Mass_A_ADC_1.Text)

                sLines(1) = sLines(1).Replace("200", "201")          ' edited by hand
                File.WriteAllLines(sFile, sLines)
                f.CheckBox_Restore_TC_Only.Checked = False
                d.Button = "No"
                f.Button1.Text = "1"
                Click(f.Button_Restore_From_File)
                Assert.Contains(d.Shown, Function(m) m.Contains("fail CRC check (it was altered)"))
                ' Answered No after the CRC failure, nothing is loaded.
                Assert.Equal("1", f.Button1.Text)

                sLines(142) = "bad"                                  ' a line that does not convert
                File.WriteAllLines(sFile, sLines)
                d.Button = "Yes"
                Dim iBefore As Integer() = CType(Gi_Calibrated_Values.Clone(), Integer())
                Click(f.Button_Restore_From_File)
                Assert.Contains(d.Shown, Function(m) m.StartsWith("Error loading file"))
                ' The array is compared element by element with a copy made before, so a failed
                ' load leaves no entry changed.
                Assert.Equal(iBefore, Gi_Calibrated_Values)
                Assert.Equal(CStr(Gi_Calibrated_Values(142)), f.TextBox_Mass_A_ADC_8.Text)
            Finally
                f.Dispose()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Screen 2: delta-P and baro points from the live words, the relay mode, the front LEDs, the
    ''' heater profile saved and loaded; Accept hands the values to screen 1, whose Save sends them.
    ''' </summary>
    <Fact>
    Public Sub ScreenTwoTakesItsPointsSwitchesRelaysAndLedsKeepsHeaterProfilesAndAcceptGoesToSave()
        Using s As New XC6000Session(), d As New DialogAnswers()
            Dim f As Calibrations = ScreenOne()
            Dim g As Calibrations2 = Nothing
            Try
                Upgrade(f)
                g = New Calibrations2
                g.Show()
                ' Screen 2's live fields read Gi_Inbound(4) for delta P and Gi_Inbound(5) for the
                ' barometer.
                Assert.True(Wait(Function() g.TextBox_Delta_P.Text = CStr(Gi_Inbound(4)) AndAlso g.TextBox_Baro.Text = CStr(Gi_Inbound(5))))
                ' The field is set to "1" first so that taking the live value shows as a change.
                g.TextBox_DeltaP_Lo_ADC.Text = "1"
                g.Button_Delta_P_LO.PerformClick()
                Assert.Equal(CStr(Gi_Inbound(4)), g.TextBox_DeltaP_Lo_ADC.Text)
                g.TextBox_Baro_ADC.Text = "1"
                g.Button_Baro.PerformClick()
                Assert.Equal(CStr(Gi_Inbound(5)), g.TextBox_Baro_ADC.Text)
                g.TextBox_DeltaP_Hi_inH2O.Text = "4.5"

                Assert.Equal("Voltage", g.Label_Flow.Text)
                Click(g.Button_Relay_Change)
                Assert.True(Logged(s, "cmd 38 ""11Relay"""))
                ' After the relay command, the label turns to Current and the 4 mA button is
                ' enabled.
                Assert.True(Wait(Function() g.Label_Flow.Text = "Current" AndAlso g.Button_Flow_4.Enabled), "relay mode not shown")
                g.TextBox_Flow_Current_4.Text = "9"
                g.Button_Flow_4.PerformClick()
                Assert.Equal(g.TextBox_Flow.Text, g.TextBox_Flow_Current_4.Text)

                g.Button_HeaterLED.PerformClick()
                Assert.True(Logged(s, "cmd 48 ""1111"""))
                ' The LED button hides itself once the command is sent.
                Assert.False(g.Button_HeaterLED.Visible)

                Dim sFile As String = Path.Combine(Environment.CurrentDirectory, "heat-" & s.Console.Port & ".cal_Heaters")
                d.FileName = sFile
                Click(g.Button_Save)
                Dim sLines As String() = File.ReadAllLines(sFile)
                Assert.Equal("Heaters Profile - Version:2", sLines(0))
                Assert.Equal(g.TextBox_Trap_Dif_3.Text, sLines(4))
                For i As Integer = 1 To 8 : sLines(i) = CStr(20 * i) : Next
                File.WriteAllText(sFile, String.Join(vbCrLf, sLines) & vbCrLf)
                Click(g.Button_Load)
                Assert.Equal("20", g.TextBox_Trap_Dif_0.Text)
                Assert.Equal("160", g.TextBox_Trap_Dif_7.Text)

                ' Accept hands the values to screen 1, which turns "not saved"; its Save then
                ' sends them.
                Click(g.Button_Exit)                                 ' Accept
                Assert.True(Wait(Function() f.Label_Msg.Text = "not saved"))
                g.Dispose()
                SaveToConsole(f)
            Finally
                If g IsNot Nothing Then g.Dispose()
                f.Dispose()
            End Try
            s.Main.Read_Link_Info()
            Assert.True(Logged(s, "cmd 14 ""00001""[\s\S]*cmd 14 ""00001"""))
            ' Entry 121 is the delta-P low ADC taken live, 124 the high point 4.5 inH2O as 450,
            ' and 125 the baro ADC.
            Assert.Equal(Gi_Inbound(4), Gi_Calibrated_Values(121))
            Assert.Equal(450, Gi_Calibrated_Values(124))
            Assert.Equal(Gi_Inbound(5), Gi_Calibrated_Values(125))
            ' The trap differences come back as the profile loaded from the edited file, not as
            ' typed.
            Assert.Equal({20, 40, 60, 80, 100, 120, 140, 160}, Gi_Trap_Dif.Take(8).ToArray())
        End Using
    End Sub

    ''' <summary>
    ''' Cal_Gas_Flow: three timed runs on the stand-in's DGM volume against typed wet test meter
    ''' figures; the standard volumes, gammas and WTM flow follow the screen's formulas; the
    ''' averaged encoder gammas go to screen 1.
    ''' </summary>
    <Fact>
    Public Sub GasFlowCalibrationRunsThreeTargetsComputesTheGammasAndHandsThemToScreenOne()
        Using s As New XC6000Session(), d As New DialogAnswers()
            Dim f As Calibrations = ScreenOne()
            Dim g As New Cal_Gas_Flow
            Try
                g.Show()
                g.TextBox_Technician.Text = "T1" : g.TextBox_WTM_ID_A.Text = "WA" : g.TextBox_WTM_ID_B.Text = "WB"
                g.TextBox_WTM_Gamma_A.Text = "1.01" : g.TextBox_WTM_Gamma_B.Text = "0.99"
                g.TextBox_Target_1.Text = "" : g.TextBox_Target_2.Text = "1.5" : g.TextBox_Target_3.Text = "2"
                g.Button_Start.PerformClick()
                ' An empty target stops the start with a status message, and no run button
                ' appears.
                Assert.Equal("Flow Targets must be numbers.", g.Label_Status.Text)
                g.TextBox_Target_1.Text = "1"
                g.Button_Start.PerformClick()
                Assert.Equal("Cal 1", g.Button_1.Text)
                ' The end check below expects each run's encoder volume to reach at least this
                ' 0.1.
                g.TextBox_TV.Text = "0.1"
                Dim oRun() As Button = {g.Button_1, g.Button_2, g.Button_3}
                ' Both helpers search nested controls by name and throw if the control is missing.
                Dim Box As Func(Of String, TextBox) = Function(sName) CType(g.Controls.Find(sName, True)(0), TextBox)
                Dim Lab As Func(Of String, String) = Function(sName) CType(g.Controls.Find(sName, True)(0), Label).Text
                ' No suffix names meter A's fields; "_" names meter B's.
                For Each sSide As String In {"", "_"}
                    Box("TextBox_DGM_Vol_Start_1" & sSide).Text = "100"
                    Box("TextBox_WTM_Vol_Start_1" & sSide).Text = "10"
                    Box("TextBox_WTM_Temp_Start_1" & sSide).Text = "68"
                Next
                ' Targets 1, 1.5 and 2 are sent as "9" followed by the target times 1000. "70000"
                ' follows each start.
                Dim sTarget As String() = {"", "1000", "1500", "2000"}
                For r As Integer = 1 To 3
                    Dim n As String = CStr(r)
                    Assert.True(Wait(Function() oRun(r - 1).Visible))
                    Click(oRun(r - 1))                               ' Cal <target>
                    Assert.True(Logged(s, "cmd 26 ""9" & sTarget(r) & """[\s\S]*cmd 26 ""70000"""), "flow " & n & " not started")
                    ' Each run may take up to 20 s. Its button then reads "Compute" and the
                    ' target.
                    Assert.True(Wait(Function() oRun(r - 1).Text = "Compute " & {"", "1", "1.5", "2"}(r), 20), "run " & n & " did not end")
                    Assert.True(CDbl(Lab("Label_Encoder_Vol_End_" & n)) >= 0.1, "volume " & Lab("Label_Encoder_Vol_End_" & n))
                    For Each sSide As String In {"", "_"}
                        ' Ends are start + 0.102 on the DGM and start + 0.101 on the WTM at 70 °F,
                        ' so each gamma comes out near 0.101 / 0.102 adjusted for temperature.
                        Box("TextBox_DGM_Vol_End_" & n & sSide).Text = CStr(CDbl(Box("TextBox_DGM_Vol_Start_" & n & sSide).Text) + 0.102)
                        Box("TextBox_WTM_Vol_End_" & n & sSide).Text = CStr(CDbl(Box("TextBox_WTM_Vol_Start_" & n & sSide).Text) + 0.101)
                        Box("TextBox_WTM_Temp_End_" & n & sSide).Text = "70"
                    Next
                    Click(oRun(r - 1))                               ' Compute <target>
                    Assert.Equal("Re-test", oRun(r - 1).Text)

                    ' The screen's formulas (meter A): standard volumes at the barometer (mmHg) and
                    ' the end temperatures, times the WTM gamma; gamma = WTM / DGM; WTM flow a minute.
                    Dim dBaro As Double = CDbl(g.Label_Baro.Text)
                    ' Standard volume = dK3 * 1.01 (WTM gamma A) * volume difference * baro /
                    ' (dKelvin + the end temperature in °C), formatted to four places. The same
                    ' form serves DGM and WTM.
                    Dim Std As Func(Of String, String, Double, String) =
                        Function(sStart, sEnd, dTemp_F) Format4Four(dK3 * 1.01 * ((CDbl(Box(sEnd & n).Text) - CDbl(Box(sStart & n).Text)) * dBaro / (dKelvin + Conv_F2C(CSng(dTemp_F)))))
                    Assert.Equal(Std("TextBox_DGM_Vol_Start_", "TextBox_DGM_Vol_End_", CDbl(Lab("Label_DGM_Temp_End_" & n))), Lab("Label_DGM_Std_Vol_" & n))
                    Assert.Equal(Std("TextBox_WTM_Vol_Start_", "TextBox_WTM_Vol_End_", 70), Lab("Label_WTM_Std_Vol_" & n))
                    Assert.Equal(Format4Four(CDbl(Lab("Label_WTM_Std_Vol_" & n)) / CDbl(Lab("Label_DGM_Std_Vol_" & n))), Lab("Label_DGM_Gamma_" & n))
                    Dim m As Match = Regex.Match(Lab("Label_Elapsed_" & n), "(\d+)m (\d+)s")
                    Dim iSec As Integer = 60 * CInt(m.Groups(1).Value) + CInt(m.Groups(2).Value)
                    ' The elapsed label is parsed into seconds and the flow is taken per minute.
                    ' Example: "0m 30s" with 0.101 gives 0.101 / 0.5 = 0.202.
                    Dim dFlow As Double = (CDbl(Box("TextBox_WTM_Vol_End_" & n).Text) - CDbl(Box("TextBox_WTM_Vol_Start_" & n).Text)) / (iSec / 60)
                    ' The flow uses the Kelvin temperature rounded by CInt, unlike the volumes,
                    ' and no gamma.
                    Assert.Equal(Format4Two(dFlow * dK3 * (dBaro / CInt(dKelvin + Conv_F2C(70)))), Lab("Label_Std_WTM_Flow_Rate_" & n))
                    If r < 3 Then                                    ' the next run starts where this one ended
                        Dim oGet As Button = CType(g.Controls.Find("Button_Get_From_" & n, True)(0), Button)
                        Assert.True(Wait(Function() oGet.Visible), "no copy button " & n)
                        oGet.PerformClick()
                        ' Get From copies a run's WTM end volume into the next run's start.
                        Assert.Equal(Box("TextBox_WTM_Vol_End_" & n).Text, Box("TextBox_WTM_Vol_Start_" & (r + 1)).Text)
                    End If
                Next
                Assert.True(Logged(s, "cmd 3 "".Clr.DGM""[\s\S]*cmd 26 ""91000""[\s\S]*cmd 26 ""91500""[\s\S]*cmd 26 ""92000"""))
                ' After the last target, "80000" stops the flow.
                Assert.True(Logged(s, "cmd 26 ""92000""[\s\S]*cmd 26 ""80000"""), "the flow was not stopped")

                d.Button = "Yes"
                Click(g.Button_Avg)
                Assert.Contains(d.Shown, Function(m) m.StartsWith("Do you now want to apply the new DGM Encoder Gamma"))
                ' Encoder gamma A = the mean over the three runs of WTM standard volume / encoder
                ' standard volume, formatted to four places.
                Assert.Equal(Format4Four((CDbl(g.Label_WTM_Std_Vol_1.Text) / CDbl(g.Label_Encoder_Std_Vol_1.Text) +
                                          CDbl(g.Label_WTM_Std_Vol_2.Text) / CDbl(g.Label_Encoder_Std_Vol_2.Text) +
                                          CDbl(g.Label_WTM_Std_Vol_3.Text) / CDbl(g.Label_Encoder_Std_Vol_3.Text)) / 3), g.Label_Encdr_A.Text)
                ' Answering Yes to the apply question puts both encoder gammas into screen 1's DGM
                ' gamma fields.
                Assert.True(Wait(Function() f.TextBox_DGM_A_Gamma.Text = g.Label_Encdr_A.Text AndAlso f.TextBox_DGM_B_Gamma.Text = g.Label_Encdr_B.Text), "gammas " & f.TextBox_DGM_A_Gamma.Text & " " & g.Label_Encdr_A.Text)
                Assert.Equal("not saved", f.Label_Msg.Text)
            Finally
                g.Dispose()
                f.Dispose()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Calibrate_MF finds the reference flow meter on its serial port, runs the enabled point and
    ''' commits the measured ADC and flow; screen 1 then shows them as not yet saved. Opening the
    ''' pseudo-terminal needs the modem-line shim preloaded (stubs/native/tiocm_shim.c).
    ''' </summary>
    <Fact>
    Public Sub MassFlowCalibrationRunsAPointOnTheFlowMeterAndCommitsItToScreenOne()
        Using s As New XC6000Session(), d As New DialogAnswers()
            ' Read on Load: port 8, target 300 for point 6 and 5 for the others, test volume 100,
            ' and target ADCs 490 + 600 * (i - 1) (3490 for point 6).
            Dim l As New List(Of String) From {"Comm Port            :8", "cm   / Pulse         :1", "Gamma                :1"}
            For i As Integer = 1 To 11 : l.Add("TextBox_Target_" & i & ":" & If(i = 6, "300", "5")) : Next
            For i As Integer = 1 To 11 : l.Add("TextBox_Test_Vol_" & i & ":100") : Next
            For i As Integer = 1 To 11 : l.Add("TextBox_Target_ADC_" & i & ":" & (490 + 600 * (i - 1))) : Next
            File.WriteAllLines("c:\Apex\RFD_Data.txt", l)
            Dim sExe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ConsoleStandIn.exe")
            Dim f As Calibrate_MF = Nothing
            ' socat links a pseudo-terminal at COM8 to the console program's flow-meter mode.
            ' Rs232 opens "COM" & Port, so port 8 opens this link in the working directory.
            Using oRfd As Process = Process.Start(New ProcessStartInfo("socat", "PTY,link=COM8,raw,echo=0 ""EXEC:mono '" & sExe & "' --rfd 1000 --stdio""") With {.UseShellExecute = False})
                Try
                    Assert.True(Wait(Function() File.Exists("COM8")), "no pseudo-terminal")
                    ' One more second after the link appears before the screen opens it.
                    Wait(Function() False, 1)
                    f = New Calibrate_MF
                    f.Show()                                         ' finds the port on Load
                    Assert.Equal("8", f.TextBox_Comm.Text)
                    f.RadioButton_A.Checked = True
                    f.Button_Connect_RFD.PerformClick()
                    Assert.True(f.Button_Start.Visible, "the flow meter port did not open (a pseudo-terminal needs LD_PRELOAD=stubs/native/lib/libtiocm_shim.so)")
                    ' The meter's lines reach the debug box: name, a pulse count, then 1000.
                    Assert.True(Wait(Function() Regex.IsMatch(f.TextBox_Debug.Text, "^>WTM_001 \d+ 1000 ")), "no flow meter line")
                    f.TextBox_DGM_Capacity.Text = "100"
                    For i As Integer = 1 To 11
                        ' Only point 6 is checked, so only that point runs.
                        CType(f.Controls.Find("CheckBox_" & i, True)(0), CheckBox).Checked = (i = 6)
                    Next
                    d.Button = "Yes"
                    Click(f.Button_Start)
                    Assert.True(Wait(Function() f.Label_Progress.Text = "Done!", 80), "the point did not finish: " & f.Label_Progress.Text)
                    Assert.Contains(d.Shown, Function(m) m.StartsWith("Please make sure that:"))
                    Assert.True(Logged(s, "cmd 32 ""00400""") AndAlso Logged(s, "cmd 31 ""01000"""), "valve and pump not set")

                    ' Flow rate = standard volume per minute of the timed run; volume = pulses x
                    ' cm3/pulse x gamma, taken to standard at the console's baro and aux temperature.
                    Dim iVol As Integer = CInt(f.Label_Vol_6.Text), iSec As Integer = CInt(f.Label_Time_6.Text)
                    Dim iFR As Integer = CInt(f.Label_FR_6.Text)
                    ' Int of value + 0.5 rounds halves up. Example: 110 in 6 s is 110 / 0.1 =
                    ' 1100, and Int(1100.5) = 1100.
                    Assert.Equal(Int(iVol / (iSec / 60) + 0.5), iFR)
                    ' Volume within 90 to 143, and flow within 701 to 1299 below.
                    Assert.InRange(iVol, 100 * 0.9, 130 * 1.1)
                    Assert.InRange(iFR, 701, 1299)
                    Dim iADC As Integer = CInt(f.Label_ADC_6.Text)

                    d.Button = "OK"
                    Click(f.Button_Save_End)                         ' Commit Changes - Exit
                    Assert.True(Wait(Function() f.IsDisposed), "the screen did not close")
                    ' Point 6 of this screen lands in screen 1's point 5: entry 102 (A ADC 5) and
                    ' entry 108 (A sccm 5).
                    Assert.Equal(iADC, Gi_Calibrated_Values(102))
                    Assert.Equal(iFR, Gi_Calibrated_Values(108))
                    Assert.True(Gb_Update_Mass_Flow_Values, "no commit")
                Finally
                    If f IsNot Nothing AndAlso Not f.IsDisposed Then f.Dispose()
                    If Not oRfd.HasExited Then oRfd.Kill()
                End Try
            End Using
            Dim g As Calibrations = ScreenOne()
            Try
                ' Screen 1 takes the commit on its own and clears the flag, then shows the values
                ' as not saved.
                Assert.True(Wait(Function() Not Gb_Update_Mass_Flow_Values), "screen 1 did not take the commit")
                Assert.Equal(CStr(Gi_Calibrated_Values(108)), g.TextBox_Mass_A_sccm_5.Text)
                Assert.Equal(CStr(Gi_Calibrated_Values(102)), g.TextBox_Mass_A_ADC_5.Text)
                Assert.Equal("not saved", g.Label_Msg.Text)
            Finally
                g.Dispose()
            End Try
        End Using
    End Sub

    ''' <summary>The code "stat" opens Console_Stat: the logs block is exported to a file; Clear Logs.</summary>
    <Fact>
    Public Sub StatCodeOpensConsoleStatWhichExportsTheLogsAndClearsThem()
        Using s As New XC6000Session(), d As New DialogAnswers()
            Dim f As Calibrations = ScreenOne()
            Dim g As Console_Stat = Nothing
            Try
                ' The code "stat" opens Console_Stat; the test then finds that form among the open
                ' ones.
                f.TextBox_Protect.Text = "stat"
                Assert.True(Wait(Function() Application.OpenForms.OfType(Of Console_Stat)().Any()))
                g = Application.OpenForms.OfType(Of Console_Stat)().Single()
                Click(g.Button_Get_Logs)
                ' The logs come from block 6.
                Assert.True(Logged(s, "cmd 14 ""00006"""))
                Dim sFile As String = "c:\Fabrikam\XC6000_Internal_Stat.txt"
                Assert.Equal("File saved to: " & sFile, g.Label1.Text)
                Dim sText As String = File.ReadAllText(sFile)
                Assert.StartsWith("Console Name: " & Gs_User_Assigned_Console_Name, sText)
                ' Each line holds the number, name, dots and value, ending in CRLF.
                Assert.Matches("61 POWER_ON\.+ 1\r\n", sText)
                Assert.Matches("60 PC_BLOCK_RECVD\.+ [1-9]\d*\r\n", sText)
                ' A 1.5 s pause before the form's text box must list entry 55.
                Wait(Function() False, 1.5)
                Assert.Contains("55 PC_LARGE_BLOCK_MODE_COUNT", g.TextBox1.Text)
                d.Button = "Yes"
                Click(g.Button_Clear)
                ' Counts every message since DialogAnswers was made, across Get Logs and Clear.
                Assert.Equal(2, d.Shown.Count)
                ' Clear Logs sends this command after the Yes answer.
                Assert.True(Logged(s, "cmd 24 ""0000"""))
            Finally
                If g IsNot Nothing Then g.Dispose()
                f.Dispose()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Print Screen copies the window with GetWindowDC/BitBlt, which Mono lacks: the screens'
    ''' own error path reports it, the hidden buttons come back and the program goes on.
    ''' </summary>
    <Fact>
    Public Sub PrintScreenReportsThatItCannotPrintAndTheProgramGoesOn()
        Using s As New XC6000Session(), d As New DialogAnswers()
            Dim f As Calibrations = ScreenOne()
            Dim g As New Calibrations2, h As New Cal_Gas_Flow
            Try
                g.Show() : h.Show()
                For Each b As Button In {f.Button_Print_Screen, g.Button_Print_Screen, h.Button_Print_Screen}
                    Click(b)
                    ' Each screen shows the button again after the failed print.
                    Assert.True(b.Visible)
                Next
                ' One printer error for each of the three screens.
                Assert.Equal(3, d.Shown.Where(Function(m) m.StartsWith("Recoverable Error: There is no default printer found.")).Count())
                Assert.True(f.Button_Exit.Visible AndAlso g.Button_Exit.Visible AndAlso h.Button_Exit.Visible)
                GC.Collect()
                GC.WaitForPendingFinalizers()
                ' Collection and pending finalizers run before checking that the connection state
                ' is still 1.
                Assert.True(Wait(Function() Gi_Connection_State = 1))
            Finally
                h.Dispose() : g.Dispose() : f.Dispose()
            End Try
        End Using
    End Sub

    ' ------------------------------------------------------------------------------- rules

    ''' <summary>
    ''' The flow meter line "&gt;WTM_001 pulses flow ... CCCC|": a good checksum (the byte sum
    ''' from "&gt;" through the space before it) fills the words after the name; a bad one is
    ''' dropped.
    ''' </summary>
    <Fact>
    Public Sub FlowMeterLineIsTakenWordByWordOnlyWithAGoodChecksum()
        Using f As New Calibrate_MF
            ' Builds a meter line: body, then the sum of its character codes plus iDelta as at
            ' least four digits, then "|" and CRLF. An iDelta of 1 makes the checksum wrong.
            Dim Line As Func(Of String, Integer, String) = Function(sBody, iDelta) sBody & (sBody.Sum(Function(c) AscW(c)) + iDelta).ToString("0000") & "|" & vbCrLf
            ' The array object is read once here, so the test sees only writes made into that same
            ' array.
            Dim oWords As String() = CType(GetType(Calibrate_MF).GetField("Gs_Inbound", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), String())
            f.Process_Inbound(Line(">WTM_001 1234 1000 998 999 1001 74 ", 0))
            Assert.Equal({"1234", "1000", "998", "999", "1001", "74"}, oWords.Take(6).ToArray())
            f.Process_Inbound(Line(">WTM_001 5678 900 900 900 900 80 ", 1))
            ' The bad line is dropped, so the earlier words stay.
            Assert.Equal("1234", oWords(0))
            f.Process_Inbound(Line(">WTM_001 5678 900 900 900 900 80 ", 0))
            Assert.Equal({"5678", "900"}, oWords.Take(2).ToArray())
            ' a body padded with spaces before the checksum, as Send_Str pads its own, ends after the last word
            Assert.True(Task.Run(Sub() f.Process_Inbound(Line(">WTM_001 4321 800 801 802 803 81" & Space(30), 0))).Wait(5000))
            Assert.Equal({"4321", "800", "801", "802", "803", "81"}, oWords.Take(6).ToArray())
        End Using
    End Sub
End Class
