' Sends Leak_Test label clicks to help topics and counts down the two pump delays before sending a
' command. Each click handler stores a topic key (sScreenName plus a suffix) in _Public.Gs_Help
' before it raises _Public.Gb_Screen_Help, so a reader of the flag finds the topic already set.
' Timer2 counts i_Pump_Delay_A and i_Pump_Delay_B down, then calls Send_Cmd whenever b_OK_to_Send
' is set.
Option Strict Off
Option Explicit On
Partial Public Class Leak_Test
    Inherits System.Windows.Forms.Form
#Region "Variables"

#End Region
#Region "Method"


    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click
        _Public.Gs_Help = sScreenName & "Current_Flow"
        _Public.Gb_Screen_Help = True
    End Sub
    Private Sub Label_Set_Flow_Rate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Set_Flow_Rate.Click
        _Public.Gs_Help = sScreenName & "Init_Flow_Value"
        _Public.Gb_Screen_Help = True
    End Sub
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        _Public.Gs_Help = sScreenName & "Current_Flow"
        _Public.Gb_Screen_Help = True
    End Sub
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        _Public.Gs_Help = sScreenName & "Current_Flow"
        _Public.Gb_Screen_Help = True
    End Sub
    Private Sub Label_Vac_Unit_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Vac_Unit_A.Click
        _Public.Gs_Help = sScreenName & "Current_Flow"
        _Public.Gb_Screen_Help = True
    End Sub
    Private Sub Label_Vac_Unit_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Vac_Unit_B.Click
        _Public.Gs_Help = sScreenName & "Current_Flow"
        _Public.Gb_Screen_Help = True
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Seeded with 60, which Now.Second (0–59) never returns, so a positive delay drops on the
        ' first tick; e.g. 3 hits 0 after that tick and two later second changes.
        Static iSec_A As Integer = 60
        Static iSec_B As Integer = 60

        ' Steps once per change of the wall-clock second rather than once per tick, and stops at
        ' 0.
        If i_Pump_Delay_A > 0 Then
            If iSec_A <> Now.Second Then
                iSec_A = Now.Second
                i_Pump_Delay_A = i_Pump_Delay_A - 1
            End If
        End If

        If i_Pump_Delay_B > 0 Then
            If iSec_B <> Now.Second Then
                iSec_B = Now.Second
                i_Pump_Delay_B = i_Pump_Delay_B - 1
            End If
        End If

        If b_OK_to_Send Then
            Send_Cmd()
        End If

    End Sub
#End Region
End Class
