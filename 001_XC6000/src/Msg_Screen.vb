Public Class Msg_Screen

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Msg_Screen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label_Msg.Text = Gs_Msg_Screen_Text
    End Sub

    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close.Click

        ' Closing resets Gi_Button_Delay to 0, as the OK button on Msg does.
        Gi_Button_Delay = 0
        ' Close first ends ShowDialog, so under Mono the caller gets its input back.
        Me.Close()
        Me.Dispose(True)
    End Sub
End Class
