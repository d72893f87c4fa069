Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Starts the console stand-in (stubs/ConsoleStandIn) on a free port and keeps its log.</summary>
Public Class StandIn
    Implements IDisposable
    Public ReadOnly Port As Integer
    Private ReadOnly mProcess As Process
    Private ReadOnly mLog As New List(Of String)

    Public Sub New(Optional ByVal sExtra As String = "", Optional ByVal iPort As Integer = 0)
        If iPort = 0 Then
            Dim l As New TcpListener(IPAddress.Loopback, 0)
            l.Start()
            iPort = CType(l.LocalEndpoint, IPEndPoint).Port
            l.Stop()
        End If
        Port = iPort
        Dim sExe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ConsoleStandIn.exe")
        mProcess = Process.Start(New ProcessStartInfo("mono", """" & sExe & """ --tcp " & Port & " " & sExtra) With {.UseShellExecute = False, .RedirectStandardError = True})
        AddHandler mProcess.ErrorDataReceived, Sub(s, e)
                                                   If e.Data IsNot Nothing Then SyncLock mLog : mLog.Add(e.Data) : End SyncLock
                                               End Sub
        mProcess.BeginErrorReadLine()
        ' Polls up to 100 times, 100 ms apart (about ten seconds), until a TCP connect succeeds;
        ' if none does, the constructor returns anyway.
        For i As Integer = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", Port)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    Public ReadOnly Property Log As String
        Get
            SyncLock mLog
                Return String.Join(vbLf, mLog)
            End SyncLock
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not mProcess.HasExited Then mProcess.Kill()
        mProcess.WaitForExit(2000)
    End Sub
End Class
