Option Explicit On 
Partial Public Class Sample5
    Inherits System.Windows.Forms.Form

    '==============================================================================================================================
    Private Sub Label_Moist_Scaling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Moist_Scaling.Click

        ' The help topic key is built from the screen name plus a suffix, and the flag tells the
        ' help logic a topic is waiting.
        Gs_Help = sScreenName & "Label_Moist_Scaling_Click"
        Gb_Screen_Help = True

    End Sub
    '==============================================================================================================================
    Private Sub Label_MAC_VA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_MAC_VA.Click

        ' Posts the moisture scaling topic rather than a key of its own, so clicking this label
        ' opens the same help entry as Label_Moist_Scaling; Label_MAC_Percent, Label_Mac_Hi and
        ' Label_Mac_Lo below do the same.
        Gs_Help = sScreenName & "Label_Moist_Scaling_Click"
        Gb_Screen_Help = True

    End Sub
    '==============================================================================================================================
    Private Sub Label_MAC_Percent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_MAC_Percent.Click

        Gs_Help = sScreenName & "Label_Moist_Scaling_Click"
        Gb_Screen_Help = True

    End Sub
    '==============================================================================================================================
    Private Sub Label_Mac_Hi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Mac_Hi.Click

        Gs_Help = sScreenName & "Label_Moist_Scaling_Click"
        Gb_Screen_Help = True

    End Sub
    '==============================================================================================================================
    Private Sub Label_Mac_Lo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Mac_Lo.Click

        Gs_Help = sScreenName & "Label_Moist_Scaling_Click"
        Gb_Screen_Help = True

    End Sub
    '==============================================================================================================================
    Private Sub Label_Ext_Flow_Signal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Ext_Flow_Signal.Click

        ' The topic is stored before the flag is raised, so the flag never points at a stale
        ' topic.
        Gs_Help = sScreenName & "Label_Ext_Flow_Signal_Click"
        Gb_Screen_Help = True

    End Sub
    '==============================================================================================================================
    Private Sub Label_Ext_Flow_Input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Ext_Flow_Input.Click

        ' Help_Label_Click also posts this Label_Ext_Flow_Input key for the flow rate, span, VA
        ' and zero hint labels, and Label_Flow_Scaling below reuses it.
        Gs_Help = sScreenName & "Label_Ext_Flow_Input_Click"
        Gb_Screen_Help = True

    End Sub
    '==============================================================================================================================
    Private Sub Label_Flow_Scaling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Flow_Scaling.Click

        Gs_Help = sScreenName & "Label_Ext_Flow_Input_Click"
        Gb_Screen_Help = True

    End Sub
    '==============================================================================================================================
    Private Sub Label_Profile_Name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Profile_Name.Click

        ' Sample5_Load shows Label_Profile_Name only when a profile is available, and a hidden
        ' label takes no clicks, so this key can only be posted then.
        Gs_Help = sScreenName & "Label_Profile_Name_Click"
        Gb_Screen_Help = True

    End Sub
    '==============================================================================================================================
    Private Sub Label_Flow_Unit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Flow_Unit.Click

        ' Several controls share the Label_Flow_Unit key: the no-moisture-display label and
        ' checkbox, and typing in the signal unit box while help mode is on.
        Gs_Help = sScreenName & "Label_Flow_Unit_Click"
        Gb_Screen_Help = True

    End Sub
    '==============================================================================================================================
    Private Sub Label_CheckBox_No_MAC_Display_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_CheckBox_No_MAC_Display.Click

        Gs_Help = sScreenName & "Label_Flow_Unit_Click"
        Gb_Screen_Help = True

    End Sub
    '==============================================================================================================================
    Private Sub ComboBox_Ext_Signal_Type_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Ext_Signal_Type.SelectedIndexChanged

        ' InStr returns 0 when "Cur" is absent, so only signal types whose text contains that
        ' exact case show the zero label.
        If InStr(ComboBox_Ext_Signal_Type.Text, "Cur") <> 0 Then
            ' For example, a signal type whose text is "Current" gives InStr 1, so the zero label
            ' shows and the low input keeps its value. The test is case-sensitive, so "current"
            ' does not match.
            Label_Zero.Visible = True
        Else
            ' Any other signal type hides the zero label and has its low input reset to "0",
            ' overwriting whatever was typed there.
            Label_Zero.Visible = False
            TextBox_Ext_Input_Lo.Text = "0"
        End If

    End Sub
    '==============================================================================================================================
    Private Sub Button_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dispose()

    End Sub
    '==============================================================================================================================
    Private Sub Label_RadioButton_Linear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_RadioButton_Linear.Click

        ' Clicking the caption label checks its radio button, and WinForms then clears the other
        ' button in the same group.
        RadioButton_Linear.Checked = True

    End Sub
    '==============================================================================================================================
    Private Sub Label_RadioButton_Sqr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_RadioButton_Sqr.Click

        ' This label's name ends in _Sqr but the button is RadioButton_Sqrt, so it cannot use the
        ' name lookup in Label_RadioButton_Click and checks the button directly.
        RadioButton_Sqrt.Checked = True

    End Sub
    '==============================================================================================================================
    Private Sub Label_RadioButton_MAC_Const_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_RadioButton_MAC_Const.Click

        ' Clicking the caption label selects the constant moisture source in place of the external
        ' one.
        RadioButton_MAC_Const.Checked = True

    End Sub
    '==============================================================================================================================
    Private Sub Label_RadioButton_MAC_Ext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_RadioButton_MAC_Ext.Click

        ' Checking the button raises Choice_CheckedChanged, which calls Show_Panels, so the
        ' moisture input panel appears without further code here.
        RadioButton_MAC_Ext.Checked = True

    End Sub
    '==============================================================================================================================
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim Frm As Sample6

        ' In help mode the button only posts its help key. Validation, saving and navigation
        ' happen only after help mode is left.
        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button1_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If

        ' Repaint now so the form is current before the delay check and the validation messages.
        Me.Refresh()
        ' A True result from B_Delay drops the click before anything is validated or saved.
        If B_Delay(0) Then Exit Sub

        ' Nothing is saved and the form stays open when validation fails, so the user can correct
        ' the entries.
        If Validate_Test_Setup_Screen() = False Then Exit Sub 'fill All Field Error Trap

        ' Saving happens while this form still exists, because the values come from its controls.
        SaveInfo()

        ' The next step is created only after a successful save, so Gs_Profile already holds this
        ' page's values when it is built.
        Frm = New Sample6
        Frm.StartPosition = FormStartPosition.CenterScreen

        ' This step is hidden before the next one opens, so only one wizard step is on screen at
        ' a time; it is disposed when the next one closes (disposed first, it would end the next
        ' dialog at once under Mono).
        Me.Hide()
        ' ShowDialog blocks here until the next step closes, so this handler returns only after
        ' that step ends.
        Frm.ShowDialog()
        ' This runs once the next step has closed. The hidden form is released here and is not
        ' shown again.
        Me.Dispose(True)


    End Sub
    '==============================================================================================================================
    ''' <summary>
    ''' Fills the controls from slots 70 to 93 (Init_Profile's defaults when no profile was loaded).
    ''' 80 and 81 are kept in °F and shown in °C for metric.
    ''' </summary>
    Private Sub Sample5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any console type other than 1 gets the XC-30B title.
        If Gi_Console_Type = 1 Then Me.Text = "XC6000: Test Setup" Else Me.Text = "XC-30B: Test Setup"

        ' The captions and the range hint follow the unit setting. The hint repeats the heater
        ' limits that Validate_Test_Setup_Screen enforces in the same unit.
        If Gb_English_Unit Then
            Label_Trap_n_Prob_Temp.Text = "Trap and Probe Heaters Temperature F°"
            Label_Chiller_Temp.Text = "Chiller Temperature F°"
            Label37.Text = "(100-999)"
        Else
            Label_Trap_n_Prob_Temp.Text = "Trap and Probe Heaters Temperature C°"
            Label_Chiller_Temp.Text = "Chiller Temperature C°"
            Label37.Text = "(37-536)"
        End If

        TextBox_Zero_Inter_Pitot.Text = Gs_Profile(70)
        ' Any value other than the two known words, a blank slot included, selects constant flow.
        ' SaveInfo writes back only Internal, External or Constant.
        If Gs_Profile(71) = "Internal" Then
            RadioButton_Flow_Internal.Checked = True
        ElseIf Gs_Profile(71) = "External" Then
            RadioButton_Flow_External.Checked = True
        Else
            RadioButton_Flow_Constant.Checked = True
        End If
        ' Anything but Linear selects square root, which SaveInfo stores as SquareRoot.
        If Gs_Profile(72) = "Linear" Then RadioButton_Linear.Checked = True Else RadioButton_Sqrt.Checked = True
        ' If this assignment changes the selected item,
        ' ComboBox_Ext_Signal_Type_SelectedIndexChanged may reset the low input box to 0. Slot 74
        ' is loaded on the next line, after this, so the stored low input wins.
        ComboBox_Ext_Signal_Type.Text = Gs_Profile(73)
        TextBox_Ext_Input_Lo.Text = Gs_Profile(74)
        TextBox_Ext_Input_Lo_Trans.Text = Gs_Profile(75)
        TextBox_Ext_Input_Hi.Text = Gs_Profile(PRO_FLOW_INPUT_HI)
        TextBox_Ext_Input_Hi_Translated.Text = Gs_Profile(PRO_FLOW_INPUT_HI_TRANSL)
        ' Only the unit is trimmed when loading; SaveInfo stores the box text as it is.
        TextBox_Ext_Signal_Unit.Text = Trim(Gs_Profile(PRO_EXT_FLOW_UNIT))
        TextBox_Target_Flow_Rate.Text = Gs_Profile(PRO_TARGET_FLOW)
        If Gb_English_Unit Then
            TextBox_Probe_Set_Temp.Text = Gs_Profile(PRO_HEATER_TEMPERATURE)
            TextBox_Chiller_Set_Temp.Text = Gs_Profile(81)
        Else
            ' Val turns text that is not a number, a blank slot included, into 0. Adding 0.5
            ' before Int rounds to the nearest whole degree: 121.1 shows as 121 and 121.6 as 122.
            ' Int floors, so -3.4 gives -3 and -3.6 gives -4.
            TextBox_Probe_Set_Temp.Text = CStr(Int(Conv_F2C(Val(Gs_Profile(PRO_HEATER_TEMPERATURE))) + 0.5))
            TextBox_Chiller_Set_Temp.Text = CStr(Int(Conv_F2C(Val(Gs_Profile(81))) + 0.5))
        End If
        ' Only External selects the external moisture input; anything else, blank included,
        ' selects the constant.
        If Gs_Profile(PRO_MAC_FLOW_SELECT) = "External" Then RadioButton_MAC_Ext.Checked = True Else RadioButton_MAC_Const.Checked = True
        ' Assigning the text raises TextBox_MAC_Const_TextChanged. A stored value such as "12a" is
        ' therefore cut to "12" before the page is shown.
        TextBox_MAC_Const.Text = Gs_Profile(83)
        ComboBox_MAC_Signal_Type.Text = Gs_Profile(PRO_MAC_EXT_INPUT_TYPE)
        TextBox_MAC_Input_Lo.Text = Gs_Profile(PRO_MAC_INPUT_LO)
        TextBox_MAC_Input_Lo_Translated.Text = Gs_Profile(PRO_MAC_LO_TRANSL)
        TextBox_MAC_Input_Hi.Text = Gs_Profile(PRO_MAC_INPUT_HI)
        TextBox_MAC_Input_Hi_Translated.Text = Gs_Profile(PRO_MAC_INPUT_HI_TRANSL)
        TextBox_Pitot_Coefficient.Text = Gs_Profile(89)
        ' Trim lets a stored "1" with surrounding spaces still check the box; any other value
        ' clears it. SaveInfo writes back "1" or "0".
        If Trim(Gs_Profile(90)) = "1" Then CheckBox_No_MAC_Display.Checked = True Else CheckBox_No_MAC_Display.Checked = False
        TextBox_Baseline_Time.Text = Gs_Profile(92)
        ' Slot 93 is compared untrimmed. "1" and "2" choose the pause modes, and anything else,
        ' including the "0" SaveInfo writes, disables the pause.
        If Gs_Profile(93) = "1" Then
            RadioButton_Ext_Pause_Open.Checked = True
        ElseIf Gs_Profile(93) = "2" Then
            RadioButton_Ext_Pause_Short.Checked = True
        Else
            RadioButton_Ext_Pause_Disabled.Checked = True
        End If

        ' The profile name and its caption are shown only when a profile is loaded; otherwise both
        ' stay hidden.
        If Gb_Profile_Available Then
            Label_Profile.Text = Gs_Profile_Name
            Label_Profile.Visible = True
            Label_Profile_Name.Visible = True
        Else
            Label_Profile.Visible = False
            Label_Profile_Name.Visible = False
        End If

        ' Setting Checked to the value it already has raises no CheckedChanged. Without this final
        ' call, panels whose choices matched the designer defaults would keep their designer
        ' visibility.
        Show_Panels()

    End Sub
    '==============================================================================================================================
    ''' <summary>
    ''' Saves the controls into slots 70 to 93, the slots Sample5_Load reads.
    ''' </summary>
    Public Sub SaveInfo()

        ' Each slot is written from its control's text. The boxes that Validate_Test_Setup_Screen
        ' trims were trimmed in place, so those slots get the trimmed text.
        Gs_Profile(70) = TextBox_Zero_Inter_Pitot.Text
        If RadioButton_Flow_Internal.Checked Then
            Gs_Profile(71) = "Internal"
        ElseIf RadioButton_Flow_External.Checked Then
            Gs_Profile(71) = "External"
        Else
            Gs_Profile(71) = "Constant"
        End If
        If RadioButton_Linear.Checked Then Gs_Profile(72) = "Linear" Else Gs_Profile(72) = "SquareRoot"
        ' The combo text is stored as shown, so the type loaded from slot 73 goes back unchanged
        ' unless another type was picked.
        Gs_Profile(73) = ComboBox_Ext_Signal_Type.Text
        Gs_Profile(74) = TextBox_Ext_Input_Lo.Text
        Gs_Profile(75) = TextBox_Ext_Input_Lo_Trans.Text
        Gs_Profile(PRO_FLOW_INPUT_HI) = TextBox_Ext_Input_Hi.Text
        Gs_Profile(PRO_FLOW_INPUT_HI_TRANSL) = TextBox_Ext_Input_Hi_Translated.Text
        Gs_Profile(PRO_EXT_FLOW_UNIT) = TextBox_Ext_Signal_Unit.Text
        Gs_Profile(PRO_TARGET_FLOW) = TextBox_Target_Flow_Rate.Text
        ' Validate_Test_Setup_Screen has checked both temperatures are whole numbers.
        If Gb_English_Unit Then
            Gs_Profile(PRO_HEATER_TEMPERATURE) = TextBox_Probe_Set_Temp.Text
            Gs_Profile(81) = TextBox_Chiller_Set_Temp.Text
        Else
            ' In metric the entries are in °C and are stored back in °F, rounded to whole degrees
            ' as Sample5_Load rounds them. Because each direction rounds, a value loaded and saved
            ' untouched can come back different from the stored one. CDbl needs numeric text, and
            ' every shown call of SaveInfo comes after a passed validation.
            Gs_Profile(PRO_HEATER_TEMPERATURE) = CStr(Int(Conv_C2F(CDbl(TextBox_Probe_Set_Temp.Text)) + 0.5))
            Gs_Profile(81) = CStr(Int(Conv_C2F(CDbl(TextBox_Chiller_Set_Temp.Text)) + 0.5))
        End If
        If RadioButton_MAC_Ext.Checked Then Gs_Profile(PRO_MAC_FLOW_SELECT) = "External" Else Gs_Profile(PRO_MAC_FLOW_SELECT) = "Constant"
        Gs_Profile(83) = TextBox_MAC_Const.Text
        Gs_Profile(PRO_MAC_EXT_INPUT_TYPE) = ComboBox_MAC_Signal_Type.Text
        Gs_Profile(PRO_MAC_INPUT_LO) = TextBox_MAC_Input_Lo.Text
        Gs_Profile(PRO_MAC_LO_TRANSL) = TextBox_MAC_Input_Lo_Translated.Text
        Gs_Profile(PRO_MAC_INPUT_HI) = TextBox_MAC_Input_Hi.Text
        Gs_Profile(PRO_MAC_INPUT_HI_TRANSL) = TextBox_MAC_Input_Hi_Translated.Text
        Gs_Profile(89) = TextBox_Pitot_Coefficient.Text
        If CheckBox_No_MAC_Display.Checked Then Gs_Profile(90) = "1" Else Gs_Profile(90) = "0"
        Gs_Profile(92) = TextBox_Baseline_Time.Text
        ' Monitor reads 93: "0" ignores the input, "1" pauses on open contacts, "2" on shorted ones.
        If RadioButton_Ext_Pause_Open.Checked Then
            Gs_Profile(93) = "1"
        ElseIf RadioButton_Ext_Pause_Short.Checked Then
            Gs_Profile(93) = "2"
        Else
            Gs_Profile(93) = "0"
        End If

        ' This runs after every slot of this page has been written, so it sees the new values.
        No_Tilda_in_Gs_Profile()
    End Sub
    '==============================================================================================================================
    ''' <summary>
    ''' Checks the fields in screen order; the first bad one shows ErrorScreen and returns False.
    ''' </summary>
    Function Validate_Test_Setup_Screen() As Boolean
        Dim NumVal As Double

        ' Trimming writes back into the box, so the later checks and SaveInfo both see the trimmed
        ' text.
        TextBox_Target_Flow_Rate.Text = Trim(TextBox_Target_Flow_Rate.Text)
        If Not Is_an_Int(TextBox_Target_Flow_Rate.Text) Then
            ErrorScreen("Initial Flow Rate: must be a whole number (no decimal).")
            Return False
        End If
        NumVal = CDbl(TextBox_Target_Flow_Rate.Text)
        ' The limits are inclusive: 200 and 2000 pass, 199 and 2001 fail. The flow rate is checked
        ' in every flow mode, constant included.
        If NumVal < 200 Or NumVal > 2000 Then
            ErrorScreen("Initial Flow Rate: must be 200 to 2000 ccm.")
            Return False
        End If

        TextBox_Probe_Set_Temp.Text = Trim(TextBox_Probe_Set_Temp.Text)
        If Not Is_an_Int(TextBox_Probe_Set_Temp.Text) Then
            ErrorScreen("Trap and Probe Heaters Temperature: must be a whole number (no decimal).")
            Return False
        End If
        ' The number is judged in the unit on screen. For example, 120 passes in both units, 600
        ' passes only in °F, and 30 fails in both.
        NumVal = CDbl(TextBox_Probe_Set_Temp.Text)
        If Gb_English_Unit Then
            If NumVal < 100 Or NumVal > 999 Then
                ErrorScreen("Trap and Probe Heaters Temperature: must be 100-999°F.")
                Return False
            End If
        Else
            If NumVal < 37 Or NumVal > 536 Then
                ErrorScreen("Trap and Probe Heaters Temperature: must be 37-536°C.")
                Return False
            End If
        End If

        ' The chiller temperature only has to be a whole number; no range is checked for it.
        TextBox_Chiller_Set_Temp.Text = Trim(TextBox_Chiller_Set_Temp.Text)
        If Not Is_an_Int(TextBox_Chiller_Set_Temp.Text) Then
            ErrorScreen("Chiller Temperature: must be a whole number (no decimal).")
            Return False
        End If

        ' The coefficient is checked only for internal flow, the mode whose panel shows it. In
        ' other modes its box is ignored.
        If RadioButton_Flow_Internal.Checked Then
            ' Same rule as the coefficient of Sample3: blank, or above 0 and at most 0.999.
            TextBox_Pitot_Coefficient.Text = Trim(TextBox_Pitot_Coefficient.Text)
            If Len(TextBox_Pitot_Coefficient.Text) > 0 Then
                If Not IsNumeric(TextBox_Pitot_Coefficient.Text) Then
                    ErrorScreen("Pitot Coefficent: must be a numeric value.")
                    Return False
                End If
                ' The tests run in this order: 1.2 fails the upper limit, 0 fails the zero test,
                ' -0.5 fails the sign test, and 0.5 or 0.999 pass.
                NumVal = CDbl(TextBox_Pitot_Coefficient.Text)
                If NumVal > 0.999 Then
                    ErrorScreen("Pitot Coefficent: must be less than 1")
                    Return False
                ElseIf NumVal = 0 Then
                    ErrorScreen("Pitot Coefficent: cannot be zero (<blank> is ok).")
                    Return False
                ElseIf NumVal < 0 Then
                    ErrorScreen("Pitot Coefficent: must be greater than 0.")
                    Return False
                End If
            End If
        End If

        ' Only external flow checks the span. IsNumeric lets decimals through, so 1.5 passes while
        ' 0.5 and 10000 fail.
        If RadioButton_Flow_External.Checked Then
            ' Label_Note: valid values for the Span are 1 to 9999 (Monitor compares it with 1000).
            TextBox_Ext_Input_Hi_Translated.Text = Trim(TextBox_Ext_Input_Hi_Translated.Text)
            If Not IsNumeric(TextBox_Ext_Input_Hi_Translated.Text) Then
                ErrorScreen("External Flow Input Scaling: Span must be a numeric value.")
                Return False
            End If
            NumVal = CDbl(TextBox_Ext_Input_Hi_Translated.Text)
            If NumVal < 1 Or NumVal > 9999 Then
                ErrorScreen("External Flow Input Scaling: Span must be 1 to 9999.")
                Return False
            End If
        End If

        ' Internal and external flow both show the baseline panel, so both require 1 to 60 whole
        ' minutes; constant flow skips the check.
        If Not RadioButton_Flow_Constant.Checked Then
            TextBox_Baseline_Time.Text = Trim(TextBox_Baseline_Time.Text)
            If Not Is_an_Int(TextBox_Baseline_Time.Text) Then
                ErrorScreen("Minutes to establish the baseline: must be a whole number (no decimal).")
                Return False
            End If
            NumVal = CDbl(TextBox_Baseline_Time.Text)
            If NumVal < 1 Or NumVal > 60 Then
                ErrorScreen("Minutes to establish the baseline: must be 1-60 minutes.")
                Return False
            End If
        End If

        ' Reached only when every check that applies to the chosen modes has passed.
        Return True

    End Function
    '==============================================================================================================================
    ''' <summary>
    ''' Shows the panels the current choices need: the flow signal translations and the baseline
    ''' for proportional flow, the pitot coefficient for Delta_P, and the moisture input or
    ''' constant unless no moisture is displayed.
    ''' </summary>
    Sub Show_Panels()

        ' The designer's Checked values call this before the form has its window. Under Mono, a
        ' TextBox shown or hidden then gets its own window outside the form and never appears.
        If Not IsHandleCreated Then Exit Sub
        ' The translations and baseline belong to both non-constant modes, while the pitot
        ' coefficient belongs to internal flow alone.
        Panel_Data_Translations.Visible = Not RadioButton_Flow_Constant.Checked
        Panel_Pitot_Coef.Visible = RadioButton_Flow_Internal.Checked
        Panel_Baseline.Visible = Not RadioButton_Flow_Constant.Checked
        ' With the no-moisture-display box checked, both moisture controls are hidden whichever
        ' source is chosen. Unchecked, the external source shows Panel_MAC and the constant source
        ' shows the constant box.
        Panel_MAC.Visible = RadioButton_MAC_Ext.Checked And Not CheckBox_No_MAC_Display.Checked
        TextBox_MAC_Const.Visible = RadioButton_MAC_Const.Checked And Not CheckBox_No_MAC_Display.Checked
        ' The unit label copies the box's computed visibility, so it must come after the line that
        ' sets it.
        Label_MAC_Unit.Visible = TextBox_MAC_Const.Visible

    End Sub
    '==============================================================================================================================
    Private Sub BtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrev.Click

        If bHelp_Flag Then
            Gs_Help = sScreenName & "BtnPrev_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        ' Previous follows the same order as Button1: help check, delay check, validation, save,
        ' then hide this form and show the earlier step modally.
        If B_Delay(0) Then Exit Sub
        If Validate_Test_Setup_Screen() = False Then Exit Sub
        ' Saving before moving back keeps this page's edits in Gs_Profile, so they are not lost by
        ' going to the earlier step.
        SaveInfo()
        Dim Frm As New Sample4
        Frm.StartPosition = FormStartPosition.CenterScreen
        Me.Hide()
        Frm.ShowDialog()
        Me.Dispose(True)

    End Sub
    '==============================================================================================================================
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click

        ' Cancel checks help mode and the delay like the other buttons but skips validation, so
        ' even invalid entries do not block it.
        If bHelp_Flag Then
            Gs_Help = sScreenName & "BtnCancel_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        If B_Delay(0) Then Exit Sub
        ' Closes without saving, so the edits on this page are lost.
        Me.Dispose(True)

    End Sub
    '==============================================================================================================================
    Private Sub Button_MainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MainMenu.Click

        If bHelp_Flag Then
            Gs_Help = sScreenName & "Button_MainMenu_Click"
            Gb_Screen_Help = True
            Exit Sub
        End If
        ' Main Menu validates and saves like the step buttons but opens no other step; disposing
        ' this form is all that remains.
        If B_Delay(0) Then Exit Sub
        If Validate_Test_Setup_Screen() = False Then Exit Sub
        SaveInfo()
        Me.Dispose(True)

    End Sub
    '==============================================================================================================================
    ''' <summary>
    ''' Help mode as on the Utilities screen: the buttons' states are kept, all are made clickable
    ''' so each can post its help key, and leaving help mode restores them.
    ''' </summary>
    Private Sub Button_Help_Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Help_Me.Click

        ' Leaving help mode: the colour and caption return to normal and each button regains the
        ' state recorded when help mode began.
        If bHelp_Flag Then
            bHelp_Flag = False
            Button_Help_Me.BackColor = Color.Honeydew
            Button_Help_Me.Text = "Help"
            ' The indices are the same in both branches: 0 Cancel, 1 Previous, 2 Button1, 3 Main
            ' Menu.
            BtnCancel.Enabled = mButton_Enable(0)
            BtnPrev.Enabled = mButton_Enable(1)
            Button1.Enabled = mButton_Enable(2)
            Button_MainMenu.Enabled = mButton_Enable(3)
            BtnCancel.Visible = mButton_Visible(0)
            BtnPrev.Visible = mButton_Visible(1)
            Button1.Visible = mButton_Visible(2)
            Button_MainMenu.Visible = mButton_Visible(3)
        Else
            ' Entering help mode: the button turns orange and its caption offers the way out.
            bHelp_Flag = True
            Button_Help_Me.BackColor = Color.Orange
            Button_Help_Me.Text = "Exit Help"
            ' Entering help mode posts the help button's own topic straight away.
            Gs_Help = sScreenName & "Button_Help_Me_Click"
            Gb_Screen_Help = True

            ' The states are recorded before the buttons are forced on below. Recording them
            ' afterwards would leave every button enabled and visible when help mode ends.
            mButton_Enable(0) = BtnCancel.Enabled
            mButton_Enable(1) = BtnPrev.Enabled
            mButton_Enable(2) = Button1.Enabled
            mButton_Enable(3) = Button_MainMenu.Enabled
            mButton_Visible(0) = BtnCancel.Visible
            mButton_Visible(1) = BtnPrev.Visible
            mButton_Visible(2) = Button1.Visible
            mButton_Visible(3) = Button_MainMenu.Visible

            ' Every navigation button must be clickable in help mode, because each one only posts
            ' its help key while bHelp_Flag is set.
            BtnCancel.Enabled = True
            BtnPrev.Enabled = True
            Button1.Enabled = True
            Button_MainMenu.Enabled = True
            BtnCancel.Visible = True
            BtnPrev.Visible = True
            Button1.Visible = True
            Button_MainMenu.Visible = True
        End If

    End Sub
    '==============================================================================================================================
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' End stops the whole program, not just this page.
        If Gb_End Then End

    End Sub
    '==============================================================================================================================
    ' Choices: in help mode each posts its help key; the panels always follow the choice.
    Private Sub Choice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Flow_Constant.CheckedChanged, RadioButton_Flow_Internal.CheckedChanged, RadioButton_Flow_External.CheckedChanged, RadioButton_Linear.CheckedChanged, RadioButton_Sqrt.CheckedChanged, RadioButton_MAC_Const.CheckedChanged, RadioButton_MAC_Ext.CheckedChanged

        ' The key is built from the sender's name. For example, RadioButton_Linear gives the
        ' screen name followed by RadioButton_Linear_CheckedChanged.
        If bHelp_Flag Then
            Gs_Help = sScreenName & CType(sender, Control).Name & "_CheckedChanged"
            Gb_Screen_Help = True
        End If
        ' Show_Panels runs whether or not help mode is on. A selection change raises this event
        ' for the button that clears as well as the one that checks, and each call recomputes
        ' every panel.
        Show_Panels()

    End Sub
    '==============================================================================================================================
    Private Sub CheckBox_No_MAC_Display_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_No_MAC_Display.CheckedChanged

        ' The checkbox posts the same Label_Flow_Unit key as its caption label and the signal unit
        ' box.
        If bHelp_Flag Then
            Gs_Help = sScreenName & "Label_Flow_Unit_Click"
            Gb_Screen_Help = True
        End If
        Show_Panels()

    End Sub
    '==============================================================================================================================
    ' The external pause choice needs no panel; SaveInfo reads it.
    Private Sub RadioButton_Ext_Pause_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Ext_Pause_Disabled.CheckedChanged, RadioButton_Ext_Pause_Open.CheckedChanged, RadioButton_Ext_Pause_Short.CheckedChanged
        If bHelp_Flag Then
            Gs_Help = sScreenName & "Label_External_Pause_Click"
            Gb_Screen_Help = True
        End If
    End Sub
    '==============================================================================================================================
    Private Sub TextBox_Ext_Signal_Unit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Ext_Signal_Unit.TextChanged

        ' While help mode is on, each keystroke in the unit box posts the shared Label_Flow_Unit
        ' key again.
        If bHelp_Flag Then
            Gs_Help = sScreenName & "Label_Flow_Unit_Click"
            Gb_Screen_Help = True
        End If

    End Sub
    '==============================================================================================================================
    Private Sub TextBox_MAC_Const_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_MAC_Const.TextChanged

        ' The constant box posts the stack moisture label's key, which Help_Label_Click also uses
        ' for Label_MAC_Unit.
        If bHelp_Flag Then
            Gs_Help = sScreenName & "Label_Stack_Moisture_Click"
            Gb_Screen_Help = True
        End If
        ' As Adjust's entry boxes: text that is no number (nn.nn) loses its last character. Assigning
        ' Text raises this event again until the text is acceptable; a lone "." may start a value.
        If TextBox_MAC_Const.Text = "" Or TextBox_MAC_Const.Text = "." Then Exit Sub
        ' For example, typing "12a" fails IsNumeric and becomes "12"; the nested event then finds
        ' a number and stops. A lone "-" becomes "", which exits at the check above.
        If Not IsNumeric(TextBox_MAC_Const.Text) Then
            ' The text has at least one character here, because an empty box leaves above, so Len
            ' minus 1 never goes below zero.
            TextBox_MAC_Const.Text = Strings.Left(TextBox_MAC_Const.Text, Len(TextBox_MAC_Const.Text) - 1)
        End If

    End Sub
    '==============================================================================================================================
    ' Caption labels check their radio button, as the labels of Linear/Sqr and the moisture source do.
    Private Sub Label_RadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_RadioButton_Flow_Constant.Click, Label_RadioButton_Flow_Internal.Click, Label_RadioButton_Flow_External.Click, Label_RadioButton_Ext_Pause_Disabled.Click, Label_RadioButton_Ext_Pause_Open.Click, Label_RadioButton_Ext_Pause_Short.Click
        ' Mid from the seventh character strips "Label_". For example,
        ' Label_RadioButton_Flow_Internal becomes RadioButton_Flow_Internal, and Find searches
        ' nested containers too. Each handled label needs a radio button of exactly that name,
        ' because the first match is taken by index.
        CType(Me.Controls.Find(Mid(CType(sender, Control).Name, Len("Label_") + 1), True)(0), RadioButton).Checked = True
    End Sub
    '==============================================================================================================================
    ' Help labels post their key; hint labels post the key of the field beside them.
    Private Sub Help_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlarmInfo.Click, Label_Flow_Control.Click, Label_Use_Porportional.Click, Label_Target_Flow_Rate.Click, Label_Target_Flow_Rate_Range.Click, Label_Trap_n_Prob_Temp.Click, Label37.Click, Label_Chiller_Temp.Click, Label35.Click, Label_Minutes_Baseline.Click, Label27.Click, Label_External_Pause.Click, Label_Pitot_Coef_1.Click, Label_Pitot_Coef_2.Click, Label_Flow_Rate.Click, Label_Flow_Span.Click, Label_Flow_VA.Click, Label_Zero.Click, Label_Stack_Moisture.Click, Label_MAC_Unit.Click, Label_Moisture_Signal.Click
        ' The label's own name is the default key. Labels not listed in the Select keep it.
        Dim sKey As String = CType(sender, Control).Name
        Select Case sKey
            ' Hint labels are redirected to the field label they sit beside. For example,
            ' Label_Zero posts the screen name followed by Label_Ext_Flow_Input_Click, the key the
            ' Label_Ext_Flow_Input handler uses.
            Case "Label_Target_Flow_Rate_Range" : sKey = "Label_Target_Flow_Rate"
            Case "Label37" : sKey = "Label_Trap_n_Prob_Temp"
            Case "Label35" : sKey = "Label_Chiller_Temp"
            Case "Label27" : sKey = "Label_Minutes_Baseline"
            Case "Label_Pitot_Coef_2" : sKey = "Label_Pitot_Coef_1"
            Case "Label_Flow_Rate" : sKey = "Label_Ext_Flow_Input"
            Case "Label_Flow_Span" : sKey = "Label_Ext_Flow_Input"
            Case "Label_Flow_VA" : sKey = "Label_Ext_Flow_Input"
            Case "Label_Zero" : sKey = "Label_Ext_Flow_Input"
            Case "Label_MAC_Unit" : sKey = "Label_Stack_Moisture"
        End Select
        ' Unlike the buttons and choices, these labels post their key whether help mode is on or
        ' not.
        Gs_Help = sScreenName & sKey & "_Click"
        Gb_Screen_Help = True
    End Sub
End Class
