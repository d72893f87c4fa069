' Each label click here stores a help key in _Public.Gs_Help, built as sScreenName plus a fixed
' suffix, and then sets _Public.Gb_Screen_Help to True. Every handler writes the key before
' raising the flag.
Partial Public Class Cal_Gas_Flow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label_WTM_Gamma and Label_WTM_Gamma_ both store the key ending in "_AnB", so either label
    ''' yields identical help; this key does not match the handler's own name.
    ''' </summary>
    Private Sub Label_WTM_Gamma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_WTM_Gamma.Click
        ' With sScreenName "X", the key becomes "XLabel_WTM_Gamma_Click_AnB".
        _Public.Gs_Help = sScreenName & "Label_WTM_Gamma_Click_AnB"
        ' The flag comes after the key, so the key is already in place once the flag reads True.
        _Public.Gb_Screen_Help = True
    End Sub
    ''' <summary>
    ''' Shares its key with the handler above; editing only one makes the two labels diverge.
    ''' </summary>
    Private Sub Label_WTM_Gamma__Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_WTM_Gamma_.Click
        _Public.Gs_Help = sScreenName & "Label_WTM_Gamma_Click_AnB"
        _Public.Gb_Screen_Help = True
    End Sub
    ''' <summary>
    ''' From here on, each suffix equals its handler's name.
    ''' </summary>
    Private Sub Label_Title_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Title.Click
        _Public.Gs_Help = sScreenName & "Label_Title_Click"
        _Public.Gb_Screen_Help = True
    End Sub
    Private Sub Label_Date_Time_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Date_Time.Click
        _Public.Gs_Help = sScreenName & "Label_Date_Time_Click"
        _Public.Gb_Screen_Help = True
    End Sub
    Private Sub Label_Baro_Text_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Baro_Text.Click
        _Public.Gs_Help = sScreenName & "Label_Baro_Text_Click"
        _Public.Gb_Screen_Help = True
    End Sub
    Private Sub Label_Calibrated_By_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Calibrated_By.Click
        _Public.Gs_Help = sScreenName & "Label_Calibrated_By_Click"
        _Public.Gb_Screen_Help = True
    End Sub
    Private Sub Label_Cal_Date_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Cal_Date.Click
        _Public.Gs_Help = sScreenName & "Label_Cal_Date_Click"
        _Public.Gb_Screen_Help = True
    End Sub
    Private Sub Label_Index_Gamma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Index_Gamma.Click
        _Public.Gs_Help = sScreenName & "Label_Index_Gamma_Click"
        _Public.Gb_Screen_Help = True
    End Sub
    Private Sub Label_Encoder_Gamma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Encoder_Gamma.Click
        _Public.Gs_Help = sScreenName & "Label_Encoder_Gamma_Click"
        _Public.Gb_Screen_Help = True
    End Sub
End Class
