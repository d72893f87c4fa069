''' <summary>
''' Link statistics: the Gi_Stat_* counters, refreshed by the timer.
''' </summary>
Public Class Stat

    ''' <summary>
    ''' Sets Gb_Stat_Screen_Active and fills the label right away, so the counters show before the
    ''' first timer tick.
    ''' </summary>
    Private Sub Stat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Gb_Stat_Screen_Active = True
        Show_Counters()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' When Gb_End is set, the tick ends the whole program with End, not just this form.
        If Gb_End Then End
        Show_Counters()
    End Sub

    ''' <summary>
    ''' Builds one multi-line text from the nineteen Gi_Stat_* counters, each after a caption padded
    ''' to 21 characters so the values start in the same column.
    ''' </summary>
    Sub Show_Counters()
        Label_Counters.Text = _
            "Blocks sent          " & Gi_Stat_Block_Sent & vbCrLf & _
            "Retries              " & Gi_Stat_Retries & vbCrLf & _
            "Ack blocks good      " & Gi_Stat_Ack_Block_Good & vbCrLf & _
            "Ack blocks CS err    " & Gi_Stat_Ack_Block_CS & vbCrLf & _
            "Ack blocks short     " & Gi_Stat_Ack_Block_Short & vbCrLf & _
            "ADC blocks good      " & Gi_Stat_ADC_Block_Good & vbCrLf & _
            "ADC blocks CS err    " & Gi_Stat_ADC_Block_CS & vbCrLf & _
            "ADC blocks short     " & Gi_Stat_ADC_Block_Short & vbCrLf & _
            "Huge blocks good     " & Gi_Stat_Huge_Block_Good & vbCrLf & _
            "Huge blocks CS err   " & Gi_Stat_Huge_Block_CS & vbCrLf & _
            "Huge blocks short    " & Gi_Stat_Huge_Block_Short & vbCrLf & _
            "Huge block retries   " & Gi_Stat_Huge_Block_Retries & vbCrLf & _
            "Large blocks good    " & Gi_Stat_Large_Block_Good & vbCrLf & _
            "Large blocks CS err  " & Gi_Stat_Large_Block_CS & vbCrLf & _
            "Large blocks short   " & Gi_Stat_Large_Block_Short & vbCrLf & _
            "Socket reconnects    " & Gi_Stat_Socket_Reconnect & vbCrLf & _
            "Loop counter         " & Gi_Stat_LoopCounter & vbCrLf & _
            "First instance fail  " & Gi_Stat_First_Instance_Fail & vbCrLf & _
            "Good blocks received " & Gi_Stat_Good_Blocks_Received
    End Sub

    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close.Click
        ' Close raises FormClosed, which clears Gb_Stat_Screen_Active.
        Close()
    End Sub

    ''' <summary>
    ''' The flag is cleared however the form closes, not only through Button_Close, so
    ''' Gb_Stat_Screen_Active is True only while the form is open.
    ''' </summary>
    Private Sub Stat_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Gb_Stat_Screen_Active = False
    End Sub
End Class
