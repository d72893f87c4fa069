Public Class Sample6

    ''' <summary>
    ''' The last wizard page: the profile slots no other page edits, 66 to 69 (test duration days,
    ''' hours, minutes and average period) and 95 to 98 (auto pause control, port and point,
    ''' countdown, restart), in the layout Par_Profile_String decodes.
    ''' </summary>
    Dim sScreenName As String = "Info6_Test_Duration\"      ' Name of screen (used for online help)

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Sample6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim iTemp As Integer

        If Gi_Console_Type = 1 Then Me.Text = "XC6000: Test Duration" Else Me.Text = "XC-30B: Test Duration"

        ' A blank slot keeps the designer default, which is Init_Profile's value.
        If Trim(Gs_Profile(66)) <> "" Then TextBox_Days.Text = Gs_Profile(66)
        If Trim(Gs_Profile(67)) <> "" Then TextBox_Hours.Text = Gs_Profile(67)
        If Trim(Gs_Profile(68)) <> "" Then TextBox_Minutes.Text = Gs_Profile(68)
        If Trim(Gs_Profile(69)) <> "" Then TextBox_Average_Period.Text = Gs_Profile(69)
        ' 95 packs thousands = enabled, hundreds = pause at each point, the last two digits the
        ' notify seconds; 96 packs port * 100 + point.
        If Trim(Gs_Profile(95)) <> "" Then
            iTemp = CInt(Val(Gs_Profile(95)))
            CheckBox_Auto_Pause.Checked = (Int(iTemp / 1000) = 1)
            CheckBox_Pause_Each_Point.Checked = (Int(iTemp / 100) Mod 10 = 1)
            TextBox_Notify_Seconds.Text = CStr(iTemp Mod 100)
        End If
        If Trim(Gs_Profile(96)) <> "" Then
            iTemp = CInt(Val(Gs_Profile(96)))
            TextBox_Port.Text = CStr(Int(iTemp / 100))
            TextBox_Point.Text = CStr(iTemp Mod 100)
        End If
        If Trim(Gs_Profile(97)) <> "" Then TextBox_Countdown.Text = CStr(CInt(Val(Gs_Profile(97))))
        If Trim(Gs_Profile(98)) <> "" Then TextBox_Restart.Text = CStr(CInt(Val(Gs_Profile(98))))

        If Gb_Profile_Available Then
            Label_Profile.Text = Gs_Profile_Name
            Label_Profile.Visible = True
            Label_Profile_Name.Visible = True
        Else
            Label_Profile.Visible = False
            Label_Profile_Name.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Writes the slots Sample6_Load reads and sets the auto-pause globals from them, as
    ''' Init_Profile and Par_Profile_String do.
    ''' </summary>
    Public Sub SaveInfo()
        Dim iControl As Integer

        No_Tilda_in_Gs_Profile()

        Gs_Profile(66) = TextBox_Days.Text
        Gs_Profile(67) = TextBox_Hours.Text
        Gs_Profile(68) = TextBox_Minutes.Text
        Gs_Profile(69) = TextBox_Average_Period.Text

        iControl = CInt(TextBox_Notify_Seconds.Text)
        If CheckBox_Pause_Each_Point.Checked Then iControl = iControl + 100
        If CheckBox_Auto_Pause.Checked Then iControl = iControl + 1000
        Gs_Profile(95) = Format(iControl, "0000")
        Gs_Profile(96) = Format(CInt(TextBox_Port.Text) * 100 + CInt(TextBox_Point.Text), "0000")
        Gs_Profile(97) = Format(CInt(TextBox_Countdown.Text), "0000")
        Gs_Profile(98) = Format(CInt(TextBox_Restart.Text), "0000")

        Gb_AP_Auto_Pause_Enabled = CheckBox_Auto_Pause.Checked
        Gb_AP_Pause_Each_Sample_Point = CheckBox_Pause_Each_Point.Checked
        Gi_AP_Seconds_2_Notify = CInt(TextBox_Notify_Seconds.Text)
        Gi_AP_Port = CInt(TextBox_Port.Text)
        Gi_AP_Point = CInt(TextBox_Point.Text)
        Gi_AP_Sample_Time_4_Each_Point = CInt(TextBox_Countdown.Text)
        Gi_AP_Auto_Restart = CInt(TextBox_Restart.Text)
    End Sub

    ''' <summary>
    ''' Trims the box and checks for a whole number from iLow to iHigh; the first bad field shows
    ''' ErrorScreen and returns False.
    ''' </summary>
    Function Is_Whole_Number_In_Range(ByVal oBox As TextBox, ByVal sField As String, ByVal iLow As Integer, ByVal iHigh As Integer) As Boolean
        oBox.Text = Trim(oBox.Text)
        If Not Is_an_Int(oBox.Text) Then
            ErrorScreen(sField & ": must be a whole number (no decimal).")
            Return False
        End If
        If CInt(oBox.Text) < iLow Or CInt(oBox.Text) > iHigh Then
            ErrorScreen(sField & ": must be " & iLow & " to " & iHigh & ".")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Duration limits as Adjust's New Test Duration (60 days, 23 hours, 59 minutes, not all
    ''' zero); the notify time 0-45 seconds as Par_Profile_String notes; the others fit their four
    ''' digits.
    ''' </summary>
    Function Validate_Test_Duration_Screen() As Boolean
        If Not Is_Whole_Number_In_Range(TextBox_Days, "Test Duration Days", 0, 60) Then Return False
        If Not Is_Whole_Number_In_Range(TextBox_Hours, "Test Duration Hours", 0, 23) Then Return False
        If Not Is_Whole_Number_In_Range(TextBox_Minutes, "Test Duration Minutes", 0, 59) Then Return False
        If CInt(TextBox_Days.Text) + CInt(TextBox_Hours.Text) + CInt(TextBox_Minutes.Text) = 0 Then
            ErrorScreen("Test Duration: must be longer than 0 minutes.")
            Return False
        End If
        If Not Is_Whole_Number_In_Range(TextBox_Average_Period, "Average Period", 1, 9999) Then Return False
        If Not Is_Whole_Number_In_Range(TextBox_Notify_Seconds, "Auto Pause Notify", 0, 45) Then Return False
        If Not Is_Whole_Number_In_Range(TextBox_Port, "Auto Pause Port", 0, 99) Then Return False
        If Not Is_Whole_Number_In_Range(TextBox_Point, "Auto Pause Point", 0, 99) Then Return False
        If Not Is_Whole_Number_In_Range(TextBox_Countdown, "Auto Pause Sample Time", 0, 9999) Then Return False
        If Not Is_Whole_Number_In_Range(TextBox_Restart, "Auto Pause Restart", 0, 9999) Then Return False
        Return True
    End Function

    Private Sub BtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrev.Click
        If B_Delay(0) Then Exit Sub
        If Not Validate_Test_Duration_Screen() Then Exit Sub
        SaveInfo()
        Dim NewForm As New XC6000.Sample5
        NewForm.StartPosition = FormStartPosition.CenterScreen
        Me.Hide()
        NewForm.ShowDialog()
        Me.Dispose(True)
    End Sub

    Private Sub Button_MainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MainMenu.Click
        If B_Delay(0) Then Exit Sub
        If Not Validate_Test_Duration_Screen() Then Exit Sub
        SaveInfo()
        Me.Dispose(True)
    End Sub

    Private Sub Button_Finish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Finish.Click
        If B_Delay(0) Then Exit Sub
        If Not Validate_Test_Duration_Screen() Then Exit Sub
        SaveInfo()
        Me.Dispose(True)
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If B_Delay(0) Then Exit Sub
        ' Closes without saving, so the edits on this page are lost.
        Me.Dispose(True)
    End Sub

    Private Sub Button_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Help.Click
        Gs_Help = sScreenName & "Button_Help_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Test_Duration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Test_Duration.Click
        Gs_Help = sScreenName & "Label_Test_Duration_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Auto_Pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Auto_Pause.Click
        Gs_Help = sScreenName & "Label_Auto_Pause_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Profile_Name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Profile_Name.Click
        Gs_Help = sScreenName & "Label_Profile_Name_Click"
        Gb_Screen_Help = True
    End Sub
End Class
