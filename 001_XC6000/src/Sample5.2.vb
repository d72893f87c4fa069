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

        Gs_Help = sScreenName & "Label_Profile_Name_Click"
        Gb_Screen_Help = True

    End Sub
    '==============================================================================================================================
    Private Sub Label_Flow_Unit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Flow_Unit.Click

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

        RadioButton_MAC_Ext.Checked = True

    End Sub
    '==============================================================================================================================
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim Frm As Sample6

        ' Repaint now so the form is current before the delay check and the validation messages.
        Me.Refresh()
        ' A True result from B_Delay drops the click before anything is validated or saved.
        If B_Delay(0) Then Exit Sub

        ' Nothing is saved and the form stays open when validation fails, so the user can correct
        ' the entries.
        If Validate_Test_Setup_Screen() = False Then Exit Sub 'fill All Field Error Trap

        ' Saving happens while this form still exists, because the values come from its controls.
        SaveInfo()

        Frm = New Sample6
        Frm.StartPosition = FormStartPosition.CenterScreen

        ' This step is disposed before the next one opens, so only one wizard step is on screen at
        ' a time.
        Me.Dispose(True)
        ' ShowDialog blocks here until the next step closes, so this handler returns only after
        ' that step ends.
        Frm.ShowDialog()


    End Sub

End Class
