Imports System.Threading.Thread

''' <summary>
''' On load, sets the shared Gb_NoReplied_CPU flag and shows Gs_Error_LastSender in the detail
''' label, or clears the label when that text is blank; the Close button disposes the form.
''' </summary>
Public Class Error_Screen

    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close.Click
        Dispose(True)

    End Sub

    Private Sub Error_Screen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        _Public.Gb_NoReplied_CPU = True
        If Len(Trim(_Public.Gs_Error_LastSender)) > 0 Then
            Label_Detail.Text = _Public.Gs_Error_LastSender
        Else
            Label_Detail.Text = ""
        End If


    End Sub
End Class
