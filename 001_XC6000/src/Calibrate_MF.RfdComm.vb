' Runs the calibration form's link to the RFD: it loads and saves the form's settings file, finds
' the serial port, drives pumps A and B from track bars, and frames outbound and parses inbound
' serial text. Load restores the saved settings, builds the indexed control arrays, checks all 22
' flow steps and then scans for the port. Start reads the gamma and multiplier entries, writes the
' settings file back, selects the A or B half of the arrays and takes a no-flow ADC average. It
' then sets li_Stage and b_Measuring. Outbound strings are checksummed in Send_Str; inbound lines
' are checked and split into Gs_Inbound by Process_Inbound.
Imports System.IO
Imports System.IO.Ports

Partial Public Class Calibrate_MF
    Inherits System.Windows.Forms.Form

    Private Sub Calibrate_MF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim l_ComPortStat As Integer
        Dim fMsg As Msg

        ' Version label is built from the global software and firmware version strings.
        Me.Label_Version.Text = "Ver.:" & Gs_SoftwareVer & "-" & Gs_FirmwareVer


        ' The message form is shown before the slow port scan so the user sees progress; it gets
        ' its text from the global Gs_Msg and Gs_Msg2 values set here.
        Gs_Msg = "Locating RFD (comm port)"
        Gs_Msg2 = "<<< Please Wait >>>"
        fMsg = New Msg
        fMsg.StartPosition = FormStartPosition.CenterScreen
        fMsg.Show()

        'add textbox array
        CheckBox_ = ControlArrayUtils.getControlArray(Panel_Flow, "CheckBox_", "")
        ' Each array maps a numeric suffix to the matching named control in the panel, so index n
        ' addresses step n. Steps 1 to 11 are side A and 12 to 22 are side B.
        Label_Target_ = ControlArrayUtils.getControlArray(Panel_Flow, "Label_Target_", "")
        TextBox_Allowed_Range_ = ControlArrayUtils.getControlArray(Panel_Flow, "TextBox_Allowed_Range_", "")
        TextBox_Test_Vol_ = ControlArrayUtils.getControlArray(Panel_Flow, "TextBox_Test_Vol_", "")
        TextBox_Target_ADC_ = ControlArrayUtils.getControlArray(Panel_Flow, "TextBox_Target_ADC_", "")
        Label_Compl_ = ControlArrayUtils.getControlArray(Panel_Flow, "Label_Compl_", "")
        Label_ADC_ = ControlArrayUtils.getControlArray(Panel_Flow, "Label_ADC_", "")
        Label_Vol_ = ControlArrayUtils.getControlArray(Panel_Flow, "Label_Vol_", "")
        Label_FR_ = ControlArrayUtils.getControlArray(Panel_Flow, "Label_FR_", "")
        Label_Time_ = ControlArrayUtils.getControlArray(Panel_Flow, "Label_Time_", "")
        TextBox_Mass_A_ADC_ = ControlArrayUtils.getControlArray(Panel_Mass_Flow, "TextBox_Mass_A_ADC_", "")
        TextBox_Mass_A_sccm_ = ControlArrayUtils.getControlArray(Panel_Mass_Flow, "TextBox_Mass_A_sccm_", "")
        TextBox_Mass_B_ADC_ = ControlArrayUtils.getControlArray(Panel_Mass_Flow, "TextBox_Mass_B_ADC_", "")
        TextBox_Mass_B_sccm_ = ControlArrayUtils.getControlArray(Panel_Mass_Flow, "TextBox_Mass_B_sccm_", "")

        i_Est_Time(1) = 0
        ' i_YLoc supplies the vertical position for Panel_HL.
        Panel_HL.Location = New System.Drawing.Point(0, i_YLoc)

        ' Settings are loaded before the port scan, so the port number read from the file is
        ' overwritten below when a port is found.
        Get_RFD_Data()
        Fill_in_Mass_Values()

        ' All 22 steps (11 per side) start checked; Start later reads only the half chosen by
        ' iOffset.
        For l_ComPortStat = 1 To 22
            CheckBox_(l_ComPortStat).Checked = True
        Next


        ' The timer is started before the port scan, so it is already running whether or not a
        ' port is found.
        Timer1.Enabled = True


        l_ComPortStat = 0
        ' Scan4Comport returning 0 means no port was found; one retry is made before giving up.
        l_ComPortStat = Scan4Comport()
        If l_ComPortStat = 0 Then
            l_ComPortStat = Scan4Comport()
        End If
        If l_ComPortStat = 0 Then
            ' On failure the error text stays in the globals and b_Auto_Exit is set. The early
            ' exit skips the pump reset below.
            Gb_Msg_OK_Flag = True
            Gs_Msg = "ERROR: Unable to locate RFD!  Check USB cable."
            Gs_Msg2 = "<< Click [OK] below to exit and try again >>"
            b_Auto_Exit = True

            Exit Sub
        Else
            ' The found port number replaces the value read from the settings file and is saved
            ' with the other settings on Start.
            TextBox_Comm.Text = l_ComPortStat
        End If

        ' Clearing the message globals ends the "Please Wait" text once the port is known.
        Gs_Msg = ""
        Gs_Msg2 = ""


        ' Both pump track bars start at zero and their labels are refreshed to match, before any
        ' scroll event sends a command.
        TrackBar_Pump_A.Value = 0
        TrackBar_Pump_B.Value = 0
        Label_Pump_A.Text = TrackBar_Pump_A.Value
        Label_Pump_B.Text = TrackBar_Pump_B.Value

        Label_Por_A.Text = TrackBar_Por_A.Value
        Label_Por_B.Text = TrackBar_Por_B.Value
        ' i_Turn_Off_Pumps is set to 5 here; its use is outside this file.
        i_Turn_Off_Pumps = 5
    End Sub
    ''' <summary>
    ''' Sends command 31 with ten times the track-bar value. For example, 45 on the bar sends 450
    ''' through FiveCharStr, and the label shows "45%".
    ''' </summary>
    Public Sub Control_Pump_A()
        Gi_Out_Command = 31
        Gs_OutData = FiveCharStr((TrackBar_Pump_A.Value * 10))
        Label_Pump_A.Text = TrackBar_Pump_A.Value & "%"

        SendBlock((CInt(Gi_Out_Command)), Gs_OutData, False, "Calibration/TrackBar_Pump_A_Scroll")

    End Sub
    ''' <summary>
    ''' Same as Control_Pump_A but for pump B, using command 33.
    ''' </summary>
    Public Sub Control_Pump_B()
        Gi_Out_Command = 33
        Gs_OutData = FiveCharStr((TrackBar_Pump_B.Value * 10))
        Label_Pump_B.Text = TrackBar_Pump_B.Value & "%"

        SendBlock((CInt(Gi_Out_Command)), Gs_OutData, False, "Calibration/TrackBar_Pump_B_Scroll")

    End Sub
    Private Sub TrackBar_Pump_A_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_Pump_A.Scroll
        Control_Pump_A()

    End Sub

    Private Sub TrackBar_Pump_B_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_Pump_B.Scroll
        Control_Pump_B()

    End Sub

    ''' <summary>
    ''' Sends command 32 with the raw track-bar value, with no scaling, and keeps it in d_Por_A for
    ''' use elsewhere.
    ''' </summary>
    Public Sub Control_Por_A()
        Gi_Out_Command = 32
        Gs_OutData = FiveCharStr(TrackBar_Por_A.Value)
        d_Por_A = TrackBar_Por_A.Value

        SendBlock((CInt(Gi_Out_Command)), Gs_OutData, False, "Calibration/TrackBar_Por_A_Scroll")

    End Sub
    ''' <summary>
    ''' Same as Control_Por_A for side B, using command 34 and d_Por_B.
    ''' </summary>
    Public Sub Control_Por_B()
        Gi_Out_Command = 34
        Gs_OutData = FiveCharStr(TrackBar_Por_B.Value)
        d_Por_B = TrackBar_Por_B.Value

        SendBlock((CInt(Gi_Out_Command)), Gs_OutData, False, "Calibration/TrackBar_Por_B_Scroll")

    End Sub
    Private Sub TrackBar_Por_A_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_Por_A.Scroll
        Control_Por_A()
    End Sub

    Private Sub TrackBar_Por_B_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_Por_B.Scroll
        Control_Por_B()

    End Sub


    Private Sub Button_Rst_DGM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Rst_DGM.Click

        ' Sends the single-letter "R" command through the checksummed framing in Send_Str.
        Send_Str("R")

    End Sub

    ''' <summary>
    ''' Frames a command as "&gt;" plus the text, pads it with spaces to 64 characters, and adds a
    ''' four-digit decimal sum of the character codes plus CR LF. Example: "R" gives 62 + 82 + 62
    ''' spaces × 32 = 2128, so "2128" follows the padding.
    ''' </summary>
    Public Sub Send_Str(ByVal sTemp As String)
        Dim l_Ptr As Integer
        Dim l_ChkSum As Integer

        Dim s_ChkSum_Str As String = ""

        sTemp = ">" & sTemp
        ' Text already 64 characters or longer gets no padding. Only the first 64 characters enter
        ' the checksum, but the whole string is sent.
        Do While Len(sTemp) < 64
            sTemp = sTemp & " "
        Loop
        l_ChkSum = 0

        '>TTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTTCCC|
        For l_Ptr = 1 To 64
            l_ChkSum = l_ChkSum + Asc(Mid(sTemp, l_Ptr, 1))
        Next
        s_ChkSum_Str = l_ChkSum
        ' Zeros are added on the left to make a four-digit field, so a sum of 987 is sent as
        ' "0987".
        Do While Len(s_ChkSum_Str) < 4
            s_ChkSum_Str = "0" & s_ChkSum_Str
        Loop


        USB.Write(sTemp & s_ChkSum_Str & vbCrLf)
    End Sub
    ''' <summary>
    ''' Keeps the text from the first "&gt;" up to three characters before the first line feed.
    ''' Checks its last four digits against the sum of the other characters, then stores each
    ''' space-separated token after the first in Gs_Inbound, starting at index 0.
    ''' </summary>
    Public Sub Process_Inbound(ByVal sRFD_In As String)
        '>IIIIII CCCC|[CR][LF]

        Dim l_ChkSum As Integer
        Dim l_InChkSum As Integer

        Dim l_Ptr As Integer
        Dim l_FirstChar As Integer
        Dim l_EndOfStringPtr As Integer
        Dim l_IndivCmdCtr As Integer = 0
        Dim s_Str As String = ""

        l_FirstChar = InStr(sRFD_In, ">")
        l_EndOfStringPtr = InStr(sRFD_In, vbLf)
        ' Moving back two places from the LF skips the CR and the character before it, so the copy
        ' loop below stops before that character.
        l_EndOfStringPtr = l_EndOfStringPtr - 2
        ' Input with no ">", no line feed, or a ">" after the end point is ignored, and Gs_Inbound
        ' is left unchanged.
        If l_FirstChar > 0 And l_EndOfStringPtr > 0 And l_FirstChar < l_EndOfStringPtr Then
            'OK, you have at least one valid message
            l_Ptr = l_FirstChar
            Do While l_Ptr < l_EndOfStringPtr
                s_Str = s_Str & Mid(sRFD_In, l_Ptr, 1)
                l_Ptr = l_Ptr + 1
            Loop

            'Extract ChkSum
            Try
                ' If the last four characters are not numeric, l_InChkSum stays 0. The computed
                ' sum always includes ">" (62), so such a message never matches.
                l_InChkSum = CInt(Microsoft.VisualBasic.Right(s_Str, 4))
            Catch e As Exception
            End Try

            l_ChkSum = 0
            For l_Ptr = 1 To Len(s_Str) - 4
                l_ChkSum = l_ChkSum + Asc(Mid(s_Str, l_Ptr, 1))
            Next
            ' Worked case: s_Str ">S 5 0262" sums ">S 5 " to 62+83+32+53+32 = 262 and matches.
            ' Gs_Inbound(0) becomes "5", and the ">S" token is skipped.
            If l_InChkSum = l_ChkSum Then
                'GOOD DATA!
                l_Ptr = 1
                ' Skips the first token, which is the one that begins with ">"; only the tokens
                ' after it are stored.
                Do While Mid(s_Str, l_Ptr, 1) <> " "
                    l_Ptr = l_Ptr + 1
                Loop

                ' Tokens are read only up to the four checksum digits, so the checksum itself is
                ' never stored as a value.
                Do While l_Ptr < Len(s_Str) - 4
                    Do While Mid(s_Str, l_Ptr, 1) = " "
                        l_Ptr = l_Ptr + 1
                    Loop
                    If l_Ptr > Len(s_Str) - 4 Then
                        Exit Do
                    End If
                    Gs_Inbound(l_IndivCmdCtr) = ""
                    Do While Mid(s_Str, l_Ptr, 1) <> " "
                        Gs_Inbound(l_IndivCmdCtr) = Gs_Inbound(l_IndivCmdCtr) & Mid(s_Str, l_Ptr, 1)
                        l_Ptr = l_Ptr + 1
                    Loop
                    l_IndivCmdCtr = l_IndivCmdCtr + 1
                    ' Parsing stops once Gi_INBOUND_MEM_MAX tokens are stored, which keeps the
                    ' index inside Gs_Inbound. Any further tokens are dropped.
                    If l_IndivCmdCtr = Gi_INBOUND_MEM_MAX Then
                        Exit Sub
                    End If
                Loop
            End If
        End If
    End Sub

    ''' <summary>
    ''' Start checks both numeric entries and gets the user's confirmation before changing any
    ''' state. Any failed check or a No answer returns with nothing sent or saved.
    ''' </summary>
    Private Sub Button_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Start.Click

        Dim l_AutoCtr As Integer = 60
        Dim li_ADC_Stat As Integer
        Dim s_RadioBtn_Selected As String

        Try
            ' The parsed values, not the text boxes, are what Save_RFD_Data writes for these two
            ' settings, so they must be parsed before the save below.
            d_DGM_Index_Multiplier = CDbl(TextBox_Gd_DGM_Index_Multiplier.Text)
        Catch ex As Exception
            MsgBox("[cm  / Pulse:] is not a number!")
            Exit Sub
        End Try

        Try
            d_Gamma = CDbl(TextBox_Gamma.Text)
        Catch ex As Exception
            MsgBox("[Gamma:] is not a number!")
            Exit Sub
        End Try

        If RadioButton_A.Checked Then
            s_RadioBtn_Selected = "A"
        Else
            s_RadioBtn_Selected = "B"
        End If

        If MsgBoxResult.No = MsgBox("Please make sure that:" & vbCrLf & _
                         "1. The REF is connected to port " & s_RadioBtn_Selected & " of the XC6000" & vbCrLf & _
                         "2. The TC of the RFD is connect to [AUX] input of the XC6000" & vbCrLf & _
                         "3. POWER is applied to the REF" & vbCrLf & _
                         " " & vbCrLf & _
                         "[YES] to START CALIBRATION or [NO] to return", MsgBoxStyle.YesNo) Then
            Exit Sub
        End If
        If RadioButton_A.Checked Then
        Else
            MsgBox("Reminder to make sure that the RFD is connected to the B side")
        End If

        ' The rest runs only while the button reads "START"; the button is hidden and disabled at
        ' once so the run cannot be started twice.
        If Button_Start.Text = "START" Then
            Button_Start.Visible = False
            b_Panel_Done = False
            Panel_RFD.Enabled = False

            If RadioButton_A.Checked Then
                ' iOffset picks the array half: 0 makes step 1 index 1 (side A), and 11 makes step
                ' 1 index 12 (side B).
                iOffset = 0
                Enable_A(True)
                Enable_B(False)
            Else
                iOffset = 11
                Enable_A(False)
                Enable_B(True)
            End If

            Button_Transfer.Visible = False
            Button_Start.Enabled = False
            b_Yellow_Bar = True
            ' DoEvents lets the disabled and hidden controls repaint before the file write and the
            ' sampling loop.
            Application.DoEvents()

            ' Settings are written before measuring, so edits made on the form are kept even if
            ' the run is abandoned.
            Save_RFD_Data()

            Button_5per_Stack_Gas.Enabled = False

            'Set Zero Flow - ADC
            If CheckBox_(1 + iOffset).Checked Then

                ' Sampling runs until the clock second equals now + 5, wrapped at 60. Starting at
                ' second 57 gives 62 − 60 = 2, so it ends when the second reads 2, which is about
                ' 5 seconds later.
                l_AutoCtr = Now.Second + 5
                If l_AutoCtr > 59 Then l_AutoCtr = l_AutoCtr - 60
                l_Sum = 0
                i_Sum_Count = 0
                Do While l_AutoCtr <> Now.Second
                    Label_Progress.Text = "Getting ADC for NO-FLOW"
                    Application.DoEvents()

                    ' A sample is taken only when Gi_Stat_ADC_Block_Good differs from the last
                    ' value seen. Since li_ADC_Stat starts at 0, the first non-zero status counts
                    ' at once. Zero or negative ADC readings are skipped.
                    If li_ADC_Stat <> Gi_Stat_ADC_Block_Good Then
                        li_ADC_Stat = Gi_Stat_ADC_Block_Good
                        If i_Current_ADC > 0 Then
                            l_Sum = l_Sum + i_Current_ADC
                            i_Sum_Count = i_Sum_Count + 1
                        End If
                    End If

                Loop
                'Note:  ZERO Flow ADC DOES NOT get a lookup of counts/slm; really don't know WHY!
                If i_Sum_Count > 0 Then
                    ' The average is rounded half up, so a sum of 2005 over 4 samples gives
                    ' Int(501.25 + 0.5) = 501. With no samples the label keeps its old value.
                    Label_ADC_(1 + iOffset).Text = Int((l_Sum / i_Sum_Count) + 0.5)
                End If

                Label_Compl_(1 + iOffset).Text = 100
                Label_FR_(1 + iOffset).Text = 0
            End If
            ' Setting the stage and b_Measuring marks the no-flow step done and the run as
            ' started. Nothing more happens in this handler.
            li_Stage = M_START
            b_Measuring = True

        End If
    End Sub
    ''' <summary>
    ''' Reads the settings file by position, not by label: comm port, multiplier, gamma, then 11
    ''' allowed ranges, 11 test volumes and 11 target ADCs. That is 36 lines, in the same order
    ''' Save_RFD_Data writes them.
    ''' </summary>
    Public Sub Get_RFD_Data()
        Dim f As StreamReader

        Try
            f = New StreamReader(Gs_RFD_Data)
            TextBox_Comm.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Gd_DGM_Index_Multiplier.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Gd_DGM_Index_Multiplier.Text = Trim(TextBox_Gd_DGM_Index_Multiplier.Text)

            TextBox_Gamma.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Gamma.Text = Trim(TextBox_Gamma.Text)

            TextBox_Allowed_Range_1.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Allowed_Range_1.Text = "0"
            TextBox_Allowed_Range_2.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Allowed_Range_3.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Allowed_Range_4.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Allowed_Range_5.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Allowed_Range_6.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Allowed_Range_7.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Allowed_Range_8.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Allowed_Range_9.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Allowed_Range_10.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Allowed_Range_11.Text = Extract_CFG_Value_From_Line(f.ReadLine)

            TextBox_Test_Vol_1.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            ' As with the range, step 1's test volume is read only to keep the line position, and
            ' is then forced to "0".
            TextBox_Test_Vol_1.Text = "0"
            TextBox_Test_Vol_2.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Test_Vol_3.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Test_Vol_4.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Test_Vol_5.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Test_Vol_6.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Test_Vol_7.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Test_Vol_8.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Test_Vol_9.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Test_Vol_10.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Test_Vol_11.Text = Extract_CFG_Value_From_Line(f.ReadLine)

            TextBox_Target_ADC_1.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            ' Step 1's target ADC is likewise consumed and then forced to "0.0".
            TextBox_Target_ADC_1.Text = "0.0"
            TextBox_Target_ADC_2.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Target_ADC_3.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Target_ADC_4.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Target_ADC_5.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Target_ADC_6.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Target_ADC_7.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Target_ADC_8.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Target_ADC_9.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Target_ADC_10.Text = Extract_CFG_Value_From_Line(f.ReadLine)
            TextBox_Target_ADC_11.Text = Extract_CFG_Value_From_Line(f.ReadLine)

            f.Close()

        Catch e As Exception
            ' On any read error the fields already filled keep what was read, and the rest keep
            ' their previous text.
            MsgBox("Unable to READ to the File: " & Gs_RFD_Data)
        End Try
    End Sub
    ''' <summary>
    ''' Overwrites the settings file (append is False) with 36 lines in the order Get_RFD_Data
    ''' expects. The allowed-range lines carry the "TextBox_Target_n" label, but reading is by
    ''' position, so the label text does not affect loading.
    ''' </summary>
    Public Sub Save_RFD_Data()
        Dim f As StreamWriter

        Try
            f = New StreamWriter(Gs_RFD_Data, False)
            f.WriteLine("Comm Port            :" & Trim(TextBox_Comm.Text))
            ' These two lines write the doubles parsed in Button_Start_Click, not the current
            ' text-box contents.
            f.WriteLine("cm   / Pulse         :" & d_DGM_Index_Multiplier)
            f.WriteLine("Gamma                :" & d_Gamma)
            f.WriteLine("TextBox_Target_1     :" & Trim(TextBox_Allowed_Range_1.Text))
            f.WriteLine("TextBox_Target_2     :" & Trim(TextBox_Allowed_Range_2.Text))
            f.WriteLine("TextBox_Target_3     :" & Trim(TextBox_Allowed_Range_3.Text))
            f.WriteLine("TextBox_Target_4     :" & Trim(TextBox_Allowed_Range_4.Text))
            f.WriteLine("TextBox_Target_5     :" & Trim(TextBox_Allowed_Range_5.Text))
            f.WriteLine("TextBox_Target_6     :" & Trim(TextBox_Allowed_Range_6.Text))
            f.WriteLine("TextBox_Target_7     :" & Trim(TextBox_Allowed_Range_7.Text))
            f.WriteLine("TextBox_Target_8     :" & Trim(TextBox_Allowed_Range_8.Text))
            f.WriteLine("TextBox_Target_9     :" & Trim(TextBox_Allowed_Range_9.Text))
            f.WriteLine("TextBox_Target_10    :" & Trim(TextBox_Allowed_Range_10.Text))
            f.WriteLine("TextBox_Target_11    :" & Trim(TextBox_Allowed_Range_11.Text))

            f.WriteLine("TextBox_Test_Vol_1   :" & Trim(TextBox_Test_Vol_1.Text))
            f.WriteLine("TextBox_Test_Vol_2   :" & Trim(TextBox_Test_Vol_2.Text))
            f.WriteLine("TextBox_Test_Vol_3   :" & Trim(TextBox_Test_Vol_3.Text))
            f.WriteLine("TextBox_Test_Vol_4   :" & Trim(TextBox_Test_Vol_4.Text))
            f.WriteLine("TextBox_Test_Vol_5   :" & Trim(TextBox_Test_Vol_5.Text))
            f.WriteLine("TextBox_Test_Vol_6   :" & Trim(TextBox_Test_Vol_6.Text))
            f.WriteLine("TextBox_Test_Vol_7   :" & Trim(TextBox_Test_Vol_7.Text))
            f.WriteLine("TextBox_Test_Vol_8   :" & Trim(TextBox_Test_Vol_8.Text))
            f.WriteLine("TextBox_Test_Vol_9   :" & Trim(TextBox_Test_Vol_9.Text))
            f.WriteLine("TextBox_Test_Vol_10  :" & Trim(TextBox_Test_Vol_10.Text))
            f.WriteLine("TextBox_Test_Vol_11  :" & Trim(TextBox_Test_Vol_11.Text))

            f.WriteLine("TextBox_Target_ADC_1 :" & Trim(TextBox_Target_ADC_1.Text))
            f.WriteLine("TextBox_Target_ADC_2 :" & Trim(TextBox_Target_ADC_2.Text))
            f.WriteLine("TextBox_Target_ADC_3 :" & Trim(TextBox_Target_ADC_3.Text))
            f.WriteLine("TextBox_Target_ADC_4 :" & Trim(TextBox_Target_ADC_4.Text))
            f.WriteLine("TextBox_Target_ADC_5 :" & Trim(TextBox_Target_ADC_5.Text))
            f.WriteLine("TextBox_Target_ADC_6 :" & Trim(TextBox_Target_ADC_6.Text))
            f.WriteLine("TextBox_Target_ADC_7 :" & Trim(TextBox_Target_ADC_7.Text))
            f.WriteLine("TextBox_Target_ADC_8 :" & Trim(TextBox_Target_ADC_8.Text))
            f.WriteLine("TextBox_Target_ADC_9 :" & Trim(TextBox_Target_ADC_9.Text))
            f.WriteLine("TextBox_Target_ADC_10:" & Trim(TextBox_Target_ADC_10.Text))
            f.WriteLine("TextBox_Target_ADC_11:" & Trim(TextBox_Target_ADC_11.Text))

            f.Close()
        Catch e As Exception
            ' On any write error the user is told and the method returns, leaving the file as the
            ' failed write left it.
            MsgBox("Unable to WRITE to the File: " & Gs_RFD_Data)
        End Try
    End Sub

End Class
