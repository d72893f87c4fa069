Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports XC6000

''' <summary>
''' The test set-up wizard (Sample1-6), the memory slot screen (load, save, export, delete), Set
''' Probe and Rename_Profile_Option, driven through Form1 against the console stand-in.
''' </summary>
Public Class SetupAndSlotsTests

    ''' <summary>
    ''' Steps run one after another, each once a shown form meets its condition. Each waits on its
    ''' own timer, because a click that opens a dialog does not return until that dialog closes.
    ''' At a deadline every form but Form1 is closed and quit messages are posted until each dialog
    ''' loop has returned, so a step that never comes fails the test instead of hanging it.
    ''' </summary>
    Private Class Driver
        ''' <summary>
        ''' Each step pairs a test on a shown form with the action to run on it. Steps run strictly
        ''' in the order they were added, and no step is matched before the one ahead of it has
        ''' fired.
        ''' </summary>
        Private ReadOnly mSteps As New List(Of Tuple(Of Func(Of Form, Boolean), Action(Of Form)))
        ''' <summary>
        ''' Set by Schedule once the index passes the last step. Run waits on it to finish early.
        ''' </summary>
        Public Done As Boolean
        ''' <summary>
        ''' Holds only the first exception any step's action threw. Later steps still run, and Run
        ''' rethrows this one at the end.
        ''' </summary>
        Public Failure As Exception
        ''' <summary>
        ''' Set by the watchdog on its first tick past the deadline. From then on the step timers
        ''' stop matching forms, and later ticks post thread exits.
        ''' </summary>
        Public TimedOut As Boolean
        ''' <summary>
        ''' Zero-based index of the step still awaited. It is 0 until the first step fires, then i +
        ''' 1 after step i fires, so the timeout message names the step that never came.
        ''' </summary>
        Private mNext As Integer

        ''' <summary>
        ''' Wraps a typed predicate and action as form-typed ones. The cast inside bReady runs only
        ''' after the TypeOf test passes, because AndAlso short-circuits. A subclass of T also
        ''' matches. With no bReady, any visible form of type T is enough.
        ''' </summary>
        Public Sub [On](Of T As Form)(ByVal a As Action(Of T), Optional ByVal bReady As Func(Of T, Boolean) = Nothing)
            mSteps.Add(Tuple.Create(Of Func(Of Form, Boolean), Action(Of Form))(
                Function(f) TypeOf f Is T AndAlso (bReady Is Nothing OrElse bReady(CType(f, T))),
                Sub(f) a(CType(f, T))))
        End Sub

        ''' <summary>
        ''' Matches by runtime type name rather than TypeOf. It clicks the first button, searched
        ''' recursively, whose caption with its &amp; mnemonic markers removed equals sButton; for
        ''' example, "&amp;Yes" matches "Yes". If none matches, First throws, and Schedule records
        ''' that as the step's failure.
        ''' </summary>
        Public Sub OnMessageBox(ByVal sButton As String)
            mSteps.Add(Tuple.Create(Of Func(Of Form, Boolean), Action(Of Form))(
                Function(f) f.GetType().Name = "MessageBoxForm",
                Sub(f) Buttons(f).First(Function(b) b.Text.Replace("&", "") = sButton).PerformClick()))
        End Sub

        ''' <summary>
        ''' Starts the watchdog, schedules step 0, then blocks in XC6000Session.Wait until every
        ''' step has fired or the watchdog gave up. The wait allows five seconds past the deadline
        ''' so the watchdog's timeout path can act first. A failed step or a timeout then fails the
        ''' test from the calling code rather than from inside a timer handler.
        ''' </summary>
        Public Sub Run(ByVal dSeconds As Double)
            Dim dtEnd As Date = Now.AddSeconds(dSeconds)
            Dim oWatch As New Timer With {.Interval = 200}
            ' Ticks before the deadline, or after Done, do nothing. The first tick past the
            ' deadline sets TimedOut and disposes the open dialogs. Each later tick posts an exit,
            ' because a nested dialog loop must return before the outer Wait can see TimedOut and
            ' stop.
            AddHandler oWatch.Tick, Sub()
                                        If Done OrElse Now < dtEnd Then Return
                                        If TimedOut Then
                                            ' Under Mono a dialog loop whose form was disposed waits for a
                                            ' quit message that may have gone to another loop; post one a
                                            ' tick, with no main form so that it reaches the loop.
                                            Dim oThread As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.Application+MWFThread")
                                            ' Reflection reaches the WinForms per-thread record
                                            ' and its application context. The binding flags
                                            ' include NonPublic so non-public members are found
                                            ' too.
                                            Dim oCurrent As Object = oThread.GetProperty("Current", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Nothing)
                                            Dim oContext As ApplicationContext = CType(oThread.GetProperty("Context", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(oCurrent), ApplicationContext)
                                            If oContext IsNot Nothing Then oContext.MainForm = Nothing
                                            Application.ExitThread()
                                            Return
                                        End If
                                        ' Set before the forms are disposed, so that any step
                                        ' timer ticking from here on returns at once instead of
                                        ' acting on a form being torn down.
                                        TimedOut = True
                                        ' ToList copies the open forms first, because disposing a
                                        ' form removes it from Application.OpenForms while the
                                        ' loop would still be walking that collection.
                                        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                            If Not TypeOf f Is Form1 Then f.Dispose()
                                        Next
                                    End Sub
            oWatch.Start()
            Schedule(0)
            ' Control stays here while the steps run on timers. Any dialog a step opens runs its
            ' own loop nested inside this wait.
            XC6000Session.Wait(Function() Done OrElse TimedOut, dSeconds + 5)
            oWatch.Stop()
            ' Checked before Failure, so a timeout reports the awaited step's index together with
            ' any earlier step's exception text.
            Assert.False(TimedOut, "step " & mNext & " did not come" & If(Failure Is Nothing, "", "; " & Failure.ToString()))
            ' Wrapped rather than rethrown as is, so the test's stack shows Run while the inner
            ' exception keeps the step's own trace.
            If Failure IsNot Nothing Then Throw New Exception("step failed", Failure)
        End Sub

        ''' <summary>
        ''' Polls every 50 ms for step i. Once an index past the last step is reached, it only marks
        ''' Done. When a form matches, step i + 1 is scheduled before step i's action runs. This
        ''' order matters because the action may open a modal dialog and not return until that
        ''' dialog closes, so the next step must already be polling inside that dialog's loop.
        ''' </summary>
        Private Sub Schedule(ByVal i As Integer)
            If i >= mSteps.Count Then Done = True : Return
            Dim oTimer As New Timer With {.Interval = 50}
            AddHandler oTimer.Tick, Sub()
                                        ' A step waits while Gi_Button_Delay is nonzero. Clicks
                                        ' made here only happen once it is zero, which is why the
                                        ' tests reset it before clicks they make outside the
                                        ' driver.
                                        If Gi_Button_Delay <> 0 Or TimedOut Then Return
                                        ' Only visible forms count, so hidden wizard pages are
                                        ' skipped. LastOrDefault takes the most recently opened
                                        ' match, so a dialog on top wins over an earlier form of
                                        ' the same type.
                                        Dim oForm As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso mSteps(i).Item1(f))
                                        If oForm Is Nothing Then Return
                                        ' Stopped before anything else, so the action's own nested
                                        ' loop cannot tick this timer again and run the same step
                                        ' twice.
                                        oTimer.Stop()
                                        mNext = i + 1
                                        Schedule(i + 1)
                                        ' An exception is caught here because it would otherwise
                                        ' escape a timer handler. Only the first is kept, in
                                        ' Failure.
                                        Try
                                            mSteps(i).Item2.Invoke(oForm)
                                        Catch ex As Exception
                                            If Failure Is Nothing Then Failure = ex
                                        End Try
                                    End Sub
            oTimer.Start()
        End Sub
    End Class

    ''' <summary>
    ''' Walks the control tree depth first. Each control's direct Button children come before the
    ''' buttons found under each child, so nested panels are searched too.
    ''' </summary>
    Private Shared Function Buttons(ByVal c As Control) As IEnumerable(Of Button)
        Return c.Controls.OfType(Of Button)().Concat(c.Controls.Cast(Of Control)().SelectMany(Function(x) Buttons(x)))
    End Function

    ''' <summary>
    ''' sPattern is a regular expression. The doubled quotes in the callers' VB strings become plain
    ''' quote characters in the pattern.
    ''' </summary>
    Private Shared Function Count(ByVal sLog As String, ByVal sPattern As String) As Integer
        Return Regex.Matches(sLog, sPattern).Count
    End Function

    ''' <summary>
    ''' A form of type T that is open but hidden does not count, so this turns false as soon as a
    ''' dialog is hidden, even before it is disposed.
    ''' </summary>
    Private Shared Function Shown(Of T As Form)() As Boolean
        Return Application.OpenForms.OfType(Of T)().Any(Function(f) f.Visible)
    End Function

    ''' <summary>Closes the error screen a failed validation showed and keeps its message.</summary>
    Private Shared Sub CloseError(ByVal f As Error_Screen, ByVal lMessages As List(Of String))
        ' The message is read before Close is clicked, because clicking may close and dispose the
        ' form and its label.
        lMessages.Add(f.Label_Message.Text)
        f.Button_Close.PerformClick()
    End Sub

    ''' <summary>
    ''' The session start loads the default profile by itself, and a saved profile round-trips a
    ''' record that fills its whole width.
    ''' </summary>
    <Fact>
    Public Sub DefaultProfileTheConfigNamesIsLoadedAtStart()
        ' The flags are cleared before the session is built, so the assertions show that building
        ' the session set them, not an earlier test.
        Gb_Profile_Available = False : Gs_Profile_Name = ""
        Using s As New XC6000Session()
            Assert.True(Gb_Profile_Available)
            Assert.Equal("XC6000_Default_Profile.pro", Gs_Profile_Name)
            ' Record 71 holds the flow mode; the wizard test below saves "Internal" there from
            ' Sample5's flow radio buttons.
            Assert.Equal("Constant", Gs_Profile(71))
            Gs_Profile(11) = New String("x"c, 39) & "z"                ' a value that fills its 40 characters
            ' The record is cleared after saving, so the later equality can only hold if LoadData
            ' read it back from Full.pro.
            SaveProfile("Full.pro") : Gs_Profile(11) = ""
            LoadData("Full.pro")
            ' The trailing "z" shows the last of the 40 characters survives the save and load, not
            ' just the repeated prefix.
            Assert.Equal(New String("x"c, 39) & "z", Gs_Profile(11))
        End Using
    End Sub

    ''' <summary>
    ''' Walks the wizard through every page with one bad value per page, then checks three exits:
    ''' Finish and Main Menu save what the pages hold, and Cancel does not.
    ''' </summary>
    <Fact>
    Public Sub WizardKeepsAPageWithABadValueAndSavesTheProfileOnFinishMainMenuButNotCancel()
        Using s As New XC6000Session()
            Gb_Profile_Available = False                          ' a new profile, none loaded
            Dim lErrors As New List(Of String)
            Dim sHeater As String = ""
            Dim sAfter_Finish() As String = Nothing
            Dim sLocation As String = ""
            Dim d As New Driver
            ' Each bad value below is followed by an Error_Screen step that closes it, then by a
            ' second step for the same page. That step only matches because the page stays open
            ' after a failed Next.
            d.On(Of Form1)(Sub(f) f.Button_Test_Setup.PerformClick())
            d.On(Of Sample1)(Sub(f)
                                 f.TextBox_Client_Name.Text = "Acme Power"
                                 f.BtnNext.PerformClick()
                             End Sub)
            d.On(Of Sample2)(Sub(f)
                                 ' 12 breaks the fuel factor's "less than 10" rule; 1.8 on the
                                 ' retry passes and ends up in record 26.
                                 f.TextBox_Fuel_Factor.Text = "12"
                                 f.BtnNext.PerformClick()
                             End Sub)
            d.On(Of Error_Screen)(Sub(f) CloseError(f, lErrors))
            d.On(Of Sample2)(Sub(f)
                                 f.TextBox_Fuel_Factor.Text = "1.8"
                                 f.BtnNext.PerformClick()
                             End Sub)
            d.On(Of Sample3)(Sub(f)
                                 f.TextBox_Pitot_Coefficent.Text = "1.5"
                                 f.BtnNext.PerformClick()
                             End Sub)
            d.On(Of Error_Screen)(Sub(f) CloseError(f, lErrors))
            d.On(Of Sample3)(Sub(f)
                                 f.TextBox_Pitot_Coefficent.Text = ".83"
                                 f.BtnNext.PerformClick()
                             End Sub)
            d.On(Of Sample4)(Sub(f)
                                 f.TextBox_Flow_Tol.Text = "30"
                                 f.BtnNext.PerformClick()
                             End Sub)
            d.On(Of Error_Screen)(Sub(f) CloseError(f, lErrors))
            d.On(Of Sample4)(Sub(f)
                                 f.TextBox_Flow_Tol.Text = "15"
                                 f.BtnNext.PerformClick()
                             End Sub)
            ' On Sample5 the forward button is Button1, not BtnNext.
            d.On(Of Sample5)(Sub(f)
                                 f.TextBox_Probe_Set_Temp.Text = "50"
                                 f.Button1.PerformClick()
                             End Sub)
            d.On(Of Error_Screen)(Sub(f) CloseError(f, lErrors))
            d.On(Of Sample5)(Sub(f)
                                 f.TextBox_Probe_Set_Temp.Text = "260"
                                 ' Internal flow is chosen here, so record 71 becomes "Internal"
                                 ' and the pitot coefficient typed on Sample3 is subject to its
                                 ' checks.
                                 f.RadioButton_Flow_Internal.Checked = True
                                 f.Button1.PerformClick()
                             End Sub)
            d.On(Of Sample6)(Sub(f)
                                 f.TextBox_Hours.Text = "30"
                                 f.Button_Finish.PerformClick()
                             End Sub)
            d.On(Of Error_Screen)(Sub(f) CloseError(f, lErrors))
            ' Going back with BtnPrev checks that Sample5 still shows the heater value accepted
            ' earlier; sHeater must read "260".
            d.On(Of Sample6)(Sub(f)
                                 f.TextBox_Hours.Text = "2"
                                 f.BtnPrev.PerformClick()
                             End Sub)
            d.On(Of Sample5)(Sub(f)
                                 sHeater = f.TextBox_Probe_Set_Temp.Text
                                 f.Button1.PerformClick()
                             End Sub)
            d.On(Of Sample6)(Sub(f) f.Button_Finish.PerformClick())
            ' Waits until Form1 is enabled again, which only happens here after Finish closed the
            ' wizard. The profile is cloned so the Main Menu and Cancel runs below cannot change
            ' this snapshot.
            d.On(Of Form1)(Sub(f)
                               sAfter_Finish = CType(Gs_Profile.Clone(), String())
                               f.Button_Test_Setup.PerformClick()
                           End Sub, Function(f) f.Enabled)
            d.On(Of Sample1)(Sub(f) f.BtnNext.PerformClick())
            d.On(Of Sample2)(Sub(f)
                                 ' The tilde is read back from record 23 as a backtick, shown by
                                 ' the "Unit`3" checks after the run.
                                 f.TextBox_Sample_Location.Text = "Unit~3"
                                 f.Button_MainMenu.PerformClick()
                             End Sub)
            d.On(Of Form1)(Sub(f)
                               sLocation = Gs_Profile(23)
                               f.Button_Test_Setup.PerformClick()
                           End Sub, Function(f) f.Enabled)
            d.On(Of Sample1)(Sub(f) f.BtnNext.PerformClick())
            d.On(Of Sample2)(Sub(f)
                                 f.TextBox_Sample_Location.Text = "Unit 4"
                                 f.BtnCancel.PerformClick()
                             End Sub)
            ' An empty final step, so Run ends only after Cancel has closed the wizard and Form1
            ' is enabled again.
            d.On(Of Form1)(Sub(f)
                           End Sub, Function(f) f.Enabled)
            d.Run(40)

            ' One message per bad value, in the order the pages were visited. Each message is kept
            ' in full, as CloseError read it.
            Assert.Equal({"Fuel F-Factor: must be less than 10.", "Pitot Coefficent: must be less than 1",
                          "Proportional/Constant Flow Tolerance: must be less than or equal to 25.",
                          "Trap and Probe Heaters Temperature: must be 100-999°F.", "Test Duration Hours: must be 0 to 23."}, lErrors)
            Assert.Equal("260", sHeater)
            Assert.Equal("Acme Power", sAfter_Finish(11))
            Assert.Equal("1.8", sAfter_Finish(26))
            Assert.Equal(".83", sAfter_Finish(38))
            ' Only the start of record 42 is checked; the flow tolerance 15 is followed by a comma
            ' and more text in the same record.
            Assert.StartsWith("15,", sAfter_Finish(42))
            Assert.Equal("Internal", sAfter_Finish(71))
            Assert.Equal("260", sAfter_Finish(80))
            Assert.Equal("2", sAfter_Finish(67))
            ' Main Menu saved the page, its tilde replaced; Cancel did not.
            Assert.Equal("Unit`3", sLocation)
            Assert.Equal("Unit`3", Gs_Profile(23))
            Assert.True(s.Main.Enabled)
            ' No dialog is left visible, only Form1.
            Assert.False(Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Visible AndAlso Not TypeOf f Is Form1))
        End Using
    End Sub

    ''' <summary>
    ''' Saves a profile to memory slot 4 through the rename dialog, checks the console traffic, then
    ''' loads the slot back into a reset profile and compares records 1 to 99.
    ''' </summary>
    <Fact>
    Public Sub ProfileSavedToASlotLoadsBackTheSame()
        Using s As New XC6000Session()
            ' Starts with an empty slot cache, so the save and the later load cannot reuse slot
            ' names from another test.
            Gs_Memory_Slots_Cache = ""
            Gs_Profile(11) = "Acme Power"
            Gs_Profile(80) = "260"
            Gs_Profile(16) = New String("x"c, 400)                ' the profile text then needs two sectors
            Dim d As New Driver
            d.On(Of Form1)(Sub(f) f.Button_Save_Profile.PerformClick())
            d.On(Of Rename_Profile_Option)(Sub(f)
                                              f.TextBox1.Text = "Acme Unit3"
                                              f.Button_Continue.PerformClick()
                                          End Sub)
            ' Slot 4 is clicked only once Mem_Slots is enabled; before that its buttons are not
            ' yet usable.
            d.On(Of Mem_Slots)(Sub(f) f.Button_Slot4.PerformClick(), Function(f) f.Enabled)
            d.On(Of Form1)(Sub(f)
                           End Sub, Function(f) f.Enabled AndAlso Not Shown(Of Mem_Slots)())
            d.Run(30)
            ' The console log shows exactly one cmd 21 naming slot 00004.
            Assert.Equal(1, Count(s.Console.Log, "cmd 21 ""00004"""))
            ' Three 512-byte blocks arrive with a good checksum. The 400 characters in record 16
            ' push the profile text past one sector.
            Assert.Equal(3, Count(s.Console.Log, "large block of 512 bytes, checksum good"))
            ' The cmd 11 arguments must appear in exactly this order, 00001, 00002, 00000, and no
            ' others.
            Assert.Equal({"00001", "00002", "00000"}, Regex.Matches(s.Console.Log, "cmd 11 ""(\d+)""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value))
            ' Trimmed, because the comparison at the end holds the loaded values against these as
            ' they load back.
            Dim sSaved() As String = Gs_Profile.Select(Function(x) Trim(x)).ToArray()
            ' After the rename, record 9 holds the typed name with ".pro" added.
            Assert.Equal("Acme Unit3.pro", sSaved(9))

            ' As a fresh program: the profile Form1_Load starts with, then Load Profile.
            Init_Profile()
            Gs_Profile_Name = ""
            Gb_Profile_Available = False
            d = New Driver
            d.On(Of Form1)(Sub(f) f.Button_Load_Profile.PerformClick())
            d.On(Of Mem_Slots)(Sub(f)
                                   ' The slot label shows the stored name with one leading space.
                                   Assert.Equal(" Acme Unit3.pro", f.Label_Name_Slot4.Text)
                                   f.Button_Slot4.PerformClick()
                               End Sub, Function(f) f.Enabled)
            d.On(Of Form1)(Sub(f)
                           End Sub, Function(f) Not Shown(Of Mem_Slots)())
            d.Run(30)
            Assert.True(Gb_Profile_Available)
            Assert.Equal("Acme Unit3.pro", Gs_Profile_Name)
            ' Index 0 is left out of the comparison, and so is every record past 99.
            For i As Integer = 1 To 99
                Assert.True(sSaved(i) = Gs_Profile(i), "profile slot " & i & ": '" & sSaved(i) & "' <> '" & Gs_Profile(i) & "'")
            Next
            ' Reset so later tests in the same process do not start with this loaded profile.
            Gb_Profile_Available = False
            Gs_Profile_Name = ""
        End Using
    End Sub

    ''' <summary>
    ''' Runs a short test in slot 6, exports it the way Export Group does, then checks the file's
    ''' lines and that its validation string detects an edited record count.
    ''' </summary>
    <Fact>
    Public Sub SlotTestDataExportsWithEventsAndAValidationStringThatChecksOnlyUnedited()
        ' The process id in the folder name keeps parallel runs from sharing an export folder.
        Dim sDir As String = Path.Combine(Path.GetTempPath(), "xc6000-export-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(sDir)
        Dim sFile As String = Path.Combine(sDir, "slot6.txt")
        Using s As New XC6000Session()
            Gs_Profile(11) = "Export client"
            Gs_Profile_Name = "Export client.pro"
            Dim oScreen As Mem_Slots = Nothing
            Dim d As New Driver
            d.On(Of Form1)(Sub(f) f.Button_Export_Data.PerformClick())
            ' Only captures the screen. Run ends with Mem_Slots still open, so the test can call
            ' its methods directly.
            d.On(Of Mem_Slots)(Sub(f) oScreen = f, Function(f) f.Enabled)
            d.Run(20)
            oScreen.Save_Profile_To_Slot(6)
            ' Reset before this click, which is made outside the driver and so does not wait for
            ' Gi_Button_Delay.
            Gi_Button_Delay = 0
            oScreen.Button_Cancel.PerformClick()

            ' A short run in slot 6, paused once and given a flow change while paused.
            Assert.Equal("OK", Set_Memory_Slot(6))
            ' Mode 2 falls between two mode 3 periods, and block 45 is sent with 50 while in it.
            ' The export below must show a manual pause line followed by a "Flow Adjust: 50" line.
            Assert.Equal("OK", moComm.Set_Mode(3))
            ' The condition is never true, so this simply keeps the loop pumping for six seconds
            ' while the run records data.
            XC6000Session.Wait(Function() False, 6)
            Assert.Equal("OK", moComm.Set_Mode(2))
            SendBlock(45, FiveCharStr(50), False, "test")
            Assert.Equal("OK", moComm.Set_Mode(3))
            XC6000Session.Wait(Function() False, 5)
            Assert.Equal("OK", moComm.End_Early())

            d = New Driver
            ' Waits for Form1 to be enabled, since the first export screen was cancelled only just
            ' before.
            d.On(Of Form1)(Sub(f) f.Button_Export_Data.PerformClick(), Function(f) f.Enabled)
            d.On(Of Mem_Slots)(Sub(f) oScreen = f, Function(f) f.Enabled)
            d.Run(20)
            Assert.Equal(" Export client.pro", oScreen.Label_Name_Slot6.Text)
            ' The count label is waited on rather than read at once, because the clicks may not
            ' have updated it yet when they return.
            oScreen.Button_Sel_All.PerformClick()
            Assert.True(oScreen.CheckBox_Exp6.Checked)
            Assert.True(XC6000Session.Wait(Function() oScreen.Label_Exp_Count.Text = "1", 2))
            oScreen.Button_Sel_None.PerformClick()
            Assert.False(oScreen.CheckBox_Exp6.Checked)
            Assert.True(XC6000Session.Wait(Function() oScreen.Label_Exp_Count.Text = "0", 2))

            ' What Export Group runs for each slot after the save dialog gave the folder.
            oScreen.CheckBox_Interlace_Events.Checked = True
            ' Get_Dir_Name returns the folder of the given path with a trailing forward slash, and
            ' Export gets the file name appended to it.
            Assert.Equal(sDir & "/", oScreen.Get_Dir_Name(sFile))
            ' The record parser is reset before Export, as Export Group does for each slot.
            oScreen.Par_SD_RAM_Data2("init", " ")
            ' Gs_Slot_Names(6, 3) gives the slot's record count, filled when the screen listed the
            ' slots.
            oScreen.Export(6, oScreen.Get_Dir_Name(sFile) & "slot6.txt", CInt(Gs_Slot_Names(6, 3)))
            ' Disposed by hand, because Cancel was never clicked on this second screen.
            oScreen.Dispose()
        End Using
        Dim sLines() As String = File.ReadAllLines(sFile)
        ' A data line starts with date, time, then a padded number. Event lines and header lines
        ' do not match.
        Dim iData As Integer = sLines.Count(Function(l) Regex.IsMatch(l, "^\d\d/\d\d/\d\d,\d\d:\d\d:\d\d,\s+\d"))
        ' Two or three records, depending on how the eleven seconds of running fall on the
        ' recording interval.
        Assert.InRange(iData, 2, 3)
        ' The header's record count must equal the number of data lines actually written.
        Assert.Contains("'Data Records:'," & iData, sLines)
        Assert.Contains("11. Client Information Name ..................... Export client", sLines)
        Dim iPause As Integer = Array.FindIndex(sLines, Function(l) l.EndsWith(",'Pause: [Manual Pause]'"))
        Assert.True(iPause > 0)
        Assert.EndsWith(",'Flow Adjust: 50'", sLines(iPause + 1))
        Assert.StartsWith("'File Validation String:','", sLines.Last())
        Assert.Equal("YES", Data_File_Validations.File_Validation_Result(sFile))
        ' Only the count in the header is changed, by one. The validation string at the end must
        ' then fail, so it covers the header as well as the data.
        File.WriteAllText(sFile, File.ReadAllText(sFile).Replace("'Data Records:'," & iData, "'Data Records:'," & iData + 1))
        Assert.Equal("NO", Data_File_Validations.File_Validation_Result(sFile))
        Directory.Delete(sDir, True)
    End Sub

    ''' <summary>
    ''' Deletes slot 3 after a Yes in the confirmation box, then pages forward through the slot list
    ''' to its last page and back one page.
    ''' </summary>
    <Fact>
    Public Sub SlotIsDeletedAfterConfirmationAndPagesRunToSlot99()
        Using s As New XC6000Session()
            ' A run leaves slot 3 with its name record.
            Assert.Equal("OK", Set_Memory_Slot(3))
            Assert.Equal("OK", moComm.Set_Mode(3))
            Assert.Equal("OK", moComm.End_Early())
            Dim sName As String = "", sName_After As String = Nothing, sPage5 As String = "", sLast As String = "", sPage4 As String = "", sFirst As String = ""
            Dim bLast_Enabled, bNext_Enabled As Boolean
            Dim d As New Driver
            d.On(Of Form1)(Sub(f) f.Button_Load_Profile.PerformClick())
            d.On(Of Mem_Slots)(Sub(f)
                                   sName = f.Label_Name_Slot3.Text
                                   f.Button_Del3.PerformClick()
                               End Sub, Function(f) f.Enabled)
            d.OnMessageBox("Yes")
            d.On(Of Mem_Slots)(Sub(f)
                                   sName_After = f.Label_Name_Slot3.Text
                                   ' Four Next clicks go from page 1 to page 5. Gi_Button_Delay is
                                   ' zeroed before each, because these clicks run inside one step
                                   ' and do not wait for it.
                                   For i As Integer = 1 To 4
                                       Gi_Button_Delay = 0
                                       f.Button_Next.PerformClick()
                                   Next
                                   sPage5 = f.Label_Page.Text
                                   ' Twenty buttons per page, so page 5 shows slots 81 to 100.
                                   ' Button 19 is slot 99, and button 20 would be slot 100, which
                                   ' does not exist, so it is blank and disabled.
                                   sLast = f.Button_Slot20.Text & "|" & f.Button_Slot19.Text
                                   bLast_Enabled = f.Button_Slot20.Enabled
                                   bNext_Enabled = f.Button_Next.Enabled
                                   Gi_Button_Delay = 0
                                   f.Button_Previous.PerformClick()
                                   sPage4 = f.Label_Page.Text
                                   ' Page 4 starts at (4 - 1) * 20 + 1 = 61.
                                   sFirst = f.Button_Slot1.Text
                                   Gi_Button_Delay = 0
                                   f.Button_Cancel.PerformClick()
                               End Sub, Function(f) f.Enabled AndAlso f.Label_Name_Slot3.Text = "")
            d.Run(20)
            Assert.StartsWith(" Slot 3 test ", sName)
            Assert.Equal("", sName_After)
            ' Exactly one cmd 4 naming slot 00003 reaches the console.
            Assert.Equal(1, Count(s.Console.Log, "cmd 4 ""00003"""))
            Assert.Equal("", Gs_Slot_Names(3, 0))
            Assert.Equal("5 of 5", sPage5)
            Assert.Equal("|99", sLast)
            Assert.False(bLast_Enabled)
            Assert.False(bNext_Enabled)
            Assert.Equal("4 of 5", sPage4)
            Assert.Equal("61", sFirst)
        End Using
    End Sub

    ''' <summary>
    ''' Set Probe keeps Accept disabled while live temperatures are off their set points until all
    ''' three checks are bypassed. Once the temperatures are ready, it enables Accept by itself with
    ''' no bypass ticked.
    ''' </summary>
    <Fact>
    Public Sub SetProbeAcceptsOnlyWhenTheLiveTemperaturesAreReadyOrBypassed()
        Using s As New XC6000Session()
            Dim sStatus As String = "", bAccept_Waiting As Boolean = True
            Gb_Probe_Passed = False
            Gs_Profile(80) = "500"                                 ' the heaters are far below it
            Gs_Profile(81) = "34"                                  ' the chiller is far above it
            Dim d As New Driver
            d.On(Of Form1)(Sub(f) f.Button_Set_Probe.PerformClick())
            d.On(Of Set_Probe)(Sub(f)
                                   bAccept_Waiting = f.Button_Accept.Enabled
                                   f.CheckBox_ByPass_Trap.Checked = True
                                   f.CheckBox_ByPass_Probe.Checked = True
                                   f.CheckBox_ByPass_Chiller.Checked = True
                               End Sub, Function(f) f.Label_Trap_Status.Text = "Waiting" AndAlso f.Label_Chiller_Status.Text = "Waiting")
            ' A separate step that waits for Accept to become enabled after the bypasses, then
            ' clicks it, which sets Gb_Probe_Passed.
            d.On(Of Set_Probe)(Sub(f) f.Button_Accept.PerformClick(), Function(f) f.Button_Accept.Enabled)
            d.On(Of Form1)(Sub(f)
                           End Sub, Function(f) f.Enabled)
            d.Run(20)
            Assert.False(bAccept_Waiting)
            Assert.True(Gb_Probe_Passed)

            Gb_Probe_Passed = False
            Gs_Profile(80) = "60"                                  ' now the live temperatures are ready
            Gs_Profile(81) = "80"
            d = New Driver
            d.On(Of Form1)(Sub(f) f.Button_Set_Probe.PerformClick())
            d.On(Of Set_Probe)(Sub(f)
                                   sStatus = f.Label_Trap_Status.Text & f.Label_Probe_Status.Text & f.Label_Chiller_Status.Text &
                                             f.CheckBox_ByPass_Trap.Checked & f.CheckBox_ByPass_Chiller.Checked
                                   ' Cancel instead of Accept, so Gb_Probe_Passed must stay False
                                   ' even though every status was Ready.
                                   f.Button_Cancel.PerformClick()
                               End Sub, Function(f) f.Button_Accept.Enabled)
            d.On(Of Form1)(Sub(f)
                           End Sub, Function(f) f.Enabled)
            d.Run(20)
            ' Booleans concatenated to a string give "True" or "False", so both bypass boxes must
            ' be unticked.
            Assert.Equal("ReadyReadyReadyFalseFalse", sStatus)
            Assert.False(Gb_Probe_Passed)
        End Using
    End Sub

    ''' <summary>
    ''' The rename dialog shows the current name without its extension, drops characters a name
    ''' cannot hold as they are typed, and writes the name with ".pro" only on Continue, not on
    ''' Cancel.
    ''' </summary>
    <Fact>
    Public Sub RenameShowsTheNameWithoutProAndStoresTheCleanedNameOnlyOnContinue()
        Dim sOld As String = Gs_Profile_Name
        Dim sShown As String = "", sTyped As String = ""
        ' An upper-case ".PRO" is also removed from the text shown.
        Gs_Profile_Name = "Old Name.PRO"
        Dim d As New Driver
        d.On(Of Rename_Profile_Option)(Sub(f)
                                           sShown = f.TextBox1.Text
                                           f.TextBox1.Text = "New/Name*1"
                                           ' Read back straight after setting, so "/" and "*" are
                                           ' already gone from the box before Continue is clicked.
                                           sTyped = f.TextBox1.Text
                                           f.Button_Continue.PerformClick()
                                       End Sub)
        d.On(Of Rename_Profile_Option)(Sub(f)
                                           f.TextBox1.Text = "Other"
                                           f.Button_Cancel.PerformClick()
                                       End Sub)
        ' The dialogs are opened from a timer, because ShowDialog blocks. The second dialog opens
        ' only after the first closes, by which time the driver is already polling for the second
        ' step.
        Dim t As New Timer With {.Interval = 10}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Call New Rename_Profile_Option().ShowDialog()
                               Call New Rename_Profile_Option().ShowDialog()
                           End Sub
        Gi_Button_Delay = 0
        t.Start()
        d.Run(10)
        ' The second dialog may still be open when Run returns, so this waits for it to close
        ' before asserting.
        XC6000Session.Wait(Function() Not Shown(Of Rename_Profile_Option)(), 2)
        Assert.Equal("Old Name", sShown)
        Assert.Equal("NewName1", sTyped)
        ' The Cancel in the second dialog, with "Other" typed, left the name from Continue in
        ' place.
        Assert.Equal("NewName1.pro", Gs_Profile_Name)
        Gs_Profile_Name = sOld
    End Sub

    ''' <summary>Sample5's checks: the first bad field gives its message and False.</summary>
    <Fact>
    Public Sub TestSetupPageValidatesFlowHeaterChillerPitotSpanAndBaseline()
        ' The unit setting is global, so it is saved here and restored in Finally.
        Dim bEnglish As Boolean = Gb_English_Unit
        Init_Profile()
        Dim oPage As New Sample5
        oPage.Show()
        ' Each check first restores a set of values that passes, including Constant flow and
        ' English units, and then applies one change. The result is "True" when validation passes,
        ' otherwise the messages of the Error_Screens shown, joined by "|". Those screens are
        ' disposed so the next check starts with none open.
        Dim Check As Func(Of Action, String) =
            Function(aSet As Action) As String
                oPage.TextBox_Target_Flow_Rate.Text = "500"
                oPage.TextBox_Probe_Set_Temp.Text = "250"
                oPage.TextBox_Chiller_Set_Temp.Text = "34"
                oPage.TextBox_Pitot_Coefficient.Text = ".84"
                oPage.TextBox_Ext_Input_Hi_Translated.Text = "1000"
                oPage.TextBox_Baseline_Time.Text = "60"
                oPage.RadioButton_Flow_Constant.Checked = True
                Gb_English_Unit = True
                aSet()
                Dim bValid As Boolean = oPage.Validate_Test_Setup_Screen()
                Dim lShown As List(Of Error_Screen) = Application.OpenForms.OfType(Of Error_Screen)().ToList()
                Dim sResult As String = If(bValid, "True", "") & String.Join("|", lShown.Select(Function(f) f.Label_Message.Text))
                lShown.ForEach(Sub(f) f.Dispose())
                Return sResult
            End Function
        Try
            Assert.Equal("True", Check(Sub()
                                       End Sub))
            Assert.Equal("Initial Flow Rate: must be a whole number (no decimal).", Check(Sub() oPage.TextBox_Target_Flow_Rate.Text = "500.5"))
            ' The flow limits are inclusive: 199 and 2001 fail, while 2000 passes.
            Assert.Equal("Initial Flow Rate: must be 200 to 2000 ccm.", Check(Sub() oPage.TextBox_Target_Flow_Rate.Text = "199"))
            Assert.Equal("Initial Flow Rate: must be 200 to 2000 ccm.", Check(Sub() oPage.TextBox_Target_Flow_Rate.Text = "2001"))
            Assert.Equal("True", Check(Sub() oPage.TextBox_Target_Flow_Rate.Text = "2000"))
            Assert.Equal("Trap and Probe Heaters Temperature: must be 100-999°F.", Check(Sub() oPage.TextBox_Probe_Set_Temp.Text = "99"))
            Assert.Equal("Trap and Probe Heaters Temperature: must be 100-999°F.", Check(Sub() oPage.TextBox_Probe_Set_Temp.Text = "1000"))
            ' With metric units the heater range is 37-536°C, so 537 fails and 37 passes.
            Assert.Equal("Trap and Probe Heaters Temperature: must be 37-536°C.", Check(Sub()
                                                                                          Gb_English_Unit = False
                                                                                          oPage.TextBox_Probe_Set_Temp.Text = "537"
                                                                                      End Sub))
            Assert.Equal("True", Check(Sub()
                                           Gb_English_Unit = False
                                           oPage.TextBox_Probe_Set_Temp.Text = "37"
                                       End Sub))
            Assert.Equal("Chiller Temperature: must be a whole number (no decimal).", Check(Sub() oPage.TextBox_Chiller_Set_Temp.Text = "3.5"))
            ' The pitot coefficient counts only for Delta_P (internal) flow.
            Assert.Equal("True", Check(Sub() oPage.TextBox_Pitot_Coefficient.Text = "1.2"))
            Assert.Equal("Pitot Coefficent: must be less than 1", Check(Sub()
                                                                            oPage.RadioButton_Flow_Internal.Checked = True
                                                                            oPage.TextBox_Pitot_Coefficient.Text = "1.2"
                                                                        End Sub))
            ' Zero and a blank are told apart: "0" fails with its own message, while an empty box
            ' passes.
            Assert.Equal("Pitot Coefficent: cannot be zero (<blank> is ok).", Check(Sub()
                                                                                        oPage.RadioButton_Flow_Internal.Checked = True
                                                                                        oPage.TextBox_Pitot_Coefficient.Text = "0"
                                                                                    End Sub))
            Assert.Equal("Pitot Coefficent: must be greater than 0.", Check(Sub()
                                                                                oPage.RadioButton_Flow_Internal.Checked = True
                                                                                oPage.TextBox_Pitot_Coefficient.Text = "-0.5"
                                                                            End Sub))
            Assert.Equal("Pitot Coefficent: must be a numeric value.", Check(Sub()
                                                                                 oPage.RadioButton_Flow_Internal.Checked = True
                                                                                 oPage.TextBox_Pitot_Coefficient.Text = "a"
                                                                             End Sub))
            Assert.Equal("True", Check(Sub()
                                           oPage.RadioButton_Flow_Internal.Checked = True
                                           oPage.TextBox_Pitot_Coefficient.Text = ""
                                       End Sub))
            ' With External flow, a span of 0 fails the 1 to 9999 rule.
            Assert.Equal("External Flow Input Scaling: Span must be 1 to 9999.", Check(Sub()
                                                                                           oPage.RadioButton_Flow_External.Checked = True
                                                                                           oPage.TextBox_Ext_Input_Hi_Translated.Text = "0"
                                                                                       End Sub))
            Assert.Equal("Minutes to establish the baseline: must be 1-60 minutes.", Check(Sub()
                                                                                               oPage.RadioButton_Flow_External.Checked = True
                                                                                               oPage.TextBox_Baseline_Time.Text = "61"
                                                                                           End Sub))
            Assert.Equal("Minutes to establish the baseline: must be a whole number (no decimal).", Check(Sub()
                                                                                                              oPage.RadioButton_Flow_Internal.Checked = True
                                                                                                              oPage.TextBox_Baseline_Time.Text = "1.5"
                                                                                                          End Sub))
            ' Flow is back to Constant here, and even "x" in the baseline box passes, unlike the
            ' External and Internal cases above.
            Assert.Equal("True", Check(Sub() oPage.TextBox_Baseline_Time.Text = "x"))
        Finally
            Gb_English_Unit = bEnglish
            oPage.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Sample5's moisture constant box is on the screen once "No Moisture Display" is cleared (its
    ''' colour where it stands), and what is typed there is record 83, shown again on the page.
    ''' </summary>
    <Fact>
    Public Sub MoistureConstantBoxShowsWhenChosenAndItsValueIsRecord83()
        Init_Profile()                                               ' "No Moisture Display", constant
        Dim oPage As New Sample5
        oPage.Show()
        Try
            oPage.CheckBox_No_MAC_Display.Checked = False
            Dim tb As TextBox = oPage.TextBox_MAC_Const
            ' The pixel is taken three quarters across the box, away from where typed text and the
            ' caret start, so it shows the box's background colour.
            Dim Pixel As Func(Of Integer) = Function()
                                                 Using b As New Drawing.Bitmap(1, 1), g As Drawing.Graphics = Drawing.Graphics.FromImage(b)
                                                     g.CopyFromScreen(tb.PointToScreen(New Drawing.Point(tb.Width * 3 \ 4, tb.Height \ 2)), Drawing.Point.Empty, b.Size)
                                                     Return b.GetPixel(0, 0).ToArgb()
                                                 End Using
                                             End Function
            ' Polled for up to three seconds, because the box is only drawn some time after the
            ' checkbox is cleared.
            Assert.True(XC6000Session.Wait(Function() Pixel() = tb.BackColor.ToArgb(), 3), "the box is not on the screen")
            tb.Text = "12.5"
            ' SaveInfo writes the box into record 83. A new Sample5 then shows that record again.
            oPage.SaveInfo()
            Assert.Equal("12.5", Gs_Profile(83))
        Finally
            oPage.Dispose()
        End Try
        Using oAgain As New Sample5
            oAgain.Show()
            Assert.Equal("12.5", oAgain.TextBox_MAC_Const.Text)
        End Using
    End Sub

    ''' <summary>iCS gives the two checksum bytes UploadString_ appends: 65536 minus the 16-bit sum.</summary>
    <Fact>
    Public Sub SectorChecksumIsTheComplementOfThe16BitByteSum()
        ' The checksum covers only the first 510 characters of the sector.
        Using oScreen As New Mem_Slots
            Assert.Equal(0, oScreen.iCS(New String(Chr(0), 510)))
            ' 500 bytes of 2 sum to 1000, so the result is 65536 - 1000 = 64536.
            Assert.Equal(65536 - 1000, oScreen.iCS(New String(Chr(2), 500) & New String(Chr(0), 10)))
            ' 510 * 255 = 130050 wraps to 64514; the complement 1022 is sent as 3 then 254, and the
            ' two bytes after the 510 data bytes do not count.
            Dim sSector As String = New String(Chr(255), 510) & Chr(3) & Chr(254)
            ' The expected 1022 equals 3 * 256 + 254, the two bytes already placed at the end.
            Assert.Equal(256 * 3 + 254, oScreen.iCS(sSector))
        End Using
    End Sub

    ''' <summary>
    ''' One data record in the console's 51-byte layout as Par_SD_RAM_Data2 reads it, written the way
    ''' ExportData writes it: date, time, then Create_Output_String's columns.
    ''' </summary>
    <Fact>
    Public Sub DataRecordBecomesOneExportLineInTheProgramUnits()
        ' Builds one raw data record by hand, parses it, and checks every exported column in
        ' order.
        Using s As New XC6000Session()
            Dim iWords(15) As Integer
            iWords(0) = 500 + 250 * 5                               ' vacuum A 5 inHg on the stand-in's scale
            iWords(1) = 500 + 250 * 4
            iWords(2) = 500 + 3 * 1500                              ' mass flow A 1500 cc/min
            iWords(3) = 500 + 3 * 1000
            iWords(5) = 4000                                        ' baro at its calibration point, 29.92
            iWords(8) = 200 + 2 * 300                               ' stack 300 °F
            For i As Integer = 9 To 15 : iWords(i) = 200 + 2 * 100 : Next
            Dim b(50) As Integer
            b(0) = &H10                                             ' a data record
            ' The words are stored transposed. Bit b of word w goes to byte 2 + b as bit 7 - w.
            ' For example, word 0 is 1750 with bit 1 set, so byte 3 gets 128. Words 0-7 use 13
            ' bits, in bytes 2 to 14. Words 8-15 use 12 bits, in bytes 15 to 26.
            For w As Integer = 0 To 7
                For bit As Integer = 0 To 12
                    If (iWords(w) >> bit And 1) = 1 Then b(2 + bit) = b(2 + bit) Or (1 << (7 - w))
                Next
                For bit As Integer = 0 To 11
                    If (iWords(8 + w) >> bit And 1) = 1 Then b(15 + bit) = b(15 + bit) Or (1 << (7 - w))
                Next
            Next
            b(29) = 4000 \ 256 : b(30) = 4000 Mod 256               ' DGM A low word 4000 counts
            Dim dt As New Date(2026, 3, 9, 14, 25, 37)
            ' The packing is: year mod 100 shifted left 2 with the day's top bits; then the day's
            ' low 2 bits, the month shifted left 1 and the hour's top bit; then the hour's low 4
            ' bits and the minute's top 4 bits; then the minute's low 2 bits and the seconds.
            b(35) = (dt.Year Mod 100) << 2 Or dt.Day >> 2
            b(36) = (dt.Day And 3) << 6 Or dt.Month << 1 Or dt.Hour >> 4
            b(37) = (dt.Hour And 15) << 4 Or dt.Minute >> 2
            b(38) = (dt.Minute And 3) << 6 Or dt.Second
            b(43) = 1000 \ 256 : b(44) = 1000 Mod 256                ' moving target 1000
            b(45) = 128 : b(46) = 255                               ' valves
            Dim sRecord As String = String.Concat(b.Select(Function(x) Chr(x)))

            Using oScreen As New Mem_Slots
                ' These globals are set before parsing because the output columns depend on the
                ' DGM multiplier, gamma and the flow mode records.
                Compute_DGM_Index_Multiplier()
                Gd_Export_Gamma_A = 1.0
                Gs_Profile(71) = "Constant"
                Gs_Profile(82) = "Constant"
                Gs_Profile(90) = "0"
                oScreen.Par_SD_RAM_Data2("init", " ")
                ' The parser returns 1 for a complete data record.
                Assert.Equal(1, oScreen.Par_SD_RAM_Data2("", sRecord))
                oScreen.Create_Output_String(True)
                ' sOut_CSV is private, so it is read by reflection and placed after the time
                ' stamp, as ExportData does.
                Dim sLine As String = oScreen.Record_Time_Stamp() & "," &
                    CStr(GetType(Mem_Slots).GetField("sOut_CSV", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(oScreen))
                Dim sCols() As String = sLine.Split(","c).Select(Function(c) c.Trim()).ToArray()
                Assert.Equal({"03/09/26", "14:25:37", "300", "100", "100", "100", "100", "100", "100", "100",
                              "1.500", "5.0", "2.000", "1.000", "4.0", "0.000", "-", "29.92"}, sCols.Take(18))
                ' The last column is empty after Trim, because the line ends with a comma followed
                ' by the line break that the next assertion checks.
                Assert.Equal({"-", "-", "1000", "50.2", "100.0", "-", "-", ""}, sCols.Skip(sCols.Length - 8))
                Assert.EndsWith(vbCrLf, sLine)
            End Using
        End Using
    End Sub
End Class
