<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Console_Stat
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Timer1 As System.Windows.Forms.Timer
        Me.Button_Get_Logs = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button_Update = New System.Windows.Forms.Button()
        Me.Button_Clear = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Timer1
        '
        Timer1.Enabled = True
        Timer1.Interval = 400
        AddHandler Timer1.Tick, AddressOf Me.Timer1_Tick
        '
        'Button_Get_Logs
        '
        Me.Button_Get_Logs.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Get_Logs.Location = New System.Drawing.Point(18, 12)
        Me.Button_Get_Logs.Name = "Button_Get_Logs"
        Me.Button_Get_Logs.Size = New System.Drawing.Size(74, 36)
        Me.Button_Get_Logs.TabIndex = 150
        Me.Button_Get_Logs.Text = "Export_Logs"
        Me.Button_Get_Logs.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(18, 63)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(720, 297)
        Me.TextBox1.TabIndex = 151
        '
        'Button_Update
        '
        Me.Button_Update.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Update.Location = New System.Drawing.Point(122, 12)
        Me.Button_Update.Name = "Button_Update"
        Me.Button_Update.Size = New System.Drawing.Size(74, 36)
        Me.Button_Update.TabIndex = 152
        Me.Button_Update.Text = "Resume Update"
        Me.Button_Update.UseVisualStyleBackColor = False
        Me.Button_Update.Visible = False
        '
        'Button_Clear
        '
        Me.Button_Clear.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Clear.Location = New System.Drawing.Point(664, 12)
        Me.Button_Clear.Name = "Button_Clear"
        Me.Button_Clear.Size = New System.Drawing.Size(74, 36)
        Me.Button_Clear.TabIndex = 153
        Me.Button_Clear.Text = "Clear Logs"
        Me.Button_Clear.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(226, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 154
        '
        'Console_Stat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(757, 376)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button_Clear)
        Me.Controls.Add(Me.Button_Update)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button_Get_Logs)
        Me.Name = "Console_Stat"
        Me.Text = "Console_Stat"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_Get_Logs As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button_Update As System.Windows.Forms.Button
    Friend WithEvents Button_Clear As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
