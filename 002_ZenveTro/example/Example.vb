' Example: prints the bus-protocol error text for a few codes.
Imports ZenveTro

Module Example
    Sub Main()
        For Each iCode As Integer In {BusProtocolErrors.FTALK_SUCCESS, BusProtocolErrors.FTALK_TCPIP_CONNECT_ERR, BusProtocolErrors.FTALK_CHECKSUM_ERROR, BusProtocolErrors.FTALK_REPLY_TIMEOUT_ERROR, 999}
            Console.WriteLine(iCode & ": " & BusProtocolErrors.getBusProtocolErrorText(iCode))
        Next
    End Sub
End Module
