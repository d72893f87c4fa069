Imports System.IO
Imports System.Reflection
Imports XC6000

''' <summary>
''' XC6000 started as the program joins it: a working folder holding the config file and the
''' default profile it names, the console stand-in on a free port, then Form1, which reads the
''' config, loads the profile, opens the link and creates Service_XC6000. Waits until the link is
''' up and the calibration block was read.
''' </summary>
Public Class XC6000Session
    Implements IDisposable
    Public ReadOnly Console As StandIn
    Public ReadOnly Main As Form1
    Private ReadOnly sOld_Dir As String = Environment.CurrentDirectory
    Private Const PROFILE As String = "c:\Contoso\XC6000_Default_Profile.pro"

    Public Sub New()
        Console = New StandIn("--setup-port 0")
        Try
            Dim sDir As String = Path.Combine(Path.GetTempPath(), "xc6000-" & Console.Port)
            Directory.CreateDirectory(sDir)
            Environment.CurrentDirectory = sDir
            Dim l As New List(Of String)
            For Each s In {"Connection_Type:TCP", "Target_IP:127.0.0.1", "Target_Port:" & Console.Port, "Target_CommPort:7",
                           "Default Profile:" & PROFILE, "Metric ONLY:FALSE", "Military Time:TRUE", "DDMMYY Date Format:FALSE",
                           "Default Profile:", "Comm Test # Tries:2", "Comm Test threshold:5", "Auto Profile Numbering:False",
                           "Baro Hi Limit (Inches):31", "Baro Lo Limit (Inches):23", "Console Type:1", "Firmware Ver:95",
                           "USB Delay Value:0.0015"}
                l.Add(s.Split(":"c)(0).PadRight(23) & s.Substring(s.IndexOf(":"c)))
            Next
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../001_XC6000/src/XC6000_Default_Profile.pro"), PROFILE, True)
            File.WriteAllLines(Gs_XC6000_CFG_NAME, l)
            Gb_End = False
            Main = New Form1
            Main.Show()
            Assert.True(Wait(Function() Gi_Connection_State = 1 AndAlso bCalibrated_Values_Read, 20), "the link did not come up")
        Catch
            Console.Dispose()        ' a session that fails to start leaves no stand-in behind
            Throw
        End Try
    End Sub

    ''' <summary>Pumps messages until the condition holds or the time is up.</summary>
    Public Shared Function Wait(ByVal bCondition As Func(Of Boolean), ByVal dSeconds As Double) As Boolean
        Dim dtEnd As Date = Now.AddSeconds(dSeconds)
        Do
            Application.DoEvents()
            If bCondition() Then Return True
            Threading.Thread.Sleep(10)
        Loop While Now < dtEnd
        Return False
    End Function

    Public ReadOnly Property Service As Service_XC6000
        Get
            Return CType(GetType(Form1).GetField("moService", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Main), Service_XC6000)
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        Service.Dispose()
        Main.Dispose()
        moComm.SocketDispost()
        Console.Dispose()
        bCalibrated_Values_Read = False
        Gi_Connection_State = 0
        Environment.CurrentDirectory = sOld_Dir
    End Sub
End Class
