' Window shown while the link is lost: loading it sets _Public.Gb_Lost_Comm_Active, and its timer
' closes it once connection state is 1 and either _Public.Gs_RTC has changed since construction or
' 100 straight ticks pass in that state.
Option Strict On
Option Explicit On

Public Class Lost_Connection

    Const iDelay_Val As Integer = 100
    Dim iDelay As Integer = iDelay_Val
    Dim Gs_RTC_Old As String = _Public.Gs_RTC

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If _Public.Gb_End Then End

        If _Public.Gi_Connection_State = 1 Then
            ' The snapshot is taken only at construction, so any later clock change closes the
            ' window at once.
            If Gs_RTC_Old <> _Public.Gs_RTC Then
                iDelay = 0
            End If
            If iDelay = 0 Then
                _Public.Gb_Lost_Comm_Active = False
                Me.Dispose()
            Else
                iDelay = iDelay - 1
            End If
        Else
            iDelay = iDelay_Val
        End If


    End Sub

    Private Sub Lost_Connection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _Public.Gb_Lost_Comm_Active = True
        iDelay = iDelay_Val
    End Sub

    Private Sub Button_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_End.Click
        End
    End Sub

End Class
