' Shows and edits the test-equipment part of the shared Gs_Profile array, as one screen in a chain
' of modal forms. On load it fills labels, text boxes and a checkbox from slots 34–41 and 91 when
' a profile is available. Next, Previous and Main Menu each validate the pitot coefficient, write
' the controls back through SaveInfo, and then leave. Next and Previous hide this form, show the
' neighbouring screen modally, and dispose this one once that screen closes. Label and help clicks
' only store a help key and raise a global flag for other code to act on.
Partial Class Sample3
    ''' <summary>
    ''' Prefix for help keys; the trailing backslash separates it from the handler name, giving for
    ''' example "Info3_Test_Equipment\Button_Help_Click".
    ''' </summary>
    Dim sScreenName As String = "Info3_Test_Equipment\"

    Public Sub New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click

        ' When B_Delay(0) returns True the click is dropped before any validation or saving; every
        ' button handler in this form starts with the same check.
        If B_Delay(0) Then Exit Sub

        ' Validation comes before SaveInfo, so a rejected pitot coefficient never reaches
        ' Gs_Profile and the user stays on this screen.
        If Not Validate_Test_Equipment_Screen() Then
            Exit Sub
        End If

        SaveInfo()
        ' Set before the neighbouring screen is created and shown, so it is already True when that
        ' screen loads.
        Gb_Keep_Trap_ID = True
        Dim NewForm As New XC6000.Sample4
        NewForm.StartPosition = FormStartPosition.CenterScreen
        ' SaveInfo must run before Dispose, because it reads the text of this form's controls. The
        ' next screen is shown modally once this one is hidden, and this one is torn down when it
        ' closes (disposed first, a modal form ends the next dialog at once under Mono).
        Me.Hide()
        NewForm.ShowDialog()
        ' Reached only after ShowDialog returns, that is when the next screen closes, so this
        ' hidden form stays alive for the whole chain that follows it.
        Me.Dispose(True)

    End Sub
    ''' <summary>
    ''' Writes the controls into the same fixed slots that Sample3_Load reads, so the
    ''' index-to-control mapping must stay identical in both. The first three come from labels,
    ''' which the user can't type into, so they carry back whatever load displayed.
    ''' </summary>
    Public Sub SaveInfo()

        Gs_Profile(34) = Label_Console_ID.Text
        Gs_Profile(35) = Label_Console_Model.Text
        Gs_Profile(36) = Label_Calibration_Factor.Text
        Gs_Profile(37) = TextBox_Pitot_ID.Text
        Gs_Profile(38) = TextBox_Pitot_Coefficent.Text
        Gs_Profile(39) = TextBox_Probe_ID.Text
        Gs_Profile(40) = TextBox_Cartridge_A_ID.Text
        Gs_Profile(41) = TextBox_Cartridge_B_ID.Text

        ' Only console type 1 keeps the backup option; for any other type the box is cleared
        ' first, so slot 91 is saved as "0".
        If Gi_Console_Type <> 1 Then CheckBox_Use_DGM_backup.Checked = False
        If CheckBox_Use_DGM_backup.Checked = True Then Gs_Profile(91) = "1" Else Gs_Profile(91) = "0"

        ' Runs after every slot is written, so it also covers the values this screen just stored.
        No_Tilda_in_Gs_Profile()
    End Sub

    Private Sub BtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrev.Click

        If B_Delay(0) Then Exit Sub

        If Not Validate_Test_Equipment_Screen() Then
            Exit Sub
        End If

        SaveInfo()
        Gb_Keep_Trap_ID = True
        Dim NewForm As New XC6000.Sample2
        NewForm.StartPosition = FormStartPosition.CenterScreen
        Me.Hide()
        NewForm.ShowDialog()
        Me.Dispose(True)
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If B_Delay(0) Then Exit Sub
        ' Leaves without validating or calling SaveInfo, so edits made here are dropped and
        ' Gs_Profile keeps its earlier values.
        Me.Dispose(True)
    End Sub



    Private Sub ClickNType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim fileName As String = "C:\Program Files\Click-N-Type\Click-N-Type.exe"
        ' Starts the program at a fixed path and returns without waiting for it to exit.
        Process.Start(fileName)

    End Sub

    Private Sub Sample3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Fill in the console type:
        If Gi_Console_Type = 1 Then
            ' Console type 1 gets this title; any other value is treated as the other console.
            Me.Text = "XC6000: Test Equipment"
        Else
            Me.Text = "XC-30B: Test Equipment"
        End If

        ' The default is stored before display, even when no profile is available, so slot 38 is
        ' never blank afterwards. A blank or all-space value becomes ".84", which later passes
        ' validation.
        If Trim(Gs_Profile(38)) = "" Then Gs_Profile(38) = ".84"

        '----------  Display Profile ---------------------
        If Gb_Profile_Available Then
            Label_Console_ID.Text = Gs_Profile(34)
            Label_Console_Model.Text = Gs_Profile(35)
            Label_Calibration_Factor.Text = Gs_Profile(36)
            TextBox_Pitot_ID.Text = Gs_Profile(37)
            TextBox_Pitot_Coefficent.Text = Gs_Profile(38)
            TextBox_Probe_ID.Text = Gs_Profile(39)
            TextBox_Cartridge_A_ID.Text = Gs_Profile(40)
            TextBox_Cartridge_B_ID.Text = Gs_Profile(41)

            Label_Profile.Text = Gs_Profile_Name


            Label_Profile.Visible = True
            Label_Profile_Name.Visible = True

            ' Only the exact string "1" checks the box; empty or any other value leaves it clear.
            If Gs_Profile(91) = "1" Then
                CheckBox_Use_DGM_backup.Checked = True
            Else
                CheckBox_Use_DGM_backup.Checked = False
            End If
        Else
            ' With no profile, the controls keep their designer values and the profile name is
            ' hidden.
            Label_Profile.Visible = False
            Label_Profile_Name.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Only the pitot coefficient is checked. The trimmed text is written back to the box, so
    ''' SaveInfo stores it trimmed. Blank is accepted; otherwise the value must be numeric and lie
    ''' in (0, 0.999]. For example, "0.84" passes, while "0.9995" and "1" fail the first test, and
    ''' "0" and "-0.5" each get their own message.
    ''' </summary>
    Function Validate_Test_Equipment_Screen() As Boolean

        ' ----------------------Warning check for Pitot Coefficent-----------------------------------------------

        'Pitot Coefficent 

        TextBox_Pitot_Coefficent.Text = Trim(TextBox_Pitot_Coefficent.Text)
        If Len(TextBox_Pitot_Coefficent.Text) > 0 Then
            If Not IsNumeric(TextBox_Pitot_Coefficent.Text) Then
                ErrorScreen("Pitot Coefficent: must be a numeric value.")
                Return False
            End If
            Dim PitotCoefficent As Double = CDbl(TextBox_Pitot_Coefficent.Text)
            If PitotCoefficent > 0.999 Then
                ErrorScreen("Pitot Coefficent: must be less than 1")
                Return False
            ElseIf PitotCoefficent = 0 Then
                ErrorScreen("Pitot Coefficent: cannot be zero (<blank> is ok).")
                Return False
            ElseIf PitotCoefficent < 0 Then
                ErrorScreen("Pitot Coefficent: must be greater than 0.")
                Return False
            End If
        End If

        Return True

    End Function

    Private Sub Button_MainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MainMenu.Click
        If B_Delay(0) Then Exit Sub
        If Not Validate_Test_Equipment_Screen() Then Exit Sub
        SaveInfo()
        ' Saves like Next but shows no other screen; disposing returns control to whatever showed
        ' this form.
        Me.Dispose(True)
    End Sub


    Private Sub Label_Test_Equipment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Test_Equipment.Click

        ' Help handlers only set the key and flag; reading Gs_Help and showing help happens
        ' outside this form.
        Gs_Help = sScreenName & "Label_Test_Equipment_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Console_ID__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Console_ID_.Click
        Gs_Help = sScreenName & "Label_Console_ID__Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Console_Model__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Console_Model_.Click
        Gs_Help = sScreenName & "Label_Console_Model__Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Calibration_Factor__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Calibration_Factor_.Click
        Gs_Help = sScreenName & "Label_Calibration_Factor__Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Pitot_ID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pitot_ID.Click

        Gs_Help = sScreenName & "Label_Pitot_ID_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Pitot_Coefficent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pitot_Coefficent.Click
        Gs_Help = sScreenName & "Label_Pitot_Coefficent_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Probe_ID__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Probe_ID_.Click

        Gs_Help = sScreenName & "Label_Probe_ID__Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Cartridge_A__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Cartridge_A_.Click
        Gs_Help = sScreenName & "Label_Cartridge_A__Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Cartridge_B__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Cartridge_B_.Click

        Gs_Help = sScreenName & "Label_Cartridge_B__Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Button_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Help.Click

        Gs_Help = sScreenName & "Button_Help_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Profile_Name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Profile_Name.Click
        Gs_Help = sScreenName & "Label_Profile_Name_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Front_Pannel_Backup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Front_Pannel_Backup.Click

        Gs_Help = sScreenName & "Label_Front_Pannel_Backup_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Front_Pannel_Backup_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Front_Pannel_Backup_2.Click
        ' Uses the same help key as Label_Front_Pannel_Backup, so both labels lead to one help
        ' entry.
        Gs_Help = sScreenName & "Label_Front_Pannel_Backup_Click"
        Gb_Screen_Help = True
    End Sub
End Class
