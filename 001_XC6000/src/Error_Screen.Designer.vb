<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Error_Screen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label_Message As System.Windows.Forms.Label
    Friend WithEvents Button_Close As System.Windows.Forms.Button
    Friend WithEvents Label_Detail As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'You can modify it using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Error_Screen))
        Me.Label_Message = New System.Windows.Forms.Label
        Me.Button_Close = New System.Windows.Forms.Button
        Me.Label_Detail = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label_Message
        '
        Me.Label_Message.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Message.ForeColor = System.Drawing.Color.Red
        Me.Label_Message.Location = New System.Drawing.Point(16, 8)
        Me.Label_Message.Name = "Label_Message"
        Me.Label_Message.Size = New System.Drawing.Size(416, 80)
        Me.Label_Message.TabIndex = 0
        Me.Label_Message.Text = "No Reply From CPU Board"
        Me.Label_Message.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Close
        '
        Me.Button_Close.Location = New System.Drawing.Point(360, 136)
        Me.Button_Close.Name = "Button_Close"
        Me.Button_Close.TabIndex = 1
        Me.Button_Close.Text = "Close"
        '
        'Label_Detail
        '
        Me.Label_Detail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Detail.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Detail.Location = New System.Drawing.Point(16, 96)
        Me.Label_Detail.Name = "Label_Detail"
        Me.Label_Detail.Size = New System.Drawing.Size(416, 32)
        Me.Label_Detail.TabIndex = 2
        Me.Label_Detail.Text = "No Reply From CPU Board"
        Me.Label_Detail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Error_Screen
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(448, 166)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label_Detail)
        Me.Controls.Add(Me.Button_Close)
        Me.Controls.Add(Me.Label_Message)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(456, 200)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(456, 200)
        Me.Name = "Error_Screen"
        Me.ShowInTaskbar = False
        Me.Text = "Error_Screen"
        Me.ResumeLayout(False)

    End Sub

End Class
