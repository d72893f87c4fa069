' Drives the calibration form's manual pump and Por controls, its exit checks, and the restore and
' save of calibration tables as .cal files. Each pump and Por button clamps a value, formats it
' with FiveCharStr and sends it through SendBlock under a fixed command number. Restore reads the
' file into the shared sLineRead array and checks the checksum stored in the header against one
' computed over the remaining lines. It then hands off to Load_Only_TC_Cal_Values or
' Load_All_Cal_Values, which parse sLineRead into Gi_Calibrated_Values and TC_Cal_Pts and refresh
' the fields. Save copies several form values into the same table before Save_Calibrations writes
' it.
Imports System.IO

Partial Public Class Calibrations

    Inherits System.Windows.Forms.Form

    Private Sub Button_Pump_B_Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Pump_B_Up.Click
        ' Keeps the slider within 0..100. The label shows the percent, while the device gets it
        ' scaled by 10.
        If TrackBar_Pump_B.Value + 1 > 100 Then
            TrackBar_Pump_B.Value = 100
        Else : TrackBar_Pump_B.Value = TrackBar_Pump_B.Value + 1
        End If

        Gi_Out_Command = 33                                             ' Sub_Range_1. Pump_B Replicate of Pump_A with value of 1.  0 will turn off.
        ' With the slider at 37, the device receives FiveCharStr(370) and the label reads 37%.
        Gs_OutData = FiveCharStr(TrackBar_Pump_B.Value * 10)
        Label_Pump_B.Text = CStr(TrackBar_Pump_B.Value) + "%"
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/Button_Pump_B_Up_Click")

    End Sub

    ''' <summary>
    ''' Works like the Up handler but lowers the slider by one, holding it at 0, and sends the same
    ''' command 33. At 0 the value sent is FiveCharStr(0).
    ''' </summary>
    Private Sub Button_Pump_B_Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Pump_B_Down.Click
        If (TrackBar_Pump_B.Value - 1) < 0 Then
            TrackBar_Pump_B.Value = 0
        Else : TrackBar_Pump_B.Value = TrackBar_Pump_B.Value - 1
        End If

        Gi_Out_Command = 33                                             ' Sub_Range_1. Pump_B Replicate of Pump_A with value of 1.  0 will turn off.
        Gs_OutData = FiveCharStr(TrackBar_Pump_B.Value * 10)
        Label_Pump_B.Text = CStr(TrackBar_Pump_B.Value) + "%"
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/Button_Pump_B_Down_Click")

    End Sub

    ''' <summary>
    ''' Before adding d_StepSize, lifts d_Por_A to 20 if it had dropped lower, so a value left under
    ''' 20 by the Down handler restarts from the floor. With d_Por_A at 15 and a step of 5, it
    ''' becomes 20 and then 25, and the device receives FiveCharStr(250).
    ''' </summary>
    Private Sub Button_Por_A_Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Por_A_Up.Click

        If d_Por_A < 20 Then d_Por_A = 20
        d_Por_A = d_Por_A + d_StepSize
        ' Values above 100 are held at 100, for the slider and for what is sent and shown.
        If d_Por_A > 100 Then
            d_Por_A = 100
            TrackBar_Por_A.Value = 100
        Else : TrackBar_Por_A.Value = d_Por_A
        End If

        Gi_Out_Command = 32                                             ' Sub_Range Por_A
        ' Int drops any fraction left after scaling by 10, so a d_Por_A of 25.5 is sent as 255.
        Gs_OutData = FiveCharStr(Int(d_Por_A * 10))
        Label_Por_A.Text = Format4One(d_Por_A) + "%"
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/Button_Por_A_Up_Click")

    End Sub

    ''' <summary>
    ''' Brings any value above 100 back to 100, then lowers d_Por_A by d_StepSize. Only the slider
    ''' is held at 20; d_Por_A itself, and with it the label and the value sent, can go below 20.
    ''' </summary>
    Private Sub Button_Por_A_Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Por_A_Down.Click

        If d_Por_A > 100 Then d_Por_A = 100
        d_Por_A = d_Por_A - d_StepSize

        If d_Por_A < 20 Then
            TrackBar_Por_A.Value = 20
        Else : TrackBar_Por_A.Value = d_Por_A
        End If
        Gi_Out_Command = 32                                                ' Sub_Range Por_A
        Gs_OutData = FiveCharStr(Int(d_Por_A * 10))
        Label_Por_A.Text = Format4One(d_Por_A) + "%"
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/Button_Por_A_Down_Click")

    End Sub

    Private Sub Button_Por_B_Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Por_B_Up.Click

        ' Same 20 floor and 100 cap as Por_A, sent as command 34.
        If d_Por_B < 20 Then d_Por_B = 20
        d_Por_B = d_Por_B + d_StepSize
        If d_Por_B > 100 Then
            d_Por_B = 100
            TrackBar_Por_B.Value = 100
        Else : TrackBar_Por_B.Value = d_Por_B
        End If

        Gi_Out_Command = 34                                                 ' 34 Sub_Range Por_B
        Gs_OutData = FiveCharStr(Int(d_Por_B * 10))
        Label_Por_B.Text = Format4One(d_Por_B) + "%"
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/Button_Por_B_Up_Click")

    End Sub

    ''' <summary>
    ''' Follows the Por_A Down handler: the slider stops at 20, while d_Por_B, the label and the
    ''' value sent under command 34 follow the unclamped result.
    ''' </summary>
    Private Sub Button_Por_B_Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Por_B_Down.Click

        If d_Por_B > 100 Then d_Por_B = 100
        d_Por_B = d_Por_B - d_StepSize

        If d_Por_B < 20 Then
            TrackBar_Por_B.Value = 20
        Else : TrackBar_Por_B.Value = d_Por_B
        End If

        Gi_Out_Command = 34                                                ' 34 Sub_Range Por_B
        Gs_OutData = FiveCharStr(Int(d_Por_B * 10))
        Label_Por_B.Text = Format4One(d_Por_B) + "%"
        SendBlock(Gi_Out_Command, Gs_OutData, False, "Calibration/Button_Por_B_Down_Click")

    End Sub

    ''' <summary>
    ''' Closes the form only when the console name box is filled in. While the Save button is still
    ''' enabled, changes count as unsaved and the user must confirm discarding them, and even then a
    ''' blank saved console name blocks the exit.
    ''' </summary>
    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click

        Dim sContinue As String

        If B_Delay(0) = True Then Exit Sub

        ' The trimmed text is written back into the box, so a name made only of spaces counts as
        ' blank.
        TextBox_User_Assigned_Name.Text = Trim(TextBox_User_Assigned_Name.Text)
        If Len(TextBox_User_Assigned_Name.Text) = 0 Then
            sContinue = MsgBox("The User_Assigned_Console_Name cannot be blank" & Chr(13) & Chr(10) & _
                               " Please assign the console a name and SAVE before exiting.")
            Exit Sub
        Else                                                        ' Exit decision logic, if the user has changed a value in the Cal form
            If Button_Save.Enabled = True Then                      ' then offer them a chance to not save these changes. The firmware
                sContinue = _                                       ' zero's out any cal changes in the firmware array if test is restarted.
                    MsgBox("Changes were not saved. Do you want to discard changes and continue anyway?", MsgBoxStyle.YesNo)
                ' MsgBox returns a MsgBoxResult, which is stored as text in sContinue; CDbl turns
                ' it back into a number, where 6 is Yes. Any other answer leaves the form open
                ' with nothing changed.
                If CDbl(sContinue) = 6 Then                         ' added section below to prevent loss of current calibrations if
                    If Len(Gs_User_Assigned_Console_Name) = 0 Then  ' only the reset is pressed.
                        sContinue = MsgBox("The User_Assigned_Console_Name is not 'Save'" & Chr(13) & Chr(10) & _
                                           " Please SAVE before exiting.")
                        Exit Sub
                    Else
                        ' Both exit paths set Gi_Restart_Test to 2 only when the check box is
                        ' ticked, just before Dispose; otherwise it keeps its current value.
                        If CheckBox_Reset_Exit.Checked = True Then Gi_Restart_Test = 2
                        Me.Dispose()
                    End If
                End If
            Else
                If CheckBox_Reset_Exit.Checked = True Then Gi_Restart_Test = 2
                Me.Dispose()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads the chosen file into sLineRead, one line per slot with the header in slot 0. It
    ''' decides the file format from the header length and checks the checksum before any value is
    ''' parsed.
    ''' </summary>
    Private Sub Button_Restore_From_File_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Restore_From_File.Click

        If b_Enable = False Then Exit Sub
        If B_Delay(0) = True Then Exit Sub

        Dim b_NewProfile_Type As Boolean = True
        Dim b_Formatted_Date As Boolean = False
        Dim sLine As String
        Dim i_CRC_Line_Read As Integer

        If CheckBox_Restore_TC_Only.Checked = True Then
            If MsgBoxResult.No = _
                MsgBox("NOTE: Because Restore_TCs_Only is checked, only the Thermocouples calibration values will be loaded." & _
                            "  Click YES to continue, or NO to go back (to change the option).", MsgBoxStyle.YesNo) Then Exit Sub
        End If

        dlgOpenFile.AddExtension = True
        dlgOpenFile.Filter = "Profiles (*.cal)|*.cal"                                    ' profiles are .cal files
        If dlgOpenFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim i_LineRead As Integer = 0
            Dim sr As StreamReader = Nothing
            Try
                Dim line As String
                Dim i_sLineRead As Integer
                Dim sLineTmp As String

                sr = New StreamReader(dlgOpenFile.FileName)
                sLineRead(i_LineRead) = sr.ReadLine()   ' Header line of file.
                line = sLineRead(i_LineRead)
                ' A header longer than 40 characters marks the newer format, which is refused when
                ' the firmware version number is below 91. Shorter headers are read as the old
                ' format, which carries no stored checksum.
                If Len(line) > 40 Then
                    If CInt(Gs_FirmwareVer) < 91 Then
                        MsgBox("ERROR: This is a new Calibration table and cannot be used with the current firmware level!" & _
                                            "  Press OK to return without restoring from file.")
                        ' Leaving here still runs the Finally block, which closes the reader.
                        Exit Sub
                    End If
                End If
                If Len(line) > 40 Then                                                     ' Check for presence of old file header format vs new format.
                    Dim s_Tmp As String
                    ' The stored checksum sits between the first and second backslash of the
                    ' header: for a header such as 'text\12345\more', s_Tmp becomes '12345'.
                    ' Without a second backslash, s_Tmp keeps everything after the first one.
                    s_Tmp = Strings.Right(line, Len(line) - InStr(line, "\"))
                    If InStr(s_Tmp, "\") > 0 Then
                        s_Tmp = Strings.Left(s_Tmp, InStr(s_Tmp, "\") - 1)
                    Else : b_Formatted_Date = True                              ' If here then file was saved on the Line number as of 12/21/09
                    End If
                    Try
                        ' The implicit string-to-Integer conversion throws when s_Tmp is not
                        ' numeric. i_CRC_Line_Read then keeps its starting value of 0, as it also
                        ' does for old-format files, so the later comparison is made against 0.
                        i_CRC_Line_Read = s_Tmp             ' So every time a new line is added to a file you need to update
                    Catch ex As Exception                   ' the header label (e.g., 'CRC for first 158 lines', etc.)
                        b_Formatted_Date = True
                    End Try
                    b_NewProfile_Type = True
                Else : b_NewProfile_Type = False
                End If

                i_LineRead = i_LineRead + 1
                sLine = ""
                ' Fills sLineRead from slot 1 until MAX_CAL_LINE slots are used or the file ends.
                ' i_LineRead finishes as the count of lines kept, header included, so a header
                ' plus 172 data lines gives 173. The joined text in sLine, with CR and LF after
                ' each line, is what the checksum covers.
                While Not i_LineRead >= MAX_CAL_LINE And sr.EndOfStream = False       ' Read each line from the file (except for the 1st).
                    sLineRead(i_LineRead) = sr.ReadLine()    ' read line by line and add the next line to sLine.
                    sLine = sLine + sLineRead(i_LineRead) + Chr(13) + Chr(10)
                    i_LineRead = i_LineRead + 1             ' increment line read
                End While

                i_sLineRead = 0
                ' Adds the character code of every character, including the added CR and LF, and
                ' wraps the sum into 0..65535. For example, a running sum of 65530 plus 'A' (65)
                ' reaches 65595 and wraps to 59.
                For i = 1 To Len(sLine)                     ' ASC2 CHECKSUM CALC  for line1 thru End of cal data.
                    i_sLineRead = i_sLineRead + Asc(Mid$(sLine, i, 1))
                    If i_sLineRead > 65535 Then i_sLineRead = i_sLineRead - 65536
                Next i

                ' cCRC of the same text plus 323 is added on top, and the total is wrapped once
                ' more before it is compared with the header value.
                i_sLineRead = i_sLineRead + (cCRC(sLine) + 323)           ' Checksum override for F/W versions <v87.
                If i_sLineRead > 65535 Then i_sLineRead = i_sLineRead - 65536

                ' A mismatch only warns. Any answer other than No (7) goes on to load the file as
                ' read.
                If i_sLineRead <> i_CRC_Line_Read Then
                    sLineTmp = MsgBox("WARNING: The Calibration file: '" & dlgOpenFile.FileName & _
                                      "'  fail CRC check (it was altered).  Do you want to use it anyway?", MsgBoxStyle.YesNo)
                    If CDbl(sLineTmp) = 7 Then Exit Sub                   ' else continue and log this incidence of access
                End If

            Catch ex As Exception
                ' After this message, nothing is loaded; the Finally block still closes the reader.
                MessageBox.Show("Error loading file " + dlgOpenFile.FileName + Chr(13) + Chr(10) + ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Finally
                ' Check this again, since we need to make sure we didn't throw an exception on open.
                If Not (sr Is Nothing) Then
                    sr.Close()
                End If
            End Try

            ' Both load routines catch their own errors, so NotSaved runs after either one, even
            ' when loading stopped part way.
            If CheckBox_Restore_TC_Only.Checked = True Then
                Load_Only_TC_Cal_Values(b_NewProfile_Type)
            Else : Load_All_Cal_Values(b_NewProfile_Type, i_LineRead)
            End If
            NotSaved()
        End If

    End Sub

    Public Sub Load_Only_TC_Cal_Values(ByVal b_NewProfile_Type As Boolean)


        Dim i_Cal_Idx As Integer
        Dim sLine As String

        Try
            If b_NewProfile_Type = False Then

                i_Cal_Idx = 0
                ' Old-format lines hold bare values that are converted implicitly as they are
                ' stored; slot 0 receives the header line too.
                While i_Cal_Idx <= 88
                    Gi_Calibrated_Values(i_Cal_Idx) = sLineRead(i_Cal_Idx)
                    i_Cal_Idx = i_Cal_Idx + 1
                End While
                ' Old_TC_Cal supplies TC_Cal_Pts for old files, and its points 1 to 11 are then
                ' copied into slots 162 to 172.
                Old_TC_Cal()
                Gi_Calibrated_Values(162) = TC_Cal_Pts(1)
                Gi_Calibrated_Values(163) = TC_Cal_Pts(2)
                Gi_Calibrated_Values(164) = TC_Cal_Pts(3)
                Gi_Calibrated_Values(165) = TC_Cal_Pts(4)
                Gi_Calibrated_Values(166) = TC_Cal_Pts(5)
                Gi_Calibrated_Values(167) = TC_Cal_Pts(6)
                Gi_Calibrated_Values(168) = TC_Cal_Pts(7)
                Gi_Calibrated_Values(169) = TC_Cal_Pts(8)
                Gi_Calibrated_Values(170) = TC_Cal_Pts(9)
                Gi_Calibrated_Values(171) = TC_Cal_Pts(10)
                Gi_Calibrated_Values(172) = TC_Cal_Pts(11)

            Else                                                            ' New style .cal
                Gi_Calibrated_Values(0) = 0
                ' Each new-format line begins with a 40-character name column, and Strings.Right
                ' keeps only what follows it, so a 46-character line gives its last 6 characters
                ' to CInt. A line shorter than 40 characters makes Strings.Right throw, which ends
                ' in the error message.
                i_Cal_Idx = 1
                While i_Cal_Idx <= 88                                       ' The rest are the analog cal's
                    sLine = sLineRead(i_Cal_Idx)
                    sLine = Strings.Right(sLine, Len(sLine) - 40)           ' skip 40 for name section
                    Gi_Calibrated_Values(i_Cal_Idx) = CInt(sLine)
                    i_Cal_Idx = i_Cal_Idx + 1
                End While

                i_Cal_Idx = 162
                While i_Cal_Idx <= 172
                    sLine = sLineRead(i_Cal_Idx)
                    sLine = Strings.Right(sLine, Len(sLine) - 40)               ' skip 40 for name section
                    Gi_Calibrated_Values(i_Cal_Idx) = CInt(sLine)
                    i_Cal_Idx = i_Cal_Idx + 1
                End While

                ' Unlike the old format, here the table is the source and TC_Cal_Pts is filled
                ' from it.
                TC_Cal_Pts(1) = Gi_Calibrated_Values(162)
                TC_Cal_Pts(2) = Gi_Calibrated_Values(163)
                TC_Cal_Pts(3) = Gi_Calibrated_Values(164)
                TC_Cal_Pts(4) = Gi_Calibrated_Values(165)
                TC_Cal_Pts(5) = Gi_Calibrated_Values(166)
                TC_Cal_Pts(6) = Gi_Calibrated_Values(167)
                TC_Cal_Pts(7) = Gi_Calibrated_Values(168)
                TC_Cal_Pts(8) = Gi_Calibrated_Values(169)
                TC_Cal_Pts(9) = Gi_Calibrated_Values(170)
                TC_Cal_Pts(10) = Gi_Calibrated_Values(171)
                TC_Cal_Pts(11) = Gi_Calibrated_Values(172)

            End If
            Fill_In_TCs()

        Catch ex As Exception
            ' Nothing is rolled back here: slots stored before the failing line keep their new
            ' values.
            MessageBox.Show("Error loading file " + dlgOpenFile.FileName + Chr(13) + Chr(10) + ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the table from sLineRead, using iLineRead as the number of lines read, header
    ''' included, and restores the earlier table if any line fails to convert.
    ''' </summary>
    Public Sub Load_All_Cal_Values(ByVal b_NewProfile_Type As Boolean, ByVal iLineRead As Integer)

        Dim i_Cal_Idx As Integer
        Dim sLine As String
        ' Snapshot taken before any slot changes, which the Catch block copies back to undo a
        ' partial load.
        Dim saved_values As Array = Gi_Calibrated_Values.Clone()

        Try

            ' Slots 140 to 160 are cleared, and the mass ADC and sccm boxes show 0, before
            ' parsing. A file that ends before these slots leaves them at 0 unless the padding
            ' below fills them.
            Gi_Calibrated_Values(140) = 0
            Gi_Calibrated_Values(141) = 0
            Gi_Calibrated_Values(142) = 0
            Gi_Calibrated_Values(143) = 0
            Gi_Calibrated_Values(144) = 0
            TextBox_Mass_A_ADC_6.Text = CStr(Gi_Calibrated_Values(140))
            TextBox_Mass_A_ADC_7.Text = CStr(Gi_Calibrated_Values(141))
            TextBox_Mass_A_ADC_8.Text = CStr(Gi_Calibrated_Values(142))
            TextBox_Mass_A_ADC_9.Text = CStr(Gi_Calibrated_Values(143))
            TextBox_Mass_A_ADC_10.Text = CStr(Gi_Calibrated_Values(144))

            Gi_Calibrated_Values(145) = 0
            Gi_Calibrated_Values(146) = 0
            Gi_Calibrated_Values(147) = 0
            Gi_Calibrated_Values(148) = 0
            Gi_Calibrated_Values(149) = 0
            TextBox_Mass_A_sccm_6.Text = CStr(Gi_Calibrated_Values(145))
            TextBox_Mass_A_sccm_7.Text = CStr(Gi_Calibrated_Values(146))
            TextBox_Mass_A_sccm_8.Text = CStr(Gi_Calibrated_Values(147))
            TextBox_Mass_A_sccm_9.Text = CStr(Gi_Calibrated_Values(148))
            TextBox_Mass_A_sccm_10.Text = CStr(Gi_Calibrated_Values(149))

            Gi_Calibrated_Values(150) = 0
            Gi_Calibrated_Values(151) = 0
            Gi_Calibrated_Values(152) = 0
            Gi_Calibrated_Values(153) = 0
            Gi_Calibrated_Values(154) = 0
            TextBox_Mass_B_ADC_6.Text = CStr(Gi_Calibrated_Values(150))
            TextBox_Mass_B_ADC_7.Text = CStr(Gi_Calibrated_Values(151))
            TextBox_Mass_B_ADC_8.Text = CStr(Gi_Calibrated_Values(152))
            TextBox_Mass_B_ADC_9.Text = CStr(Gi_Calibrated_Values(153))
            TextBox_Mass_B_ADC_10.Text = CStr(Gi_Calibrated_Values(154))

            Gi_Calibrated_Values(155) = 0
            Gi_Calibrated_Values(156) = 0
            Gi_Calibrated_Values(157) = 0
            Gi_Calibrated_Values(158) = 0
            Gi_Calibrated_Values(159) = 0
            TextBox_Mass_B_sccm_6.Text = CStr(Gi_Calibrated_Values(155))
            TextBox_Mass_B_sccm_7.Text = CStr(Gi_Calibrated_Values(156))
            TextBox_Mass_B_sccm_8.Text = CStr(Gi_Calibrated_Values(157))
            TextBox_Mass_B_sccm_9.Text = CStr(Gi_Calibrated_Values(158))
            TextBox_Mass_B_sccm_10.Text = CStr(Gi_Calibrated_Values(159))

            Gi_Calibrated_Values(160) = 0

            If b_NewProfile_Type = False Then

                i_Cal_Idx = 0

                ' Every line read, header included, is stored by implicit conversion.
                While i_Cal_Idx < iLineRead
                    Gi_Calibrated_Values(i_Cal_Idx) = sLineRead(i_Cal_Idx)
                    i_Cal_Idx = i_Cal_Idx + 1
                End While

                Old_TC_Cal()
                Gi_Calibrated_Values(162) = TC_Cal_Pts(1)
                Gi_Calibrated_Values(163) = TC_Cal_Pts(2)
                Gi_Calibrated_Values(164) = TC_Cal_Pts(3)
                Gi_Calibrated_Values(165) = TC_Cal_Pts(4)
                Gi_Calibrated_Values(166) = TC_Cal_Pts(5)
                Gi_Calibrated_Values(167) = TC_Cal_Pts(6)
                Gi_Calibrated_Values(168) = TC_Cal_Pts(7)
                Gi_Calibrated_Values(169) = TC_Cal_Pts(8)
                Gi_Calibrated_Values(170) = TC_Cal_Pts(9)
                Gi_Calibrated_Values(171) = TC_Cal_Pts(10)
                Gi_Calibrated_Values(172) = TC_Cal_Pts(11)

            Else    ' New style .cal

                Gi_Calibrated_Values(0) = 0
                i_Cal_Idx = 1
                While i_Cal_Idx < iLineRead                                    ' The rest are the analog cal's
                    sLine = sLineRead(i_Cal_Idx)
                    sLine = Strings.Right(sLine, Len(sLine) - 40)           ' skip 40 for name section
                    Select Case (i_Cal_Idx)
                        Case 135
                            If Trim(sLine) <> "" Then TextBox_DGM_A_Gamma.Text = Trim(sLine)
                        Case 136
                            If Trim(sLine) <> "" Then TextBox_DGM_B_Gamma.Text = Trim(sLine)
                        Case 137
                            If Trim(sLine) <> "" Then TextBox_Console_SN.Text = Trim(sLine)
                        Case 138
                            If Trim(sLine) <> "" Then TextBox_DGM_A_SN.Text = Trim(sLine)
                        Case 139
                            If Trim(sLine) <> "" Then TextBox_DGM_B_SN.Text = Trim(sLine)
                        Case Else
                            Gi_Calibrated_Values(i_Cal_Idx) = CInt(sLine)
                    End Select
                    i_Cal_Idx = i_Cal_Idx + 1
                End While

                TC_Cal_Pts(1) = Gi_Calibrated_Values(162)
                TC_Cal_Pts(2) = Gi_Calibrated_Values(163)
                TC_Cal_Pts(3) = Gi_Calibrated_Values(164)
                TC_Cal_Pts(4) = Gi_Calibrated_Values(165)
                TC_Cal_Pts(5) = Gi_Calibrated_Values(166)
                TC_Cal_Pts(6) = Gi_Calibrated_Values(167)
                TC_Cal_Pts(7) = Gi_Calibrated_Values(168)
                TC_Cal_Pts(8) = Gi_Calibrated_Values(169)
                TC_Cal_Pts(9) = Gi_Calibrated_Values(170)
                TC_Cal_Pts(10) = Gi_Calibrated_Values(171)
                TC_Cal_Pts(11) = Gi_Calibrated_Values(172)

            End If

            ' Pads old format cal file for newer variables if file is old version.
            If i_Cal_Idx = 140 Then
                ' Both branches leave i_Cal_Idx equal to iLineRead, so this block runs only for a
                ' file of exactly 140 lines, header included. Such a file gets default mass
                ' calibration points in slots 140 to 159.
                Gi_Calibrated_Values(140) = 7000
                Gi_Calibrated_Values(141) = 7250
                Gi_Calibrated_Values(142) = 7500
                Gi_Calibrated_Values(143) = 7750
                Gi_Calibrated_Values(144) = 8000

                Gi_Calibrated_Values(145) = 1100
                Gi_Calibrated_Values(146) = 1300
                Gi_Calibrated_Values(147) = 1500
                Gi_Calibrated_Values(148) = 1700
                Gi_Calibrated_Values(149) = 1900

                Gi_Calibrated_Values(150) = 6500
                Gi_Calibrated_Values(151) = 6750
                Gi_Calibrated_Values(152) = 7000
                Gi_Calibrated_Values(153) = 7200
                Gi_Calibrated_Values(154) = 7500

                Gi_Calibrated_Values(155) = 1100
                Gi_Calibrated_Values(156) = 1300
                Gi_Calibrated_Values(157) = 1500
                Gi_Calibrated_Values(158) = 1700
                Gi_Calibrated_Values(159) = 1900

                ' x100 fix pad, factor difference between legacy cal file and legacy firmware.
                Gi_Calibrated_Values(90) = Gi_Calibrated_Values(90) * 100
                ' A stored 25 in these vacuum slots becomes 2500, the same hundredths scale the
                ' Save handler writes from the inHg boxes.
                Gi_Calibrated_Values(92) = Gi_Calibrated_Values(92) * 100
                Gi_Calibrated_Values(94) = Gi_Calibrated_Values(94) * 100
                Gi_Calibrated_Values(96) = Gi_Calibrated_Values(96) * 100

                MsgBox("NOTE: This was an old calibration file.  Additional calibration values were created to be compatible with the newer version.")
            End If

            ' Shows the parsed table in the form once every line has been stored.
            Fill_in_Fields()

        Catch ex As Exception
            ' A line that fails to convert leaves the table and the fields as they were.
            Array.Copy(saved_values, Gi_Calibrated_Values, saved_values.Length)
            Fill_in_Fields()
            MessageBox.Show("Error loading file " + dlgOpenFile.FileName + Chr(13) + Chr(10) + ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the table to a .cal file and is wired to Button_Restore_To_File. Before the file
    ''' dialog opens, it validates the form and stores the vacuum and DeltaP values in the table as
    ''' hundredths.
    ''' </summary>
    Private Sub Button_Save_To_File_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Restore_To_File.Click

        If b_Enable = False Then Exit Sub
        If B_Delay(0) = True Then Exit Sub

        Dim SaveAsName As String
        Dim sMsgState As String

        Label_Msg.Text = Trim(Label_Msg.Text)
        ' The status text is captured before Validate_ and Update_Local run, so the check below
        ' sees the state as it was when the button was pressed.
        sMsgState = Label_Msg.Text

        If Validate_() = False Then Exit Sub
        Call Update_Local()

        ' Each inHg box is scaled to hundredths, so 12.34 becomes 1234. These slots are updated
        ' even if the file save below is refused.
        Gi_Calibrated_Values(90) = CInt(CDbl(TextBox_Vac_A_Lo_inHg.Text) * 100)
        Gi_Calibrated_Values(92) = CInt(CDbl(TextBox_Vac_A_Hi_inHg.Text) * 100)
        Gi_Calibrated_Values(94) = CInt(CDbl(TextBox_Vac_B_Lo_inHg.Text) * 100)
        Gi_Calibrated_Values(96) = CInt(CDbl(TextBox_Vac_B_Hi_inHg.Text) * 100)

        Gi_Calibrated_Values(122) = CInt(Gf_DeltaP_Lo_inH2O_ * 100)         ' These are new files in this version
        Gi_Calibrated_Values(124) = CInt(Gf_DeltaP_Hi_inH2O_ * 100)

        ' Writing to a file is allowed only when the captured status text is 'Saved' or empty, so
        ' a file save requires a prior save to memory.
        If sMsgState = "Saved" Or sMsgState = "" Then
            dlgSaveFile.AddExtension = True
            dlgSaveFile.DefaultExt = ".cal"
            dlgSaveFile.Filter = "Profiles (*.cal)|*.cal"                                   ' profiles are .cal files
            If dlgSaveFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
                SaveAsName = dlgSaveFile.FileName                               ' returns full path and file name
                Save_Calibrations(SaveAsName)
            End If
        Else
            MessageBox.Show("You must press the 'SAVE' button below to save to memory prior to saving to file.", _
                            "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Label_Msg.Text = "not saved"
        End If
    End Sub

End Class                           ' Calibrations
