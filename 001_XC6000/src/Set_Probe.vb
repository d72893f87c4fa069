' Drives a status form that shows the current trap, probe and chiller temperatures and the delta P
' reading, and decides when the operator may accept. Timer1_Tick re-reads shared global readings
' on every tick and derives each element's "Ready"/"Waiting" label from its profile setpoint or
' its bypass box. The Accept button's enabled state follows only those labels. The load handler
' sets the unit captions, the delta P scale and single-heater hiding before the first tick uses
' them. While help mode is on, buttons and bypass boxes only post a help key to Gs_Help and raise
' Gb_Screen_Help instead of acting.
Option Strict On
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Partial Public Class Set_Probe

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Prefix joined to a control or topic name to form every help key posted from this form.
    ''' </summary>
    Dim sScreenName As String = "Set_Probe\"
    ''' <summary>
    ''' While True, Accept, Cancel and the bypass boxes post help keys and leave all state
    ''' unchanged.
    ''' </summary>
    Private bHelp_Flag As Boolean = False

    ''' <summary>
    ''' Refreshes the whole display from global readings each tick; the status label texts written
    ''' here are compared again further down, so the display steps must run before the status and
    ''' Accept logic.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim sDelta_P As String
        ' A shutdown request is honoured on every tick by ending the process at once.
        If Gb_End Then End
        If Gb_English_Unit Then
            '''''''''''''''''''''''''''''''''''
            '   English Unit
            If Gd_U_TP_Trap = 0 Then
                Label_Trap_Temp.Text = "Err !"
                Label_Trap_Temp.ForeColor = Color.Red
            Else
                Label_Trap_Temp.ForeColor = Color.Blue
                ' Readings above 100 are rounded to a whole number by Int(x + 0.5), so 212.6 shows
                ' "213 F"; 100 or below go through Format4One.
                If Gd_U_TP_Trap > 100 Then
                    Label_Trap_Temp.Text = CStr(VB.Int(Gd_U_TP_Trap + 0.5#)) + " F"
                Else
                    Label_Trap_Temp.Text = Format4One(Gd_U_TP_Trap) + " F"
                End If
            End If
            If Gd_U_TP_Probe = 0 Then
                Label_Probe_Temp.Text = "Err !"
                Label_Probe_Temp.ForeColor = Color.Red
            Else
                Label_Probe_Temp.ForeColor = Color.Blue
                If Gd_U_TP_Probe > 100 Then
                    Label_Probe_Temp.Text = CStr(VB.Int(Gd_U_TP_Probe + 0.5#)) + " F"
                Else
                    Label_Probe_Temp.Text = Format4One(Gd_U_TP_Probe) + " F"
                End If
            End If
            If Gd_U_TP_Chiller = 0 Then
                Label_Chiller_Temp.Text = "Err !"
                Label_Chiller_Temp.ForeColor = Color.Red
            Else
                Label_Chiller_Temp.ForeColor = Color.Blue
                If Gd_U_TP_Chiller > 100 Then
                    Label_Chiller_Temp.Text = CStr(VB.Int(Gd_U_TP_Chiller + 0.5#)) + " F"
                Else
                    Label_Chiller_Temp.Text = Format4One(Gd_U_TP_Chiller) + " F"
                End If
            End If
            ' Zero is not greater than 0, so it takes the negative branch and yields "-0.00"; the
            ' check below turns that into "0.00".
            If Gd_U_Delta_P > 0 Then
                sDelta_P = Format4Two(Gd_U_Delta_P / 100)
            Else
                sDelta_P = "-" + Format4Two(-Gd_U_Delta_P / 100)
            End If
            If sDelta_P = "-0.00" Then
                sDelta_P = "0.00"
            End If
            ' The label shows the raw value divided by 100 and the track bar uses it divided by
            ' 10, so 235 shows 235/100 and sets the bar to CInt(23.5) = 24.
            Label_DeltaP_10.Text = sDelta_P
            ' Negative readings are set to zero in the shared variable itself, so the track bar
            ' never receives a negative value.
            If Gd_U_Delta_P < 0 Then Gd_U_Delta_P = 0
            ' Values past the bar's range pin it at Maximum: with Maximum 50, a reading of 600
            ' gives 60 and the bar sits at 50.
            If TrackBar_Del_P.Maximum < Gd_U_Delta_P / 10 Then
                TrackBar_Del_P.Value = TrackBar_Del_P.Maximum
            Else
                TrackBar_Del_P.Value = CInt(Gd_U_Delta_P / 10)
            End If
        Else
            '''''''''''''''''''''''''''''''''''
            '   Metric Unit
            If Gd_U_TP_Trap = 0 Then
                Label_Trap_Temp.Text = "Err !"
                Label_Trap_Temp.ForeColor = Color.Red
            Else
                Label_Trap_Temp.ForeColor = Color.Blue
                ' The raw readings are passed through Conv_F2C before both the 100 threshold test
                ' and the display, so the threshold applies to the converted figure.
                If Conv_F2C(CSng(Gd_U_TP_Trap)) > 100 Then
                    Label_Trap_Temp.Text = CStr(VB.Int(Conv_F2C(CSng(Gd_U_TP_Trap)) + 0.5#)) + " C"
                Else
                    Label_Trap_Temp.Text = Format4One(Conv_F2C(CSng(Gd_U_TP_Trap))) + " C"
                End If
            End If
            If Gd_U_TP_Probe = 0 Then
                Label_Probe_Temp.Text = "Err !"
                Label_Probe_Temp.ForeColor = Color.Red
            Else
                Label_Probe_Temp.ForeColor = Color.Blue
                If Conv_F2C(CSng(Gd_U_TP_Probe)) > 100 Then
                    Label_Probe_Temp.Text = CStr(VB.Int(Conv_F2C(CSng(Gd_U_TP_Probe)) + 0.5#)) + " C"
                Else
                    Label_Probe_Temp.Text = Format4One(Conv_F2C(CSng(Gd_U_TP_Probe))) + " C"
                End If
            End If
            If Gd_U_TP_Chiller = 0 Then
                Label_Chiller_Temp.Text = "Err !"
                Label_Chiller_Temp.ForeColor = Color.Red
            Else
                Label_Chiller_Temp.ForeColor = Color.Blue
                If Conv_F2C(CSng(Gd_U_TP_Chiller)) > 100 Then
                    Label_Chiller_Temp.Text = CStr(VB.Int(Conv_F2C(CSng(Gd_U_TP_Chiller)) + 0.5#)) + " C"
                Else
                    Label_Chiller_Temp.Text = Format4One(Conv_F2C(CSng(Gd_U_TP_Chiller))) + " C"
                End If
            End If
            ' Conv_in2cm is applied before the same /100 and /10 scaling the English branch uses.
            Label_DeltaP_10.Text = Format4Two(Conv_in2cm(Gd_U_Delta_P) / 100)
            Dim iDelta_P As Integer = CInt(CSng(Conv_in2cm(Gd_U_Delta_P) / 10))
            ' The metric branch clamps only the local value and leaves Gd_U_Delta_P unchanged.
            If iDelta_P < 0 Then iDelta_P = 0
            If iDelta_P > TrackBar_Del_P.Maximum Then
                TrackBar_Del_P.Value = TrackBar_Del_P.Maximum
            Else
                TrackBar_Del_P.Value = iDelta_P
            End If
        End If
        ''''''''''''''''''''''''''''''''''''''''
        If Gd_U_TP_Trap > CDbl(Gs_Profile(PRO_HEATER_TEMPERATURE)) Or CheckBox_ByPass_Trap.Checked Then
            Label_Trap_Status.ForeColor = Color.DarkGreen
            Label_Trap_Status.BackColor = Color.Bisque
            Label_Trap_Status.Text = "Ready"
        Else
            Label_Trap_Status.BackColor = Color.Red
            Label_Trap_Status.ForeColor = Color.Bisque
            Label_Trap_Status.Text = "Waiting"
        End If
        If Gd_U_TP_Probe > CDbl(Gs_Profile(PRO_HEATER_TEMPERATURE)) Or CheckBox_ByPass_Probe.Checked Then
            Label_Probe_Status.ForeColor = Color.DarkGreen
            Label_Probe_Status.BackColor = Color.Bisque
            Label_Probe_Status.Text = "Ready"
        Else
            Label_Probe_Status.BackColor = Color.Red
            Label_Probe_Status.ForeColor = Color.Bisque
            Label_Probe_Status.Text = "Waiting"
        End If
        If CheckBox_ByPass_Chiller.Checked Then
            Label_Chiller_Status.ForeColor = Color.DarkGreen
            Label_Chiller_Status.BackColor = Color.Honeydew
            Label_Chiller_Status.Text = "Ready"
        End If
        ' The chiller is Ready when 0 < reading < setpoint + 2, e.g. setpoint 40 accepts 0.1 to
        ' 41.9; a zero (error) reading never counts as Ready.
        If (Gd_U_TP_Chiller < CDbl(Gs_Profile(81)) + 2 And Gd_U_TP_Chiller > 0) Or CheckBox_ByPass_Chiller.Checked Then
            Label_Chiller_Status.ForeColor = Color.DarkGreen
            Label_Chiller_Status.BackColor = Color.Honeydew
            Label_Chiller_Status.Text = "Ready"
        Else
            Label_Chiller_Status.BackColor = Color.Red
            Label_Chiller_Status.ForeColor = Color.Honeydew
            Label_Chiller_Status.Text = "Waiting"
        End If
        ' The delta P display needs all three elements Ready and Gi_Console_Type equal to 1; the
        ' else branch only recolours Label_Status, so once shown these controls stay visible.
        If Label_Trap_Status.Text = "Ready" And Label_Probe_Status.Text = "Ready" _
        And Label_Chiller_Status.Text = "Ready" And Gi_Console_Type = 1 Then
            Label_Delta_P.Visible = True
            Panel_Pito.Visible = True
            Label_DeltaP_10.Visible = True
            Label_Message.Text = ""
            Label_Message.BackColor = Color.LightYellow
            Label_Msg2.Text = ""
            Label_Message.ForeColor = Color.DarkGreen
            Label_Status.ForeColor = Color.DarkGreen
        Else
            Label_Status.ForeColor = Color.Red
        End If
        ''''''''''''''''''''''''''''''''''''''
        If Label_Trap_Status.Text = "Ready" Then CheckBox_ByPass_Trap.Visible = False Else CheckBox_ByPass_Trap.Visible = True
        If Label_Probe_Status.Text = "Ready" Then CheckBox_ByPass_Probe.Visible = False Else CheckBox_ByPass_Probe.Visible = True
        If Label_Chiller_Status.Text = "Ready" Then CheckBox_ByPass_Chiller.Visible = False Else CheckBox_ByPass_Chiller.Visible = True
        ' Each status already includes its bypass box, so in effect Accept is enabled exactly when
        ' all three labels read "Ready".
        If (Label_Trap_Status.Text = "Ready" Or CheckBox_ByPass_Trap.Checked) _
            And (Label_Probe_Status.Text = "Ready" Or CheckBox_ByPass_Probe.Checked) _
            And (Label_Chiller_Status.Text = "Ready" Or CheckBox_ByPass_Chiller.Checked) _
        Then
            Button_Accept.Enabled = True
        Else
            Button_Accept.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Sets captions and the delta P scale for the selected unit; the Maximum values set in the
    ''' first block are replaced by the second block's 50 or 100.
    ''' </summary>
    Private Sub Set_Probe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Label_Msg2.Text = ""
        If Gb_English_Unit Then   ' English
            '''''''''''''''''''''''''''''''''''
            Label_Trap_Set.Text = Gs_Profile(PRO_HEATER_TEMPERATURE) + " F"
            Label_Probe_Set.Text = Gs_Profile(PRO_HEATER_TEMPERATURE) + " F"
            Label_Chiller_Set.Text = Gs_Profile(81) + " F"
            Label_Delta_P.Text = "Delta P (inH2O)"
            TrackBar_Del_P.Maximum = 5
        Else
            ' Metric setpoints are converted with Conv_F2C and rounded to whole degrees by Int(x +
            ' 0.5).
            Label_Trap_Set.Text = CStr(VB.Int(Conv_F2C(CSng(Gs_Profile(PRO_HEATER_TEMPERATURE))) + 0.5#)) + " C"
            Label_Probe_Set.Text = CStr(VB.Int(Conv_F2C(CSng(Gs_Profile(PRO_HEATER_TEMPERATURE))) + 0.5#)) + " C"
            Label_Chiller_Set.Text = CStr(VB.Int(Conv_F2C(CSng(Gs_Profile(81))) + 0.5#)) + " C"
            Label_Delta_P.Text = "Delta P (cmH2O)"
            TrackBar_Del_P.Maximum = 13
        End If
        If Gb_English_Unit Then  ' English
            '''''''''''''''''''''''''''''''''''
            Label_Scale.Text = "0   1   2   3   4   5"
            ' With Maximum 50 over a 0 to 5 scale, each bar step is one tenth of a unit, matching
            ' the /10 scaling in Timer1_Tick.
            TrackBar_Del_P.Maximum = 50
            TrackBar_Del_P.TickFrequency = 5
        Else
            Label_Scale.Text = "0   2   4   6   8  10"
            TrackBar_Del_P.Maximum = 100
            TrackBar_Del_P.TickFrequency = 10
        End If
        ' With a single heater the probe is bypassed in advance and its row is hidden, so its
        ' status is always Ready and never holds back Accept.
        If Gs_Single_Heater = "1" Then
            CheckBox_ByPass_Probe.Checked = True
            CheckBox_ByPass_Probe.Visible = False
            Label_Probe.Visible = False
            Label_Probe_Temp.Visible = False
            Label_Probe_Set.Visible = False
            Label_Probe_Status.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' In help mode only the help key is posted; otherwise the pass flag is set before the form is
    ''' disposed, so code that resumes after this form sees Gb_Probe_Passed already True.
    ''' </summary>
    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName + "Button_Accept" : Gb_Screen_Help = True
            Return
        End If
        ' When B_Delay(0) returns True the click is ignored and nothing changes.
        If B_Delay(0) Then Exit Sub
        Gb_Probe_Passed = True
        ' Gb_End is checked both before and after DoEvents, because queued handlers run inside
        ' DoEvents can set it.
        If Gb_End Then End
        Application.DoEvents()
        If Gb_End Then End
        ' The form is disposed first, then Form1 is flagged active and given focus.
        Dispose(True)
        Gb_Form1_Active = True
        My.Forms.Form1.Focus()
    End Sub

    ''' <summary>
    ''' Unlike Accept, Cancel closes the form without touching Gb_Probe_Passed or Form1.
    ''' </summary>
    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        If bHelp_Flag Then
            Gs_Help = sScreenName + "Button_Cancel" : Gb_Screen_Help = True
            Return
        End If
        If B_Delay(0) Then Exit Sub
        Dispose(True)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Toggles help mode and updates the button colour and caption; entering help mode also posts
    ''' the help key for this button itself.
    ''' </summary>
    Private Sub Button_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Help_Me.Click
        If bHelp_Flag Then
            bHelp_Flag = False : Button_Help_Me.BackColor = Color.Honeydew : Button_Help_Me.Text = "Help"
        Else
            bHelp_Flag = True : Button_Help_Me.BackColor = Color.Orange : Button_Help_Me.Text = "Exit Help"
            Gs_Help = sScreenName + "Button_Help_Me_Click" : Gb_Screen_Help = True
        End If
    End Sub
    ''' <summary>
    ''' Label clicks post their help topic whether or not help mode is on.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        Gs_Help = sScreenName + "Current_Temp" : Gb_Screen_Help = True
    End Sub
    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click
        Gs_Help = sScreenName + "Set_Temp" : Gb_Screen_Help = True
    End Sub
    Private Sub Label_Status_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Status.Click
        Gs_Help = sScreenName + "Status" : Gb_Screen_Help = True
    End Sub
    Private Sub Label_Delta_P_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Delta_P.Click
        Gs_Help = sScreenName + "Delta_P_Indicator" : Gb_Screen_Help = True
    End Sub
    Private Sub CheckBox_ByPass_Trap_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_ByPass_Trap.CheckedChanged
        ' CheckedChanged fires after the box has already toggled, so in help mode the toggle is
        ' undone here.
        If bHelp_Flag Then
            Gs_Help = sScreenName + "CheckBox_Bypass" : Gb_Screen_Help = True
            ' The handler is detached while the box is reverted, so the reverting assignment does
            ' not raise this event again and flip the box back.
            RemoveHandler CheckBox_ByPass_Trap.CheckedChanged, AddressOf CheckBox_ByPass_Trap_CheckedChanged
            CheckBox_ByPass_Trap.Checked = Not CheckBox_ByPass_Trap.Checked
            AddHandler CheckBox_ByPass_Trap.CheckedChanged, AddressOf CheckBox_ByPass_Trap_CheckedChanged
            Return
        End If
    End Sub
    Private Sub CheckBox_ByPass_Probe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_ByPass_Probe.CheckedChanged
        If bHelp_Flag Then
            Gs_Help = sScreenName + "CheckBox_Bypass" : Gb_Screen_Help = True
            ' Same revert as the trap box: detach, undo the toggle, reattach, so the box keeps its
            ' state in help mode.
            RemoveHandler CheckBox_ByPass_Probe.CheckedChanged, AddressOf CheckBox_ByPass_Probe_CheckedChanged
            CheckBox_ByPass_Probe.Checked = Not CheckBox_ByPass_Probe.Checked
            AddHandler CheckBox_ByPass_Probe.CheckedChanged, AddressOf CheckBox_ByPass_Probe_CheckedChanged
            Return
        End If
    End Sub
    Private Sub CheckBox_ByPass_Chiller_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_ByPass_Chiller.CheckedChanged
        If bHelp_Flag Then
            Gs_Help = sScreenName + "CheckBox_Bypass" : Gb_Screen_Help = True
            ' Same detach-revert-reattach sequence for the chiller bypass box.
            RemoveHandler CheckBox_ByPass_Chiller.CheckedChanged, AddressOf CheckBox_ByPass_Chiller_CheckedChanged
            CheckBox_ByPass_Chiller.Checked = Not CheckBox_ByPass_Chiller.Checked
            AddHandler CheckBox_ByPass_Chiller.CheckedChanged, AddressOf CheckBox_ByPass_Chiller_CheckedChanged
            Return
        End If
    End Sub
End Class
