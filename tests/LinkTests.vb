Imports System.Text.RegularExpressions
Imports XC6000

''' <summary>The console link as Form1 and Service_XC6000 run it, against the console stand-in.</summary>
Public Class LinkTests
    ''' <summary>
    ''' Counts the regex matches of sPattern in the console's log text, so dots and quotes in the
    ''' callers' patterns follow regex rules.
    ''' </summary>
    Private Shared Function Count(ByVal sLog As String, ByVal sPattern As String) As Integer
        Return Regex.Matches(sLog, sPattern).Count
    End Function

    <Fact>
    Public Sub CommandWithTheReplyFlagIsAcknowledgedAndConfirmed()
        Using s As New XC6000Session()
            ' Clear_Mem_Slot sends command 4 with the slot padded to five characters, and the log
            ' shows that payload.
            Assert.Equal("OK", moComm.Clear_Mem_Slot(9))
            Assert.True(Gb_Block_Sent_Confirmed)
            Assert.True(Count(s.Console.Log, "cmd 4 ""00009""") >= 1)
        End Using
    End Sub

    <Fact>
    Public Sub StreamingBlocksFillTheInboundWordsAndTheClockStrings()
        Using s As New XC6000Session()
            ' Counting starts from the current good-block total, so blocks taken before the test
            ' do not count; three more must arrive within 5 seconds.
            Dim iBlocks As Integer = Gi_Stat_ADC_Block_Good
            Assert.True(XC6000Session.Wait(Function() Gi_Stat_ADC_Block_Good > iBlocks + 2, 5))
            Dim dt As Date = Now
            ' The backslashes make each slash literal, so the expected text does not change with
            ' the culture's date separator.
            Assert.Equal(dt.ToString("MM\/dd\/yy"), Strings.Left(Gs_Inbound_RTC, 8))
            ' Gs_RTC must parse as a date within 3 seconds of the test's clock, either way.
            Assert.InRange(Math.Abs((CDate(Gs_RTC) - dt).TotalSeconds), 0, 3)
            Assert.Equal(dt.ToString("dd\/MM\/yy"), Gs_ddmmyy)
            ' Word 20 packs the two-digit year and the month as year × 100 + month.
            Assert.Equal((dt.Year Mod 100) * 100 + dt.Month, Gi_Inbound(20))
            Assert.Equal(1, Gi_Inbound(83) Mod 10)
            ' The PM flag follows whether the low two decimal digits of word 21 are 12 or more.
            Assert.Equal(Gi_Inbound(21) Mod 100 >= 12, Gb_PM_Flag)
            Assert.True(IsNumeric(Gs_FirmwareVer))
        End Using
    End Sub

    <Fact>
    Public Sub KeepAliveKeepsTheServiceRunningPastEightSeconds()
        Using s As New XC6000Session()
            ' Waiting on a condition that is never true just lets 10 seconds pass, beyond the
            ' eight seconds the test names.
            XC6000Session.Wait(Function() False, 10)
            Dim iBlocks As Integer = Gi_Stat_ADC_Block_Good
            ' Blocks still arriving and state 1 show the link stayed open through the quiet time.
            Assert.True(XC6000Session.Wait(Function() Gi_Stat_ADC_Block_Good > iBlocks + 2, 3))
            Assert.Equal(1, Gi_Connection_State)
        End Using
    End Sub

    <Fact>
    Public Sub LostLinkShowsLostConnectionAndReconnects()
        Using s As New XC6000Session()
            ' The port is kept so that a new console can listen where the service last connected;
            ' disposing the console drops the link.
            Dim iPort As Integer = s.Console.Port
            s.Console.Dispose()
            Assert.True(XC6000Session.Wait(Function() Gb_Lost_Comm_Active, 10))
            Assert.Equal(0, Gi_Connection_State)
            ' A second console on the same port; the service must find it on its own within 20
            ' seconds.
            Using oAgain As New StandIn("--setup-port 0", iPort)
                Assert.True(XC6000Session.Wait(Function() Not Gb_Lost_Comm_Active, 20))
                Assert.Equal(1, Gi_Connection_State)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub BlockWithABadChecksumIsDropped()
        Using oService As New Service_XC6000
            Dim iFail As Integer = Gs_Debug_CS_Fail
            ' Eighty-four words of 00011 and the closing dot: each word's character codes sum to
            ' 242, so the data sums to 84 × 242 + 46 = 20374, a checksum of 0374.
            Dim sData As String = String.Concat(Enumerable.Repeat("00011", 84)) & "."
            Dim iSum As Integer = sData.Sum(Function(c) AscW(c)) Mod 10000
            ' Word 0 is cleared first, so reading 11 afterwards can only come from the good block.
            Gi_Inbound(0) = 0
            ' Frame layout: >, the data, four checksum digits, then x<S; a checksum one above the
            ' true sum makes the block fail.
            oService.Process_Block(">" & sData & Format(iSum + 1, "0000") & "x<S")
            Assert.Equal(iFail + 1, Gs_Debug_CS_Fail)
            Assert.Equal(0, Gi_Inbound(0))
            oService.Process_Block(">" & sData & Format(iSum, "0000") & "x<S")
            Assert.Equal(11, Gi_Inbound(0))
        End Using
    End Sub

    <Fact>
    Public Sub CommandWithoutTheReplyFlagTakesTheReplyData()
        Using s As New XC6000Session()
            ' The version comes back as five numeric characters taken from the reply's data.
            Dim sVer As String = moComm.Get_Firmware_Ver()
            Assert.Equal(5, Len(sVer))
            Assert.True(IsNumeric(sVer))
            ' No cmd 42 line may be followed in the log by a line holding R. (the dot is a regex
            ' wildcard here).
            Assert.Equal(0, Count(s.Console.Log, "cmd 42 .*\n.*R\."))
        End Using
    End Sub

    <Fact>
    Public Sub UnacknowledgedCommandIsSentAgainThenGivenUp()
        Using s As New XC6000Session()
            For i As Integer = 1 To 5                               ' good replies use up no retries
                Assert.Equal("OK", moComm.Clear_Mem_Slot(9))
            Next
            ' Retries taken so far, so only those caused by the unanswered command below are
            ' counted.
            Dim iRetries As Integer = Gi_Stat_Retries
            ' A set-mode entry is put straight into the message queue: column 1 holds command 45
            ' and column 2 its payload, as the log check below shows.
            Gs_Message_Queue(Gi_Q_SET_MODE, 0) = 1
            Gs_Message_Queue(Gi_Q_SET_MODE, 1) = 45
            Gs_Message_Queue(Gi_Q_SET_MODE, 3) = True
            Gs_Message_Queue(Gi_Q_SET_MODE, 2) = "01000"
            ' b_Fail_2_Send is raised once the sender gives up; one more second lets the console's
            ' log catch up.
            Assert.True(XC6000Session.Wait(Function() b_Fail_2_Send, 30))
            XC6000Session.Wait(Function() False, 1)
            Dim iSent As Integer = Count(s.Console.Log, "cmd 45 ""01000""")
            ' Three sends in all, the first plus two resends, and each resend counts one retry.
            Assert.Equal(3, iSent)
            Assert.Equal(iRetries + iSent - 1, Gi_Stat_Retries)
            ' The payload of the given-up entry is cleared.
            Assert.Equal("", Gs_Message_Queue(Gi_Q_SET_MODE, 2))
        End Using
    End Sub
End Class
