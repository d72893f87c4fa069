' Sets up and closes the flow calibration form. Loading titles the window by console type, shows
' version and serial numbers, copies the debug and totalizer flags into controls, clears the gamma
' transfer flag and locks the start reading boxes. Exiting past the first operation step asks for
' confirmation and stops the flow before disposing the form; earlier steps dispose without asking.
Imports System.IO.Ports
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.Math
Partial Public Class Cal_Gas_Flow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load always resets this to "A".
    ''' </summary>
    Dim sWhich_DGM As String

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ' When B_Delay(0) returns True the click is ignored.
        If B_Delay(0) Then Exit Sub
        Dim Delay1 As Delay
        Delay1 = New Delay
        ' A sequence value of 1 or less skips both the prompt and the flow stop.
        If iOp_Sequence > 1 Then
            Dim msgstyle As Object
            msgstyle = MsgBox("Are you sure that you want to EXIT?", MsgBoxStyle.OkCancel)
            ' Cancel leaves the form open and the flow untouched.
            If msgstyle = MsgBoxResult.Ok Then
                ' The flow is stopped before the pause and the disposal.
                Stop_Flow_DGM()
                Delay1.T100ms(5)
                Delay1 = Nothing
                Me.Dispose()
            End If
        Else
            Delay1.T100ms(5)
            Delay1 = Nothing
            Me.Dispose()
        End If

    End Sub

    Private Sub Cal_Gas_Flow_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any console type other than 1 gets the XC-30B title.
        If Gi_Console_Type = 1 Then
            Text = "XC6000: Flow Calibration"
        Else
            Text = "XC-30B: Flow Calibration"
        End If
        Label_Version.Text = Gs_SoftwareVer & "-" & Gs_FirmwareVer
        TextBox_Gd_DGM_Index_Multiplier.Text = Gd_DGM_Index_Multiplier

        If Gb_Console_Debug_Mode Then
            Button_Auto1.Visible = True
        Else
            Button_Auto1.Visible = False
        End If
        If Gb_Totalizer_Present Then
            CheckBox_Totalizer.Checked = True
        Else
            CheckBox_Totalizer.Checked = False
        End If
        ' Cleared on every load, whatever an earlier use of the form left behind.
        Gb_Transfer_Gamma_Values = False
        Label_Status.Text = "Please fill in all the required fields (in yellow) and then press [START] button below."
        Label_Status.ForeColor = Msg1_Color
        sWhich_DGM = "A"
        Label_Console_SN.Text = Gs_Console_Serial_Number
        ' The start volume and temperature boxes and TextBox_TV are disabled and shaded at load;
        ' nothing here enables them again.
        TextBox_DGM_Vol_Start_1.Enabled = False
        TextBox_DGM_Vol_Start_1.BackColor = BG_Color_A
        TextBox_WTM_Vol_Start_1.Enabled = False
        TextBox_WTM_Vol_Start_1.BackColor = BG_Color_A

        TextBox_WTM_Temp_Start_1.Enabled = False
        TextBox_WTM_Temp_Start_1.BackColor = BG_Color_A

        TextBox_DGM_Vol_Start_1_.Enabled = False
        TextBox_DGM_Vol_Start_1_.BackColor = BG_Color_A

        TextBox_WTM_Vol_Start_1_.Enabled = False
        TextBox_WTM_Vol_Start_1_.BackColor = BG_Color_A

        TextBox_WTM_Temp_Start_1_.Enabled = False
        TextBox_WTM_Temp_Start_1_.BackColor = BG_Color_A

        TextBox_TV.Enabled = False
        TextBox_TV.BackColor = BG_Color_A

        Label_DGM_A_SN.Text = Gs_DGM_A_Serial_Number
        Label_DGM_B_SN.Text = Gs_DGM_B_Serial_Number
    End Sub

End Class
