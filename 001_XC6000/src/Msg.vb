''' <summary>
''' A status dialog that other code drives through shared globals, which two timers poll. Timer1
''' copies the message texts into the labels and shows the OK button when the OK flag is set or the
''' second message contains "OK". While the button is hidden during binary transfer, Timer1 draws
''' progress dots instead. Timer2 closes the form once the main message is empty. Both close paths
''' set Gb_Msg_Closed so the caller can tell the dialog is gone.
''' </summary>
Public Class Msg
    Dim sOld_Msg2 As String

    Const iL_BLOCK_SIZE As Integer = 59111
    Const iNUM_DOTS As Integer = 30 'Num of Progress Dots
    Dim iNum_Dot_ As Integer
    Dim iTemp As Integer
    Dim sOls_Gs_Msg As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Msg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Gb_Msg_Closed = False
        Label1.Text = Gs_Msg
        Label2.Text = Gs_Msg2
        iNum_Dot_ = 1970
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Static sOls_Gs_Msg_Progress As String
        ' Setting Gb_End ends the whole application from here, not just this form.
        If Gb_End = True Then
            End
        End If
        If Button_OK.Visible = False Then
            Me.Focus()
            Me.Visible = True
        End If
        If sOls_Gs_Msg <> Gs_Msg Then
            sOls_Gs_Msg = Gs_Msg
            Label1.Text = Gs_Msg
        End If

        If Gb_Msg_OK_Flag = True Then
            Button_OK.Visible = True
            Label_Progress.Text = ""
        Else
            Button_OK.Visible = False
        End If

        ' InStr returns a position above zero when "OK" appears anywhere in the text, so the
        ' button shows even when the flag is false.
        If InStr(Gs_Msg2, "OK") Then Button_OK.Visible = True '2/14/02

        ' Keeping the last text means the form repaints only when the message changes.
        If sOld_Msg2 <> Gs_Msg2 Then
            Label2.Text = Gs_Msg2
            Me.Refresh()                           '2/7/06
            sOld_Msg2 = Gs_Msg2                    '6/1/06
        End If
        If Button_OK.Visible = False And Gb_Binary_Transfer_Mode = True Then
            If Gi_Lblock_Len = 0 Then
                iTemp = 0
            Else
                ' The quotient is rounded on assignment. A length of 2000 gives 29.56, so 30 dots,
                ' and a length of 1000 gives 59, which is capped at 30.
                iTemp = iL_BLOCK_SIZE / Gi_Lblock_Len
                If iTemp > iNUM_DOTS Then iTemp = iNUM_DOTS
            End If
            Gs_Message_Progress = ""
            Do While iTemp > 0
                Gs_Message_Progress = Gs_Message_Progress & "."
                iTemp = iTemp - 1
            Loop
            Label_Progress.Text = Gs_Message_Progress
            Me.Refresh()

        ElseIf Gs_Message_Progress <> "" Then
            If sOls_Gs_Msg_Progress <> Gs_Message_Progress Then
                sOls_Gs_Msg_Progress = Gs_Message_Progress
                Label_Progress.Text = Gs_Message_Progress
            End If
        End If
    End Sub

    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        ' Clearing the flag and the second message keeps the next Timer1 tick from showing the
        ' button again.
        Gb_Msg_OK_Flag = False
        Label2.Text = ""
        Gs_Msg2 = ""
        Gi_Button_Delay = 0
        Gb_Msg_Closed = True
        ' Close first ends a ShowDialog, so under Mono the caller gets its input back.
        Me.Close()
        Me.Dispose(True)
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If Gb_End = True Then
            End
        End If
        ' An empty main message is the close signal; otherwise only the delay is reset.
        If Gs_Msg = "" Then  '7/9/04                 Closes the form briefly after <br> msg.
            Gs_Message_Progress = ""
            Gb_Msg_Closed = True
            Me.Close()
            Me.Dispose(True)
            Me.Refresh() '2/7/06

        End If
        Gi_Button_Delay = 2
    End Sub
End Class
