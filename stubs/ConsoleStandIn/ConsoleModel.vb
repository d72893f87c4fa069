' STAND-IN for the measuring console (XC6000 / XC-30B): a plain state model of the console.
' Everything it reports is computed from what the PC told it (commands, uploads) and from the
' clock: run state, pumps and valves, heater temperatures, DGM counters, memory slots, the
' calibration block and the log counters. Byte strings are Strings whose characters are 0..255.
Imports System.Text

Public Class ConsoleModel
    Public Const SECTOR_SIZE As Integer = 512
    Private Const RECORD_SIZE As Integer = 51
    Private Const RECORDS_PER_SECTOR As Integer = 10
    Private Const FIRST_DATA_SECTOR As Integer = 31     ' data sectors of a slot start here
    Private Const CAL_SNAPSHOT_SECTOR As Integer = 26   ' calibration copied here at test start
    Private Const RECORD_SECONDS As Integer = 5         ' one data record per 5 s of running
    Private Const AMBIENT As Double = 70.0              ' °F
    Private Const HIGH_VACUUM As Double = 10.0          ' inHg
    Private Const LEAK_CCM_PER_INHG As Double = 0.5     ' leak of a capped sample line
    Private Const STACK_VELOCITY As Double = 1000.0     ' cm/s, the stack signal's nominal value
    Private Const DEFAULT_FLOW As Integer = 1000        ' sccm and minutes of a run whose profile has none
    Private Const DEFAULT_MINUTES As Integer = 60
    Public Const FIRMWARE_VERSION As String = "00095"

    ' Sensor scales (ADC counts); the default calibration block is built on the same scales.
    Private Shared ReadOnly TC_POINTS As Integer() = {0, 100, 200, 300, 400, 500, 700, 1000, 1300, 1600, 2000}
    Private Shared Function TcAdc(ByVal degF As Double) As Integer
        Return CInt(200 + 2 * degF)
    End Function
    Private Shared Function VacAdc(ByVal inHg As Double) As Integer
        Return CInt(500 + 250 * inHg)
    End Function
    Private Shared Function FlowAdc(ByVal sccm As Double) As Integer
        Return CInt(500 + 3 * sccm)
    End Function
    Private Const BARO_ADC As Integer = 4000
    Private Const DELTAP_ZERO_ADC As Integer = 4000

    Private ReadOnly mLock As New Object
    Private mClockOffset As TimeSpan = TimeSpan.Zero
    Private mLastUpdate As DateTime = DateTime.Now
    Private ReadOnly mPowerOn As DateTime = DateTime.Now

    ' Run
    Private mRunState As Integer            ' 0 idle, 1 baseline, 2 paused, 3 running, 4 completed
    Private mBaselineLeft As Double         ' seconds of baseline before running
    Private mPauseBits As Integer
    Private mDurationMin As Double = DEFAULT_MINUTES
    Private mRunSeconds As Double
    Private mTestStart As DateTime
    Private mRecordClock As Double
    Private mRecordCount As Integer
    Private mRunSlot As Integer
    Private ReadOnly mRunSum(15) As Double          ' ADC words 0-15 integrated over the run
    Private mRunTime As Double
    Private ReadOnly mSampleSum(15) As Double       ' and over the current record period
    Private mSampleTime As Double
    Private mBaseSum As Double                      ' the stack velocity integrated over the baseline
    Private mBaseTime As Double

    ' Pumps and valves (per mille), flows (sccm), vacuum (inHg), DGM counters (quads)
    Private mPump(1) As Integer
    Private mValve(1) As Integer
    Private mManual As Boolean
    Private mCapped As Boolean              ' leak test (id 46): sample inlets capped
    Private mDgmFlowing As Boolean
    Private mTargetFlow As Integer = DEFAULT_FLOW
    Private mFlowAdjust As Integer
    Private mFlowType As Integer
    Private mFlow(1) As Double
    Private mVac(1) As Double
    Private mVacMax(1) As Double
    Private mDgm(1) As Double
    Private mDgmStart(3) As Integer

    ' Heater and status
    Private mHeaterOn As Boolean = True
    Private mSetTemp As Integer = 248
    Private mBias As Integer
    Private mTemp() As Double = {AMBIENT, AMBIENT, AMBIENT, AMBIENT, AMBIENT, AMBIENT, AMBIENT, 85}
    Private mMacRelay As Boolean
    Private mFlowRelay As Boolean
    Private mOverride As Integer
    Private mAlarm As Integer
    Private mDeltaPZero As Integer = DELTAP_ZERO_ADC

    ' Memory
    Private mSlot As Integer = 1
    Private ReadOnly mSectors As New Dictionary(Of Integer, Byte())
    Private mLargeBlock As Byte()
    Private mLargeBlockGood As Boolean
    Private mLargeBlockResidue As Integer
    Private mCal As Byte() = DefaultCalibration()
    Private ReadOnly mLogs(127) As Long
    Private mLogsCleared As DateTime = DateTime.Now
    Private mRunSecondsLogged As Double

    ' Firmware image kept by the boot loader
    Public BootMode As Boolean
    Public ReadOnly Firmware As New SortedDictionary(Of Integer, Byte())
    Public FirmwareGood As Integer
    Public FirmwareBad As Integer
    Public FirmwareRefuse As Integer

    Public Function ConsoleNow() As DateTime
        Return DateTime.Now + mClockOffset
    End Function

    ' ---------------------------------------------------------------- commands

    ''' <summary>Applies one framed command; returns the 5-character reply data, or Nothing.</summary>
    Public Function Command(ByVal id As Integer, ByVal data As String) As String
        SyncLock mLock
            UpdateLocked()
            Dim v As Integer = LeadingInt(data)
            Select Case id
                Case 1 : mManual = False
                Case 2 : mManual = True
                Case 3 : mDgm(0) = 0 : mDgm(1) = 0
                Case 4 : ClearSlot(v)
                Case 5 : SetClock(data, True)
                Case 6 : SetClock(data, False)
                Case 8 : Return If(mLargeBlockGood, "00000", Math.Max(1, mLargeBlockResidue).ToString("00000"))
                Case 9, 11
                    If Not mLargeBlockGood Then Return "00001"
                    If id = 11 Then mSectors(mSlot * 10000 + v) = CType(mLargeBlock.Clone(), Byte())
                    Return "00000"
                Case 10
                    If Not mLargeBlockGood Then Return "00001"
                    mCal = CType(mLargeBlock.Clone(), Byte())
                    Return "00000"
                Case 15 : mSetTemp = v
                Case 20 : mBias = v
                Case 21 : mSlot = Math.Max(0, Math.Min(99, v))
                Case 22
                    If data.StartsWith("PC") Then
                        If mRunState = 3 Then AppendEvent(6, "1000000000")
                        If mRunState = 3 OrElse mRunState = 2 Then mRunState = 2 : mPauseBits = mPauseBits Or 1
                    ElseIf v = 3 Then
                        If mRunState = 0 Then StartTest() : ReadProfile()
                        If mRunState <> 4 Then mRunState = If(mBaselineLeft > 0, 1, 3) : mPauseBits = 0
                    ElseIf v >= 0 AndAlso v <= 4 Then
                        mRunState = v
                    End If
                Case 24
                    Array.Clear(mLogs, 0, mLogs.Length)
                    mLogsCleared = DateTime.Now : mRunSecondsLogged = 0
                Case 25 : mSectors.Clear()
                Case 26
                    If data.StartsWith("9") Then mTargetFlow = v Mod 10000
                    If data.StartsWith("7") Then mDgmFlowing = True
                    If data.StartsWith("8") Then mDgmFlowing = False
                    Return "00000"
                Case 31, 33 : mPump((id - 31) \ 2) = Clamp(v) : mManual = True : mCapped = False
                Case 32, 34 : mValve((id - 32) \ 2) = Clamp(v) : mManual = True : mCapped = False
                Case 37
                    If mRunState = 2 OrElse mRunState = 3 Then FinishTest()
                Case 38                                             ' flow relay, then MAC relay
                    mFlowRelay = data.StartsWith("1")
                    mMacRelay = data.Length > 1 AndAlso data(1) = "1"c
                Case 41
                    mValve(0) = If((v And 1) <> 0, 1000, 0)
                    mValve(1) = If((v And 2) <> 0, 1000, 0)
                    mManual = True : mCapped = False
                Case 43 : mHeaterOn = Not mHeaterOn
                Case 44
                    If data.Contains("Cmd1") Then Reset()
                    If data.Contains("Cmd2") Then ClearRun()
                Case 45 : mFlowAdjust = v : AppendEvent(2, (v Mod 10000).ToString("0000"))
                Case 46
                    If data.Length >= 8 Then
                        mValve(0) = Clamp(LeadingInt(data.Substring(0, 3)))
                        mValve(1) = Clamp(LeadingInt(data.Substring(3, 3)))
                        mPump(0) = If(data(6) = "1"c, 1000, 0)
                        mPump(1) = If(data(7) = "1"c, 1000, 0)
                        mManual = True : mCapped = True
                    End If
                Case 47 : mAlarm = 0
                Case 49, 50
                    Dim start As Integer = (id - 49) * 2
                    mDgmStart(start) = v \ 10000
                    mDgmStart(start + 1) = v Mod 10000
                Case 51 : mDurationMin = mRunSeconds / 60 + v          ' v minutes left from now
                Case 52 : mFlowType = 1 - mFlowType                ' proportional override on/off
                Case 53                                             ' "1"/"0" per alarm, flow tolerance first
                    mOverride = 0
                    For Each c As Char In data.Trim()
                        mOverride = mOverride * 2 + If(c = "1"c, 1, 0)
                    Next
                Case 54
                    mDeltaPZero = DELTAP_ZERO_ADC
                    Return "00000"
                Case 42 : Return FIRMWARE_VERSION
            End Select
            Return Nothing
        End SyncLock
    End Function

    ''' <summary>Unframed "1CmdN" text: 1 reset, 2 clear the run, 4 reset (the loader's reset).</summary>
    Public Sub RawCommand(ByVal n As Char)
        SyncLock mLock
            UpdateLocked()
            If n = "2"c Then ClearRun() Else Reset()
        End SyncLock
    End Sub

    Private Sub Reset()
        ClearRun()
        mPump(0) = 0 : mPump(1) = 0 : mValve(0) = 0 : mValve(1) = 0
        mManual = False : mCapped = False : mDgmFlowing = False : mAlarm = 0 : mOverride = 0 : mFlowType = 0
    End Sub

    Private Sub ClearRun()
        mRunState = 0 : mPauseBits = 0 : mRunSeconds = 0 : mBaselineLeft = 0
        mRecordClock = 0 : mVacMax(0) = 0 : mVacMax(1) = 0
    End Sub

    Private Sub SetClock(ByVal data As String, ByVal timeOfDay As Boolean)
        If data.Length < 6 OrElse Not IsNumeric(data.Substring(0, 6)) Then Return
        Dim a As Integer = CInt(data.Substring(0, 2)), b As Integer = CInt(data.Substring(2, 2)), c As Integer = CInt(data.Substring(4, 2))
        Dim t As DateTime = ConsoleNow()
        Try
            Dim n As DateTime
            If timeOfDay Then
                n = New DateTime(t.Year, t.Month, t.Day, a, b, c)
            Else
                n = New DateTime(2000 + a, b, c, t.Hour, t.Minute, t.Second)
            End If
            mClockOffset += n - New DateTime(t.Year, t.Month, t.Day, t.Hour, t.Minute, t.Second)
        Catch ex As ArgumentException
        End Try
    End Sub

    ' ---------------------------------------------------------------- simulation

    Public Sub Update()
        SyncLock mLock
            UpdateLocked()
        End SyncLock
    End Sub

    Private Sub UpdateLocked()
        Dim now As DateTime = DateTime.Now
        Dim dt As Double = Math.Min(5.0, (now - mLastUpdate).TotalSeconds)
        mLastUpdate = now
        If dt <= 0 Then Return
        Dim k As Double = Math.Min(1.0, dt / 2.0)     ' flows and vacuum settle in about 2 s
        Dim autoFlow As Boolean = mRunState = 3 OrElse mDgmFlowing
        For s As Integer = 0 To 1
            Dim flow As Double = 0, vac As Double = 0
            If mManual AndAlso mCapped Then
                ' Capped inlet: the pump pulls the line down through the valve; the DGM sees the leak only.
                vac = 20.0 * mPump(s) / 1000 * mValve(s) / 1000
                flow = LEAK_CCM_PER_INHG * mVac(s)
            ElseIf mManual Then
                flow = 2500.0 * mPump(s) / 1000 * mValve(s) / 1000
                vac = 20.0 * mPump(s) / 1000 * (1 - 0.7 * mValve(s) / 1000)
            ElseIf autoFlow Then
                flow = Math.Max(0, MovingTarget() + SignedWord(mFlowAdjust))
                vac = 3 + 4 * flow / 1000
            End If
            mFlow(s) += (flow - mFlow(s)) * k
            mVac(s) += (vac - mVac(s)) * k
            If mRunState = 3 Then mVacMax(s) = Math.Max(mVacMax(s), mVac(s))
            ' High vacuum alarm (A bit 7, B bit 6), latched until ".Clr.Alm", unless overridden.
            If mRunState = 3 AndAlso mVac(s) > HIGH_VACUUM AndAlso (mOverride And 32) = 0 Then mAlarm = mAlarm Or (128 >> s)
            mDgm(s) += mFlow(s) / 30.0 * dt                 ' 0.5 cc a quad
        Next
        ' Heaters (probe 1, trap 6) move toward set + bias; the chiller cools while running.
        Dim heat As Double = If(mHeaterOn, mSetTemp + SignedWord(mBias), AMBIENT)
        Approach(1, heat, dt) : Approach(6, heat, dt)
        Approach(2, If(mRunState = 3, 40.0, AMBIENT), dt)
        Approach(4, AMBIENT + mFlow(0) / 200, dt) : Approach(5, AMBIENT + mFlow(1) / 200, dt)
        If mRunState = 1 Then
            mBaseSum += StackVelocity() * dt : mBaseTime += dt
            mBaselineLeft -= dt
            If mBaselineLeft <= 0 Then mRunState = 3
        ElseIf mRunState = 3 Then
            mRunSeconds += dt : mRunSecondsLogged += dt
            Dim w As Integer() = Words()
            For i As Integer = 0 To 15 : mRunSum(i) += w(i) * dt : mSampleSum(i) += w(i) * dt : Next
            mRunTime += dt : mSampleTime += dt
            mRecordClock += dt
            Do While mRecordClock >= RECORD_SECONDS
                mRecordClock -= RECORD_SECONDS
                AppendRecord()
                Array.Clear(mSampleSum, 0, 16) : mSampleTime = 0
            Loop
            If mDurationMin > 0 AndAlso mRunSeconds >= mDurationMin * 60.0 Then FinishTest()
        End If
    End Sub

    ''' <summary>The stack velocity (cm/s): a slow drift of 10 % around the nominal value, two minutes a cycle.</summary>
    Private Function StackVelocity() As Integer
        Return CInt(STACK_VELOCITY * (1 + 0.1 * Math.Sin(2 * Math.PI * (DateTime.Now - mPowerOn).TotalSeconds / 120)))
    End Function

    Private Function Baseline() As Integer
        Return CInt(mBaseSum / mBaseTime)
    End Function

    ''' <summary>Once the baseline is set, the target follows the stack velocity until the test ends, unless overridden (cmd 52).</summary>
    Private Function MovingTarget() As Integer
        If mRunState < 2 OrElse mRunState = 4 OrElse mBaseTime = 0 OrElse mFlowType = 1 Then Return mTargetFlow
        Return CInt(mTargetFlow * StackVelocity() / Baseline())
    End Function

    Private Sub Approach(ByVal i As Integer, ByVal target As Double, ByVal dt As Double)
        Dim stepMax As Double = 3.0 * dt                    ' at most 3 °F a second
        mTemp(i) += Math.Max(-stepMax, Math.Min(stepMax, target - mTemp(i)))
    End Sub

    Private Shared Function SignedWord(ByVal v As Integer) As Integer
        Return If(v > 9000, v - 9999, v)
    End Function

    Private Shared Function Clamp(ByVal v As Integer) As Integer
        Return Math.Max(0, Math.Min(1000, v))
    End Function

    Public Shared Function LeadingInt(ByVal s As String) As Integer
        Dim n As Long = 0
        For Each c As Char In s.Trim()
            If c < "0"c OrElse c > "9"c Then Exit For
            n = Math.Min(n * 10 + AscW(c) - 48, Integer.MaxValue)
        Next
        Return CInt(n)
    End Function

    ''' <summary>
    ''' The run's settings from the profile in the current slot (Gs_Profile(1 to 99) tab-separated from
    ''' sector 1, ended by a CR): record 79 target flow, records 66-68 duration (days, hours, minutes),
    ''' record 92 baseline minutes unless record 71 (flow control) is "Constant". Empty values keep the defaults.
    ''' </summary>
    Private Sub ReadProfile()
        Dim sb As New StringBuilder
        Dim b As Byte() = Nothing
        Dim n As Integer = 1
        Do While sb.ToString().IndexOf(vbCr) < 0 AndAlso mSectors.TryGetValue(mSlot * 10000 + n, b)
            sb.Append(Encoding.ASCII.GetString(b, 0, 510))
            n += 1
        Loop
        Dim f As String() = sb.ToString().Split(CChar(vbCr))(0).Split(CChar(vbTab))
        mTargetFlow = DEFAULT_FLOW : mDurationMin = DEFAULT_MINUTES : mBaselineLeft = 0
        If f.Length < 92 Then Return
        If f(78) <> "" Then mTargetFlow = CInt(Val(f(78)))
        If f(65) <> "" AndAlso f(66) <> "" AndAlso f(67) <> "" Then mDurationMin = CInt((Val(f(65)) * 24 + Val(f(66))) * 60 + Val(f(67)))
        If f(70) <> "Constant" Then mBaselineLeft = Val(f(91)) * 60
    End Sub

    Private Sub StartTest()
        mRunSeconds = 0 : mRecordClock = 0 : mRecordCount = 0
        Array.Clear(mRunSum, 0, 16) : Array.Clear(mSampleSum, 0, 16) : mRunTime = 0 : mSampleTime = 0
        mBaseSum = 0 : mBaseTime = 0 : mFlowType = 0
        mTestStart = ConsoleNow()
        mRunSlot = mSlot
        mLogs(30) += 1
        Dim base As Integer = mRunSlot * 10000
        For Each key As Integer In New List(Of Integer)(mSectors.Keys)
            If key >= base + FIRST_DATA_SECTOR AndAlso key < base + 10000 Then mSectors.Remove(key)
        Next
        mSectors(base + CAL_SNAPSHOT_SECTOR) = CType(mCal.Clone(), Byte())
        Dim nameBlock As Byte() = Nothing
        If Not mSectors.TryGetValue(base, nameBlock) Then
            nameBlock = New Byte(SECTOR_SIZE - 1) {}
            For i As Integer = 0 To SECTOR_SIZE - 1 : nameBlock(i) = 32 : Next
            Dim nm As Byte() = Encoding.ASCII.GetBytes("Slot " & mRunSlot & " test " & mTestStart.ToString("yyyy-MM-dd HH:mm"))
            Array.Copy(nm, 0, nameBlock, 255, nm.Length)
            mSectors(base) = nameBlock
        End If
        ' Directory fields: YY MM DD hh mm ss at 212..222 (every second byte), size at 243/244.
        Dim t As DateTime = mTestStart
        Dim stamp As Integer() = {t.Year Mod 100, t.Month, t.Day, t.Hour, t.Minute, t.Second}
        For i As Integer = 0 To 5 : nameBlock(211 + 2 * i) = CByte(stamp(i)) : Next
        SetDirectorySize(nameBlock, 0)
    End Sub

    Private Sub FinishTest()
        mRunState = 4
        mLogs(32) += 1
    End Sub

    Private Shared Sub SetDirectorySize(ByVal nameBlock As Byte(), ByVal records As Integer)
        Dim size As Integer = Math.Max(0, Math.Min(65535, records - 1))
        nameBlock(242) = CByte(size \ 256) : nameBlock(243) = CByte(size Mod 256)
        SetBlockChecksum(nameBlock, True)
    End Sub

    ''' <summary>Bytes 510/511: 16-bit sum of bytes 0..509 (two's complement when asked), high first.</summary>
    Private Shared Sub SetBlockChecksum(ByVal b As Byte(), ByVal complement As Boolean)
        Dim sum As Integer = 0
        For i As Integer = 0 To 509 : sum = (sum + b(i)) And &HFFFF : Next
        If complement Then sum = (65536 - sum) And &HFFFF
        b(510) = CByte(sum \ 256) : b(511) = CByte(sum Mod 256)
    End Sub

    ''' <summary>One 51-byte record in the layout Mem_Slots.Par_SD_RAM_Data2 reads.</summary>
    Private Sub AppendRecord()
        Dim rec(RECORD_SIZE - 1) As Byte
        rec(0) = &H10                                              ' record type 1, no digital inputs
        Dim w As Integer() = Words()
        For word As Integer = 0 To 7                               ' 13-bit words, one bit plane a byte
            For bit As Integer = 0 To 12
                If ((w(word) >> bit) And 1) <> 0 Then rec(2 + bit) = CByte(rec(2 + bit) Or (1 << (7 - word)))
            Next
        Next
        For word As Integer = 0 To 7                               ' 12-bit thermocouple words
            For bit As Integer = 0 To 11
                If ((w(8 + word) >> bit) And 1) <> 0 Then rec(15 + bit) = CByte(rec(15 + bit) Or (1 << (7 - word)))
            Next
        Next
        For s As Integer = 0 To 1                                  ' DGM counts, high word then low word
            Dim q As Long = CLng(mDgm(s))
            Put16(rec, 27 + 4 * s, CInt((q >> 16) And &HFFFF)) : Put16(rec, 29 + 4 * s, CInt(q And &HFFFF))
        Next
        Put16(rec, 39, w(37)) : Put16(rec, 41, w(34))              ' external flow and MAC inputs
        Put16(rec, 43, w(40))
        rec(45) = CByte(mValve(0) \ 4) : rec(46) = CByte(mValve(1) \ 4)
        Put16(rec, 47, mAlarm And &HFFFF)
        StoreRecord(rec)
    End Sub

    ''' <summary>
    ''' An event record as Mem_Slots' Get_* helpers read it: the type in the high nibble of byte 0,
    ''' its text from byte 2 (2 flow adjust "nnnn", 6 pause flags, "1" first = manual), the stamp.
    ''' </summary>
    Private Sub AppendEvent(ByVal type As Integer, ByVal text As String)
        If mRunState <> 2 AndAlso mRunState <> 3 Then Return
        Dim rec(RECORD_SIZE - 1) As Byte
        rec(0) = CByte(type << 4)
        Encoding.ASCII.GetBytes(text).CopyTo(rec, 2)
        StoreRecord(rec)
    End Sub

    ''' <summary>Stamps the record with the console clock and appends it to the running slot.</summary>
    Private Sub StoreRecord(ByVal rec As Byte())
        Dim t As DateTime = ConsoleNow()                           ' packed stamp; the PC reads 4 bits of day
        Dim yy As Integer = t.Year Mod 100 And 63, dd As Integer = t.Day And 15
        rec(35) = CByte((yy << 2) Or (dd >> 2))
        rec(36) = CByte(((dd And 3) << 6) Or (t.Month << 1) Or (t.Hour >> 4))
        rec(37) = CByte(((t.Hour And 15) << 4) Or (t.Minute >> 2))
        rec(38) = CByte(((t.Minute And 3) << 6) Or t.Second)

        Dim base As Integer = mRunSlot * 10000
        Dim key As Integer = base + FIRST_DATA_SECTOR + mRecordCount \ RECORDS_PER_SECTOR
        Dim sector As Byte() = Nothing
        If Not mSectors.TryGetValue(key, sector) Then
            sector = Blank()
            mSectors(key) = sector
        End If
        Array.Copy(rec, 0, sector, (mRecordCount Mod RECORDS_PER_SECTOR) * RECORD_SIZE, RECORD_SIZE)
        SetBlockChecksum(sector, True)
        mRecordCount += 1
        Dim nameBlock As Byte() = Nothing
        If mSectors.TryGetValue(base, nameBlock) Then SetDirectorySize(nameBlock, mRecordCount)
    End Sub

    Private Shared Sub Put16(ByVal b As Byte(), ByVal at As Integer, ByVal v As Integer)
        b(at) = CByte((v >> 8) And 255) : b(at + 1) = CByte(v And 255)
    End Sub

    Private Shared Function Blank() As Byte()
        Dim b(SECTOR_SIZE - 1) As Byte
        For i As Integer = 0 To SECTOR_SIZE - 1 : b(i) = &HFF : Next
        Return b
    End Function

    ' ---------------------------------------------------------------- streaming

    Private Function Words() As Integer()
        Dim w(83) As Integer
        For s As Integer = 0 To 1
            w(s) = VacAdc(mVac(s))
            w(2 + s) = FlowAdc(mFlow(s))
            w(25 + s) = mValve(s)
            w(51 + s) = VacAdc(mVacMax(s))
        Next
        w(4) = DELTAP_ZERO_ADC : w(5) = BARO_ADC
        For i As Integer = 0 To 7 : w(8 + i) = TcAdc(mTemp(i)) : Next
        ' DGM volume in liters as the PC reads it: w43 high digits * 10^8 + w17 * 10 + w16 / 1000,
        ' so w16 holds the milliliters below 10 L (0.5 cc a quad).
        Dim qa As Long = CLng(mDgm(0)) \ 2, qb As Long = CLng(mDgm(1)) \ 2
        w(16) = CInt(qa Mod 10000) : w(17) = CInt((qa \ 10000) Mod 100000)
        w(18) = CInt(qb Mod 10000) : w(19) = CInt((qb \ 10000) Mod 100000)
        w(43) = CInt((qa \ 100000000000L) Mod 100) * 100 + CInt((qb \ 100000000000L) Mod 100)
        Dim t As DateTime = ConsoleNow()
        w(20) = (t.Year Mod 100) * 100 + t.Month : w(21) = t.Day * 100 + t.Hour : w(22) = t.Minute * 100 + t.Second
        If mRunState = 1 Then                                      ' baseline: seconds left, then its value
            w(23) = CInt(Math.Ceiling(mBaselineLeft))
        ElseIf mRunState >= 2 AndAlso mBaseTime > 0 Then
            w(23) = Baseline()
        End If
        w(24) = mTargetFlow
        w(27) = mRunState
        Dim remain As Integer = Math.Max(0, CInt(mDurationMin * 60 - mRunSeconds))
        If mRunState = 0 Then remain = 0
        w(28) = remain \ 3600 : w(29) = remain Mod 3600
        w(30) = StackVelocity() : w(37) = w(30)                    ' stack velocity, and as the stack flow input
        w(31) = mDeltaPZero
        w(38) = If(mRecordCount > 0 AndAlso mRunState <> 0, 1, 0)
        w(39) = mRecordCount Mod 100000
        w(40) = MovingTarget()                                     ' moving target; word 47 adds the adjustment
        w(44) = mSetTemp : w(45) = mBias : w(46) = mSetTemp + SignedWord(mBias)
        w(47) = mFlowAdjust
        If mRunState <> 0 Then
            w(48) = (mTestStart.Year Mod 100) * 100 + mTestStart.Month
            w(49) = mTestStart.Day * 100 + mTestStart.Hour
            w(50) = mTestStart.Minute * 100 + mTestStart.Second
        End If
        w(53) = mAlarm : w(59) = mAlarm
        w(57) = CInt(Math.Ceiling(RECORD_SECONDS - mRecordClock))   ' seconds left of the record period
        For i As Integer = 0 To 3 : w(60 + i) = mDgmStart(i) : Next
        w(64) = If(mHeaterOn AndAlso mTemp(1) < w(46), 100, If(mHeaterOn, 20, 0))
        w(65) = If(mHeaterOn AndAlso mTemp(6) < w(46), 100, If(mHeaterOn, 20, 0))
        w(67) = mOverride + mFlowType * 4096                       ' above 4095: proportional override
        Dim run As Integer = CInt(mRunSeconds)
        w(69) = run \ 10000 : w(70) = run Mod 10000
        w(73) = mPauseBits And 255
        w(81) = 1000 * (If(mHeaterOn, 4, 0) + If(mMacRelay, 1, 0) + If(mFlowRelay, 2, 0))
        w(83) = 1                                                  ' live block
        For i As Integer = 0 To 83 : w(i) = Math.Max(0, Math.Min(99999, w(i))) : Next
        Return w
    End Function

    ''' <summary>
    ''' The "S" streaming block, with the marker "`!*^" ahead of it. With averages, while a test has
    ''' run, a run-average (type 2) and a sample-average block (type 3, the current record period)
    ''' come first: the live words with words 0-15 averaged.
    ''' </summary>
    Public Function StreamBlock(Optional ByVal averages As Boolean = False) As String
        Dim s As String = ""
        SyncLock mLock
            UpdateLocked()
            Dim w As Integer() = Words()
            If averages AndAlso mRunState >= 1 AndAlso mRunState <= 3 Then
                If mRunTime > 0 Then s &= StreamWords(w, mRunSum, mRunTime, 2)
                If mSampleTime > 0 Then s &= StreamWords(w, mSampleSum, mSampleTime, 3)
            End If
            s &= StreamWords(w, Nothing, 0, 1)
        End SyncLock
        Return s
    End Function

    Private Shared Function StreamWords(ByVal w As Integer(), ByVal sums As Double(), ByVal time As Double, ByVal type As Integer) As String
        Dim sb As New StringBuilder(440)
        For i As Integer = 0 To 83
            Dim v As Integer = w(i)
            If sums IsNot Nothing AndAlso i <= 15 Then v = CInt(sums(i) / time)
            If i = 83 Then v = type
            sb.Append(v.ToString("00000"))
        Next
        sb.Append("0"c)
        Return "`!*^" & Block(sb.ToString(), "S"c)
    End Function

    ''' <summary>"&gt;" DATA CCCC X "&lt;" T, CCCC = byte sum of DATA mod 10000.</summary>
    Public Shared Function Block(ByVal data As String, ByVal type As Char) As String
        Dim sum As Integer = 0
        For Each c As Char In data : sum += AscW(c) : Next
        Return ">" & data & (sum Mod 10000).ToString("0000") & "0<" & type
    End Function

    ' ---------------------------------------------------------------- memory

    ''' <summary>510 data bytes and 2 checksum bytes (a trailing NUL already removed).</summary>
    Public Function StoreLargeBlock(ByVal b As Byte()) As Boolean
        SyncLock mLock
            Dim blk(SECTOR_SIZE - 1) As Byte
            Array.Copy(b, blk, Math.Min(b.Length, SECTOR_SIZE))
            Dim sum As Integer = 0
            For i As Integer = 0 To b.Length - 3 : sum += b(i) : Next
            If b.Length >= 2 Then sum += b(b.Length - 2) * 256 + b(b.Length - 1)
            mLargeBlock = blk
            mLargeBlockResidue = sum And &HFFFF
            mLargeBlockGood = b.Length = SECTOR_SIZE AndAlso mLargeBlockResidue = 0
            mLogs(55) += 1
            If mLargeBlockGood Then mLogs(56) += 1
            Return mLargeBlockGood
        End SyncLock
    End Function

    Private Sub ClearSlot(ByVal slot As Integer)
        For Each key As Integer In New List(Of Integer)(mSectors.Keys)
            If key \ 10000 = slot Then mSectors.Remove(key)
        Next
    End Sub

    ''' <summary>Sector for a binary read: 40 directory (slot start+i), 39 selected slot, 151 absolute.</summary>
    Public Function Sector(ByVal type As Integer, ByVal number As Integer) As Byte()
        SyncLock mLock
            Dim key As Integer
            Select Case type
                Case 40 : key = number * 10000
                Case 39 : key = mSlot * 10000 + number
                Case Else : key = number
            End Select
            Dim b As Byte() = Nothing
            If mSectors.TryGetValue(key, b) Then Return CType(b.Clone(), Byte())
            Return Blank()
        End SyncLock
    End Function

    ''' <summary>RAM block for id 14: 1 calibration, 6 log counters, others zero.</summary>
    Public Function RamBlock(ByVal n As Integer) As Byte()
        SyncLock mLock
            UpdateLocked()
            If n = 1 Then Return CType(mCal.Clone(), Byte())
            Dim b(SECTOR_SIZE - 1) As Byte
            If n = 6 Then
                Encoding.ASCII.GetBytes("Logs").CopyTo(b, 0)
                mLogs(52) = CLng((DateTime.Now - mLogsCleared).TotalSeconds)
                mLogs(53) = CLng(mRunSecondsLogged)
                mLogs(61) = 1
                For j As Integer = 1 To 127
                    Dim v As Long = mLogs(j) And &HFFFFFFFFL
                    For k As Integer = 0 To 3 : b(4 * j + k) = CByte((v >> (24 - 8 * k)) And 255) : Next
                Next
            End If
            Return b
        End SyncLock
    End Function

    Public Sub CountFrame(ByVal good As Boolean)
        SyncLock mLock
            mLogs(60) += 1
            If good Then mLogs(59) += 1 Else mLogs(14) += 1
        End SyncLock
    End Sub

    ''' <summary>
    ''' A calibration block in the layout Calibrations.Send_Cal_Values writes and
    ''' ParString2Cal_Values reads, on this stand-in's sensor scales.
    ''' </summary>
    Private Shared Function DefaultCalibration() As Byte()
        Dim b(SECTOR_SIZE - 1) As Byte
        Dim vals(176) As Integer
        For ch As Integer = 0 To 7                                 ' 1..88: TC ADC at each table point
            For p As Integer = 0 To 10 : vals(ch * 11 + 1 + p) = TcAdc(TC_POINTS(p)) : Next
        Next
        Dim vac As Integer() = {VacAdc(0), 0, VacAdc(20), 2000}   ' 89..96: ADC / inHg x100, A then B
        For i As Integer = 0 To 3 : vals(89 + i) = vac(i) : vals(93 + i) = vac(i) : Next
        For p As Integer = 0 To 5                                  ' 97..120: mass-flow ADC and sccm at the
            vals(97 + p) = FlowAdc(200 * p) : vals(103 + p) = 200 * p  ' screen's rows 0, 200 .. 1000 sccm
            vals(109 + p) = FlowAdc(200 * p) : vals(115 + p) = 200 * p
        Next
        vals(121) = DELTAP_ZERO_ADC : vals(122) = 0 : vals(123) = DELTAP_ZERO_ADC - 2000 : vals(124) = 100
        vals(125) = BARO_ADC : vals(126) = 2992
        For i As Integer = 1 To 134 : Put16(b, 2 * (i - 1), vals(i)) : Next
        Dim text As String = "SI-000001".PadRight(16) & "DGM-A-0001".PadRight(16) & "DGM-B-0001".PadRight(16) &
            "1.0000".PadRight(8) & "1.0000".PadRight(8) & "Stand-in console".PadRight(50) & "0"
        Encoding.ASCII.GetBytes(text).CopyTo(b, 268)              ' 268..382
        b(383) = &HAA                                              ' heater-table mark: the PC reads 384..459
        For i As Integer = 0 To 7                                  ' 384..415: trap and probe tables
            b(384 + 2 * i) = CByte(i) : b(385 + 2 * i) = CByte(i)
            b(400 + 2 * i) = CByte(i) : b(401 + 2 * i) = CByte(i)
        Next
        For p As Integer = 0 To 4                                  ' 416..455: mass-flow rows 6-10, 1100 .. 1900 sccm
            Put16(b, 416 + 2 * p, FlowAdc(1100 + 200 * p)) : Put16(b, 426 + 2 * p, 1100 + 200 * p)
            Put16(b, 436 + 2 * p, FlowAdc(1100 + 200 * p)) : Put16(b, 446 + 2 * p, 1100 + 200 * p)
        Next
        For i As Integer = 0 To 10 : Put16(b, 460 + 2 * i, TC_POINTS(i)) : Next   ' TC table temperatures
        For i As Integer = 490 To 509 : b(i) = 1 : Next
        SetBlockChecksum(b, True)
        Return b
    End Function
End Class
