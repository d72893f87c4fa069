Partial Class Msg_Screen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label_Msg As System.Windows.Forms.Label
    Friend WithEvents Button_Close As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Msg_Screen))
        Me.Label_Msg = New System.Windows.Forms.Label
        Me.Button_Close = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label_Msg
        '
        Me.Label_Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Msg.Location = New System.Drawing.Point(32, 16)
        Me.Label_Msg.Name = "Label_Msg"
        Me.Label_Msg.Size = New System.Drawing.Size(416, 118)
        Me.Label_Msg.TabIndex = 0
        Me.Label_Msg.Text = "Label1"
        Me.Label_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Close
        '
        Me.Button_Close.Location = New System.Drawing.Point(373, 147)
        Me.Button_Close.Name = "Button_Close"
        Me.Button_Close.Size = New System.Drawing.Size(75, 26)
        Me.Button_Close.TabIndex = 2
        Me.Button_Close.Text = "Close"
        '
        'Msg_Screen
        '
        Me.ClientSize = New System.Drawing.Size(468, 184)
        Me.Controls.Add(Me.Button_Close)
        Me.Controls.Add(Me.Label_Msg)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(484, 220)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(484, 220)
        Me.Name = "Msg_Screen"
        Me.Text = "Msg_Screen"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
End Class
