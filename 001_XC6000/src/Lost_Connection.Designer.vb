<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Lost_Connection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Lost_Connection))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox_Connection = New System.Windows.Forms.PictureBox()
        Me.Button_End = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox_Connection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(263, 50)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Data link communication failure between the PC and the MercSampler Console."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox_Connection
        '
        Me.PictureBox_Connection.Image = CType(resources.GetObject("PictureBox_Connection.Image"), System.Drawing.Image)
        Me.PictureBox_Connection.Location = New System.Drawing.Point(124, 53)
        Me.PictureBox_Connection.Name = "PictureBox_Connection"
        Me.PictureBox_Connection.Size = New System.Drawing.Size(40, 32)
        Me.PictureBox_Connection.TabIndex = 565
        Me.PictureBox_Connection.TabStop = False
        '
        'Button_End
        '
        Me.Button_End.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_End.Location = New System.Drawing.Point(96, 95)
        Me.Button_End.Name = "Button_End"
        Me.Button_End.Size = New System.Drawing.Size(101, 25)
        Me.Button_End.TabIndex = 566
        Me.Button_End.Text = "End Program"
        Me.Button_End.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 250
        '
        'Lost_Connection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(285, 129)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button_End)
        Me.Controls.Add(Me.PictureBox_Connection)
        Me.Controls.Add(Me.Label1)
        Me.MaximumSize = New System.Drawing.Size(301, 165)
        Me.MinimumSize = New System.Drawing.Size(301, 165)
        Me.Name = "Lost_Connection"
        Me.Text = "Lost_Connection"
        Me.TopMost = True
        CType(Me.PictureBox_Connection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Connection As System.Windows.Forms.PictureBox
    Friend WithEvents Button_End As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
