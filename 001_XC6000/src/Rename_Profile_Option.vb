''' <summary>
''' Lets the user edit the profile name held in Gs_Profile_Name. On load, the name is shown without
''' a trailing .pro (matched in any case), and every edit is passed through Purify_String. Continue
''' stores the text with .pro appended, while Cancel leaves the name untouched, and both buttons
''' dispose the form.
''' </summary>
Public Class Rename_Profile_Option

    Private Sub Rename_Profile_Option_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sTemp As String
        sTemp = Gs_Profile_Name
        If UCase(Strings.Right(sTemp, 4)) = ".PRO" Then sTemp = Strings.Left(sTemp, Len(sTemp) - 4)
        TextBox1.Text = Purify_String(sTemp)
    End Sub

    Private Sub Button_Continue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Continue.Click
        Gs_Profile_Name = TextBox1.Text + ".pro"
        Me.Dispose()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        TextBox1.Text = Purify_String(TextBox1.Text)
    End Sub

    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        Me.Dispose()
    End Sub
End Class
