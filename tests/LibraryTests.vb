Imports ZenveTro

Public Class LibraryTests
    <Fact>
    Public Sub KnownAndUnknownCodesGiveTheirTexts()
        Assert.Equal("Checksum error", BusProtocolErrors.getBusProtocolErrorText(BusProtocolErrors.FTALK_CHECKSUM_ERROR))
        ' Any code without a text of its own, 12345 here, falls back to the fixed "Unknown error
        ' code" text.
        Assert.Equal("Unknown error code", BusProtocolErrors.getBusProtocolErrorText(12345))
    End Sub
End Class
