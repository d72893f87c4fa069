<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sample2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Closed by Dispose while modal, Mono re-enables the forms ShowDialog disabled only when
        ' the form has a DialogResult.
        If disposing And Modal Then DialogResult = DialogResult.Cancel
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sample2))
        Me.Label_Stack_Info = New System.Windows.Forms.Label
        Me.Label_Stack_Geometry = New System.Windows.Forms.Label
        Me.Label_Fuel_Source = New System.Windows.Forms.Label
        Me.Label_Sample_Location = New System.Windows.Forms.Label
        Me.TextBox_Fuel_Factor = New System.Windows.Forms.TextBox
        Me.Label_Fuel_F_Factor = New System.Windows.Forms.Label
        Me.Label_Port_Available = New System.Windows.Forms.Label
        Me.Label_Port_Used = New System.Windows.Forms.Label
        Me.ComboBox_Port_Available = New System.Windows.Forms.ComboBox
        Me.ComboBox_Port_Used = New System.Windows.Forms.ComboBox
        Me.Label_Velocity_Transverse = New System.Windows.Forms.Label
        Me.TextBox_Far_Wall_Distance = New System.Windows.Forms.TextBox
        Me.Label_Stack_Wall_Distance = New System.Windows.Forms.Label
        Me.Label_Stack_Near_Wall = New System.Windows.Forms.Label
        Me.Label_Distance_Downstream = New System.Windows.Forms.Label
        Me.TextBox_Distance_Upstream_B = New System.Windows.Forms.TextBox
        Me.Label_Distance_Upstream = New System.Windows.Forms.Label
        Me.Label_Traverse = New System.Windows.Forms.Label
        Me.BtnNext = New System.Windows.Forms.Button
        Me.BtnPrev = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.TextBox_Sample_Location = New System.Windows.Forms.TextBox
        Me.TextBox_Distance_Downstream_B = New System.Windows.Forms.TextBox
        Me.TextBox_Near_Wall_Distance = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox_Fuel_Source_Type = New System.Windows.Forms.TextBox
        Me.RadioButton_Traverse_Velocity = New System.Windows.Forms.RadioButton
        Me.RadioButton_Traverse_Particulate = New System.Windows.Forms.RadioButton
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label_Profile = New System.Windows.Forms.Label
        Me.Label_Profile_Name = New System.Windows.Forms.Label
        Me.RadioButton_Stack_Geometry_Circular = New System.Windows.Forms.RadioButton
        Me.RadioButton_Stack_Geometry_Square = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button_MainMenu = New System.Windows.Forms.Button
        Me.Button_Help = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_Stack_Info
        '
        Me.Label_Stack_Info.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_Info.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Info.Location = New System.Drawing.Point(310, 100)
        Me.Label_Stack_Info.Name = "Label_Stack_Info"
        Me.Label_Stack_Info.Size = New System.Drawing.Size(205, 23)
        Me.Label_Stack_Info.TabIndex = 41
        Me.Label_Stack_Info.Text = "Stack Information"
        Me.Label_Stack_Info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Stack_Geometry
        '
        Me.Label_Stack_Geometry.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_Geometry.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Geometry.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Stack_Geometry.Location = New System.Drawing.Point(80, 170)
        Me.Label_Stack_Geometry.Name = "Label_Stack_Geometry"
        Me.Label_Stack_Geometry.Size = New System.Drawing.Size(153, 23)
        Me.Label_Stack_Geometry.TabIndex = 37
        Me.Label_Stack_Geometry.Text = "Stack Geometry"
        Me.Label_Stack_Geometry.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Fuel_Source
        '
        Me.Label_Fuel_Source.BackColor = System.Drawing.Color.Transparent
        Me.Label_Fuel_Source.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Fuel_Source.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Fuel_Source.Location = New System.Drawing.Point(80, 230)
        Me.Label_Fuel_Source.Name = "Label_Fuel_Source"
        Me.Label_Fuel_Source.Size = New System.Drawing.Size(153, 23)
        Me.Label_Fuel_Source.TabIndex = 35
        Me.Label_Fuel_Source.Text = "Fuel Source/Type"
        Me.Label_Fuel_Source.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Sample_Location
        '
        Me.Label_Sample_Location.BackColor = System.Drawing.Color.Transparent
        Me.Label_Sample_Location.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sample_Location.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Sample_Location.Location = New System.Drawing.Point(80, 140)
        Me.Label_Sample_Location.Name = "Label_Sample_Location"
        Me.Label_Sample_Location.Size = New System.Drawing.Size(153, 23)
        Me.Label_Sample_Location.TabIndex = 33
        Me.Label_Sample_Location.Text = "Sample Location"
        Me.Label_Sample_Location.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Fuel_Factor
        '
        Me.TextBox_Fuel_Factor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Fuel_Factor.Location = New System.Drawing.Point(240, 260)
        Me.TextBox_Fuel_Factor.Name = "TextBox_Fuel_Factor"
        Me.TextBox_Fuel_Factor.Size = New System.Drawing.Size(50, 23)
        Me.TextBox_Fuel_Factor.TabIndex = 7
        '
        'Label_Fuel_F_Factor
        '
        Me.Label_Fuel_F_Factor.BackColor = System.Drawing.Color.Transparent
        Me.Label_Fuel_F_Factor.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Fuel_F_Factor.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Fuel_F_Factor.Location = New System.Drawing.Point(100, 260)
        Me.Label_Fuel_F_Factor.Name = "Label_Fuel_F_Factor"
        Me.Label_Fuel_F_Factor.Size = New System.Drawing.Size(130, 23)
        Me.Label_Fuel_F_Factor.TabIndex = 46
        Me.Label_Fuel_F_Factor.Text = "Fuel F-Factor"
        Me.Label_Fuel_F_Factor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Port_Available
        '
        Me.Label_Port_Available.BackColor = System.Drawing.Color.Transparent
        Me.Label_Port_Available.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Port_Available.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Port_Available.Location = New System.Drawing.Point(370, 170)
        Me.Label_Port_Available.Name = "Label_Port_Available"
        Me.Label_Port_Available.Size = New System.Drawing.Size(130, 20)
        Me.Label_Port_Available.TabIndex = 48
        Me.Label_Port_Available.Text = "Ports Available"
        Me.Label_Port_Available.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Port_Used
        '
        Me.Label_Port_Used.BackColor = System.Drawing.Color.Transparent
        Me.Label_Port_Used.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Port_Used.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Port_Used.Location = New System.Drawing.Point(370, 200)
        Me.Label_Port_Used.Name = "Label_Port_Used"
        Me.Label_Port_Used.Size = New System.Drawing.Size(130, 23)
        Me.Label_Port_Used.TabIndex = 50
        Me.Label_Port_Used.Text = "Port Used"
        Me.Label_Port_Used.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Port_Available
        '
        Me.ComboBox_Port_Available.DisplayMember = "1,2,4"
        Me.ComboBox_Port_Available.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Port_Available.Items.AddRange(New Object() {"", "1", "2", "4"})
        Me.ComboBox_Port_Available.Location = New System.Drawing.Point(510, 170)
        Me.ComboBox_Port_Available.Name = "ComboBox_Port_Available"
        Me.ComboBox_Port_Available.Size = New System.Drawing.Size(50, 24)
        Me.ComboBox_Port_Available.TabIndex = 4
        Me.ComboBox_Port_Available.ValueMember = "1,2,4"
        '
        'ComboBox_Port_Used
        '
        Me.ComboBox_Port_Used.DisplayMember = "1,2,4"
        Me.ComboBox_Port_Used.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Port_Used.Items.AddRange(New Object() {"", "1", "2", "4"})
        Me.ComboBox_Port_Used.Location = New System.Drawing.Point(510, 200)
        Me.ComboBox_Port_Used.Name = "ComboBox_Port_Used"
        Me.ComboBox_Port_Used.Size = New System.Drawing.Size(50, 24)
        Me.ComboBox_Port_Used.TabIndex = 5
        Me.ComboBox_Port_Used.ValueMember = "1,2,4"
        '
        'Label_Velocity_Transverse
        '
        Me.Label_Velocity_Transverse.BackColor = System.Drawing.Color.Transparent
        Me.Label_Velocity_Transverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Velocity_Transverse.Location = New System.Drawing.Point(290, 304)
        Me.Label_Velocity_Transverse.Name = "Label_Velocity_Transverse"
        Me.Label_Velocity_Transverse.Size = New System.Drawing.Size(240, 23)
        Me.Label_Velocity_Transverse.TabIndex = 54
        Me.Label_Velocity_Transverse.Text = "Velocity Traverse Information"
        Me.Label_Velocity_Transverse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Far_Wall_Distance
        '
        Me.TextBox_Far_Wall_Distance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Far_Wall_Distance.Location = New System.Drawing.Point(280, 340)
        Me.TextBox_Far_Wall_Distance.Name = "TextBox_Far_Wall_Distance"
        Me.TextBox_Far_Wall_Distance.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Far_Wall_Distance.TabIndex = 8
        '
        'Label_Stack_Wall_Distance
        '
        Me.Label_Stack_Wall_Distance.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_Wall_Distance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Wall_Distance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Stack_Wall_Distance.Location = New System.Drawing.Point(80, 340)
        Me.Label_Stack_Wall_Distance.Name = "Label_Stack_Wall_Distance"
        Me.Label_Stack_Wall_Distance.Size = New System.Drawing.Size(190, 23)
        Me.Label_Stack_Wall_Distance.TabIndex = 55
        Me.Label_Stack_Wall_Distance.Text = "Stack Far Wall Distance"
        Me.Label_Stack_Wall_Distance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Stack_Near_Wall
        '
        Me.Label_Stack_Near_Wall.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_Near_Wall.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Near_Wall.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Stack_Near_Wall.Location = New System.Drawing.Point(70, 370)
        Me.Label_Stack_Near_Wall.Name = "Label_Stack_Near_Wall"
        Me.Label_Stack_Near_Wall.Size = New System.Drawing.Size(200, 23)
        Me.Label_Stack_Near_Wall.TabIndex = 57
        Me.Label_Stack_Near_Wall.Text = "Stack Near Wall Distance"
        Me.Label_Stack_Near_Wall.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Distance_Downstream
        '
        Me.Label_Distance_Downstream.BackColor = System.Drawing.Color.Transparent
        Me.Label_Distance_Downstream.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Distance_Downstream.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Distance_Downstream.Location = New System.Drawing.Point(370, 370)
        Me.Label_Distance_Downstream.Name = "Label_Distance_Downstream"
        Me.Label_Distance_Downstream.Size = New System.Drawing.Size(220, 23)
        Me.Label_Distance_Downstream.TabIndex = 61
        Me.Label_Distance_Downstream.Text = "Distance Downstream (A)"
        Me.Label_Distance_Downstream.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Distance_Upstream_B
        '
        Me.TextBox_Distance_Upstream_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Distance_Upstream_B.Location = New System.Drawing.Point(600, 340)
        Me.TextBox_Distance_Upstream_B.Name = "TextBox_Distance_Upstream_B"
        Me.TextBox_Distance_Upstream_B.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Distance_Upstream_B.TabIndex = 10
        '
        'Label_Distance_Upstream
        '
        Me.Label_Distance_Upstream.BackColor = System.Drawing.Color.Transparent
        Me.Label_Distance_Upstream.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Distance_Upstream.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Distance_Upstream.Location = New System.Drawing.Point(400, 340)
        Me.Label_Distance_Upstream.Name = "Label_Distance_Upstream"
        Me.Label_Distance_Upstream.Size = New System.Drawing.Size(190, 23)
        Me.Label_Distance_Upstream.TabIndex = 59
        Me.Label_Distance_Upstream.Text = "Distance Upstream (B)"
        Me.Label_Distance_Upstream.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Traverse
        '
        Me.Label_Traverse.BackColor = System.Drawing.Color.Transparent
        Me.Label_Traverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Traverse.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Traverse.Location = New System.Drawing.Point(308, 408)
        Me.Label_Traverse.Name = "Label_Traverse"
        Me.Label_Traverse.Size = New System.Drawing.Size(75, 23)
        Me.Label_Traverse.TabIndex = 63
        Me.Label_Traverse.Text = "Traverse"
        Me.Label_Traverse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnNext
        '
        Me.BtnNext.BackColor = System.Drawing.Color.NavajoWhite
        Me.BtnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNext.ForeColor = System.Drawing.Color.Black
        Me.BtnNext.Location = New System.Drawing.Point(654, 507)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(75, 26)
        Me.BtnNext.TabIndex = 15
        Me.BtnNext.Text = " Next  >"
        Me.BtnNext.UseVisualStyleBackColor = False
        '
        'BtnPrev
        '
        Me.BtnPrev.BackColor = System.Drawing.Color.NavajoWhite
        Me.BtnPrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrev.ForeColor = System.Drawing.Color.Black
        Me.BtnPrev.Location = New System.Drawing.Point(506, 507)
        Me.BtnPrev.Name = "BtnPrev"
        Me.BtnPrev.Size = New System.Drawing.Size(75, 26)
        Me.BtnPrev.TabIndex = 13
        Me.BtnPrev.Text = "<  Prev   "
        Me.BtnPrev.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.ForeColor = System.Drawing.Color.White
        Me.BtnCancel.Location = New System.Drawing.Point(580, 507)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 26)
        Me.BtnCancel.TabIndex = 14
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'TextBox_Sample_Location
        '
        Me.TextBox_Sample_Location.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Sample_Location.Location = New System.Drawing.Point(240, 140)
        Me.TextBox_Sample_Location.Name = "TextBox_Sample_Location"
        Me.TextBox_Sample_Location.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Sample_Location.TabIndex = 1
        '
        'TextBox_Distance_Downstream_B
        '
        Me.TextBox_Distance_Downstream_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Distance_Downstream_B.Location = New System.Drawing.Point(600, 370)
        Me.TextBox_Distance_Downstream_B.Name = "TextBox_Distance_Downstream_B"
        Me.TextBox_Distance_Downstream_B.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Distance_Downstream_B.TabIndex = 11
        '
        'TextBox_Near_Wall_Distance
        '
        Me.TextBox_Near_Wall_Distance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Near_Wall_Distance.Location = New System.Drawing.Point(280, 370)
        Me.TextBox_Near_Wall_Distance.Name = "TextBox_Near_Wall_Distance"
        Me.TextBox_Near_Wall_Distance.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Near_Wall_Distance.TabIndex = 9
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Location = New System.Drawing.Point(320, 340)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 23)
        Me.Label14.TabIndex = 155
        Me.Label14.Text = "(nn.nn)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label15.Location = New System.Drawing.Point(640, 340)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 23)
        Me.Label15.TabIndex = 156
        Me.Label15.Text = "(nnn.n)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label16.Location = New System.Drawing.Point(320, 370)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 23)
        Me.Label16.TabIndex = 157
        Me.Label16.Text = "(nn.nn)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Location = New System.Drawing.Point(640, 370)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 23)
        Me.Label17.TabIndex = 158
        Me.Label17.Text = "(nnn.n)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Fuel_Source_Type
        '
        Me.TextBox_Fuel_Source_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Fuel_Source_Type.Location = New System.Drawing.Point(240, 230)
        Me.TextBox_Fuel_Source_Type.Name = "TextBox_Fuel_Source_Type"
        Me.TextBox_Fuel_Source_Type.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Fuel_Source_Type.TabIndex = 6
        '
        'RadioButton_Traverse_Velocity
        '
        Me.RadioButton_Traverse_Velocity.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Traverse_Velocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Traverse_Velocity.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton_Traverse_Velocity.Location = New System.Drawing.Point(390, 430)
        Me.RadioButton_Traverse_Velocity.Name = "RadioButton_Traverse_Velocity"
        Me.RadioButton_Traverse_Velocity.Size = New System.Drawing.Size(174, 24)
        Me.RadioButton_Traverse_Velocity.TabIndex = 161
        Me.RadioButton_Traverse_Velocity.Text = "Velocity"
        Me.RadioButton_Traverse_Velocity.UseVisualStyleBackColor = False
        '
        'RadioButton_Traverse_Particulate
        '
        Me.RadioButton_Traverse_Particulate.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Traverse_Particulate.Checked = True
        Me.RadioButton_Traverse_Particulate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Traverse_Particulate.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton_Traverse_Particulate.Location = New System.Drawing.Point(390, 410)
        Me.RadioButton_Traverse_Particulate.Name = "RadioButton_Traverse_Particulate"
        Me.RadioButton_Traverse_Particulate.Size = New System.Drawing.Size(117, 24)
        Me.RadioButton_Traverse_Particulate.TabIndex = 12
        Me.RadioButton_Traverse_Particulate.TabStop = True
        Me.RadioButton_Traverse_Particulate.Text = "Particulate"
        Me.RadioButton_Traverse_Particulate.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label18.Location = New System.Drawing.Point(290, 260)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 23)
        Me.Label18.TabIndex = 162
        Me.Label18.Text = "(n.nnn)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Profile
        '
        Me.Label_Profile.BackColor = System.Drawing.Color.Transparent
        Me.Label_Profile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profile.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Profile.Location = New System.Drawing.Point(140, 470)
        Me.Label_Profile.Name = "Label_Profile"
        Me.Label_Profile.Size = New System.Drawing.Size(580, 30)
        Me.Label_Profile.TabIndex = 170
        Me.Label_Profile.Text = "<None>"
        Me.Label_Profile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Profile_Name
        '
        Me.Label_Profile_Name.BackColor = System.Drawing.Color.Transparent
        Me.Label_Profile_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profile_Name.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Profile_Name.Location = New System.Drawing.Point(20, 470)
        Me.Label_Profile_Name.Name = "Label_Profile_Name"
        Me.Label_Profile_Name.Size = New System.Drawing.Size(154, 28)
        Me.Label_Profile_Name.TabIndex = 169
        Me.Label_Profile_Name.Text = "Current Profile:"
        Me.Label_Profile_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_Stack_Geometry_Circular
        '
        Me.RadioButton_Stack_Geometry_Circular.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Stack_Geometry_Circular.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Stack_Geometry_Circular.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton_Stack_Geometry_Circular.Location = New System.Drawing.Point(10, 0)
        Me.RadioButton_Stack_Geometry_Circular.Name = "RadioButton_Stack_Geometry_Circular"
        Me.RadioButton_Stack_Geometry_Circular.Size = New System.Drawing.Size(117, 24)
        Me.RadioButton_Stack_Geometry_Circular.TabIndex = 2
        Me.RadioButton_Stack_Geometry_Circular.Text = "Circular"
        Me.RadioButton_Stack_Geometry_Circular.UseVisualStyleBackColor = False
        '
        'RadioButton_Stack_Geometry_Square
        '
        Me.RadioButton_Stack_Geometry_Square.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Stack_Geometry_Square.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Stack_Geometry_Square.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton_Stack_Geometry_Square.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton_Stack_Geometry_Square.Name = "RadioButton_Stack_Geometry_Square"
        Me.RadioButton_Stack_Geometry_Square.Size = New System.Drawing.Size(160, 24)
        Me.RadioButton_Stack_Geometry_Square.TabIndex = 3
        Me.RadioButton_Stack_Geometry_Square.Text = "Rectangle/Square"
        Me.RadioButton_Stack_Geometry_Square.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.RadioButton_Stack_Geometry_Circular)
        Me.Panel1.Controls.Add(Me.RadioButton_Stack_Geometry_Square)
        Me.Panel1.Location = New System.Drawing.Point(230, 170)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(160, 50)
        Me.Panel1.TabIndex = 173
        '
        'Button_MainMenu
        '
        Me.Button_MainMenu.BackColor = System.Drawing.Color.NavajoWhite
        Me.Button_MainMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MainMenu.ForeColor = System.Drawing.Color.Black
        Me.Button_MainMenu.Location = New System.Drawing.Point(408, 507)
        Me.Button_MainMenu.Name = "Button_MainMenu"
        Me.Button_MainMenu.Size = New System.Drawing.Size(90, 26)
        Me.Button_MainMenu.TabIndex = 183
        Me.Button_MainMenu.Text = "Main Menu"
        Me.Button_MainMenu.UseVisualStyleBackColor = False
        '
        'Button_Help
        '
        Me.Button_Help.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Help.Location = New System.Drawing.Point(307, 509)
        Me.Button_Help.Name = "Button_Help"
        Me.Button_Help.Size = New System.Drawing.Size(90, 22)
        Me.Button_Help.TabIndex = 550
        Me.Button_Help.Text = "Help"
        Me.Button_Help.UseVisualStyleBackColor = False
        '
        'Sample2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(784, 539)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button_Help)
        Me.Controls.Add(Me.Button_MainMenu)
        Me.Controls.Add(Me.Label_Port_Available)
        Me.Controls.Add(Me.Label_Stack_Geometry)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label_Profile)
        Me.Controls.Add(Me.Label_Profile_Name)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.RadioButton_Traverse_Velocity)
        Me.Controls.Add(Me.RadioButton_Traverse_Particulate)
        Me.Controls.Add(Me.TextBox_Fuel_Source_Type)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox_Distance_Downstream_B)
        Me.Controls.Add(Me.TextBox_Near_Wall_Distance)
        Me.Controls.Add(Me.TextBox_Sample_Location)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnPrev)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.TextBox_Distance_Upstream_B)
        Me.Controls.Add(Me.TextBox_Far_Wall_Distance)
        Me.Controls.Add(Me.TextBox_Fuel_Factor)
        Me.Controls.Add(Me.Label_Traverse)
        Me.Controls.Add(Me.Label_Distance_Downstream)
        Me.Controls.Add(Me.Label_Distance_Upstream)
        Me.Controls.Add(Me.Label_Stack_Near_Wall)
        Me.Controls.Add(Me.Label_Stack_Wall_Distance)
        Me.Controls.Add(Me.Label_Velocity_Transverse)
        Me.Controls.Add(Me.ComboBox_Port_Used)
        Me.Controls.Add(Me.ComboBox_Port_Available)
        Me.Controls.Add(Me.Label_Port_Used)
        Me.Controls.Add(Me.Label_Fuel_F_Factor)
        Me.Controls.Add(Me.Label_Stack_Info)
        Me.Controls.Add(Me.Label_Fuel_Source)
        Me.Controls.Add(Me.Label_Sample_Location)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(800, 575)
        Me.MinimumSize = New System.Drawing.Size(800, 575)
        Me.Name = "Sample2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "XC6000-Profile"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Stack_Info As System.Windows.Forms.Label
    Friend WithEvents Label_Stack_Geometry As System.Windows.Forms.Label
    Friend WithEvents Label_Fuel_Source As System.Windows.Forms.Label
    Friend WithEvents Label_Sample_Location As System.Windows.Forms.Label
    Friend WithEvents Label_Fuel_F_Factor As System.Windows.Forms.Label
    Friend WithEvents Label_Port_Available As System.Windows.Forms.Label
    Friend WithEvents Label_Port_Used As System.Windows.Forms.Label
    Friend WithEvents Label_Velocity_Transverse As System.Windows.Forms.Label
    Friend WithEvents Label_Stack_Wall_Distance As System.Windows.Forms.Label
    Friend WithEvents Label_Stack_Near_Wall As System.Windows.Forms.Label
    Friend WithEvents Label_Distance_Downstream As System.Windows.Forms.Label
    Friend WithEvents Label_Distance_Upstream As System.Windows.Forms.Label
    Friend WithEvents Label_Traverse As System.Windows.Forms.Label
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents BtnPrev As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents TextBox_Fuel_Factor As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Port_Available As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Port_Used As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_Far_Wall_Distance As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Distance_Upstream_B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Sample_Location As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Distance_Downstream_B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Near_Wall_Distance As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Fuel_Source_Type As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton_Traverse_Velocity As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Traverse_Particulate As System.Windows.Forms.RadioButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label_Profile As System.Windows.Forms.Label
    Friend WithEvents Label_Profile_Name As System.Windows.Forms.Label
    Friend WithEvents RadioButton_Stack_Geometry_Circular As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Stack_Geometry_Square As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button_MainMenu As System.Windows.Forms.Button
    Friend WithEvents Button_Help As System.Windows.Forms.Button
End Class
