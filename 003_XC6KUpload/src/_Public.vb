''' <summary>
''' Module-wide state and helpers shared with Firmware_Upload: a tick counter used for timeouts,
''' connection flags, the upload status text, and the single Comm and Rs232 instances. Console_Reset
''' and Send_String both send through moComm.TCP_Send_Cmd. Send_String frames its text with a
''' leading "&gt;", a four-digit character checksum and CRLF. Log_Events appends timestamped lines
''' only while debug mode is on.
''' </summary>
Module _Public

    Public Gb_Uploading As Boolean = False
    Public Gb_Console_Debug_Mode As Boolean = True
    Public sNEWLINE As String = Chr(13) & Chr(10)
    ''' <summary>
    ''' Firmware_Upload sets deadlines 20 or 30 counts ahead of this value, so its wait loops end
    ''' only if something advances it.
    ''' </summary>
    Public Gl_100ms_Counter As Long = 0

    Public Gs_XC6000_CFG_NAME As String = "c:\Contoso\xc6000_config.txt"
    Public Gs_XC6000_DL_DEFAULT As String = "c:\Apex\xc6000_UL.txt"
    Public Gs_Hex_File As String = "c:\Apex\ApexMAIN\ApexMAIN.hex"

    Public Gi_USB_BAUD As Integer

    Public Gi_USB_Port As Integer
    Public Gi_TCP_Inbound_Len As Integer = 0
    Public Gs_TCP_Inbound As String = ""

    Public Gs_CFG_Target_IP As String
    Public Gs_CFG_Target_Port As String
    Public Gi_TCP_Send_TimeOut As Integer
    
    ''' <summary>
    ''' Firmware_Upload writes its progress here, such as "Found J" or a message followed by a
    ''' percentage and CRLF.
    ''' </summary>
    Public Gs_Firmware_Upload_Status As String = ""

    Public Gb_TCP_Connected As Boolean = False
    Public Gb_End As Boolean = False
    Public Gi_Got_Inbound As Integer = 0

    Public moComm As New Comm
    Public moRS232 As New Rs232
    Public Gb_Not_Connected As Boolean = True

    Public bTCP_Connection As Boolean = True
    Public bTCP_Connected As Boolean = False
    Public bUSB_Connected As Boolean = False
    
    Public Sub Console_Reset(ByVal sStr As String)
        ' Any send exception is swallowed, so Upload_Firmware moves on to its timed waits even if
        ' the reset text was never sent.
        Try
            moComm.TCP_Send_Cmd(sStr)
        Catch ex As Exception
        End Try
    End Sub

    Public Function Is_File_Exist(ByVal sFile_Name As String) As Boolean

        If (System.IO.File.Exists(sFile_Name) = True) Then
            Return True
        Else
            Return False
        End If

    End Function

    Public Function Extract_CFG_Value_From_Line(ByVal sTemp As String) As String

        Dim j As Integer
        Dim sTmp As String

        ' With no colon, InStr gives 0 and the whole line is kept, e.g. "port: 80 " becomes "80".
        j = InStr(sTemp, ":")
        sTemp = Microsoft.VisualBasic.Right(sTemp, Len(sTemp) - j)

        sTmp = ""
        For j = 1 To Len(sTemp)
            ' Only codes 33 to 126 are kept, so spaces inside a value are removed too.
            If ((Asc(Mid(sTemp, j, 1)) > 32) And (Asc(Mid(sTemp, j, 1)) < 127)) Then
                sTmp = sTmp & Mid(sTemp, j, 1)
            End If
        Next

        Return sTmp

    End Function

    Public Sub Log_Events(ByVal sStr As String)
        Dim sTmp, sWrite As String
        Dim mWriter As System.IO.StreamWriter
        Dim ex As Exception

        If (Gb_Console_Debug_Mode = False) Then
            Exit Sub
        End If

        sWrite = ""
        ' The millisecond is zero-padded to three digits, e.g. 7 becomes "007".
        sTmp = Now().Millisecond
        Do While (Len(sTmp) < 3)
            sTmp = "0" & sTmp
        Loop
        sWrite = Now() & " " & sTmp & " - " & sStr & sNEWLINE

        Try
            'Delete previously existing file and create new file
            If (sStr = "New Event Log") Then
                mWriter = New System.IO.StreamWriter("\Home Projects\Sleep_Monitoring\Logs\Events_Log.txt", False)
            Else
                mWriter = New System.IO.StreamWriter("\Home Projects\Sleep_Monitoring\Logs\Events_Log.txt", True)
            End If

            mWriter.Write(sWrite)
            mWriter.Close()

        Catch ex
            ' A failed write leaves no trace; the message is simply lost.
            Exit Sub
        End Try

    End Sub

    Public Sub Send_String(ByVal sTemp As String)
        Dim j, l_sum As Integer
        Dim s As String

        l_sum = 0
        For j = 1 To Len(sTemp)
            l_sum = l_sum + Asc(Mid(sTemp, j, 1))

            ' This keeps the running sum below 10000. Example: "AB" gives 65+66=131 and is sent as
            ' ">AB0131".
            If (l_sum > 9999) Then
                l_sum = l_sum - 10000
            End If
        Next

        s = l_sum

        Do While (Len(s) < 4)
            s = "0" & s
        Loop

        moComm.TCP_Send_Cmd(">" & sTemp & s & sNEWLINE)

    End Sub

End Module
