''' <summary>
''' Collects the two cartridge IDs, the profile name and, when the profile uses meter readings, the
''' DGM/Totalizer volumes for sides A and B, and writes them into shared globals for the rest of the
''' program. Load reads the mode from Gs_Verify_Cartridges. At 0 the IDs and start volumes are
''' editable; at any other value the IDs are locked and only end volumes are taken, and the form
''' closes at once if the profile has no readings. gb_DGM_Backup, parsed from gs_Profile(91) in
''' Load, decides whether the volume fields are shown and checked. Button_Accept validates in the
''' same mode and closes the form only when every check passes, while Timer1 keeps the A and B
''' difference labels current and the label clicks set the shared help topic.
''' </summary>
Public Class Verify_Cartridges

    ''' <summary>
    ''' Prefix for every help topic key this form sets; the trailing backslash separates it from the
    ''' topic, giving keys such as Verify_Cartridges\Trap_ID.
    ''' </summary>
    Private sScreenName As String = "Verify_Cartridges\"
    Private bHelp_Flag As Boolean = False

    ''' <summary>
    ''' Bumps the bracketed number at the end of a profile name, e.g. "Run [007]" gives "Run [008]".
    ''' Text after the last ] is dropped, and the result is padded to at least three digits and
    ''' capped at 999. A name without a usable bracket pair, or whose bracket content CInt cannot
    ''' parse, falls back to Add_New_Profile_Number. With auto numbering off the name comes back
    ''' unchanged.
    ''' </summary>
    Public Function Increment_Trailing_Number(ByVal sTemp As String) As String

        Dim i As Integer
        Dim iCharPos As Integer = 0
        Dim iStartBracketPos As Integer
        Dim iEndBracketPos As Integer = 0
        Dim iTemp As Integer
        Dim sResult As String

        If gb_Auto_Profile_Numbering = False Then Return sTemp

        '   Look for [ or ] characters
        For i = Len(sTemp) To 1 Step -1
            If Mid(sTemp, i, 1) = "]" Then iEndBracketPos = i : Exit For
        Next

        ' A ] before position 4 leaves no room for a leading character, a [ and a digit, so such
        ' names get a fresh number; 0, meaning no ] was found, lands here too.
        If iEndBracketPos < 4 Then
            Return Add_New_Profile_Number(sTemp)
        End If

        ' The search for [ starts at the ] just found, so only the last bracket pair counts; e.g.
        ' "A [2] B [5]" reads 5.
        For i = iEndBracketPos To 1 Step -1
            If Mid(sTemp, i, 1) = "[" Then iStartBracketPos = i : Exit For
        Next

        ' iStartBracketPos keeps its default 0 when no [ precedes the ], and a [ in position 1 has
        ' nothing before it; both cases append a new number instead.
        If iStartBracketPos < 2 Then
            Return Add_New_Profile_Number(sTemp)
        End If

        Try

            ' Takes the characters strictly between the brackets; empty or non-numeric content
            ' makes CInt throw, and the catch appends " [001]" to the untouched name, so "Run
            ' [abc]" becomes "Run [abc] [001]".
            iTemp = CInt(Mid(sTemp, iStartBracketPos + 1, iEndBracketPos - iStartBracketPos - 1))
            iTemp += 1
            ' Caps the number so it never passes three digits; a name ending in [999] keeps [999].
            If iTemp > 999 Then iTemp = 999
            ' Keeps everything up to and including the [, dropping the old digits, the ] and
            ' anything after it.
            sTemp = Strings.Left(sTemp, iStartBracketPos)
            sResult = CStr(iTemp)
            ' Left-pads to three digits, e.g. 8 becomes 008.
            While Len(sResult) < 3
                sResult = "0" & sResult
            End While
            sTemp &= sResult & "]"

        Catch ex As Exception
            Increment_Trailing_Number = Add_New_Profile_Number(sTemp)
            Exit Function

        End Try

        Return sTemp

    End Function

    Public Function Add_New_Profile_Number(ByVal sTemp As String) As String

        ' Trims before appending, so "Test  " becomes "Test [001]".
        Add_New_Profile_Number = Trim(sTemp) & " [001]"

    End Function

    ''' <summary>
    ''' Sets the form up for the current mode before it is shown; gb_DGM_Backup must be parsed
    ''' before the visibility and mode blocks that read it.
    ''' </summary>
    Private Sub Verify_Cartridges_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim sTemp As String = Gs_Profile_Name
        ' The stored name may carry the .pro extension in any case; it is stripped here, and
        ' Button_Accept adds it back as lowercase .pro.
        If UCase(Strings.Right(sTemp, 4)) = ".PRO" Then sTemp = Strings.Left(sTemp, Len(sTemp) - 4)
        Gs_Profile_Name = Purify_String(sTemp)
        ' The global keeps the purified name as loaded while the box shows the incremented one;
        ' the assignment also runs TextBox_Profile_Name_TextChanged.
        TextBox_Profile_Name.Text = Increment_Trailing_Number(Gs_Profile_Name)

        Gi_Button_Delay = 0
        Label_Msg.Text = ""

        ' gb_Keep_Trap_ID is a one-shot request: it is cleared as soon as it is read, so the next
        ' load starts with blank IDs unless it is set again.
        If gb_Keep_Trap_ID Then
            gb_Keep_Trap_ID = False
            TextBox_A.Text = gs_Profile(40)
            TextBox_B.Text = gs_Profile(41)
        Else
            TextBox_A.Text = ""
            TextBox_B.Text = ""
        End If

        Try
            ' A non-numeric gs_Profile(91) makes CInt throw; the catch stores "0" back, so the
            ' profile is treated as having no meter readings from then on.
            If CInt(gs_Profile(91)) = 0 Then gb_DGM_Backup = False Else gb_DGM_Backup = True
        Catch ex As Exception
            gs_Profile(91) = CStr(0)
            gb_DGM_Backup = False
        End Try

        '   DGM_Backup is used as flag to control whether this type of profile is
        '   leak testing DGM type or a type without meter readings
        If gb_DGM_Backup Then
            Label_Enter_DGM_Reading.Visible = True
            Label_Enter_DGM_Reading2.Visible = True
            Label_Enter_DGM_Reading3.Visible = True
            Label_Enter_DGM_Reading4.Visible = True
            Label_Enter_DGM_Reading5.Visible = True
            Label_Enter_DGM_Reading6.Visible = True
            TextBox_Vol_A_Start.Visible = True
            TextBox_Vol_A_End.Visible = True
            TextBox_Vol_B_Start.Visible = True
            TextBox_Vol_B_End.Visible = True
            Label_Cube.Visible = True
        Else
            Label_Enter_DGM_Reading.Visible = False
            Label_Enter_DGM_Reading2.Visible = False
            Label_Enter_DGM_Reading3.Visible = False
            Label_Enter_DGM_Reading4.Visible = False
            Label_Enter_DGM_Reading5.Visible = False
            Label_Enter_DGM_Reading6.Visible = False
            Label_Cube.Visible = False

            ' The hidden boxes are zeroed first, but the start values below and the end values at
            ' the close of Load overwrite them with the stored globals or a blank.
            TextBox_Vol_A_Start.Text = CStr(0)
            TextBox_Vol_A_End.Text = CStr(0)
            TextBox_Vol_B_Start.Text = CStr(0)
            TextBox_Vol_B_End.Text = CStr(0)
            TextBox_Vol_A_Start.Visible = False
            TextBox_Vol_A_End.Visible = False
            TextBox_Vol_B_Start.Visible = False
            TextBox_Vol_B_End.Visible = False

            If gd_DGM_A_Start > 0 Then
                TextBox_Vol_A_Start.Text = Format4Four(gd_DGM_A_Start)
            Else
                TextBox_Vol_A_Start.Text = ""
            End If

            If gd_DGM_B_Start > 0 Then
                TextBox_Vol_B_Start.Text = Format4Four(gd_DGM_B_Start)
            Else
                TextBox_Vol_B_Start.Text = ""
            End If

        End If

        ' Mode 0 is before the test: IDs and start volumes are editable, and end volumes stay
        ' locked until the post-test visit.
        If gs_Verify_Cartridges = 0 Then
            TextBox_A.Enabled = True
            TextBox_B.Enabled = True
            TextBox_Vol_A_Start.Enabled = True
            TextBox_Vol_B_Start.Enabled = True
            TextBox_Vol_A_End.Enabled = False
            TextBox_Vol_B_End.Enabled = False

            Button_Accept.Text = "Accept and Upload Test Profile"

        Else

            If gb_DGM_Backup = False Then
                ' With no meter readings there is nothing to enter after the test, so the form
                ' closes during Load; the rest of Load still runs on the closing form.
                Me.Close()
                Form1.Focus()
            Else
                ' The start boxes show the values held before the inbound figures below replace
                ' the globals. Button_Accept compares the end volumes with this box text, not with
                ' the new globals.
                If gd_DGM_A_Start > 0 Then
                    TextBox_Vol_A_Start.Text = Format4Four(gd_DGM_A_Start)
                Else
                    TextBox_Vol_A_Start.Text = "0"
                End If
                If gd_DGM_B_Start > 0 Then
                    TextBox_Vol_B_Start.Text = Format4Four(gd_DGM_B_Start)
                Else
                    TextBox_Vol_B_Start.Text = "0"
                End If

                ' The IDs accepted before the test are shown, locked; Accept still checks them.
                Label_Cartridge.Text = "Cartridge IDs"
                Label_Cartridge.Enabled = False
                TextBox_A.Text = gs_Profile(40)
                TextBox_B.Text = gs_Profile(41)
                TextBox_A.Enabled = False
                TextBox_B.Enabled = False

                Try
                    ' Joins a whole part and a fractional part in ten-thousandths, e.g. 123 and
                    ' 4567 give 123.4567; on any conversion error the global falls back to 1.
                    gd_DGM_A_Start = CDbl(CStr(gi_Inbound(60) + gi_Inbound(61) / 10000))
                Catch ex As Exception
                    gd_DGM_A_Start = 1
                End Try

                Try
                    gd_DGM_B_Start = CDbl(CStr(gi_Inbound(62) + gi_Inbound(63) / 10000))
                Catch ex As Exception
                    gd_DGM_B_Start = 1
                End Try

                TextBox_Vol_A_Start.Enabled = False
                TextBox_Vol_B_Start.Enabled = False
                TextBox_Vol_A_End.Enabled = True
                TextBox_Vol_B_End.Enabled = True

                Button_Accept.Text = "Accept and start Post-Leak Test"

            End If
        End If

        ' Runs in every mode, so previously saved end volumes reappear; zero or less shows as
        ' blank.
        If gd_DGM_A_End > 0 Then
            TextBox_Vol_A_End.Text = Format4Four(gd_DGM_A_End)
        Else
            TextBox_Vol_A_End.Text = ""
        End If
        If gd_DGM_B_End > 0 Then
            TextBox_Vol_B_End.Text = Format4Four(gd_DGM_B_End)
        Else
            TextBox_Vol_B_End.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Validates in the mode Load chose and stops with a message in Label_Msg at the first failure,
    ''' leaving the form open; only a full pass writes the globals and closes it.
    ''' </summary>
    Private Sub Button_Accept_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Accept.Click

        ' When B_Delay(50) returns True the click is ignored.
        If B_Delay(50) Then Exit Sub
        Gi_Button_Delay = 0

        ' Load removed the extension, so it is added back here. This comes before any check, so
        ' the global takes the edited name even when validation then fails.
        Gs_Profile_Name = TextBox_Profile_Name.Text & ".pro"

        TextBox_A.Text = Trim(TextBox_A.Text)
        TextBox_B.Text = Trim(TextBox_B.Text)

        If TextBox_A.Text = "" Then Label_Msg.Text = "ERROR: Cartridge_A ID cannot be blank." : Exit Sub
        If TextBox_B.Text = "" Then Label_Msg.Text = "ERROR: Cartridge_B ID cannot be blank." : Exit Sub
        ' These ID checks run in both modes; any value of Gs_Verify_Cartridges other than 0 or 1
        ' stops after them with the form still open.
        If TextBox_A.Text = TextBox_B.Text Then Label_Msg.Text = "ERROR: Cartridge IDs cannot be the same." : Exit Sub

        If Gs_Verify_Cartridges = 0 Then

            '   TextBox_A, TextBox_B, TextBox_Vol_A_Start, and TextBox_Vol_B_Start are enabled
            '   TextBox_Vol_A_End and TextBox_Vol_B_End are disabled

            If gb_DGM_Backup Then

                ' A blank start volume needs confirmation: NO returns with the box still blank,
                ' and YES writes 0 before the number check below.
                If Len(Trim(TextBox_Vol_A_Start.Text)) = 0 Then
                    If vbNo = MsgBox("Side A: The DGM/Totalizer starting volume is blank." & Chr(13) & Chr(10) & "This will be interpreted as zero.  Select YES to continue or NO to go back.", vbYesNo) Then Exit Sub
                    If Trim(TextBox_Vol_A_Start.Text) = "" Then TextBox_Vol_A_Start.Text = "0"
                End If
                If Len(Trim(TextBox_Vol_B_Start.Text)) = 0 Then
                    If vbNo = MsgBox("Side B: The DGM/Totalizer starting volume is blank." & Chr(13) & Chr(10) & "This will be interpreted as zero.  Select YES to continue or NO to go back.", vbYesNo) Then Exit Sub
                    If Trim(TextBox_Vol_B_Start.Text) = "" Then TextBox_Vol_B_Start.Text = "0"
                End If

                If Is_a_Number(TextBox_Vol_A_Start.Text) = False Then
                    Label_Msg.Text = "ERROR: Start Vol. A is not a valid number"
                    Exit Sub
                End If

                If Is_a_Number(TextBox_Vol_B_Start.Text) = False Then
                    Label_Msg.Text = "ERROR: Start Vol. B is not a valid number"
                    Exit Sub
                End If

                ' The underscored global and the plain one get the same parsed value; the catch
                ' falls back to 0.
                Try
                    Gd_DGM_A_Start_ = CDbl(Trim(TextBox_Vol_A_Start.Text))
                Catch ex As Exception
                    Gd_DGM_A_Start_ = 0
                End Try
                Gd_DGM_A_Start = Gd_DGM_A_Start_

                Try
                    Gd_DGM_B_Start_ = CDbl(Trim(TextBox_Vol_B_Start.Text))
                Catch ex As Exception
                    Gd_DGM_B_Start_ = 0
                End Try
                Gd_DGM_B_Start = Gd_DGM_B_Start_

            Else
                ' Profiles without readings store zero for both sides in all four globals.
                Gd_DGM_A_Start_ = 0
                Gd_DGM_A_Start = 0
                Gd_DGM_B_Start_ = 0
                Gd_DGM_B_Start = 0
            End If

            ' The IDs go to the gs_Profile slots that Load reads back for the post-test visit and
            ' for gb_Keep_Trap_ID.
            gs_Profile(40) = Trim(TextBox_A.Text)
            gs_Profile(41) = Trim(TextBox_B.Text)

            Gb_First_into_Monitor_Scr = True
            ' Gs_Verify_Cartridges stays 0, so the post-test block below does not run after this
            ' Dispose. Close first ends ShowDialog, so under Mono the caller gets its input back.
            Me.Close()
            Me.Dispose()
            Form1.Focus()

        End If

        If Gs_Verify_Cartridges = 1 Then

            '   TextBox_A, TextBox_B, TextBox_Vol_A_Start, and TextBox_Vol_B_Start are going to be disabled
            '   TextBox_Vol_A_End and TextBox_Vol_B_End are enabled

            If gb_DGM_Backup Then

                If Is_a_Number(TextBox_Vol_A_End.Text) = False Then
                    Label_Msg.Text = "ERROR: End Vol. A is not a valid number"
                    Exit Sub
                End If

                ' Equal readings are rejected too, e.g. start 100.0 and end 100.0, so an accepted
                ' side always has a positive difference.
                If CDbl(TextBox_Vol_A_End.Text) <= CDbl(TextBox_Vol_A_Start.Text) Then
                    Label_Msg.Text = "ERROR: Vol. A End must be greater than Start"
                    Exit Sub
                End If

                If Is_a_Number(TextBox_Vol_B_End.Text) = False Then
                    Label_Msg.Text = "ERROR: End Vol. B is not a valid number"
                    Exit Sub
                End If

                If CDbl(TextBox_Vol_B_End.Text) <= CDbl(TextBox_Vol_B_Start.Text) Then
                    Label_Msg.Text = "ERROR: Vol. B End must be greater than Start"
                    Exit Sub
                End If

                ' Only reached after both end values have passed the number and ordering checks
                ' above; the catch still stores 0 on a parse failure.
                Try
                    Gd_DGM_A_End = CDbl(Trim(TextBox_Vol_A_End.Text))
                Catch ex As Exception
                    Gd_DGM_A_End = 0
                End Try

                Try
                    Gd_DGM_B_End = CDbl(Trim(TextBox_Vol_B_End.Text))
                Catch ex As Exception
                    Gd_DGM_B_End = 0
                End Try

            Else

                Gd_DGM_A_End = 0
                Gd_DGM_B_End = 0

            End If

            ' The flag stays at 1, the same value that selected this block.
            Gs_Verify_Cartridges = 1
            Me.Close()
            Me.Dispose()
            Form1.Focus()
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Shows each side's end-minus-start difference. A side is skipped while either of its boxes
    ''' fails Is_a_Number, so its label keeps its last text. A zero or negative difference shows
    ''' blank, and 100.5 to 102.75 shows 2.25 as formatted by Format4Four.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim d_DGM_Diff As Double

        ' End stops the whole program, not just this form, once Gb_End is set.
        If Gb_End Then End

        If Is_a_Number(TextBox_Vol_A_Start.Text) = True And Is_a_Number(TextBox_Vol_A_End.Text) = True Then
            d_DGM_Diff = CDbl(TextBox_Vol_A_End.Text) - CDbl(TextBox_Vol_A_Start.Text)
            If d_DGM_Diff > 0 Then Label_Diff_A.Text = Format4Four(d_DGM_Diff) Else Label_Diff_A.Text = ""
        End If

        If Is_a_Number(TextBox_Vol_B_Start.Text) = True And Is_a_Number(TextBox_Vol_B_End.Text) = True Then
            d_DGM_Diff = CDbl(TextBox_Vol_B_End.Text) - CDbl(TextBox_Vol_B_Start.Text)
            If d_DGM_Diff > 0 Then Label_Diff_B.Text = Format4Four(d_DGM_Diff) Else Label_Diff_B.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Runs on every change, including the assignment in Load, and writes the purified text back
    ''' into the same box.
    ''' </summary>
    Private Sub TextBox_Profile_Name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Profile_Name.TextChanged
        TextBox_Profile_Name.Text = Purify_String(TextBox_Profile_Name.Text)
    End Sub

    Private Sub Button_Help_Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Help_Me.Click
        ' Each help handler sets the topic key and raises gb_Screen_Help together; the key is
        ' sScreenName plus a fixed topic name.
        gs_Help = sScreenName & "Help"
        gb_Screen_Help = True
    End Sub

    Private Sub Label_Cartridge_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Cartridge.Click
        gs_Help = sScreenName & "Trap_ID"
        gb_Screen_Help = True
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' Label5 and Label1 share the Cartridge topic.
        gs_Help = sScreenName & "Cartridge"
        gb_Screen_Help = True
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        gs_Help = sScreenName & "Cartridge"
        gb_Screen_Help = True
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        gs_Help = sScreenName & "Profile_Name"
        gb_Screen_Help = True
    End Sub

    Private Sub Label_Enter_DGM_Reading_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Enter_DGM_Reading.Click
        gs_Help = sScreenName & "Enter_DGM_Values"
        gb_Screen_Help = True
    End Sub

    Private Sub Label_Enter_DGM_Reading2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Enter_DGM_Reading2.Click
        gs_Help = sScreenName & "DGM_Value_Format"
        gb_Screen_Help = True
    End Sub

    Private Sub Label_Enter_DGM_Reading3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Enter_DGM_Reading3.Click
        gs_Help = sScreenName & "Volume"
        gb_Screen_Help = True
    End Sub

    Private Sub Label_Enter_DGM_Reading4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Enter_DGM_Reading4.Click
        ' Shares the Volume topic with Label_Enter_DGM_Reading3.
        gs_Help = sScreenName & "Volume"
        gb_Screen_Help = True
    End Sub

    Private Sub Label_Enter_DGM_Reading5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Enter_DGM_Reading5.Click
        gs_Help = sScreenName & "Start"
        gb_Screen_Help = True
    End Sub

    Private Sub Label_Enter_DGM_Reading6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Enter_DGM_Reading6.Click
        gs_Help = sScreenName & "End"
        gb_Screen_Help = True
    End Sub
End Class
