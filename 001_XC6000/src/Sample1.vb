Public Class Sample1

    ''' <summary>
    ''' Each help handler appends its own name to this prefix, so the help key for the Help button
    ''' is "Info1_Company\Help_Click".
    ''' </summary>
    Dim sScreenName As String = "Info1_Company\"      ' Name of screen (used for online help)

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Saves the entries and moves on to Sample2. While B_Delay(0) is True the click is ignored and
    ''' nothing is saved.
    ''' </summary>
    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        'If we are in the middle of a test, return
        If B_Delay(0) = True Then Exit Sub

        'Save the data
        Call SaveInfo()

        ' This screen is hidden, not disposed, before the next one shows: under Mono disposing a
        ' modal form ends the next dialog at once. ShowDialog then blocks inside this handler
        ' until Sample2 closes, and this screen is disposed after it.
        Dim ScreenObj As New Sample2                                 'New Screen
        ScreenObj.StartPosition = FormStartPosition.CenterScreen        ' center screen
        Me.Hide()                                                  'Hide current screen (disposed below)
        ScreenObj.ShowDialog()                                           'Display new screen
        Me.Dispose(True)
    End Sub
    ''' <summary>
    ''' Copies the twelve text boxes into Gs_Profile slots 11 through 22. The slot order here must
    ''' match Sample1_Load, or saved values will come back in the wrong boxes.
    ''' </summary>
    Public Sub SaveInfo()
        ' Slots 11-14 hold the client, 15-18 the testing company and 19-22 the staff names.
        Gs_Profile(11) = TextBox_Client_Name.Text
        Gs_Profile(12) = TextBox_Client_Address1.Text
        Gs_Profile(13) = TextBox_Client_Address2.Text
        Gs_Profile(14) = TextBox_Client_City_ST_Zip.Text
        Gs_Profile(15) = TextBox_TestCompany_Name.Text
        Gs_Profile(16) = TextBox_TestCompany_Address1.Text
        Gs_Profile(17) = TextBox_TestCompany_Address2.Text
        Gs_Profile(18) = TextBox_TestCompany_City_ST_Zip.Text
        Gs_Profile(19) = TextBox_Manager.Text
        Gs_Profile(20) = TextBox_Operator.Text
        Gs_Profile(21) = TextBox_Assistant1.Text
        Gs_Profile(22) = TextBox_Assistant2.Text
        'if there were tildas (~) entered by the user, replace them with backticks.
        Call No_Tilda_in_Gs_Profile()
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Client_Name.TextChanged


    End Sub

    ''' <summary>
    ''' Closes without calling SaveInfo, so edits made on this screen are not stored in Gs_Profile.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        'If we are in the middle of a test, return
        If B_Delay(0) = True Then Exit Sub

        Me.Dispose(True)
    End Sub

    Private Sub BtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim ScreenObj As New Sample5                                 'New Screen
        ScreenObj.StartPosition = FormStartPosition.CenterScreen        ' center screen
        Me.Hide()
        ScreenObj.ShowDialog()                                           'Display new screen
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("C:\Program Files\Click-N-Type\Click-N-Type.exe")
    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("C:\Program Files\Click-N-Type\Click-N-Type.exe")
    End Sub


    ''' <summary>
    ''' Fills the boxes from Gs_Profile only when a profile is available. Otherwise the boxes keep
    ''' their empty designer text.
    ''' </summary>
    Private Sub Sample1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'need to know which console type for proper screen title
        If Gi_Console_Type = 1 Then Me.Text = "XC6000: Profile" Else Me.Text = "XC-30B: Profile"

        ' The slot numbers below must mirror SaveInfo.
        If Gb_Profile_Available Then
            TextBox_Client_Name.Text = Gs_Profile(11)
            TextBox_Client_Address1.Text = Gs_Profile(12)
            TextBox_Client_Address2.Text = Gs_Profile(13)
            TextBox_Client_City_ST_Zip.Text = Gs_Profile(14)
            TextBox_TestCompany_Name.Text = Gs_Profile(15)
            TextBox_TestCompany_Address1.Text = Gs_Profile(16)
            TextBox_TestCompany_Address2.Text = Gs_Profile(17)
            TextBox_TestCompany_City_ST_Zip.Text = Gs_Profile(18)
            TextBox_Manager.Text = Gs_Profile(19)
            TextBox_Operator.Text = Gs_Profile(20)
            TextBox_Assistant1.Text = Gs_Profile(21)
            TextBox_Assistant2.Text = Gs_Profile(22)
            Label_Profile.Text = Gs_Profile_Name
            Label_Profile.Visible = True
            Label_Profile_Name.Visible = True
            Button_PreLeak.Enabled = True                       'also, ensure software leak test choice valid
        Else
            ' With no profile, the main menu button stays disabled and the "<None>" profile label
            ' is never shown.
            Button_PreLeak.Enabled = False
            Label_Profile.Visible = False
            Label_Profile_Name.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Main Menu saves the fields first and then closes this screen. It can only be clicked when a
    ''' profile was available at load time.
    ''' </summary>
    Private Sub Button_PreLeak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PreLeak.Click
        'If we are in the middle of a test, return
        If B_Delay(0) = True Then Exit Sub

        ' SaveInfo reads the text boxes, so it must run before Dispose.
        Call SaveInfo()
        Me.Dispose(True)

    End Sub

    ''' <summary>
    ''' Saves the fields, then replaces this screen with Sample5. Here the start position is set
    ''' after Dispose, which is fine because ScreenObj is a separate form.
    ''' </summary>
    Private Sub Button_Goto_Setup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Goto_Setup.Click
        'If we are in the middle of a test, return
        If B_Delay(0) = True Then Exit Sub

        Call SaveInfo()

        Dim ScreenObj As New Sample5                                 'New Screen
        Me.Hide()                                               'Hide current screen (disposed below)
        ScreenObj.StartPosition = FormStartPosition.CenterScreen        ' center screen
        ScreenObj.ShowDialog()                                           'Display new screen
        Me.Dispose(True)

    End Sub

    ''' <summary>
    ''' Saves the fields, then replaces this screen with Sample4.
    ''' </summary>
    Private Sub Button_Goto_Alarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Goto_Alarm.Click
        'If we are in the middle of a test, return
        If B_Delay(0) = True Then Exit Sub

        Call SaveInfo()


        Dim ScreenObj As New Sample4                                 'New Screen
        ScreenObj.StartPosition = FormStartPosition.CenterScreen        ' center screen
        Me.Hide()                                               'Hide current screen (disposed below)
        ScreenObj.ShowDialog()                                           'Display new screen
        Me.Dispose(True)

    End Sub
    ''' <summary>
    ''' Only records the help key and raises Gb_Screen_Help. Nothing is displayed from this handler.
    ''' </summary>
    Private Sub Button_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Help.Click
        Gs_Help = sScreenName & "Help_Click"
        Gb_Screen_Help = True

    End Sub

    ''' <summary>
    ''' Clicking a caption label sets a help key built the same way, using the handler's name.
    ''' </summary>
    Private Sub Label_General_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_General.Click
        Gs_Help = sScreenName & "Label_General_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Client_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Client.Click
        Gs_Help = sScreenName & "Label_Client_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Testing_Company_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Testing_Company.Click
        Gs_Help = sScreenName & "Label_Testing_Company_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub ClientName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientName.Click
        Gs_Help = sScreenName & "ClientName_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub ClientAdd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientAdd1.Click
        Gs_Help = sScreenName & "ClientAdd1_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub ClientAdd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientAdd2.Click
        Gs_Help = sScreenName & "ClientAdd2_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub ClientCSZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientCSZ.Click
        Gs_Help = sScreenName & "ClientCSZ_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Testing_Personnel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Testing_Personnel.Click
        Gs_Help = sScreenName & "Label_Testing_Personnel_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Manager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Manager.Click
        Gs_Help = sScreenName & "Label_Manager_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Operator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Operator.Click
        Gs_Help = sScreenName & "Label_Operator_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Assistant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Assistant.Click
        Gs_Help = sScreenName & "Label_Assistant_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Supervisor_QA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Supervisor_QA.Click
        Gs_Help = sScreenName & "Label_Supervisor_QA_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Profile_Name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Profile_Name.Click
        Gs_Help = sScreenName & "Label_Profile_Name_Click"
        Gb_Screen_Help = True

    End Sub
End Class
