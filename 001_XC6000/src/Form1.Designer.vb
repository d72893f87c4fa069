<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer_Main = New System.Windows.Forms.Timer(Me.components)
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button_Monitor = New System.Windows.Forms.Button()
        Me.Button_Test_Setup = New System.Windows.Forms.Button()
        Me.Button_Load_Profile = New System.Windows.Forms.Button()
        Me.Button_Save_Profile = New System.Windows.Forms.Button()
        Me.Button_Export_Data = New System.Windows.Forms.Button()
        Me.Button_Verify_Cartridges = New System.Windows.Forms.Button()
        Me.Button_Set_Probe = New System.Windows.Forms.Button()
        Me.Button_Pre_Leak_Test = New System.Windows.Forms.Button()
        Me.Button_Mass_Flow_Cal = New System.Windows.Forms.Button()
        Me.Button_Utilities = New System.Windows.Forms.Button()
        Me.Button_Stat = New System.Windows.Forms.Button()
        Me.Button_Help = New System.Windows.Forms.Button()
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.Label_Status = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer_Main
        '
        Me.Timer_Main.Interval = 100
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button_Monitor, Me.Button_Test_Setup, Me.Button_Load_Profile, Me.Button_Save_Profile, Me.Button_Export_Data, Me.Button_Verify_Cartridges, Me.Button_Set_Probe, Me.Button_Pre_Leak_Test, Me.Button_Mass_Flow_Cal, Me.Button_Utilities, Me.Button_Stat, Me.Button_Help, Me.Button_Exit})
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(492, 300)
        Me.Button_Monitor.Size = New System.Drawing.Size(156, 54)
        Me.Button_Monitor.Text = "Monitor"
        Me.Button_Test_Setup.Size = New System.Drawing.Size(156, 54)
        Me.Button_Test_Setup.Text = "Test Setup"
        Me.Button_Load_Profile.Size = New System.Drawing.Size(156, 54)
        Me.Button_Load_Profile.Text = "Load Profile"
        Me.Button_Save_Profile.Size = New System.Drawing.Size(156, 54)
        Me.Button_Save_Profile.Text = "Save Profile"
        Me.Button_Export_Data.Size = New System.Drawing.Size(156, 54)
        Me.Button_Export_Data.Text = "Export Data"
        Me.Button_Verify_Cartridges.Size = New System.Drawing.Size(156, 54)
        Me.Button_Verify_Cartridges.Text = "Verify Cartridges"
        Me.Button_Set_Probe.Size = New System.Drawing.Size(156, 54)
        Me.Button_Set_Probe.Text = "Set Probe"
        Me.Button_Pre_Leak_Test.Size = New System.Drawing.Size(156, 54)
        Me.Button_Pre_Leak_Test.Text = "Pre-Leak Test"
        Me.Button_Mass_Flow_Cal.Size = New System.Drawing.Size(156, 54)
        Me.Button_Mass_Flow_Cal.Text = "Mass-Flow Calibration"
        Me.Button_Utilities.Size = New System.Drawing.Size(156, 54)
        Me.Button_Utilities.Text = "Utilities"
        Me.Button_Stat.Size = New System.Drawing.Size(156, 54)
        Me.Button_Stat.Text = "Stat"
        Me.Button_Help.Size = New System.Drawing.Size(156, 54)
        Me.Button_Help.Text = "Help"
        Me.Button_Exit.Size = New System.Drawing.Size(156, 54)
        Me.Button_Exit.Text = "Exit"
        '
        'Label_Status
        '
        Me.Label_Status.Location = New System.Drawing.Point(12, 318)
        Me.Label_Status.Name = "Label_Status"
        Me.Label_Status.Size = New System.Drawing.Size(492, 22)
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(516, 348)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Label_Status)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "XC6000"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer_Main As System.Windows.Forms.Timer
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button_Monitor As System.Windows.Forms.Button
    Friend WithEvents Button_Test_Setup As System.Windows.Forms.Button
    Friend WithEvents Button_Load_Profile As System.Windows.Forms.Button
    Friend WithEvents Button_Save_Profile As System.Windows.Forms.Button
    Friend WithEvents Button_Export_Data As System.Windows.Forms.Button
    Friend WithEvents Button_Verify_Cartridges As System.Windows.Forms.Button
    Friend WithEvents Button_Set_Probe As System.Windows.Forms.Button
    Friend WithEvents Button_Pre_Leak_Test As System.Windows.Forms.Button
    Friend WithEvents Button_Mass_Flow_Cal As System.Windows.Forms.Button
    Friend WithEvents Button_Utilities As System.Windows.Forms.Button
    Friend WithEvents Button_Stat As System.Windows.Forms.Button
    Friend WithEvents Button_Help As System.Windows.Forms.Button
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    Friend WithEvents Label_Status As System.Windows.Forms.Label
End Class
