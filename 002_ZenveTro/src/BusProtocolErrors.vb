' Defines the integer result codes of a native bus master library and turns any code into readable
' text through that library's error-text export. The codes are grouped by value: 0 to 3 are
' general results, 64 upward are I/O failures, and 128 upward are bus protocol failures, with 160
' upward as a separate group of exception responses. The class cannot be instantiated, so callers
' use the constants and the shared lookup directly.
Imports System
Imports System.Runtime.InteropServices

Public Class BusProtocolErrors
    ''' <summary>
    ''' The private constructor keeps the class to shared members only.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Const FTALK_SUCCESS As Integer = 0
    Public Const FTALK_ILLEGAL_ARGUMENT_ERROR As Integer = 1
    Public Const FTALK_ILLEGAL_STATE_ERROR As Integer = 2
    Public Const FTALK_EVALUATION_EXPIRED As Integer = 3

    ''' <summary>
    ''' 64 is the base of the I/O group, so each I/O code is 64 plus an offset, giving 65 through
    ''' 75.
    ''' </summary>
    Public Const FTALK_IO_ERROR_CLASS As Integer = 64
    Public Const FTALK_IO_ERROR As Integer = 65
    Public Const FTALK_OPEN_ERR As Integer = 66
    Public Const FTALK_PORT_ALREADY_OPEN As Integer = 67
    Public Const FTALK_TCPIP_CONNECT_ERR As Integer = 68
    Public Const FTALK_CONNECTION_WAS_CLOSED As Integer = 69
    Public Const FTALK_SOCKET_LIB_ERROR As Integer = 70
    Public Const FTALK_PORT_ALREADY_BOUND As Integer = 71
    Public Const FTALK_LISTEN_FAILED As Integer = 72
    Public Const FTALK_FILEDES_EXCEEDED As Integer = 73
    Public Const FTALK_PORT_NO_ACCESS As Integer = 74
    Public Const FTALK_PORT_NOT_AVAIL As Integer = 75

    ''' <summary>
    ''' 128 is the base of the protocol group, covering 129 through 133, and 160 starts the
    ''' exception-response codes 161 through 164.
    ''' </summary>
    Public Const FTALK_BUS_PROTOCOL_ERROR_CLASS As Integer = 128
    Public Const FTALK_CHECKSUM_ERROR As Integer = 129
    Public Const FTALK_INVALID_FRAME_ERROR As Integer = 130
    Public Const FTALK_INVALID_REPLY_ERROR As Integer = 131
    Public Const FTALK_REPLY_TIMEOUT_ERROR As Integer = 132
    Public Const FTALK_SEND_TIMEOUT_ERROR As Integer = 133
    Public Const FTALK_MBUS_EXCEPTION_RESPONSE As Integer = 160
    Public Const FTALK_MBUS_ILLEGAL_FUNCTION_RESPONSE As Integer = 161
    Public Const FTALK_MBUS_ILLEGAL_ESS_RESPONSE As Integer = 162
    Public Const FTALK_MBUS_ILLEGAL_VALUE_RESPONSE As Integer = 163
    Public Const FTALK_MBUS_SLAVE_FAILURE_RESPONSE As Integer = 164

    <DllImport("libmbusmaster.dll", EntryPoint:="mbusMaster_getErrorText", CharSet:=CharSet.Unicode)> _
    Private Shared Function mbusMaster_getErrorText(ByVal errCode As Integer) As IntPtr
    End Function
    Public Shared Function getBusProtocolErrorText(ByVal errCode As Integer) As String
        ' PtrToStringUni reads UTF-16 characters from the returned pointer up to the first null,
        ' and returns Nothing if the pointer is zero.
        Return Marshal.PtrToStringUni(mbusMaster_getErrorText(errCode))
    End Function
End Class
