<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stat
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
        Me.Label_Counters = New System.Windows.Forms.Label()
        Me.Button_Close = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label_Counters
        '
        Me.Label_Counters.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Label_Counters.Location = New System.Drawing.Point(12, 9)
        Me.Label_Counters.Name = "Label_Counters"
        Me.Label_Counters.Size = New System.Drawing.Size(330, 380)
        '
        'Button_Close
        '
        Me.Button_Close.Location = New System.Drawing.Point(252, 395)
        Me.Button_Close.Name = "Button_Close"
        Me.Button_Close.Size = New System.Drawing.Size(90, 30)
        Me.Button_Close.Text = "Close"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Stat
        '
        Me.ClientSize = New System.Drawing.Size(354, 434)
        Me.Controls.Add(Me.Label_Counters)
        Me.Controls.Add(Me.Button_Close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Stat"
        Me.Text = "Link Statistics"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_Counters As System.Windows.Forms.Label
    Friend WithEvents Button_Close As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
