' Exports memory slots to files and finishes each export file with a validation line, all driven
' from this form's buttons. Button_Exp_Group_Click sends the first selected slot through
' Export_Mem_Slot, then sends every later selected slot through Export into the same
' sDirectory_Name. Add_Validation_String reads the written text back, rewrites it and appends a
' digit string derived from Get_Validation_String. A shared help mode, bHelp_Flag, makes most
' handlers only report their own name through Gs_Help and Gb_Screen_Help. While help mode is on,
' the six action buttons are forced on and their earlier states are saved in mButton_Enable and
' mButton_Visible.
Partial Public Class Mem_Slots
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set only by Label_Enable_Raw_Click; nothing in this file sets it back to False.
    ''' </summary>
    Dim bExport_Raw As Boolean
    ''' <summary>
    ''' Each help request joins this prefix to the handler name, for example
    ''' "Mem_Slots\Button_Sel_All_Click".
    ''' </summary>
    Dim sScreenName As String = "Mem_Slots\" 'to hold the screen name for the help function
    ''' <summary>
    ''' While True, the select, export and checkbox handlers only post a help request and exit
    ''' before doing any work.
    ''' </summary>
    Dim bHelp_Flag As Boolean
    ''' <summary>
    ''' Only entries 0 to 5 are used, one per action button in the order Exp_Group, Sel_None,
    ''' Sel_All, Previous, Next, Cancel.
    ''' </summary>
    Dim mButton_Enable(8) As Boolean
    Dim mButton_Visible(8) As Boolean
    Dim bNo_Congrag As Boolean
    ''' <summary>
    ''' The select buttons read rows 1 to 20, matching the twenty rows of a page.
    ''' </summary>
    Dim CheckBox_Exp() As CheckBox
    ' Indexed by slot number; Buttons_Slot_Refresh reaches 100 on the last page.
    Dim Exp_Slected(100) As Boolean
    ' Rows 1 to 20 of a page, filled by ControlArrayUtils in Mem_Slots_Load.
    Dim Buttons_Slot() As Button
    Dim Buttons_Del() As Button
    Dim Label_Name_Slot() As Label
    Dim Label_Date_Slot() As Label
    Dim Label_Size_Slot() As Label
    ' Zero-based page shown: slots iCurrentPage * 20 + 1 to + 20.
    Dim iCurrentPage As Integer
    Dim b_Eporting_While_Running As Boolean
    Dim bTest_Currently_Active As Boolean
    ' Timer1 puts the console's assigned name into the title once.
    Dim b_OneTime As Boolean = True
    Dim dExt_Flow_Count As Double
    ' Data records written by the last ExportData, shown in the success message.
    Dim iExportSize As Integer
    ' Test duration from profile slots 66 to 68, and the running time of the last logged event,
    ' both in seconds (Get_Actual_Running_Time).
    Dim l_Test_Duration As Long
    Dim l_Test_Duration_Real_Time As Long
    Dim sExporting_Profile_Name As String
    ''' <summary>
    ''' Cleared at the start of a group export and then reused as the folder prefix for every later
    ''' file, so it should end with a path separator.
    ''' </summary>
    Dim sDirectory_Name As String
    ''' <summary>
    ''' Holds a text such as "( 2 of 3 )  " that is rebuilt before each slot in a group export.
    ''' </summary>
    Dim sExport_Progress As String
    ''' <summary>
    ''' Kept at form level and shared across calls; Add_Validation_String opens and closes it within
    ''' one call.
    ''' </summary>
    Dim stream_writer_CSV_Final As System.IO.StreamWriter
    Dim stream_Reader_CSV As System.IO.StreamReader

    ''' <summary>
    ''' In "CSV_File" mode the text comes from the file name plus "_Temp" and is written to the
    ''' plain name. In any other mode the file is read and rewritten in place. In both modes the
    ''' validation line is appended after the original text.
    ''' </summary>
    Public Sub Add_Validation_String(ByVal sExport_CSV_FileName As String, ByVal sMode As String)
        'sMode can be "CSV_File"

        Dim sData As String = "", sValidation_String As String, uRaw_ASCII As Integer
        Dim uMask_ASCII, uCompare_ASCII, uModified_RAW_ASCII, uOffset_ASCII As Integer
        Dim ipos As Integer
        Dim oException As Exception


        'Lets open the file now
        '-------------------------------------------------------------------------------
        If sMode = "CSV_File" Then
            stream_Reader_CSV = New System.IO.StreamReader(sExport_CSV_FileName & "_Temp")
        Else
            stream_Reader_CSV = New System.IO.StreamReader(sExport_CSV_FileName)
        End If

        ' The whole file is read into memory before the writer opens, because in the in-place mode
        ' the StreamWriter truncates the same path it reads from.
        sData = stream_Reader_CSV.ReadToEnd()
        Try
            stream_Reader_CSV.Close()
        Catch oException
            'ignore
        End Try

        'Open the file to write to
        '-------------------------------------------------------------------------------
        Try
            ' This StreamWriter overwrites the target file and does not append to it.
            stream_writer_CSV_Final = New System.IO.StreamWriter(sExport_CSV_FileName)
            stream_writer_CSV_Final.Write(sData)

        Catch oException
            ' A failed open ends the whole program with End, after first calling
            ' Set_CPU_to_Auto_Mode.
            Call Set_CPU_to_Auto_Mode()
            MsgBox("ERROR: Unable to write to file - " & sExport_CSV_FileName & vbCrLf & _
                   "The file may be currently held open by Excel...Program will now END....")
            End
        End Try

        'Process the data file, and create the validation string
        '-------------------------------------------------------------------------------
        stream_writer_CSV_Final.Write("'File Validation String:',")
        sValidation_String = Get_Validation_String(sData, 0, 0)
        ' Drops the last character of the returned string; the character that is now last becomes
        ' the offset digit.
        sValidation_String = Microsoft.VisualBasic.Left(sValidation_String, Len(sValidation_String) - 1)

        ' The offset is the digit value of the last character; for example "5" (&H35) gives 5.
        uOffset_ASCII = Asc(Microsoft.VisualBasic.Right(sValidation_String, 1)) - &H30
        sData = "'"

        ' Positions 1 and Len are skipped, so the loop leaves out the first character and the
        ' offset character.
        For ipos = 2 To Len(sValidation_String) - 1
            uRaw_ASCII = Asc(Microsoft.VisualBasic.Mid(sValidation_String, ipos, 1))
            uMask_ASCII = &H30
            ' Each character is turned into its digit value, moved up by the offset, wrapped into
            ' 0 to 255, and then reduced by 10 once if it is above 9. For example "7" with offset
            ' 5 gives 7 + 5 = 12, which becomes 2.
            uModified_RAW_ASCII = uRaw_ASCII - uMask_ASCII
            uModified_RAW_ASCII = uModified_RAW_ASCII + uOffset_ASCII

            If uModified_RAW_ASCII > 255 Then uModified_RAW_ASCII = uModified_RAW_ASCII - &H100S
            If uModified_RAW_ASCII < 0 Then uModified_RAW_ASCII = uModified_RAW_ASCII + &H100S
            If uModified_RAW_ASCII > 9 Then uModified_RAW_ASCII = uModified_RAW_ASCII - &HAS

            sData = sData & CStr(uModified_RAW_ASCII)
        Next ipos
        ' The line ends with the offset digit itself and is wrapped in single quotes, giving
        ' something like 'File Validation String:','2904...5'.
        stream_writer_CSV_Final.Write(sData & CStr(uOffset_ASCII) & "'")

        Try
            stream_writer_CSV_Final.Close()
        Catch oException
            'ignore
        End Try

        Try
            'delete the temp file
            Dim myFile As New System.IO.FileInfo(sExport_CSV_FileName & "_Temp")
            ' Removes the temporary source file; any error from the delete is ignored.
            myFile.Delete()
        Catch oException
            'just catch but ignore it
        End Try
    End Sub

    Private Sub Button_Sel_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Sel_All.Click
        Dim u As Integer

        If bHelp_Flag = True Then
            Gs_Help = sScreenName & "Button_Sel_All_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If

        ' Only enabled checkboxes on the visible page are changed; disabled rows keep their state.
        For u = 1 To 20
            If CheckBox_Exp(u).Enabled = True Then
                CheckBox_Exp(u).Checked = True
            End If
        Next u
    End Sub

    Private Sub Button_Sel_None_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Sel_None.Click
        Dim u As Integer

        If bHelp_Flag = True Then
            Gs_Help = sScreenName & "Button_Sel_None_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If

        For u = 1 To 20
            If CheckBox_Exp(u).Enabled = True Then
                CheckBox_Exp(u).Checked = False
            End If
        Next u
    End Sub

    Private Sub Button_Exp_Group_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exp_Group.Click
        Dim y As Integer
        Dim u As Integer
        Dim mRetVal As Object
        Dim file_name As String
        Dim iCCount As Integer
        Dim iX As Integer
        Dim sTxt As String
        Dim iFiles_Processed As Integer

        If bHelp_Flag = True Then
            Gs_Help = sScreenName & "Button_Exp_Group_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If

        iX = 1
        iCCount = 0
        iFiles_Processed = 1

        ' Counts selections in slots 0 to 99; the count is the "of N" total shown in the progress
        ' text.
        For u = 0 To 99 'Look for first slot selected
            If Exp_Slected(u) = True Then
                iCCount = iCCount + 1    'Count up
            End If
        Next u

        ' Cleared first, so a folder left over from an earlier export cannot be used when the
        ' first export does not set one.
        sDirectory_Name = ""
        mRetVal = MsgBox("Please select the directory for the first memory slot to be exported.  The rest of the memory slots will be exported to the same directory.  Click YES to continue, or NO to cancel.", MsgBoxStyle.YesNo)
        If mRetVal = MsgBoxResult.Yes Then  'Evaluate response.
            For u = 0 To 99 'Look for first slot selected
                If Exp_Slected(u) = True Then
                    Call Par_SD_RAM_Data2("init", " ")        'Read the file back into memory so that we can work with it

                    bNo_Congrag = True
                    sExport_Progress = "( 1 of " & CStr(iCCount) & " )  "
                    ' Only the first selected slot goes through Export_Mem_Slot; the later slots
                    ' use Export with a file name built here.
                    Call Export_Mem_Slot(u)
                    Exit For
                End If
            Next u

            ' Also covers the case of no selected slots at all: the loop makes no call, the folder
            ' stays empty, and the method returns without a message.
            If sDirectory_Name = "" Then Exit Sub
            Gb_Busy_Exporting = True

            ' Starts the second loop just after the first exported slot, so that slot is not
            ' exported twice.
            u = u + 1
            'Do while there are still Mem Slots selected do these
            For y = u To 99 'Look for first slot selected
                If Exp_Slected(y) = True Then

                    Call Par_SD_RAM_Data2("init", " ")        'Read the file back into memory so that we can work with it

                    ' The file name is the processed slot name, the slot number in parentheses,
                    ' then field 1. For slot 7 this gives "Name (7) Field.txt" before
                    ' Fix4_Proper_FileName cleans it.
                    sTxt = No_Pro(Trim(Gs_Slot_Names(y, 0))) & " (" & y & ") " & Trim(Gs_Slot_Names(y, 1))
                    file_name = Fix4_Proper_FileName(sTxt & ".txt")
                    iFiles_Processed = iFiles_Processed + 1
                    sExport_Progress = "( " & iFiles_Processed & " of " & CStr(iCCount) & " )  "
                    Call Export(y, sDirectory_Name & file_name, Gs_Slot_Names(y, 3))
                    iX = iX + 1
                End If
            Next y
            ' Gb_Busy_Exporting is True only while the second and later slots export, not during
            ' the first.
            Gb_Busy_Exporting = False
            ' iX started at 1 for the first slot, so with three slots selected the message reports
            ' 3.
            MsgBox(CStr(iX) & " Memory Slots were exported.")
        End If
    End Sub

    Private Sub Button_Help_Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Help.Click

        ' Leaving help mode puts back the enabled and visible states saved when help mode was
        ' entered.
        If bHelp_Flag = True Then
            bHelp_Flag = False
            Button_Help.BackColor = Color.Honeydew
            Button_Help.Text = "Help"

            Button_Exp_Group.Enabled = mButton_Enable(0)
            Button_Sel_None.Enabled = mButton_Enable(1)
            Button_Sel_All.Enabled = mButton_Enable(2)
            Button_Previous.Enabled = mButton_Enable(3)
            Button_Next.Enabled = mButton_Enable(4)
            Button_Cancel.Enabled = mButton_Enable(5)


            Button_Exp_Group.Visible = mButton_Visible(0)
            Button_Sel_None.Visible = mButton_Visible(1)
            Button_Sel_All.Visible = mButton_Visible(2)
            Button_Previous.Visible = mButton_Visible(3)
            Button_Next.Visible = mButton_Visible(4)
            Button_Cancel.Visible = mButton_Visible(5)

        Else
            bHelp_Flag = True
            Button_Help.BackColor = Color.Orange
            Button_Help.Text = "Exit Help"

            Gs_Help = sScreenName & "Button_Help_Me_Click"
            Gb_Screen_Help = True

            ' The current states are saved before every button is forced on, so the user can click
            ' any button for help even if it was hidden or disabled.
            mButton_Enable(0) = Button_Exp_Group.Enabled
            mButton_Enable(1) = Button_Sel_None.Enabled
            mButton_Enable(2) = Button_Sel_All.Enabled
            mButton_Enable(3) = Button_Previous.Enabled
            mButton_Enable(4) = Button_Next.Enabled
            mButton_Enable(5) = Button_Cancel.Enabled

            mButton_Visible(0) = Button_Exp_Group.Visible
            mButton_Visible(1) = Button_Sel_None.Visible
            mButton_Visible(2) = Button_Sel_All.Visible
            mButton_Visible(3) = Button_Previous.Visible
            mButton_Visible(4) = Button_Next.Visible
            mButton_Visible(5) = Button_Cancel.Visible

            Button_Exp_Group.Enabled = True
            Button_Sel_None.Enabled = True
            Button_Sel_All.Enabled = True
            Button_Previous.Enabled = True
            Button_Next.Enabled = True
            Button_Cancel.Enabled = True

            Button_Exp_Group.Visible = True
            Button_Sel_None.Visible = True
            Button_Sel_All.Visible = True
            Button_Previous.Visible = True
            Button_Next.Visible = True
            Button_Cancel.Visible = True
        End If
    End Sub

    Private Sub CheckBox_Include_Profile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Include_Profile.CheckedChanged
        If bHelp_Flag = True Then
            Gs_Help = sScreenName & "CheckBox_Include_Profile_CheckedChanged"
            Gb_Screen_Help = True
            Exit Sub
        End If
    End Sub

    Private Sub CheckBox_Interlace_Events_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Interlace_Events.CheckedChanged
        If bHelp_Flag = True Then
            Gs_Help = sScreenName & "CheckBox_Interlace_Events_CheckedChanged"
            Gb_Screen_Help = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The label handlers always post a help request and do not check bHelp_Flag.
    ''' </summary>
    Private Sub Label_Header_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Header.Click
        Gs_Help = sScreenName & "Label_Header_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Verbage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Verbage.Click
        Gs_Help = sScreenName & "Label_Verbage_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Completed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Completed.Click
        Gs_Help = sScreenName & "Label_Completed_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Size_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Size.Click
        Gs_Help = sScreenName & "Label_Size_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Del.Click
        Gs_Help = sScreenName & "Label_Del_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Msg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Msg.Click
        Gs_Help = sScreenName & "Label_Msg_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' Clicking this label shows the raw-export option; that option stays hidden until this label
    ''' is clicked.
    ''' </summary>
    Private Sub Label_Function_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Function.Click
        'This will allow users to select to include 'raw' data

        Label_Enable_Raw.ForeColor = Color.Red
        Label_Enable_Raw.BackColor = Color.Pink
        Label_Enable_Raw.Enabled = True
        Label_Enable_Raw.Visible = True
    End Sub

    Private Sub Label_Enable_Raw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Enable_Raw.Click
        ' Once set, raw export stays on for the life of this form instance.
        bExport_Raw = True
        Label_Enable_Raw.Text = "Export 'Raw' data ENABLED"
        Label_Enable_Raw.ForeColor = Color.DarkGreen
        Label_Enable_Raw.BackColor = Color.White
    End Sub
End Class
