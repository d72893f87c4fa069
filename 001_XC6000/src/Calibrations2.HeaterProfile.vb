' Moves the heater profile between the form and the iHeat_Profile array, loads and saves it as a
' text file, prints a capture of the form and locks the form for read-only use. Array entries 1 to
' 16 hold the trap boxes (Dif 0 to 7, then Pwr 0 to 7), and entries 17 to 32 hold the probe boxes
' in the same order. Validate_H copies the boxes into the array before a save writes it, and a
' load fills the array and then calls Fill_in_H_Fields to show it. Load, Save and Print return at
' once when B_Delay(0) returns True. Printing keeps the captured bitmap in m_PrintBitmap, and the
' PrintPage handler draws it from there.
Imports System.Drawing.Printing

Partial Public Class Calibrations2
    Inherits System.Windows.Forms.Form


    Private Sub Button_Relay_Change_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Relay_Change.Click
        ' The button is disabled and the form repainted before the relay call, so the greyed state
        ' shows while the call runs. The argument is "11" when Label_Flow reads "Voltage" and "00"
        ' for any other text.
        Button_Relay_Change.Enabled = False
        Refresh()
        If Label_Flow.Text = "Voltage" Then
            moComm.Relays_Change_State("11")
        Else
            moComm.Relays_Change_State("00")
        End If
        Button_Relay_Change.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns False after the first box that CInt cannot convert, such as an empty or non-numeric
    ''' one. Entries converted before that box are already stored in the array. CInt rounds decimal
    ''' text, so "7.6" is stored as 8.
    ''' </summary>
    Public Function Validate_H() As Boolean

        Try
            iHeat_Profile(1) = CInt(TextBox_Trap_Dif_0.Text)
            iHeat_Profile(2) = CInt(TextBox_Trap_Dif_1.Text)
            iHeat_Profile(3) = CInt(TextBox_Trap_Dif_2.Text)
            iHeat_Profile(4) = CInt(TextBox_Trap_Dif_3.Text)
            iHeat_Profile(5) = CInt(TextBox_Trap_Dif_4.Text)
            iHeat_Profile(6) = CInt(TextBox_Trap_Dif_5.Text)
            iHeat_Profile(7) = CInt(TextBox_Trap_Dif_6.Text)
            iHeat_Profile(8) = CInt(TextBox_Trap_Dif_7.Text)
            iHeat_Profile(9) = CInt(TextBox_Trap_Pwr_0.Text)
            iHeat_Profile(10) = CInt(TextBox_Trap_Pwr_1.Text)
            iHeat_Profile(11) = CInt(TextBox_Trap_Pwr_2.Text)
            iHeat_Profile(12) = CInt(TextBox_Trap_Pwr_3.Text)
            iHeat_Profile(13) = CInt(TextBox_Trap_Pwr_4.Text)
            iHeat_Profile(14) = CInt(TextBox_Trap_Pwr_5.Text)
            iHeat_Profile(15) = CInt(TextBox_Trap_Pwr_6.Text)
            iHeat_Profile(16) = CInt(TextBox_Trap_Pwr_7.Text)
        Catch ex As Exception
            MsgBox("One of field in the Heaters Adj./Trap is not a valid number.")
            Return False
        End Try

        ' Runs only when all 16 trap boxes converted, so a bad trap box leaves entries 17 to 32
        ' untouched.
        Try
            iHeat_Profile(17) = CInt(TextBox_Probe_Dif_0.Text)
            iHeat_Profile(18) = CInt(TextBox_Probe_Dif_1.Text)
            iHeat_Profile(19) = CInt(TextBox_Probe_Dif_2.Text)
            iHeat_Profile(20) = CInt(TextBox_Probe_Dif_3.Text)
            iHeat_Profile(21) = CInt(TextBox_Probe_Dif_4.Text)
            iHeat_Profile(22) = CInt(TextBox_Probe_Dif_5.Text)
            iHeat_Profile(23) = CInt(TextBox_Probe_Dif_6.Text)
            iHeat_Profile(24) = CInt(TextBox_Probe_Dif_7.Text)
            iHeat_Profile(25) = CInt(TextBox_Probe_Pwr_0.Text)
            iHeat_Profile(26) = CInt(TextBox_Probe_Pwr_1.Text)
            iHeat_Profile(27) = CInt(TextBox_Probe_Pwr_2.Text)
            iHeat_Profile(28) = CInt(TextBox_Probe_Pwr_3.Text)
            iHeat_Profile(29) = CInt(TextBox_Probe_Pwr_4.Text)
            iHeat_Profile(30) = CInt(TextBox_Probe_Pwr_5.Text)
            iHeat_Profile(31) = CInt(TextBox_Probe_Pwr_6.Text)
            iHeat_Profile(32) = CInt(TextBox_Probe_Pwr_7.Text)
        Catch ex As Exception
            MsgBox("One of field in the Heaters Adj./Probe is not a valid number.")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Uses the same box-to-index layout as Validate_H in reverse, so a Validate_H then
    ''' Fill_in_H_Fields round trip keeps the indices aligned. Entry 0 and entry 33 are not shown.
    ''' </summary>
    Public Sub Fill_in_H_Fields()
        TextBox_Trap_Dif_0.Text = CStr(iHeat_Profile(1))
        TextBox_Trap_Dif_1.Text = CStr(iHeat_Profile(2))
        TextBox_Trap_Dif_2.Text = CStr(iHeat_Profile(3))
        TextBox_Trap_Dif_3.Text = CStr(iHeat_Profile(4))
        TextBox_Trap_Dif_4.Text = CStr(iHeat_Profile(5))
        TextBox_Trap_Dif_5.Text = CStr(iHeat_Profile(6))
        TextBox_Trap_Dif_6.Text = CStr(iHeat_Profile(7))
        TextBox_Trap_Dif_7.Text = CStr(iHeat_Profile(8))
        TextBox_Trap_Pwr_0.Text = CStr(iHeat_Profile(9))
        TextBox_Trap_Pwr_1.Text = CStr(iHeat_Profile(10))
        TextBox_Trap_Pwr_2.Text = CStr(iHeat_Profile(11))
        TextBox_Trap_Pwr_3.Text = CStr(iHeat_Profile(12))
        TextBox_Trap_Pwr_4.Text = CStr(iHeat_Profile(13))
        TextBox_Trap_Pwr_5.Text = CStr(iHeat_Profile(14))
        TextBox_Trap_Pwr_6.Text = CStr(iHeat_Profile(15))
        TextBox_Trap_Pwr_7.Text = CStr(iHeat_Profile(16))
        TextBox_Probe_Dif_0.Text = CStr(iHeat_Profile(17))
        TextBox_Probe_Dif_1.Text = CStr(iHeat_Profile(18))
        TextBox_Probe_Dif_2.Text = CStr(iHeat_Profile(19))
        TextBox_Probe_Dif_3.Text = CStr(iHeat_Profile(20))
        TextBox_Probe_Dif_4.Text = CStr(iHeat_Profile(21))
        TextBox_Probe_Dif_5.Text = CStr(iHeat_Profile(22))
        TextBox_Probe_Dif_6.Text = CStr(iHeat_Profile(23))
        TextBox_Probe_Dif_7.Text = CStr(iHeat_Profile(24))
        TextBox_Probe_Pwr_0.Text = CStr(iHeat_Profile(25))
        TextBox_Probe_Pwr_1.Text = CStr(iHeat_Profile(26))
        TextBox_Probe_Pwr_2.Text = CStr(iHeat_Profile(27))
        TextBox_Probe_Pwr_3.Text = CStr(iHeat_Profile(28))
        TextBox_Probe_Pwr_4.Text = CStr(iHeat_Profile(29))
        TextBox_Probe_Pwr_5.Text = CStr(iHeat_Profile(30))
        TextBox_Probe_Pwr_6.Text = CStr(iHeat_Profile(31))
        TextBox_Probe_Pwr_7.Text = CStr(iHeat_Profile(32))
    End Sub

    ''' <summary>
    ''' The file is read as a header line followed by one value per CrLf-terminated line, the layout
    ''' Save_Heaters_Profile writes.
    ''' </summary>
    Private Sub Button_Load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Load.Click
        Dim TextRead As System.IO.StreamReader = Nothing
        Dim v As Integer
        Dim nr As Integer
        Dim end_int As Integer
        Dim ver As Integer = 1
        Dim dummyAr(16) As Integer

        If B_Delay(0) Then
            Exit Sub
        End If

        dlgOpenFile.AddExtension = True
        dlgOpenFile.Filter = "Profiles (*.cal_Heaters)|*.cal_Heaters"
        If dlgOpenFile.ShowDialog() = DialogResult.OK Then
            Try
                TextRead = New System.IO.StreamReader(dlgOpenFile.FileName)
                Dim instringline As String
                instringline = TextRead.ReadToEnd()
                'Heaters Profile - Version:2
                Try
                    ' The version is the text between the first ":" and the first CrLf. A header
                    ' ending in "Version:1" selects the word swap below. When the conversion
                    ' fails, ver becomes 2, so the swap is skipped.
                    ver = CInt(Mid(instringline, InStr(instringline, ":") + 1, InStr(instringline, vbCrLf) - InStr(instringline, ":")))
                Catch ex As Exception
                    ver = 2
                End Try

                nr = 0
                ' Each pass cuts off one line. Pass 0 is the header and is discarded, and passes 1
                ' to 32 fill iHeat_Profile(1..32). The loop stops at nr = 33, so the 33rd value
                ' that a save writes is never read back. It also stops early when 2 or fewer
                ' characters remain, which leaves the later entries at their previous values.
                While Len(instringline) > 2 And nr < 33
                    end_int = InStr(instringline, vbCrLf)
                    If nr > 0 Then
                        iHeat_Profile(nr) = CInt(Microsoft.VisualBasic.Left(instringline, InStr(instringline, vbCrLf)))
                    End If
                    ' This drops the line and its two-character CrLf. For example, with "12" &
                    ' vbCrLf & "34", Len is 6 and InStr is 3, so Right keeps 6 - 3 - 1 = 2
                    ' characters, "34".
                    instringline = Microsoft.VisualBasic.Right(instringline, Len(instringline) - InStr(instringline, vbCrLf) - 1)
                    nr = nr + 1
                End While
                'If version is 1 just switch words
                If ver = 1 Then
                    ' dummyAr has indices 0 to 16, and entries 1 to 16 hold the first half while
                    ' entries 17 to 32 move down into 1 to 16. The saved half is then written into
                    ' 17 to 32, so the two halves trade places.
                    For v = 1 To 16
                        dummyAr(v) = iHeat_Profile(v)
                    Next
                    'for older heater version first 16 parameters are for probes but for current
                    'version last 16 are probes
                    For v = 1 To 16
                        iHeat_Profile(v) = iHeat_Profile(v + 16)
                    Next
                    For v = 1 To 16
                        iHeat_Profile(v + 16) = dummyAr(v)
                    Next
                End If

                ' Reached only when every line converted. After a conversion error the Catch
                ' reports it, the boxes keep their old text, and the array already holds the lines
                ' read before the bad one.
                Fill_in_H_Fields()

            Catch ex As Exception
                MessageBox.Show("Error loading file " + dlgOpenFile.FileName + vbCrLf + ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                If Not TextRead Is Nothing Then
                    TextRead.Close()
                End If
            End Try
            ' Called for every confirmed dialog, including a load that failed.
            NotSaved()
        End If
    End Sub

    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        If B_Delay(0) Then
            Exit Sub
        End If
        Dim filename As String

        Label_Msg.Text = Trim(Label_Msg.Text)
        Dim SaveStr As String
        SaveStr = Label_Msg.Text

        'fill up iHeat_Profile[] table with text from the fields.
        If Not Validate_H() Then
            Exit Sub
        End If

        dlgSaveFile.AddExtension = True
        dlgSaveFile.DefaultExt = ".cal"
        dlgSaveFile.Filter = "Profiles (*.cal_Heaters)|*.cal_Heaters"

        If dlgSaveFile.ShowDialog() = DialogResult.OK Then
            'Save the profile
            SaveProfile(dlgSaveFile.FileName)

            filename = dlgSaveFile.FileName
            ' This runs after SaveProfile on the same path. Its new StreamWriter replaces that
            ' file's contents with the heater profile.
            Save_Heaters_Profile(filename)
        End If
    End Sub


    ''' <summary>
    ''' Writes the version 2 header and then entries 1 to 33, one per line. Button_Load reads only 1
    ''' to 32, and the extra line is ignored on load. Errors while opening or writing are reported
    ''' in a message box and not rethrown.
    ''' </summary>
    Public Sub Save_Heaters_Profile(ByVal sFileName As String)
        'It is Heaters Profile file
        Dim v As Integer

        Try
            Dim TextWriter As New System.IO.StreamWriter(sFileName)
            TextWriter.Write("Heaters Profile - Version:2" + vbCrLf)
            For v = 1 To 33
                TextWriter.Write(CStr(iHeat_Profile(v)) + vbCrLf)
            Next
            TextWriter.Close()

            MessageBox.Show("File " + sFileName + " saved.", "Saving File", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            MessageBox.Show("Error saving file " + sFileName + vbCrLf + ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button_Calibration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Calibration.Click
        Do_DGM_Calibration()
    End Sub

    Private Sub Label_DGM_Cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_DGM_Cal.Click
        Do_DGM_Calibration()
    End Sub

    ''' <summary>
    ''' Show is not modal, so this returns at once, and each call opens another Cal_Gas_Flow window.
    ''' The button and the label both route here.
    ''' </summary>
    Public Sub Do_DGM_Calibration()
        Dim CGF As New Cal_Gas_Flow
        CGF.StartPosition = FormStartPosition.CenterScreen
        CGF.Show()
    End Sub

    Private Sub CheckBox_Totalizer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Totalizer.CheckedChanged
        ' Any change to the check box only marks the form as unsaved.
        NotSaved()
    End Sub

    Private Sub CheckBox_Modbus_ASCII_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Modbus_ASCII.CheckedChanged
        NotSaved()
    End Sub

    Private Sub Button_Print_Screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Print_Screen.Click
        If B_Delay(0) Then
            Exit Sub
        End If
        Dim oldtext
        oldtext = Me.Text

        Dim save_Exit_Button As Boolean
        Dim save_Save_Button As Boolean
        Dim save_Return_Button As Boolean
        Dim save_Read_ONLY As Boolean

        ' The command buttons and the read-only label are hidden so they stay out of the captured
        ' image. Their previous visibility is saved so that restoring does not show buttons
        ' Read_Only_Mode had hidden. The print button itself is always made visible again
        ' afterwards.
        Button_Print_Screen.Visible = False

        save_Exit_Button = Button_Exit.Visible
        Button_Exit.Visible = False

        save_Save_Button = Button_Save.Visible
        Button_Save.Visible = False

        save_Return_Button = Button_Return.Visible
        Button_Return.Visible = False

        save_Read_ONLY = Label_Read_ONLY.Visible
        Label_Read_ONLY.Visible = False

        ' The form is repainted so the hidden controls and the new title are on screen before the
        ' window is copied.
        Refresh()

        Try
            Me.Text = "Calibration Console Serial#: " + Trim(Gs_Console_Serial_Number)
            ' The capture is taken after the title change, so the printed caption carries the
            ' console serial number.
            m_PrintBitmap = GetDecoratedFormImage()
            m_PrintDocument = New PrintDocument
            m_PrintDocument.DefaultPageSettings.Landscape = True
            m_PrintDocument.OriginAtMargins = False
            ' Print raises PrintPage on the new document, and the Handles clause on
            ' m_PrintDocument hooks that event to m_PrintDocument_PrintPage. That handler draws
            ' m_PrintBitmap, so the bitmap has to be assigned first.
            m_PrintDocument.Print()
            Me.Text = oldtext
        Catch exc As Exception
            MsgBox("Recoverable Error: There is no default printer found. Use Windows to set up default printer, then try to print again.")
        End Try

        Button_Print_Screen.Visible = True

        Button_Exit.Visible = save_Exit_Button
        Button_Save.Visible = save_Save_Button
        Button_Return.Visible = save_Return_Button
        Label_Read_ONLY.Visible = save_Read_ONLY

        Refresh()

    End Sub

    Private Function GetDecoratedFormImage() As Bitmap

        ' For capturing form and border.

        Dim g As Graphics = Me.CreateGraphics()
        ' The bitmap is created with the form's Graphics, so its resolution matches the screen.
        ' The caller owns the returned bitmap.
        Dim screensnap As New Bitmap(Me.Width, Me.Height, g)
        Dim s As Graphics = Graphics.FromImage(screensnap)
        Dim dc1 As IntPtr = s.GetHdc
        ' The window DC covers border and caption, which is why the bitmap uses the outer Width
        ' and Height.
        ' The bitmap DC is released even when the Windows calls fail (under Mono GetWindowDC is
        ' missing): a Graphics finalized while its DC is out ends the program.
        Try
            Dim dc2 As IntPtr = GetWindowDC(Me.Handle)
            ' Copies the whole outer window from its top-left corner, caption and border included,
            ' into the bitmap.
            BitBlt(dc1, 0, 0, Me.Width, Me.Height, dc2, 0, 0, SRCCOPY)
        Finally
            s.ReleaseHdc(dc1)
        End Try

        GetDecoratedFormImage = screensnap

    End Function

    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, _
        ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
        Handles m_PrintDocument.PrintPage

        ' Centered position on the page
        Dim myX As Integer
        Dim myY As Integer
        ' A centred position is computed from the margins, but it is replaced just below.
        myX = e.MarginBounds.X + (e.MarginBounds.Width - m_PrintBitmap.Width) \ 2
        myY = e.MarginBounds.Y + (e.MarginBounds.Height - m_PrintBitmap.Height) \ 2

        ' In alternative, we want this at the top left
        myX = 0
        ' OriginAtMargins is False, so (0, 0) is the corner of the landscape page, not the margin
        ' corner.
        myY = 0

        ' Do the drawing:
        e.Graphics.DrawImage(m_PrintBitmap, myX, myY)

        ' Tell the print engine that there are no more pages to be printed:
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' Disables every calibration input, the heater boxes and the option check boxes, and hides
    ''' Exit and Load while showing the read-only label. Nothing in this code enables them again.
    ''' Button_Save and Button_Print_Screen are left as they are, so the profile can still be saved
    ''' and the form printed.
    ''' </summary>
    Private Sub Read_Only_Mode()
        Button_Delta_P_LO.Enabled = False
        TextBox_DeltaP_Lo_ADC.Enabled = False
        TextBox_DeltaP_Lo_inH2O.Enabled = False
        Button_Delta_P_HI.Enabled = False
        TextBox_DeltaP_Hi_ADC.Enabled = False
        TextBox_DeltaP_Hi_inH2O.Enabled = False

        Button_Baro.Enabled = False
        TextBox_Baro_ADC.Enabled = False
        TextBox_Baro_inHg.Enabled = False

        Label_Flow_V_LO.Enabled = False
        Button_Flow_1.Enabled = False
        TextBox_Flow_Voltage_1.Enabled = False
        Label_Flow_C_LO.Enabled = False
        Button_Flow_4.Enabled = False
        TextBox_Flow_Current_4.Enabled = False

        Label_Flow_V_HI.Enabled = False
        Button_Flow_10.Enabled = False
        TextBox_Flow_Voltage_10.Enabled = False
        Label_Flow_C_HI.Enabled = False
        Button_Flow_20.Enabled = False
        TextBox_Flow_Current_20.Enabled = False


        Label_Most_V_LO.Enabled = False
        Button_MAC_1.Enabled = False
        TextBox_MAC_Voltage_1.Enabled = False
        Label_Most_C_LO.Enabled = False
        Button_MAC_4.Enabled = False
        TextBox_MAC_Current_4.Enabled = False

        Label_Most_V_HI.Enabled = False
        Button_MAC_10.Enabled = False
        TextBox_MAC_Voltage_10.Enabled = False
        Label_Most_C_HI.Enabled = False
        Button_MAC_20.Enabled = False
        TextBox_MAC_Current_20.Enabled = False

        TextBox_Probe_Dif_0.Enabled = False
        TextBox_Probe_Dif_1.Enabled = False
        TextBox_Probe_Dif_2.Enabled = False
        TextBox_Probe_Dif_3.Enabled = False
        TextBox_Probe_Dif_4.Enabled = False
        TextBox_Probe_Dif_5.Enabled = False
        TextBox_Probe_Dif_6.Enabled = False
        TextBox_Probe_Dif_7.Enabled = False
        TextBox_Probe_Pwr_0.Enabled = False
        TextBox_Probe_Pwr_1.Enabled = False
        TextBox_Probe_Pwr_2.Enabled = False
        TextBox_Probe_Pwr_3.Enabled = False
        TextBox_Probe_Pwr_4.Enabled = False
        TextBox_Probe_Pwr_5.Enabled = False
        TextBox_Probe_Pwr_6.Enabled = False
        TextBox_Probe_Pwr_7.Enabled = False
        TextBox_Trap_Dif_0.Enabled = False
        TextBox_Trap_Dif_1.Enabled = False
        TextBox_Trap_Dif_2.Enabled = False
        TextBox_Trap_Dif_3.Enabled = False
        TextBox_Trap_Dif_4.Enabled = False
        TextBox_Trap_Dif_5.Enabled = False
        TextBox_Trap_Dif_6.Enabled = False
        TextBox_Trap_Dif_7.Enabled = False
        TextBox_Trap_Pwr_0.Enabled = False
        TextBox_Trap_Pwr_1.Enabled = False
        TextBox_Trap_Pwr_2.Enabled = False
        TextBox_Trap_Pwr_3.Enabled = False
        TextBox_Trap_Pwr_4.Enabled = False
        TextBox_Trap_Pwr_5.Enabled = False
        TextBox_Trap_Pwr_6.Enabled = False
        TextBox_Trap_Pwr_7.Enabled = False
        ' The heater LED button is hidden rather than disabled.
        Button_HeaterLED.Visible = False
        CheckBox_Single_Heater.Enabled = False
        CheckBox_Totalizer.Enabled = False
        CheckBox_Modbus_ASCII.Enabled = False

        TextBox_Gd_DGM_Index_Multiplier.Enabled = False
        Button_Calibration.Enabled = False
        Label_DGM_Cal.Enabled = False

        Button_Exit.Visible = False
        Label_Read_ONLY.Visible = True
        Button_Load.Visible = False
    End Sub


End Class
