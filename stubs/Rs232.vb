' STAND-IN: the serial-port class Rs232 that both programs use and the tree lacks.
' Only the members the code calls, built on System.IO.Ports.SerialPort. Port n is "COM" & n.
' Bytes pass 8-bit transparent: one character per byte, code page 1252 (as VB's Chr/Asc).
Imports System.IO.Ports

''' <summary>
''' Wraps System.IO.Ports.SerialPort. Open closes any earlier port, then opens "COM" &amp; Port with
''' the set properties. Write and Read carry text as code page 1252 bytes, and Read leaves what it
''' got in InputStreamString. With no port open, Rts, Dtr and InBufferCount read False or zero.
''' </summary>
Public Class Rs232
    Public Enum DataParity
        Parity_None = 0
    End Enum

    Public Enum DataStopBit
        StopBit_1 = 1
    End Enum

    Private mPort As SerialPort
    Private Shared ReadOnly mCodePage As System.Text.Encoding = System.Text.Encoding.GetEncoding(1252)

    Public Property Port As Integer = 1
    Public Property BaudRate As Integer = 9600
    Public Property DataBit As Integer = 8
    Public Property StopBit As DataStopBit = DataStopBit.StopBit_1
    Public Property Parity As DataParity = DataParity.Parity_None
    Public Property Timeout As Integer = 70
    Public Property BufferSize As Integer = 1024
    Public Property InputStreamString As String = ""

    Public Property Rts As Boolean
        Get
            Return mPort IsNot Nothing AndAlso mPort.RtsEnable
        End Get
        Set(ByVal value As Boolean)
            If mPort IsNot Nothing Then mPort.RtsEnable = value
        End Set
    End Property

    Public Property Dtr As Boolean
        Get
            Return mPort IsNot Nothing AndAlso mPort.DtrEnable
        End Get
        Set(ByVal value As Boolean)
            If mPort IsNot Nothing Then mPort.DtrEnable = value
        End Set
    End Property

    Public ReadOnly Property InBufferCount As Integer
        Get
            If mPort Is Nothing OrElse Not mPort.IsOpen Then Return 0
            Return mPort.BytesToRead
        End Get
    End Property

    Public Sub ClearInputBuffer()
        InputStreamString = ""
        If mPort IsNot Nothing AndAlso mPort.IsOpen Then mPort.DiscardInBuffer()
    End Sub

    ''' <summary>Opens "COM" and Port; throws when the port can't be opened.</summary>
    Public Sub Open()
        Close()
        mPort = New SerialPort("COM" & Port, BaudRate, CType(Parity, System.IO.Ports.Parity), DataBit, CType(StopBit, StopBits))
        mPort.ReadBufferSize = Math.Max(BufferSize, 4096)
        mPort.Encoding = mCodePage
        mPort.Open()
    End Sub

    Public Sub Open(ByVal Port As Integer, ByVal BaudRate As Integer, ByVal DataBit As Integer, ByVal Parity As DataParity, ByVal StopBit As DataStopBit, ByVal BufferSize As Integer)
        Me.Port = Port
        Me.BaudRate = BaudRate
        Me.DataBit = DataBit
        Me.Parity = Parity
        Me.StopBit = StopBit
        Me.BufferSize = BufferSize
        Open()
    End Sub

    Public Sub Write(ByVal Buffer As String)
        Dim b As Byte() = mCodePage.GetBytes(Buffer)
        mPort.Write(b, 0, b.Length)
    End Sub

    ''' <summary>Reads up to Bytes waiting bytes into InputStreamString.</summary>
    Public Function Read(ByVal Bytes As Integer) As Integer
        Dim b(Math.Max(Bytes, 1) - 1) As Byte
        Dim n As Integer = 0
        If mPort IsNot Nothing AndAlso mPort.IsOpen AndAlso Bytes > 0 Then n = mPort.Read(b, 0, Math.Min(Bytes, mPort.BytesToRead))
        InputStreamString = mCodePage.GetString(b, 0, n)
        Return n
    End Function

    Public Sub Close()
        Try
            If mPort IsNot Nothing Then mPort.Close()
        Catch
        End Try
        mPort = Nothing
    End Sub
End Class
