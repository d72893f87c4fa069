' Runs an audit screen for a console with two gas meter sides, A and B. On load it fills the
' headers and unit labels; the barometer step then checks the operator's barometer reading against
' the console's own. On each Timer1 tick it refreshes the live temperatures, volume, flow, percent
' done and time left for whichever side is active. The tick handler also watches each side's
' volume reach its target, issues a single stop and switches the form to ending-value entry, with
' iDGM_Status and the b_* flags carrying the test stage between ticks. The print path hides its
' buttons, captures the whole window into m_PrintBitmap and hands it to a PrintDocument whose
' PrintPage handler draws it.
Partial Public Class Audit
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents TextBox_Final As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Version As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Final2 As System.Windows.Forms.TextBox
    Friend WithEvents Button_Help_Me As System.Windows.Forms.Button
    Friend WithEvents Label_CheckBox_Use_TC As System.Windows.Forms.Label
    Friend WithEvents Label_Vac_Min As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
#End Region

    ''' <summary>
    ''' The caption picks the model name from Gi_Console_Type (1 gives XC6000, any other value
    ''' XC-30B), and the date label keeps only the first 8 characters of Gs_Inbound_RTC.
    ''' </summary>
    Private Sub Audit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (Gi_Console_Type = 1) Then
            Text = "XC6000: Audit"
        Else
            Text = "XC-30B: Audit"
        End If
        Label_Title.Text = "XC6000 Audit - Console Sr# " & Trim$(Gs_Console_Serial_Number)
        Label_Date.Text = "Date: " & Microsoft.VisualBasic.Left$(Gs_Inbound_RTC, 8)
        TextBox_Version.Text = "Ver.:" & Gs_SoftwareVer & "-" & Gs_FirmwareVer

        Label_SR_A.Text = Trim$(Gs_DGM_A_Serial_Number)
        Label_SR_B.Text = Trim$(Gs_DGM_B_Serial_Number)
        Label_Gamma_A.Text = Trim$(Gs_DGM_A_Gamma)
        Label_Gamma_B.Text = Trim$(Gs_DGM_B_Gamma)

        'Convert Unit
        If Gb_English_Unit Then
            ' English mode labels both pressures in inHg; metric uses mmHg for the barometer but
            ' cmHg for vacuum, and the vacuum minimum text changes to match.
            Label_Baro_Text2.Text = "(inHg)"
            Label_Vac_Text2.Text = "(inHg)"
            Label_Vac_Min.Text = "Minimum 16 inHg"
        Else
            Label_Baro_Text2.Text = "(mmHg)"
            Label_Vac_Text2.Text = "(cmHg)"
            Label_Vac_Min.Text = "Minimum 40.6 cmHg"
        End If

        ' In debug mode the entry boxes are prefilled with test values, with the barometer and ice
        ' entries copied from the live readings, so a run can proceed without typing.
        If Gb_Console_Debug_Mode Then
            TextBox_Name.Text = "Tester"
            TextBox_Baro.Text = Format4Two(Gd_U_Baro)
            TextBox_Ice_A.Text = Format4One(Gd_U_TP_Gas_A)
            TextBox_WTM_Gamma_A.Text = "1.000"
            TextBox_Target_Fl_A.Text = "1.0"
            TextBox_Vol2Test_A.Text = ".5"
            TextBox_WTM_Start_A.Text = "2"
            TextBox_TC_Start_A.Text = "96"
            TextBox_WTM_Gamma_B.Text = "1.000"
            TextBox_Target_Fl_B.Text = "1.0"
            TextBox_Vol2Test_B.Text = ".5"
            TextBox_WTM_Start_B.Text = "2"
            TextBox_TC_Start_B.Text = "96"
        End If
        ' Focus goes to the name box because Button_Baro_Click refuses to continue while it is
        ' blank.
        TextBox_Name.Focus()
    End Sub


    ''Print Button
    Private WithEvents m_PrintDocument As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Filled by Button_Print_Click before Print is called and read by m_PrintDocument_PrintPage,
    ''' so the page handler depends on that order.
    ''' </summary>
    Private m_PrintBitmap As System.Drawing.Bitmap
    ''' <summary>
    ''' Win32 raster-operation code for a straight source-to-destination pixel copy, passed to
    ''' BitBlt.
    ''' </summary>
    Const SRCCOPY As Int32 = 13369376
    Private Declare Auto Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, _
                                ByVal nXDest As Integer, _
                                ByVal nYDest As Integer, _
                                ByVal nWidth As Integer, _
                                ByVal nHeight As Integer, _
                                ByVal hdcSrc As IntPtr, _
                                ByVal nXSrc As Integer, _
                                ByVal nYSrc As Integer, _
                                ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' GetWindowDC returns a device context for the whole window, including title bar and borders,
    ''' not just the client area.
    ''' </summary>
    Private Declare Auto Function GetWindowDC Lib "user32" ( _
            ByVal hwnd As IntPtr) As IntPtr

    Private Sub Button_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Print.Click
        Dim lStrSave As Object

        ' The caption is saved and blanked and both buttons are hidden so they do not appear in
        ' the captured image; Refresh forces the repaint before the capture happens.
        lStrSave = Text
        Button_Print.Visible = False

        Button_Cancel.Visible = False

        Me.Refresh()

        Try
            Text = ""
            m_PrintBitmap = GetDecoratedFormImage()

            m_PrintDocument = New System.Drawing.Printing.PrintDocument
            ' Margins are in hundredths of an inch; with OriginAtMargins the page graphics origin
            ' moves to the margin corner, so drawing at 0,0 lands 50 units in from the left edge.
            m_PrintDocument.DefaultPageSettings.Margins.Left = 50
            m_PrintDocument.OriginAtMargins = True
            ' Print runs the PrintPage handler before returning, so the caption is restored only
            ' after the page has been drawn.
            m_PrintDocument.Print()
            Text = lStrSave
        Catch ex As Exception
            MsgBox("Recoverable Error: There is no default printer found. Use Windows to set up default printer, then try to print again.")
        End Try

        Button_Print.Visible = True
        Button_Cancel.Visible = True
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Creates a bitmap sized to the full window, takes its device context and BitBlt-copies the
    ''' window's pixels from GetWindowDC into it, so the image includes the frame and shows whatever
    ''' is on screen at that moment.
    ''' </summary>
    Private Function GetDecoratedFormImage() As System.Drawing.Bitmap
        Dim FormGraphics As System.Drawing.Graphics = Me.CreateGraphics
        Dim image As System.Drawing.Bitmap = New System.Drawing.Bitmap(Me.Width, Me.Height, FormGraphics)
        Dim g As Graphics = Graphics.FromImage(image)
        Dim dc1 As IntPtr = g.GetHdc
        ' The bitmap DC is released even when the Windows calls fail (under Mono GetWindowDC is
        ' missing): a Graphics finalized while its DC is out ends the program.
        Try
            Dim dc2 As IntPtr = GetWindowDC(Me.Handle)
            BitBlt(dc1, 0, 0, Me.Width, Me.Height, dc2, 0, 0, SRCCOPY)
        Finally
            g.ReleaseHdc(dc1)
        End Try
        Return image
    End Function

    ''' <summary>
    ''' Draws the captured bitmap at the page origin, which with OriginAtMargins set is the margin
    ''' corner; HasMorePages False ends the job after one page.
    ''' </summary>
    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles m_PrintDocument.PrintPage
        Dim X As Integer = e.MarginBounds.X + ((e.MarginBounds.Width - m_PrintBitmap.Width) \ 2)
        Dim Y As Integer = e.MarginBounds.Y + ((e.MarginBounds.Height - m_PrintBitmap.Height) \ 2)

        X = 0
        Y = 0
        e.Graphics.DrawImage(m_PrintBitmap, X, Y)
        e.HasMorePages = False

    End Sub

    ''' <summary>
    ''' Only a Yes answer stops the meter flow and closes the form; No leaves the audit running.
    ''' </summary>
    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        If (MsgBoxResult.Yes = MsgBox("Make sure that audit was printed correctly...Please confirm that you want to exit Audit.", MsgBoxStyle.YesNo)) Then
            Stop_Flow_DGM()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Clears the meter encoder counters by delegating to moComm.ClearDGM_Counters.
    ''' </summary>
    Sub Reset_Encoder()
        moComm.ClearDGM_Counters()
    End Sub

#Region " Timer Tick "
    ''' <summary>
    ''' Refreshes the form from the shared live readings in a fixed order: unit headers, then
    ''' temperature-entry state by iDGM_Status, then temperature labels, then end-of-volume checks
    ''' for each side, then live progress for the active sides, and finally Final_Report.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim lf_U_Baro As Single
        Dim lf_Per_A As Single
        Dim lf_Per_B As Single
        Dim Hours As Integer
        Dim Minutes As Integer
        Dim Seconds As Integer
        Dim lStr As String

        ' Once Gb_End has been set, the next tick terminates the program at once with End.
        If Gb_End Then
            End
        End If

        ' English mode shows Gd_U_Baro with two decimals; metric converts it with Conv_in2mm and
        ' rounds to a whole number by adding 0.5 and truncating, so 759.6 becomes 760.
        ' Button_Baro_Click later compares against this label.
        If Gb_English_Unit Then
            Label_Thermo_.Text = "(F)"
            Label_5_A.Text = "*RFD Temp. (F):"
            Label_5_B.Text = "*RFD Temp. (F):"
            lf_U_Baro = Gd_U_Baro
            Label_Baro.Text = Format4Two(lf_U_Baro)
        Else 'Metric
            Label_Thermo_.Text = "(C)"
            Label_5_A.Text = "*RFD Temp. (C):"
            Label_5_B.Text = "*RFD Temp. (C):"
            lf_U_Baro = Gd_U_Baro
            Label_Baro.Text = Int(Conv_in2mm(lf_U_Baro) + 0.5)

        End If

        ' The chiller option becomes unusable unless the chiller check reports PASSED, and nothing
        ' in this handler enables it again.
        If Label_TC_Pass_Chiller.Text <> "PASSED" Then
            CheckBox_Use_Chiller.Enabled = False
        End If

        ' Chiller mode fills the start temperature for the side at that stage (status 1 for A, 3
        ' for B) from the chiller reading and locks it; status 0 locks all four temperature boxes.
        If (CheckBox_Use_Chiller.Checked) Then 'Use Chiller instead of Ice 
            If iDGM_Status = 1 Then
                TextBox_TC_Start_A.Text = Format4One(Gd_U_TP_Chiller)
                TextBox_TC_Start_A.Enabled = False
                TextBox_TC_Start_A.BackColor = Color.White
            End If
            If iDGM_Status = 3 Then
                TextBox_TC_Start_B.Text = Format4One(Gd_U_TP_Chiller)
                TextBox_TC_Start_B.Enabled = False
                TextBox_TC_Start_B.BackColor = Color.White
            End If
            If iDGM_Status = 0 Then
                TextBox_TC_Start_A.BackColor = Color.White
                TextBox_TC_End_A.BackColor = Color.White
                TextBox_TC_Start_B.BackColor = Color.White
                TextBox_TC_End_B.BackColor = Color.White
                TextBox_TC_Start_A.Enabled = False
                TextBox_TC_End_A.Enabled = False
                TextBox_TC_Start_B.Enabled = False
                TextBox_TC_End_B.Enabled = False
            End If
        Else ' Use Ice water bucket

            ' Ice mode instead opens the start box in yellow for manual entry, but only while that
            ' side's Next button is visible; status 0 highlights both end boxes and opens all
            ' four.
            If iDGM_Status = 1 And Button_DGM_Next_A.Visible Then
                TextBox_TC_Start_A.Enabled = True
                TextBox_TC_Start_A.BackColor = Color.Yellow
            End If
            If iDGM_Status = 3 And Button_DGM_Next_B.Visible Then
                TextBox_TC_Start_B.Enabled = True
                TextBox_TC_Start_B.BackColor = Color.Yellow
            End If
            If iDGM_Status = 0 Then 'end test
                TextBox_TC_End_A.BackColor = Color.Yellow
                TextBox_TC_End_B.BackColor = Color.Yellow
                TextBox_TC_Start_A.Enabled = True
                TextBox_TC_End_A.Enabled = True
                TextBox_TC_Start_B.Enabled = True
                TextBox_TC_End_B.Enabled = True
            End If
        End If

        ' A reading of exactly 0 is shown as n/a; English mode shows the raw value under the (F)
        ' header, while metric passes it through Conv_F2C.
        If b_TC_Active_Ice Then

            If Gb_English_Unit Then    'Convert Unit
                If Gd_U_TP_Gas_A = 0 Then
                    Label_Ice_A.Text = "n/a"
                Else
                    Label_Ice_A.Text = Format4One(Gd_U_TP_Gas_A)
                End If

                If Gd_U_TP_Gas_B = 0 Then
                    Label_Ice_B.Text = "n/a"
                Else
                    Label_Ice_B.Text = Format4One(Gd_U_TP_Gas_B)
                End If
            Else
                If Gd_U_TP_Gas_A = 0 Then
                    Label_Ice_A.Text = "n/a"
                Else
                    Label_Ice_A.Text = Format4One(Conv_F2C(Gd_U_TP_Gas_A))
                End If

                If Gd_U_TP_Gas_B = 0 Then
                    Label_Ice_B.Text = "n/a"
                Else
                    Label_Ice_B.Text = Format4One(Conv_F2C(Gd_U_TP_Gas_B))
                End If
            End If
        End If

        ' Chiller and stack labels keep updating until their done flags freeze them at the last
        ' value shown.
        If Not (b_Chiller_Done) Then
            If Gb_English_Unit Then
                Label_Chiller.Text = Format4One(Gd_U_TP_Chiller)

            Else
                Label_Chiller.Text = Format4One(Conv_F2C(Gd_U_TP_Chiller))
            End If
        End If

        If Not (b_Stack_Done) Then
            If Gb_English_Unit Then
                Label_Stack.Text = Format4One(Gd_U_TP_Stack)
            Else
                Label_Stack.Text = Format4One(Conv_F2C(Gd_U_TP_Stack))
            End If
        End If

        ' The end check reads Label_Encoder_A as written on the previous tick, since it is
        ' refreshed further down, so the stop follows one tick after the target volume is shown.
        ' b_Stop_Issued_A keeps Stop_Flow_DGM from being called again while it stays set.
        If (b_Flowing_A = True) Then
            If (CDbl(Label_Encoder_A.Text) >= CDbl(TextBox_Vol2Test_A.Text)) Then 'end of the test
                If (b_Stop_Issued_A) Then
                Else
                    b_Stop_Issued_A = True
                    Stop_Flow_DGM()
                End If

                ' Clearing b_Flowing_A keeps this block from rerunning. The progress widgets are
                ' hidden, the operator is prompted for ending values, and iDGM_Status 2 marks the
                ' stage for the rest of the form.
                b_Flowing_A = False

                TextBox_WTM_End_A.Visible = True

                TextBox_DGM_Msg_A.Enabled = False
                Label_CF_1_A.Visible = False : Label_CF_2_A.Visible = False
                Label_Complete_A.Visible = False : TextBox_Est_A.Visible = False : Label_Complete_A.Visible = False : Label_Per_A.Visible = False
                Label_Est_1_A.Visible = False : Label_Est_2_A.Visible = False

                TextBox_DGM_A.Text = "Enter the Ending volume and current temperature for the Reference Flow Device (*RFD)."
                TextBox_DGM_A.BackColor = Color.LemonChiffon
                Label_DGM_End_A.Visible = True
                Label_DGM_Temp_A.Text = Format4One(Gd_U_TP_Gas_A)
                iDGM_Status = 2

                ' With the chiller, the ending temperature is taken from the chiller reading and
                ' locked; otherwise it is left open in yellow for entry.
                If CheckBox_Use_Chiller.Checked Then
                    TextBox_TC_End_A.Text = Format4One(Gd_U_TP_Chiller)
                    TextBox_TC_End_A.Enabled = False
                    TextBox_TC_End_A.BackColor = Color.White
                Else
                    TextBox_TC_End_A.Enabled = True
                    TextBox_TC_End_A.BackColor = Color.Yellow
                End If

                Me.Refresh()
            End If
        End If

        ' Same end-of-volume sequence for side B, which also sets iDGM_Status to 2; its chiller
        ' branch only fills the ending temperature text.
        If (b_Flowing_B = True) Then
            If (CDbl(Label_Encoder_B.Text) >= CDbl(TextBox_Vol2Test_B.Text)) Then 'end of test
                If (b_Stop_Issued_B) Then
                Else
                    b_Stop_Issued_B = True
                    Stop_Flow_DGM()
                End If

                b_Flowing_B = False

                TextBox_WTM_End_B.Visible = True

                TextBox_DGM_Msg_B.Enabled = False
                Label_CF_1_B.Visible = False : Label_CF_2_B.Visible = False
                Label_Complete_B.Visible = False : TextBox_Est_B.Visible = False : Label_Complete_B.Visible = False : Label_Per_B.Visible = False
                Label_Est_1_B.Visible = False : Label_Est_2_B.Visible = False

                TextBox_DGM_B.Text = "Enter the Ending volume and current temperature for the Reference Flow Device (*RFD)."
                TextBox_DGM_B.BackColor = Color.LemonChiffon
                Label_DGM_End_B.Visible = True
                Label_DGM_Temp_B.Text = Format4One(Gd_U_TP_Gas_B)
                iDGM_Status = 2

                If CheckBox_Use_Chiller.Checked Then 'Use Chiller instead of Ice 
                    TextBox_TC_End_B.Text = Format4One(Gd_U_TP_Chiller)
                End If

                Me.Refresh()
            End If
        End If


        If (b_DGM_A_Active = True) Then
            Label_DGM_Temp_A.Text = Format4One(Gd_U_TP_Gas_A)

            ' A flow mass of 50 or less leaves the flow label blank; above 50 it is divided by
            ' 1000 and shown with three decimals, so 1250 shows as 1.250.
            If Gi_U_Mass_A > 50 Then
                Label_Current_FL_A.Text = Format4Three(Gi_U_Mass_A / 1000)
            Else
                Label_Current_FL_A.Text = ""
            End If

            Label_Encoder_A.Text = Format4Three(Gd_U_Quad_A)

            '''Percent of total volume
            Try
                ' The label and box texts are divided as numbers through implicit conversion, and
                ' non-numeric text throws so the catch leaves no percent. The result goes through
                ' Format4One and back into a Single.
                lf_Per_A = Format4One(100 * (Label_Encoder_A.Text / TextBox_Vol2Test_A.Text))
            Catch ex As System.Exception
                lf_Per_A = 0
            End Try

            ' A whole-number Single converts to text without decimals, so ".0%" is appended to
            ' keep one decimal: 0.25 of 0.5 gives 50, shown as 50.0%, while 37.5 stays 37.5%.
            If lf_Per_A > 0 Then
                If (lf_Per_A = Int(lf_Per_A)) Then
                    Label_Per_A.Text = lf_Per_A & ".0%"
                Else
                    Label_Per_A.Text = lf_Per_A & "%"
                End If
            Else
                Label_Per_A.Text = ""
            End If

            '''Estimated time to complete
            Try
                Dim ldRemainingVol_A As Single
                Dim ldRemainingMass_A As Single
                Dim ldRemainingMin_A As Single
                Dim tot As Integer


                'Calculate remaining time
                ldRemainingVol_A = TextBox_Vol2Test_A.Text - Label_Encoder_A.Text
                ' The remaining volume is divided by the flow label's text and multiplied by 60 to
                ' give the figure split below; a blank flow label makes the division throw, and
                ' the catch blanks the estimate.
                ldRemainingMass_A = ldRemainingVol_A / Label_Current_FL_A.Text
                ldRemainingMin_A = ldRemainingMass_A * 60
                'Convert to time
                tot = ldRemainingMin_A
                ' Assigning the Single to an Integer rounds it, and the split treats it as
                ' seconds: 3725 gives 1 h with 125 left, then 2 m and 5 s, shown as "1 h  2 m  05
                ' s". Hours and minutes are left out when zero, while seconds are always shown and
                ' padded to two digits.
                Hours = Int(tot / 3600)
                tot = tot - Hours * 3600 'remaing seconds
                Minutes = Int(tot / 60)
                Seconds = tot Mod 60

                lStr = ""
                If Hours > 0 Then
                    lStr = lStr & Hours & " h  "
                End If
                If Minutes > 0 Then
                    lStr = lStr & Minutes & " m  "
                End If
                If Seconds < 10 Then
                    lStr = lStr & "0"
                End If
                lStr = lStr & Seconds & " s"
                TextBox_Est_A.Text = lStr
            Catch ex As Exception
                TextBox_Est_A.Text = ""
            End Try

        End If

        ' Side B repeats side A's live updates with its own labels and readings.
        If (b_DGM_B_Active = True) Then

            Label_DGM_Temp_B.Text = Format4One(Gd_U_TP_Gas_B)

            If Gi_U_Mass_B > 50 Then
                Label_Current_FL_B.Text = Format4Three(Gi_U_Mass_B / 1000)
            Else
                Label_Current_FL_B.Text = ""
            End If

            Label_Encoder_B.Text = Format4Three(Gd_U_Quad_B)

            Try
                lf_Per_B = Format4One(100 * (Label_Encoder_B.Text / TextBox_Vol2Test_B.Text))
            Catch ex As System.Exception
                lf_Per_B = 0
            End Try
            If lf_Per_B > 0 Then
                If (lf_Per_B = Int(lf_Per_B)) Then
                    Label_Per_B.Text = lf_Per_B & ".0%"
                Else
                    Label_Per_B.Text = lf_Per_B & "%"
                End If
            Else
                Label_Per_B.Text = ""
            End If

            'Estimated time to complete
            Try
                Dim ldRemainingVol_B As Single
                Dim ldRemainingMass_B As Single
                Dim ldRemainingMin_B As Single
                Dim tot As Integer


                'Calculate remaining time
                ldRemainingVol_B = TextBox_Vol2Test_B.Text - Label_Encoder_B.Text
                ldRemainingMass_B = ldRemainingVol_B / Label_Current_FL_B.Text
                ldRemainingMin_B = ldRemainingMass_B * 60
                'Convert to time
                tot = ldRemainingMin_B
                Hours = Int(tot / 3600)
                tot = tot - Hours * 3600 'remaing seconds
                Minutes = Int(tot / 60)
                Seconds = tot Mod 60

                lStr = ""
                If Hours > 0 Then
                    lStr = lStr & Hours & " h  "
                End If
                If Minutes > 0 Then
                    lStr = lStr & Minutes & " m  "
                End If
                If Seconds < 10 Then
                    lStr = lStr & "0"
                End If
                lStr = lStr & Seconds & " s"
                TextBox_Est_B.Text = lStr
            Catch ex As Exception
                TextBox_Est_B.Text = ""
            End Try

        End If

        ' Final_Report runs on every tick, after all the labels above have been refreshed.
        Final_Report()

    End Sub
#End Region

    '***************************************************************************************************
    'Barometric Pressure Sensor
    '***************************************************************************************************
    Private Sub Button_Baro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Baro.Click
        ' Requires a name, then checks that the console's displayed barometer lies strictly inside
        ' a tolerance band around the operator's entry. It marks the result PASSED or FAIL, locks
        ' the name and barometer boxes and moves on to the vacuum step.
        Dim li_Test As Boolean
        Dim lf_Baro As Single
        Dim lf_Baro_High As Single
        Dim lf_Baro_Low As Single


        ' 0.3937 inHg is 10 mm; in metric mode it is passed through Conv_in2mm so the band matches
        ' the units of Label_Baro.
        Dim lf_U_Baro_Percent As Single = 0.3937
        li_Test = False

        Button_Print.Visible = True

        TextBox_Name.BackColor = System.Drawing.Color.White

        If Trim$(TextBox_Name.Text) = "" Then
            MsgBox("Please enter a name in the 'Audit By:' field.")
            Exit Sub
        End If

        Try
            lf_Baro = CSng(TextBox_Baro.Text)
        Catch ex As Exception
            MsgBox("Barometer Value is not a number!")
            Exit Sub
        End Try

        If Gb_English_Unit Then

        Else
            lf_U_Baro_Percent = Conv_in2mm(lf_U_Baro_Percent)
        End If

        ' For example, in English mode an entry of 29.92 gives a band from 29.5263 to 30.3137, so
        ' a console reading of 30.10 passes and 30.40 fails; the comparison converts Label_Baro's
        ' text to a number.
        lf_Baro_High = lf_Baro + lf_U_Baro_Percent
        lf_Baro_Low = lf_Baro - lf_U_Baro_Percent

        If lf_Baro_Low < Label_Baro.Text And Label_Baro.Text < lf_Baro_High Then
            li_Test = True
        End If

        Label_Baro_Pass.Visible = True
        Button_Baro.Visible = False
        Label_Baro.Visible = True

        TextBox_Vac.Text = "Maxium variation allowed: +" & lf_U_Baro_Percent & " In (10mm)"
        TextBox_Vac.BackColor = Color.Red
        TextBox_Vac.ForeColor = Color.Yellow

        ' The label defaults to FAIL and is overwritten only on a pass; a failure also raises
        ' bFail_Flag but lets the audit continue.
        Label_Baro_Pass.Text = "FAIL"
        Label_Baro_Pass.ForeColor = Color.Red

        If li_Test Then
            Label_Baro_Pass.Text = "PASSED"
            Label_Baro_Pass.ForeColor = Color.Green

        Else
            MsgBox("Barometric Sensor FAIL!  But you can continue to test the Vacuum Sensors.")
            Label_Baro_Pass.Text = "FAIL"
            bFail_Flag = True
            Label_Baro_Pass.ForeColor = Color.Red
        End If

        TextBox_Baro.BackColor = System.Drawing.Color.White
        TextBox_Baro.Enabled = False
        Label_Baro.Visible = True
        TextBox_Name.Enabled = False
        TextBox_Baro.Enabled = False
        ' Raises b_TC_Active_Amb for code outside this method, then shows the vacuum panel with
        ' the prompt for the next step.
        b_TC_Active_Amb = True

        TextBox_Vac.Visible = False
        Panel_Vac.Visible = True
        TextBox_Vac.ForeColor = System.Drawing.Color.OrangeRed
        TextBox_Vac.BackColor = System.Drawing.Color.LemonChiffon

        TextBox_Vac.Text = "Connect the Vacuum Gauge to the Sample_A_In port and press the [Start Pump] button to continue."

        TextBox_Vac.Visible = True
    End Sub
End Class
