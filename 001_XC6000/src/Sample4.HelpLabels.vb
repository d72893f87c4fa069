' Keeps part of a form's display in step with shared global state and records which help entry the
' user asked for. On each Timer1 tick, the code reads the eight action combo boxes and several
' global flags. From them it decides whether the Disable All button and seven alarm-disabled
' labels are visible. Each label and button click handler writes sScreenName plus a key into
' Gs_Help and then sets Gb_Screen_Help, so the key is in place before the flag goes up. The Return
' button clears the shared view-only flag and then disposes the form.
#Region " Option Statements "

Option Strict On
Option Explicit On 

#End Region

#Region " Import Statements "

Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports RGB = System.Drawing.Color

#End Region

#Region " Sample4 "

Partial Public Class Sample4
    Inherits System.Windows.Forms.Form

#Region " Windows Vars, SubS, Functions "

#Region " Windows Form Designer generated code "


#End Region

#End Region

#Region " Event Handlers "

#Region " Window Form Events "

    ''' <summary>
    ''' This runs on every tick, so visibility follows changes made to the combo boxes or globals
    ''' without needing any other event. The work is only reads and property assignments, so
    ''' repeating it each tick costs little.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' This starts False and becomes True as soon as any action combo shows text other than
        ' DISABLE. No later check resets it, so one such combo is enough to keep it True.
        Dim bFound As Boolean = False

        If ComboBox_Flow_Action.Text <> "DISABLE" Then bFound = True
        If ComboBox_Vac_Action.Text <> "DISABLE" Then bFound = True
        If ComboBox_Modbus_Action.Text <> "DISABLE" Then bFound = True
        If ComboBox_Ext_Flow_Action.Text <> "DISABLE" Then bFound = True
        If ComboBox_Trap_Probe_Action.Text <> "DISABLE" Then bFound = True
        If ComboBox_Chiller_Action.Text <> "DISABLE" Then bFound = True
        If ComboBox_Aux_Action.Text <> "DISABLE" Then bFound = True
        If ComboBox_Returned_Action.Text <> "DISABLE" Then bFound = True

        ' Any one of three conditions hides the button: no combo is left to disable, the form is
        ' in view-only mode, or Gi_Console_Type is 2. For example, if all eight combos read
        ' DISABLE, bFound stays False and the button is hidden even when view-only is off. Or (not
        ' OrElse) evaluates all three tests, which only read values.
        If bFound = False Or Gb_Alarm_View_Only = True Or Gi_Console_Type = 2 Then Button_Disable_All.Visible = False Else Button_Disable_All.Visible = True


        ' When Gi_Inbound(27) is zero, this block is skipped and the seven labels keep whatever
        ' visibility the last tick gave them. They are not hidden.
        If Gi_Inbound(27) <> 0 Then

            ' Each label mirrors exactly one Gb_AL_OR_ flag: True shows it and False hides it,
            ' with no other input.
            If Gb_AL_OR_Flow_Tol = True Then Label_Al_Dis_Por.Visible = True Else Label_Al_Dis_Por.Visible = False
            If Gb_AL_OR_Vac_Hi = True Then Label_Al_Dis_Hi_Vac.Visible = True Else Label_Al_Dis_Hi_Vac.Visible = False
            If Gb_AL_OR_Modbus = True Then Label_Al_Dis_Modbus_Timeout.Visible = True Else Label_Al_Dis_Modbus_Timeout.Visible = False
            If Gb_AL_OR_Cur_Loop = True Then Label_Al_Dis_Curr_Loop_Fail.Visible = True Else Label_Al_Dis_Curr_Loop_Fail.Visible = False
            If Gb_AL_OR_Trap_Probe_Temp = True Then Label_Al_Dis_TC_Trap_Probe.Visible = True Else Label_Al_Dis_TC_Trap_Probe.Visible = False
            If Gb_AL_OR_Chiller_Temp = True Then Label_Al_Dis_TC_Chiller.Visible = True Else Label_Al_Dis_TC_Chiller.Visible = False
            If Gb_AL_OR_Aux_Temp = True Then Label_Al_Dis_TC_Aux.Visible = True Else Label_Al_Dis_TC_Aux.Visible = False

        End If

    End Sub

#End Region

#Region " Labels "

    Private Sub AlarmInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AlarmInfo.Click
        ' Every help handler sets the key before the flag, so code reacting to Gb_Screen_Help
        ' finds the matching Gs_Help. Nothing in this file shows help or clears the flag.
        Gs_Help = sScreenName & "AlarmInfo_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Proportional_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Proportional.Click
        Gs_Help = sScreenName & "Proportional_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' Label14 reuses the Proportional key, so both controls lead to one help entry.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        Gs_Help = sScreenName & "Proportional_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Delay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Delay.Click
        Gs_Help = sScreenName & "Label_Delay_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' The seconds caption shares the Label_Delay key, so clicking the value's unit gives the same
    ''' help as its label.
    ''' </summary>
    Private Sub Label_Delay_Sec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Delay_Sec.Click
        Gs_Help = sScreenName & "Label_Delay_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Auto_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Auto_Reset.Click
        Gs_Help = sScreenName & "Label_Auto_Reset_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' The same caption-and-unit pairing applies here: both use the Label_Auto_Reset key.
    ''' </summary>
    Private Sub Label_Auto_Reset_Sec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Auto_Reset_Sec.Click
        Gs_Help = sScreenName & "Label_Auto_Reset_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Action_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Action.Click
        Gs_Help = sScreenName & "Label_Action_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_High_Vac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_High_Vac.Click
        Gs_Help = sScreenName & "Label_High_Vac_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' Label_Hi_Vac sends the Label_High_Vac key rather than its own name.
    ''' </summary>
    Private Sub Label_Hi_Vac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Hi_Vac.Click
        Gs_Help = sScreenName & "Label_High_Vac_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Modbus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Modbus.Click
        Gs_Help = sScreenName & "Label_Modbus_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' Label_Modbus2 reuses the Label_Modbus key.
    ''' </summary>
    Private Sub Label_Modbus2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Modbus2.Click
        Gs_Help = sScreenName & "Label_Modbus_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Flow_Moisture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Flow_Moisture.Click
        Gs_Help = sScreenName & "Label_Flow_Moisture_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' The second flow moisture label reuses the first one's key.
    ''' </summary>
    Private Sub Label_Flow_Moisture_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Flow_Moisture_2.Click
        Gs_Help = sScreenName & "Label_Flow_Moisture_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Tol_Temp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Tol_Temp.Click
        Gs_Help = sScreenName & "Label_Tol_Temp_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Trap_Probe_Range_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Trap_Probe_Range.Click
        Gs_Help = sScreenName & "Label_Trap_Probe_Range_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Chiller_Range_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Chiller_Range.Click
        Gs_Help = sScreenName & "Label_Chiller_Range_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Sample_Line_Range_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Sample_Line_Range.Click
        Gs_Help = sScreenName & "Label_Sample_Line_Range_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Return_From_AC_Fail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Return_From_AC_Fail.Click
        Gs_Help = sScreenName & "Label_Return_From_AC_Fail_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Alarm_Startup_Delay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Alarm_Startup_Delay.Click
        Gs_Help = sScreenName & "Label_Alarm_Startup_Delay_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' Label5 reuses the Label_Alarm_Startup_Delay key.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Gs_Help = sScreenName & "Label_Alarm_Startup_Delay_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Al_Dis_Por_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Al_Dis_Por.Click
        Gs_Help = sScreenName & "Label_Al_Dis_Por_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' This handler and the ones after it all send the Label_Al_Dis_Por key, so every
    ''' alarm-disabled indicator opens one shared help entry. These labels can only be clicked after
    ''' Timer1_Tick has made them visible.
    ''' </summary>
    Private Sub Label_Al_Dis_Hi_Vac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Al_Dis_Hi_Vac.Click
        Gs_Help = sScreenName & "Label_Al_Dis_Por_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Al_Dis_Modbus_Timeout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Al_Dis_Modbus_Timeout.Click
        Gs_Help = sScreenName & "Label_Al_Dis_Por_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Al_Dis_Curr_Loop_Fail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Al_Dis_Curr_Loop_Fail.Click
        Gs_Help = sScreenName & "Label_Al_Dis_Por_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Al_Dis_TC_Trap_Probe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Al_Dis_TC_Trap_Probe.Click
        Gs_Help = sScreenName & "Label_Al_Dis_Por_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Al_Dis_TC_Chiller_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Al_Dis_TC_Chiller.Click
        Gs_Help = sScreenName & "Label_Al_Dis_Por_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Al_Dis_TC_Aux_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Al_Dis_TC_Aux.Click
        Gs_Help = sScreenName & "Label_Al_Dis_Por_Click"
        Gb_Screen_Help = True
    End Sub



#End Region

#Region " Buttons "

    ''' <summary>
    ''' The help button uses the same key-then-flag pattern as the labels, with a key of its own.
    ''' </summary>
    Private Sub Button_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Help.Click
        Gs_Help = sScreenName & "Button_Help_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' Although it sits among the buttons, this handles a label and follows the same pattern.
    ''' </summary>
    Private Sub Label_Profile_Name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Profile_Name.Click
        Gs_Help = sScreenName & "Label_Profile_Name_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Button_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Return.Click
        ' The read-only view ends here, so the next wizard visit can edit again.
        Gb_Alarm_View_Only = False
        ' Dispose runs after the flag is reset, so the reset holds even though the form goes away.
        ' Once disposed, this form instance cannot be shown again, and a later visit needs a new
        ' one.
        Dispose()
    End Sub

#End Region

#End Region

End Class

#End Region
