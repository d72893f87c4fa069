' Shows and edits one entry of a plain text help file, the entry chosen by the key in Gs_Help. The
' file's first line is a version string and each later non-blank line holds a key, the " ~ "
' separator and the text, with Chr(248) standing for each line break. Load and save read the file
' only through Get_Record, called with open, then next until EOF, then close, sharing one reader
' and the last raw line. Saving writes a backup, then a .Temp copy without the entry, then
' rebuilds the file from the version line, the edited entry and the .Temp lines.
Imports System.io

Public Class Help

    Dim bFile_Open As Boolean = False

    Private Const OPEN_ As String = "open"
    Private Const CLOSE_ As String = "close"
    Private Const NEXT_ As String = "next"

    Private Const sHEADER_SEPERATOR As String = " ~ "

    ''' <summary>
    ''' Marker that stands for a line break inside one stored line, so a multi-line entry fits on a
    ''' single file line.
    ''' </summary>
    Dim sCRLF As String = Chr(248)
    Dim sCR As String = Chr(13)
    Dim sLF As String = Chr(10)
    Dim sVer As String

    Private Sub Button_Close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Close.Click
        ' Close first ends ShowDialog, so under Mono the screen below gets its input back.
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Turns each marker into vbCrLf for display; the status words OK, !OK and EOF hold no marker
    ''' and pass through unchanged.
    ''' </summary>
    Private Function Add_LFs(ByVal sTemp As String) As String
        Dim i As Integer
        Dim s As String
        Dim sOutput As String = ""
        For i = 1 To Len(sTemp)
            s = Mid(sTemp, i, 1)
            If s <> sCRLF Then
                sOutput = sOutput & s
            Else
                sOutput = sOutput & vbCrLf
            End If
        Next
        Return sOutput
    End Function
    ''' <summary>
    ''' Inverse of Add_LFs for saving: LF is dropped and CR becomes the marker, so "a" &amp; vbCrLf
    ''' &amp; "b" becomes "a", marker, "b", then a trailing space.
    ''' </summary>
    Private Function Remove_sNEWLINE(ByVal sTemp As String) As String
        Dim i As Integer
        Dim s As String
        Dim sOutput As String = ""
        For i = 1 To Len(sTemp)
            s = Mid(sTemp, i, 1)
            If s = sLF Then
                ' nothing
            ElseIf s = sCR Then
                sOutput = sOutput & sCRLF
            Else
                sOutput = sOutput & s
            End If
        Next
        Return sOutput & " "
    End Function


    ''' <summary>
    ''' Shared between calls of Get_Record: the open reader, the last raw line read (markers
    ''' intact), and the last result or status.
    ''' </summary>
    Dim HelpFile As StreamReader
    Dim sRead_Line As String
    Dim sWhat2Read As String

    ''' <summary>
    ''' Open reads and keeps the version line, so next never returns it; open while already open
    ''' changes nothing and returns the previous result.
    ''' </summary>
    Private Function Get_Record(ByVal sWhat2do As String) As String
        If sWhat2do = OPEN_ Then
            If bFile_Open = False Then
                Try
                    HelpFile = New StreamReader(Gs_Help_File)
                    bFile_Open = True
                    sVer = Trim(HelpFile.ReadLine())
                    sWhat2Read = "OK"
                Catch ex As Exception
                    TextBox_Help.Text = "Help file:" & Gs_Help_File & " not found!"
                    bFile_Open = False
                    sWhat2Read = "!OK"
                End Try
            End If ' bFile_Open = False 
        End If ' sWhat2do = OPEN_

        If sWhat2do = CLOSE_ Then
            bFile_Open = False
            Try
                HelpFile.Close()
                sWhat2Read = "OK"
            Catch ex As Exception
                sWhat2Read = "!OK"
            End Try
        End If ' sWhat2do = CLOSE_

        If sWhat2do = NEXT_ Then
            Try
                sRead_Line = ""
                ' Blank and whitespace-only lines are skipped; reaching the end returns EOF
                ' directly.
                Do While (Trim(sRead_Line) = "")
                    If HelpFile.EndOfStream Then Return "EOF"
                    sRead_Line = HelpFile.ReadLine()
                Loop
                sWhat2Read = sRead_Line
            Catch ex As Exception
                sWhat2Read = "!OK"
            End Try
        End If ' sWhat2do = NEXT_

        ' A failed open also shows the error text in the box before the caller's message.
        Return Add_LFs(sWhat2Read)
    End Function
    Private Sub Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim bFound As Boolean = False
        Dim sHelp As String = ""
        Dim sTemp As String
        Dim sLine As String

        ' Get the Help from file
        sTemp = Get_Record(OPEN_)
        If sTemp = "!OK" Then
            MsgBox("Unable to open the Help file (" & Gs_Help_File & ") ")
            Return
        End If

        ' fetch Help in file
        bFound = False
        Do While (True)
            sLine = Get_Record(NEXT_)
            If sLine = "EOF" Then Exit Do
            If sLine = "!OK" Then Exit Do
            ' Prefix match, so a line whose key only starts with Gs_Help also counts; the first
            ' match wins.
            If Strings.Left(sLine, Len(Gs_Help)) = Gs_Help Then
                bFound = True
                Exit Do
            End If
        Loop ' Not EndOfStream Loop

        sTemp = Get_Record(CLOSE_)
        If sTemp = "!OK" Then
            MsgBox("Unable to close the Help file (" & Gs_Help_File & ") ")
            Return
        End If

        If bFound Then
            ' Drops the key and the three separator characters: for key "Intro" and line "Intro ~
            ' Hello" (13 characters), Right keeps 13 - 8 = 5, giving "Hello".
            sHelp = Strings.Right(sLine, Len(sLine) - (Len(Gs_Help) + 3))
            TextBox_Help.Text = sHelp
        Else
            TextBox_Help.Text = "Help not found!"
        End If

        ' Only help admins see Save; everyone else gets a read-only box.
        If Gb_Help_Admin Then
            Button_Save.Visible = True
        Else
            Button_Save.Visible = False
            TextBox_Help.ReadOnly = True
            TextBox_Help.SelectionStart = 0
        End If

        ' Admins see the key being edited, others the file's version line.
        If Gb_Help_Admin Then
            Label_Header.Text = Gs_Help
        Else
            Label_Header.Text = sVer
        End If
        Button_Close.Focus()
    End Sub ' Help Load
    Private Sub Button_Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Save.Click

        ' make a backup
        ' read the complete file, replace the contents of the given Gs_Help if found, else add and save the file
        Dim bDone As Boolean = True
        Dim sHelp As String = ""
        Dim sTemp As String
        Dim HelpFile As StreamReader
        Dim HelpFile_Temp As StreamWriter
        ' The name uses only the current second, so two saves in the same second of different
        ' minutes overwrite each other's backup.
        Dim sHelpFile_Backup As String = Gs_Help_File & "_Backup_" & Now.Second & ".Txt"
        Dim o_Exception As Exception

        ' make a backup of the complete "Help" file
        Dim Backup_Help_file As New StreamWriter(sHelpFile_Backup)
        sTemp = Get_Record(OPEN_)
        If sTemp = "!OK" Then
            MsgBox("[Saving] Unable to open the Help file (" & Gs_Help_File & ") ")
            Return
        End If
        Do While (True)
            sTemp = Get_Record(NEXT_)
            If sTemp = "!OK" Then
                MsgBox("Error during making a backup of the help file.")
                Exit Do
            End If
            If sTemp = "EOF" Then Exit Do

            ' The raw line keeps the Chr(248) markers; sTemp has them turned into line breaks.
            Backup_Help_file.Write(sRead_Line & vbCrLf)
        Loop ' Not EndOfStream Loop
        sTemp = Get_Record(CLOSE_)
        If sTemp = "!OK" Then
            MsgBox("[Saving] Unable to close the Help file (" & Gs_Help_File & ") ")
            Return
        End If
        Try
            Backup_Help_file.Close()
        Catch o_Exception
            MsgBox("[Saving] Unable to close .Temp")
            Return
        End Try


        ' make new temp file with all help except the current help
        HelpFile_Temp = New StreamWriter(Gs_Help_File & ".Temp")
        sTemp = Get_Record(OPEN_)
        If sTemp = "!OK" Then
            MsgBox("[Saving] Unable to open the Help file (" & Gs_Help_File & ") ")
            Return
        End If
        Do While (True)
            sTemp = Get_Record(NEXT_)
            If sTemp = "!OK" Then Exit Do
            If sTemp = "EOF" Then Exit Do

            ' Compares the display form but writes the raw line, so markers survive in the .Temp
            ' copy.
            If Strings.Left(sTemp, Len(Gs_Help)) <> Gs_Help Then
                HelpFile_Temp.Write(sRead_Line & vbCrLf)
            End If
        Loop ' Not EndOfStream Loop
        sTemp = Get_Record(CLOSE_)
        If sTemp = "!OK" Then
            MsgBox("[Saving] Unable to close the Help file (" & Gs_Help_File & ") ")
            Return
        End If
        Try
            HelpFile_Temp.Close()
        Catch o_Exception
            MsgBox("[Saving] Unable to close .Temp")
            Return
        End Try


        ' make new "Help" file and combine all help from temp file
        ' and add the curretn "Help" at the end

        ' start the new "Help" file
        HelpFile_Temp = New StreamWriter(Gs_Help_File)
        ' The version line was consumed by open and is in neither copy, so it must be written
        ' first here.
        HelpFile_Temp.WriteLine(sVer)

        ' Write this Help at the end
        HelpFile_Temp.WriteLine(Gs_Help & sHEADER_SEPERATOR & Remove_sNEWLINE(Trim(TextBox_Help.Text)))

        ' Retrieve all other Help from the temp file
        HelpFile = New StreamReader(Gs_Help_File & ".Temp")
        ' Copies the .Temp lines unchanged; the .Temp file itself is left on disk.
        Do While Not HelpFile.EndOfStream
            sTemp = HelpFile.ReadLine()
            HelpFile_Temp.WriteLine(sTemp)
        Loop ' Not EndOfStream Loop
        Try
            HelpFile.Close()
        Catch o_Exception
            MsgBox("[Saving] Unable to close .Temp (2nd round)")
        End Try

        ' close the complete file 
        Try
            HelpFile_Temp.Close()
        Catch o_Exception
            MsgBox("[Saving] Unable to close (" & Gs_Help_File & ") (2nd round)")
        End Try

        ' The form closes even if a close above failed, since those handlers only show a message.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
