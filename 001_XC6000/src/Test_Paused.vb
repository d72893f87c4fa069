''' <summary>
''' Shows the reasons a test is paused and lets the operator resume it or just close the window,
''' refreshing itself from global pause flags and inbound values on every Timer1 tick. Load enables
''' only the pause checkboxes the profile allows and places the panel by console type. Each tick
''' then calls Do_Pause_Flags to mirror the six pause flags and enables the Modbus box from
''' Gi_Inbound(68). It also drives Label_Count_Down as a countdown to auto pause or, when only the
''' auto pause holds, as a countdown to auto resume. The resume button and the external-pause path
''' in Do_Pause_Flags set Gb_Process_Button_Run_Pause before Close_Window, while the close button
''' and the auto-resume close in Timer1_Tick do not. Close_Window clears Gb_Pause_Screen_Active,
''' which Load sets.
''' </summary>
Public Class Test_Paused
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Text of the last resume countdown above 59 seconds, built in Timer1_Tick;
    ''' Button_Close_Resume_Click shows it in its prompt when 60 or more seconds remain.
    ''' </summary>
    Private sRemain_Time2Resume As String = ""
    ''' <summary>
    ''' Set by Timer1_Tick the first time the auto-resume countdown is shown; nothing in this class
    ''' clears it, so once set the resume button keeps asking for confirmation.
    ''' </summary>
    Private b_Counting_Down_Auto_Resume As Boolean = False

    ''' <summary>
    ''' Mirrors each global pause flag onto its checkbox on every tick: a set flag checks the box
    ''' and makes its font bold, and a clear flag unchecks it and restores the regular font.
    ''' </summary>
    Sub Do_Pause_Flags()


        If Gb_Pause_Flag_Manual Then
            CheckBox_Manual_Pause.Checked = True
            CheckBox_Manual_Pause.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Else
            CheckBox_Manual_Pause.Checked = False
            CheckBox_Manual_Pause.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        End If

        ' While auto pause is set, the countdown label is frozen at 0 and greyed; otherwise only
        ' its colours are restored, and Timer1_Tick supplies the text.
        If Gb_Pause_Flag_Auto Then
            CheckBox_Auto_Pause.Checked = True
            '=====================================================
            Label_Count_Down.Text = 0
            Label_Count_Down.BackColor = Color.LightGray
            Label_Count_Down.ForeColor = Color.DarkGray
            '=====================================================
            CheckBox_Auto_Pause.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            CheckBox_Auto_Pause.ForeColor = Color.Blue
        Else
            CheckBox_Auto_Pause.Checked = False
            '=====================================================
            Label_Count_Down.BackColor = Color.Yellow
            Label_Count_Down.ForeColor = Color.Blue
            '=====================================================
            CheckBox_Auto_Pause.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            CheckBox_Auto_Pause.ForeColor = Color.Black
        End If

        If Gb_Pause_Flag_Modbus Then
            CheckBox_Modbus.Checked = True
            CheckBox_Modbus.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Else
            CheckBox_Modbus.Checked = False
            CheckBox_Modbus.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        End If

        If Gb_Pause_Flag_Alarm Then
            CheckBox_Alarm_Pause.Checked = True
            CheckBox_Alarm_Pause.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            CheckBox_Alarm_Pause.ForeColor = Color.OrangeRed
        Else
            CheckBox_Alarm_Pause.Checked = False
            CheckBox_Alarm_Pause.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            CheckBox_Alarm_Pause.ForeColor = Color.Black
        End If

        ' An external pause disables the resume button and shows its checkbox, which stays hidden
        ' otherwise, so the operator can only use the plain close button while it holds.
        If Gb_Pause_Flag_External Then

            ' When Gi_Inbound(27) reads 3 during an external pause, the window requests a
            ' run/pause action and closes itself without the operator.
            If Gi_Inbound(27) = 3 Then
                Gb_Process_Button_Run_Pause = True
                Close_Window()
            End If
            Button_Close_Resume.Enabled = False
            CheckBox_External_Pause_.Visible = True
            CheckBox_External_Pause_.Checked = True
            CheckBox_External_Pause_.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            ' Forces an immediate repaint so the disabled button and the newly shown checkbox
            ' appear within this tick.
            Me.Refresh()
        Else
            Button_Close_Resume.Enabled = True
            CheckBox_External_Pause_.Visible = False
            CheckBox_External_Pause_.Checked = False
            CheckBox_External_Pause_.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        End If

        If Gb_Pause_Flag_PowerFail Then
            CheckBox_Power_Fail.Checked = True
            CheckBox_Power_Fail.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Else
            CheckBox_Power_Fail.Checked = False
            CheckBox_Power_Fail.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        End If


    End Sub
    ''' <summary>
    ''' Runs the whole refresh cycle; bCounter is static so it survives between ticks and records
    ''' whether the auto-resume countdown was shown, which gates the close at the end.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Static iWait_4_Loop As Integer = 0
        Static bCounter As Boolean = False
        Dim Modbus_Address_Default, Modbus_Address_Computer As Integer

        Do_Pause_Flags()
        '=============================ENABLE/DISABLING THE modbus checkbox============================================
        '=============================ENABLE/DISABLING THE modbus checkbox============================================
        Modbus_Address_Computer = Gi_Inbound(68)
        ' Takes the hundreds part of the inbound value and reads it as a character code, so the
        ' box is enabled only when that character is a digit 1 to 9; for example 5000 gives 50,
        ' Chr(50) is "2", and Val returns 2.
        Dim i As Integer = Int(Gi_Inbound(68) / 100)

        If Val(Chr(i)) > 0 Then 'checking the address for zero
            CheckBox_Modbus.Enabled = True
        Else
            CheckBox_Modbus.Enabled = False
        End If

        '=============================ENABLE/DISABLING THE modbus checkbox============================================
        '=============================ENABLE/DISABLING THE modbus checkbox============================================


        If (CInt(Gl_Auto_Pause_Count_Down) <= Gi_AP_Seconds_2_Notify) And Gi_Pause_Flags_ = 0 Then
            'ONLY if all zero 
            Label_Auto_Pause_Msg.Text = "Seconds Before Auto Pause"
            Label_Auto_Pause_Msg.ForeColor = Color.Blue
            Label_Count_Down.Text = Gl_Auto_Pause_Count_Down
            Label_Count_Down.Font = New Font("Microsoft Sans Serif", 70, FontStyle.Regular, GraphicsUnit.Point, 0)
            bCounter = False
        End If

        '=============================================================

        If Gi_AP_Seconds_2_Notify > 99 Or _
        Gb_AP_Auto_Pause_Enabled = False Or _
        Gb_Pause_Flag_Manual = True Or _
        Gb_Pause_Flag_Modbus = True Or _
        Gb_Pause_Flag_Alarm = True Or _
        Gb_Pause_Flag_External = True Or _
         Gb_Pause_Flag_PowerFail = True Then
            No_Pause_Count_Down()

        Else
            Show_Pause_Count_Down()
        End If
        '===========================================================================
        'COUNTING DOWN TO AUTO RESUME FOR AUTO ONLY
        '===========================================================================
        Dim iRemaining_Seconds As Long = 0
        Dim No_Pause_Remaining_Day As Integer = 0
        Dim No_Pause_Remaining_Hr As Integer = 0
        Dim No_Pause_Remaining_Min As Integer = 0
        Dim No_Pause_Remaining_Seconds As Integer = 0
        Dim Pause_Remaining_LastDisplay As String = ""
        Dim iOutbound8 As Integer = 0

        ' The stored count is reduced by one before display, so a count of 1 or less shows nothing
        ' and leaves the labels as the earlier steps set them.
        iRemaining_Seconds = Gl_Auto_UN_Pause_Count_Down - 1
        ' The resume countdown applies only when Gi_Inbound(27) reads 2 and the pause came from
        ' the auto pause alone.
        If Gi_Inbound(27) = 2 And Gb_Auto_Pause_ONLY_Flag = True And iRemaining_Seconds > 0 Then

            '===============================
            Label_Auto_Pause_Msg.Text = "Time Before Auto RESUME"
            Label_Auto_Pause_Msg.ForeColor = Color.OrangeRed
            b_Counting_Down_Auto_Resume = True

            ' From 60 seconds up the time is split into days, hours, minutes and seconds with
            ' floored division and Mod, and only the two largest units are shown; for example 3725
            ' gives 0 days, 1 hour and 125 left over, so 2 minutes 5 seconds, shown as "1 Hr" over
            ' "2 Min".
            If iRemaining_Seconds > 59 Then

                Label_Count_Down.Font = New Font("Microsoft Sans Serif", 30, FontStyle.Regular, GraphicsUnit.Point, 0)

                No_Pause_Remaining_Day = Int(iRemaining_Seconds / 86400)
                iOutbound8 = iRemaining_Seconds Mod 86400

                No_Pause_Remaining_Hr = Int(iOutbound8 / 3600)
                iOutbound8 = iOutbound8 Mod 3600

                No_Pause_Remaining_Min = Int(iOutbound8 / 60)
                No_Pause_Remaining_Seconds = iOutbound8 Mod 60

                If No_Pause_Remaining_Day > 0 Then
                    Pause_Remaining_LastDisplay = No_Pause_Remaining_Day & " Day" & vbCrLf & No_Pause_Remaining_Hr & " Hr"
                    ' The same two units go on one line into the field for the resume prompt,
                    ' while the label text uses a line break to fit the smaller 30-point font.
                    sRemain_Time2Resume = No_Pause_Remaining_Day & " Day  " & No_Pause_Remaining_Hr & " Hr"
                ElseIf No_Pause_Remaining_Hr > 0 Then
                    Pause_Remaining_LastDisplay = No_Pause_Remaining_Hr & " Hr" & vbCrLf & No_Pause_Remaining_Min & " Min"
                    sRemain_Time2Resume = No_Pause_Remaining_Hr & " Hr  " & No_Pause_Remaining_Min & " Min"
                Else
                    Pause_Remaining_LastDisplay = No_Pause_Remaining_Min & " Min" & vbCrLf & No_Pause_Remaining_Seconds & " Sec"
                    sRemain_Time2Resume = No_Pause_Remaining_Min & " Min  " & No_Pause_Remaining_Seconds & " Sec"
                End If

            Else
                ' Below 60 seconds the plain number is shown at the large 70-point size used for
                ' the auto-pause countdown.
                Label_Count_Down.Font = New Font("Microsoft Sans Serif", 70, FontStyle.Regular, GraphicsUnit.Point, 0)
                Pause_Remaining_LastDisplay = iRemaining_Seconds
            End If

            Label_Count_Down.Text = Pause_Remaining_LastDisplay
            Label_Count_Down.BackColor = Color.LightGreen
            Label_Count_Down.ForeColor = Color.OrangeRed
            bCounter = True

        End If
        '=============================================================
        If Gi_Inbound(27) = 3 And bCounter = True Then
            bCounter = False
            Close_Window()
        End If

    End Sub
    ''' <summary>
    ''' Hides both countdown labels; Show_Pause_Count_Down below reverses it, and Timer1_Tick picks
    ''' one of the two on every tick.
    ''' </summary>
    Sub No_Pause_Count_Down()
        Label_Auto_Pause_Msg.Visible = False
        Label_Count_Down.Visible = False
    End Sub
    Sub Show_Pause_Count_Down()
        Label_Auto_Pause_Msg.Visible = True
        Label_Count_Down.Visible = True
    End Sub

    ''' <summary>
    ''' Sets Gb_Pause_Screen_Active before any control work, and enables each optional checkbox only
    ''' when the auto-pause setting or the profile allows that pause source.
    ''' </summary>
    Private Sub Test_Paused_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bTesting_With_Pause_Options As Boolean = False
        Gb_Pause_Screen_Active = True
        '===========================================
        If Gi_Console_Type = 1 Then 'old console 2 Sensors
            Panel_Test_Pause.Location = New Point(0, 194)
        Else
            Panel_Test_Pause.Location = New Point(0, 92)

        End If
        '===========================================

        If Gb_Pause_Flag_Auto Then
            CheckBox_Auto_Pause.Checked = True
            '=====================================================
            Label_Count_Down.Text = 0
            Label_Count_Down.BackColor = Color.LightGray
            Label_Count_Down.ForeColor = Color.DarkGray
            '=====================================================
        Else
            CheckBox_Auto_Pause.Checked = False
            '=====================================================
            Label_Count_Down.Text = Gl_Auto_Pause_Count_Down
            Label_Count_Down.BackColor = Color.Yellow
            Label_Count_Down.ForeColor = Color.Blue
        End If

        If Gb_AP_Auto_Pause_Enabled Then
            CheckBox_Auto_Pause.Enabled = True
        Else
            CheckBox_Auto_Pause.Enabled = False
        End If

        If Gs_Profile(93) <> "0" Then  'enable external pause
            CheckBox_External_Pause_.Enabled = True
        Else
            CheckBox_External_Pause_.Enabled = False
        End If

        If Get_Member(Gs_Profile(50), 2) = "Pause Test" Then
            CheckBox_Power_Fail.Enabled = True
        Else
            CheckBox_Power_Fail.Enabled = False
        End If
        '=======================================================================================
        'check for pause override on any sensor and enable pause buttom if OK
        '=======================================================================================
        bTesting_With_Pause_Options = False
        If Get_Member(Gs_Profile(42), 4) = "Pause Test" Then 'ALL OTHER CASES
            bTesting_With_Pause_Options = True
        End If

        If Get_Member(Gs_Profile(43), 4) = "Pause Test" Then 'ALL OTHER CASES
            bTesting_With_Pause_Options = True
        End If

        If Get_Member(Gs_Profile(44), 3) = "Pause Test" Then 'ALL OTHER CASES
            bTesting_With_Pause_Options = True
        End If
        If Get_Member(Gs_Profile(45), 3) = "Pause Test" Then 'ALL OTHER CASES
            bTesting_With_Pause_Options = True
        End If
        If Get_Member(Gs_Profile(46), 4) = "Pause Test" Then 'ALL OTHER CASES
            bTesting_With_Pause_Options = True
        End If
        If Get_Member(Gs_Profile(47), 4) = "Pause Test" Then 'ALL OTHER CASES
            bTesting_With_Pause_Options = True
        End If
        If Get_Member(Gs_Profile(48), 5) = "Pause Test" Then 'ALL OTHER CASES
            bTesting_With_Pause_Options = True
        End If
        If Get_Member(Gs_Profile(49), 4) = "Pause Test" Then 'ALL OTHER CASES
            bTesting_With_Pause_Options = True
        End If
        If bTesting_With_Pause_Options Then
            CheckBox_Alarm_Pause.Enabled = True
        Else
            CheckBox_Alarm_Pause.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The only way this window closes: it clears the active flag set in Load and sets
    ''' Gi_Skip_Pause_Form_Delay to 15 before closing.
    ''' </summary>
    Private Sub Close_Window()
        Gb_Pause_Screen_Active = False
        Gi_Skip_Pause_Form_Delay = 15
        ' Close ends ShowDialog and gives the caller back its input (under Mono a bare Dispose
        ' leaves the caller disabled). Dispose then also disposes the components container, which
        ' stops Timer1 and Timer2, so no tick runs after this window goes away.
        Me.Close()
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Closes without setting Gb_Process_Button_Run_Pause, so unlike the resume button it requests
    ''' no run/pause action.
    ''' </summary>
    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close.Click

        Close_Window()

    End Sub


    ''' <summary>
    ''' Requests a resume by setting Gb_Process_Button_Run_Pause and closing; during an auto-resume
    ''' countdown it asks first, and answering No leaves the window open with no flag changed.
    ''' </summary>
    Private Sub Button_Close_Resume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close_Resume.Click
        Dim sMsg As String = ""

        ' Under 60 seconds the prompt shows the live count; otherwise it reuses the text
        ' Timer1_Tick last stored, which can lag the real count by up to one tick.
        If Gl_Auto_UN_Pause_Count_Down - 1 < 60 Then
            sMsg = Gl_Auto_UN_Pause_Count_Down - 1 & " Sec"
        Else
            sMsg = sRemain_Time2Resume
        End If


        If b_Counting_Down_Auto_Resume And Gb_Auto_Pause_ONLY_Flag Then

            If MsgBoxResult.Yes = MsgBox("The Console will Auto-Resume the test " + vbCrLf + "(in less than  " & sMsg & ")." + vbCrLf + "Do you want to continue and Resume now?", MsgBoxStyle.YesNo) Then
                ' Records that the operator already confirmed, for code that reads
                ' Gb_Auto_Pause_Skip_Confirmation after the window closes.
                Gb_Auto_Pause_Skip_Confirmation = True
            Else
                Exit Sub
            End If

        End If


        Gb_Process_Button_Run_Pause = True
        Close_Window()

    End Sub

    ''' <summary>
    ''' Pulls focus back to this window on every Timer2 tick, so it keeps the keyboard while it is
    ''' shown.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Me.Focus()
    End Sub
End Class
