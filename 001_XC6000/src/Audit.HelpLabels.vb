' Routes clicks on the audit screen's labels to a help lookup, and shows the audit's final pass or
' fail banner. Each click handler builds a key from the screen prefix and a handler name, stores
' it in Gs_Help and sets Gb_Screen_Help, leaving the display of that help to whatever reads those
' globals. Final_Report reads the class-level flags and the two DGM result labels, which must
' already hold their final values when it is called. From them it decides both whether the banner
' is visible and what it says. The fields declared here are private to Audit but visible to every
' partial part of the class.
Option Strict Off
Option Explicit On
Partial Public Class Audit
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Prefix joined to every help key, so clicking Label_By stores Audit\Label_By_Click in
    ''' Gs_Help.
    ''' </summary>
    Dim sScreenName As String = "Audit\"
    ''' <summary>
    ''' Must be True, with neither re-do flag set, for Final_Report to make the banner visible.
    ''' </summary>
    Dim b_Got_To_The_End As Boolean
    Dim b_Re_Doing_A As Boolean
    Dim b_Re_Doing_B As Boolean
    ''' <summary>
    ''' A True value here forces the failed banner in Final_Report, whatever the result labels say.
    ''' </summary>
    Dim bFail_Flag As Boolean
    Dim iDGM_Status As Integer
    Dim b_Flowing_A As Boolean
    Dim b_Flowing_B As Boolean
    Dim b_Stop_Issued_A As Boolean
    Dim b_Stop_Issued_B As Boolean
    Dim b_DGM_A_Active As Boolean
    Dim b_DGM_B_Active As Boolean
    Dim b_TC_Active_Ice As Boolean
    Dim b_TC_Active_Amb As Boolean
    Dim b_Chiller_Done As Boolean
    Dim b_Stack_Done As Boolean
    Dim b_Chiller_Fail As Boolean
    Dim bHelp_Flag As Boolean
    ''' <summary>
    ''' Both stage flags start True, unlike the other Boolean fields here, which default to False.
    ''' </summary>
    Dim b_Stage_1_A As Boolean = True
    Dim b_Stage_1_B As Boolean = True
    ''' <summary>
    ''' Color kept for out-of-tolerance display, Red by default.
    ''' </summary>
    Dim Out_of_Tol As System.Drawing.Color = System.Drawing.Color.Red
    Const VAC_MINIMUM_cm As Integer = 41

    ''' <summary>
    ''' Each handler below takes the same two steps: it stores the help key first and then sets the
    ''' flag, so the key is already in place once the flag reads True.
    ''' </summary>
    Private Sub Label_By_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_By.Click
        Gs_Help = sScreenName & "Label_By_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_DGM_A__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_DGM_A_.Click
        Gs_Help = sScreenName & "Label_DGM_A__Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_DGM_B__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_DGM_B_.Click
        ' The B-side label reuses the A-side key, so both labels lead to one help entry. The same
        ' pairing holds for every B handler below.
        Gs_Help = sScreenName & "Label_DGM_A__Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Thermo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Thermo.Click
        Gs_Help = sScreenName & "Label_Thermo_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Thermo__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Thermo_.Click
        ' Label_Thermo_ shares the Label_Thermo_Click key with Label_Thermo.
        Gs_Help = sScreenName & "Label_Thermo_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Shaved_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Shaved.Click
        ' Label_Shaved also uses the Label_Thermo_Click key rather than a key of its own.
        Gs_Help = sScreenName & "Label_Thermo_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_DGM_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_DGM_A.Click
        Gs_Help = sScreenName & "Label_DGM_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_DGM_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_DGM_B.Click
        Gs_Help = sScreenName & "Label_DGM_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Stack__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Stack_.Click
        Gs_Help = sScreenName & "Label_Stack__Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Chiller__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Chiller_.Click
        Gs_Help = sScreenName & "Label_Chiller__Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_RFD_Model_Sr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_RFD_Model_Sr.Click
        Gs_Help = sScreenName & "Label_RFD_Model_Sr_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_1_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_1_A.Click
        Gs_Help = sScreenName & "Label_1_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_1_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_1_B.Click
        Gs_Help = sScreenName & "Label_1_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_2_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_2_A.Click
        Gs_Help = sScreenName & "Label_2_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_2_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_2_B.Click
        Gs_Help = sScreenName & "Label_2_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_3_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_3_A.Click
        Gs_Help = sScreenName & "Label_3_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_3_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_3_B.Click
        Gs_Help = sScreenName & "Label_3_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Calib_Gamma_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Calib_Gamma_A.Click
        Gs_Help = sScreenName & "Label_Calib_Gamma_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Calib_Gamma_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Calib_Gamma_B.Click
        Gs_Help = sScreenName & "Label_Calib_Gamma_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_4_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_4_A.Click
        Gs_Help = sScreenName & "Label_4_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_4_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_4_B.Click
        Gs_Help = sScreenName & "Label_4_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_5_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_5_A.Click
        Gs_Help = sScreenName & "Label_5_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_5_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_5_B.Click
        Gs_Help = sScreenName & "Label_5_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_DGM_Temp2_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_DGM_Temp2_A.Click
        Gs_Help = sScreenName & "Label_DGM_Temp2_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_DGM_Temp2_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_DGM_Temp2_B.Click
        Gs_Help = sScreenName & "Label_DGM_Temp2_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Audit1_Gamma_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Audit1_Gamma_A.Click
        Gs_Help = sScreenName & "Label_Audit1_Gamma_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Audit1_Gamma_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Audit1_Gamma_B.Click
        Gs_Help = sScreenName & "Label_Audit1_Gamma_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Encoder_A__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Encoder_A_.Click
        Gs_Help = sScreenName & "Label_Encoder_A__Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Encoder_B__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Encoder_B_.Click
        Gs_Help = sScreenName & "Label_Encoder_A__Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Gammar_Dif1_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Gammar_Dif1_A.Click
        Gs_Help = sScreenName & "Label_Gammar_Dif1_A_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Gammar_Dif1_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Gammar_Dif1_B.Click
        Gs_Help = sScreenName & "Label_Gammar_Dif1_A_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' Call only after the audit flags and both DGM result labels are final, because it reads them
    ''' once and sets the banner from that snapshot.
    ''' </summary>
    Public Sub Final_Report()
        ' Visibility and content are decided separately. If the audit did not reach the end, or
        ' either side is being redone, the banner is hidden, but its text and colors are still
        ' updated below.
        If b_Got_To_The_End = True And b_Re_Doing_A = False And b_Re_Doing_B = False Then
            TextBox_Final.Visible = True
        Else
            TextBox_Final.Visible = False
        End If
        ' A pass needs all three conditions: no fail flag, and both result labels reading exactly
        ' PASSED. A blank label or any other text on either one, for example FAILED on B only,
        ' gives the failed banner.
        If bFail_Flag = False And Label_DGM_Result_A.Text = "PASSED" And Label_DGM_Result_B.Text = "PASSED" Then
            TextBox_Final.ForeColor = Color.White
            TextBox_Final.BackColor = Color.DarkGreen

            TextBox_Final.Text = "**** Console Audit PASSED  ****  "
            ' Gs_RTC appears in the second box only on a pass. On failure that box is emptied and
            ' hidden.
            TextBox_Final2.Text = Gs_RTC
            TextBox_Final2.Visible = True
        Else
            ' Each branch sets both texts and both colors in full. A failed call leaves yellow on
            ' red, and a later passing call restores white on dark green.
            TextBox_Final.Text = ">>> Audit FAILED <<<"
            TextBox_Final2.Text = ""
            TextBox_Final.ForeColor = Color.Yellow
            TextBox_Final.BackColor = Color.Red

            TextBox_Final2.Visible = False
        End If
    End Sub
End Class
