Imports System.IO
Imports XC6K_Upload

''' <summary>The uploader's jobs through DL as a user clicks them, against the console stand-in.</summary>
Public Class UploadJobTests
    ''' <summary>Three 64-byte blocks of data (no braces), one HEX record of 16 bytes at a time.</summary>
    Private Shared Function Make_Hex_File() As String
        Dim l As New List(Of String)
        ' Addresses 0x100 to 0x1B0 in steps of 16 give 12 records of 16 bytes, 192 bytes or three
        ' 64-byte blocks; each record starts with count 16, address high, address low and type 0.
        For iAddr As Integer = &H100 To &H1BF Step 16
            Dim ab As New List(Of Byte) From {16, CByte(iAddr \ 256), CByte(iAddr Mod 256), 0}
            ' Each data byte is (address + 7i) mod 97 + 32; for 0x100 and i = 0 that is 256 mod 97
            ' = 62, so 94.
            For i As Integer = 0 To 15 : ab.Add(CByte((iAddr + i * 7) Mod 97 + 32)) : Next
            Dim iSum As Integer = ab.Sum(Function(b) CInt(b))
            ' The checksum makes all bytes sum to 0 mod 256; the outer Mod turns 256 into 0 when
            ' the sum is already a multiple of 256.
            ab.Add(CByte((256 - iSum Mod 256) Mod 256))
            l.Add(":" & String.Concat(ab.Select(Function(b) b.ToString("X2"))))
        Next
        l.Add(":00000001FF")
        Dim sFile As String = Path.GetTempFileName()
        File.WriteAllLines(sFile, l)
        Return sFile
    End Function

    Private Shared Function Upload(ByVal oConsole As StandIn) As String
        Gs_Hex_File = Make_Hex_File()
        Dim f As New DL
        f.Show()
        f.RadioButton_TCP_IP.Checked = True
        f.TextBox_TCP_Address.Text = "127.0.0.1"
        f.TextBox_TCP_Port.Text = CStr(oConsole.Port)
        f.TextBox_USB_Port.Text = "0"
        ' Lets queued form events run before the click, which drives the upload; the progress
        ' label is read once it returns.
        Application.DoEvents()
        f.Button_Firmware_Upload.PerformClick()
        Dim sProgress As String = f.Label_Progress.Text
        f.Dispose()
        File.Delete(Gs_Hex_File)
        Return sProgress
    End Function

    <Fact>
    Public Sub UploadOverTcpDeliversEveryBlockWithAGoodChecksum()
        Using oConsole As New StandIn()
            Assert.Equal("D O N E !", Upload(oConsole))
            Threading.Thread.Sleep(500)
            Assert.Contains(" good blocks, 0 bad, image 3 blocks, 0x100-0x1BF", oConsole.Log)
            Assert.Contains("baud set to 115200", oConsole.Log)
        End Using
    End Sub

    <Fact>
    Public Sub BlockRefusedByTheLoaderIsSentAgain()
        Using oConsole As New StandIn("--refuse 1")
            Assert.Equal("D O N E !", Upload(oConsole))
            Threading.Thread.Sleep(500)
            Assert.Contains("bad block at 0x100", oConsole.Log)
            Assert.Contains(" good blocks, 1 bad, image 3 blocks, 0x100-0x1BF", oConsole.Log)
        End Using
    End Sub
End Class
