Imports System.IO
Imports System.Reflection
Imports XC6K_Upload

Public Class UploaderTests
    ''' <summary>
    ''' Reads a private instance field by reflection, so the test can inspect the uploader's image
    ''' and block flags; if the name matches no non-public instance field, GetField returns Nothing
    ''' and the call throws.
    ''' </summary>
    Private Shared Function Field(Of T)(ByVal o As Object, ByVal sName As String) As T
        Return CType(o.GetType().GetField(sName, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o), T)
    End Function

    ''' <summary>Intel HEX record with its checksum.</summary>
    Private Shared Function Rec(ByVal iAddr As Integer, ByVal iType As Integer, ByVal ParamArray abData() As Byte) As String
        ' Record layout is count, address high byte, address low byte, type, then data; for
        ' example Rec(&H100, 0, four bytes) starts 04 01 00 00.
        Dim l As New List(Of Byte) From {CByte(abData.Length), CByte(iAddr \ 256), CByte(iAddr Mod 256), CByte(iType)}
        l.AddRange(abData)
        Dim iSum As Integer = 0
        For Each b In l : iSum += b : Next
        ' The checksum is the two's complement of the low byte of the sum; a sum of 0x12 gives
        ' 0xEE, and the outer Mod turns a sum of 0 into 0 rather than 256, which CByte would
        ' reject.
        l.Add(CByte((256 - iSum Mod 256) Mod 256))
        Return ":" & String.Concat(l.Select(Function(b) b.ToString("X2")))
    End Function

    <Fact>
    Public Sub HexFileFillsTheImageAndFlagsTheBlocksOfEachRecord()
        Dim sFile As String = Path.GetTempFileName()
        ' Type-4 records set the upper 16 address bits: 0x0001 moves the next record to 0x10040,
        ' and 0x0020 and 0x0030 move records to 0x200000 and 0x300000; the type-1 record ends the
        ' file.
        File.WriteAllLines(sFile, {
            Rec(&H100, 0, &H11, &H22, &H33, &H44),
            Rec(&H13E, 0, &HA1, &HA2, &HA3, &HA4),
            Rec(0, 4, 0, 1),
            Rec(&H40, 0, &H55),
            Rec(0, 4, 0, &H20),
            Rec(&H90, 0, &H77),
            Rec(0, 4, 0, &H30),
            Rec(&H80, 0, &H66),
            Rec(0, 1)})
        Dim F As New Firmware_Upload
        Assert.Equal(1, F.processHexFile(sFile))
        Dim ab As Byte() = Field(Of Byte())(F, "abArray")
        Dim ix As Byte() = Field(Of Byte())(F, "indexBlock")
        Assert.Equal(New Byte() {&H11, &H22, &H33, &H44}, ab.Skip(&H100).Take(4).ToArray())
        Assert.Equal(New Byte() {&HA1, &HA2, &HA3, &HA4}, ab.Skip(&H13E).Take(4).ToArray())
        Assert.Equal(&H55, ab(&H10040))
        Assert.Equal(&HFF, ab(&H80))        ' records under the 0x200000 (ID) and 0x300000 (configuration) addresses are skipped
        Assert.Equal(&HFF, ab(&H90))
        Assert.Equal(&HFF, ab(&H104))       ' bytes no record writes stay 0xFF
        ' each block a record touches: 0x100 and 0x13E are block 4, 0x13E runs into block 5,
        ' 0x10040 is block 1025
        Dim lFlagged = Enumerable.Range(0, ix.Length).Where(Function(i) ix(i) = 1).ToList()
        ' The expected flags fit 64-byte blocks: 0x13E to 0x141 spans 318 to 321, so it crosses
        ' from block 4 into 5, and 0x10040 is 65600, which is block 1025.
        Assert.Equal(New List(Of Integer) From {4, 5, 1025}, lFlagged)
        ' The temp file is deleted only if every assertion above passed.
        File.Delete(sFile)
    End Sub

    <Fact>
    Public Sub ConfigValueIsTheTextAfterTheColonWithoutBlanks()
        ' The value keeps only the text after the colon, with blanks removed inside it as well
        ' ("10 01" gives "1001"); a line without a colon comes back whole.
        Assert.Equal("127.0.0.1", Extract_CFG_Value_From_Line("Target_IP              :127.0.0.1"))
        Assert.Equal("1001", Extract_CFG_Value_From_Line("Port: 10 01"))
        Assert.Equal("TCP", Extract_CFG_Value_From_Line("TCP"))
    End Sub
End Class
