<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mem_Slots
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mem_Slots))
        Me.Label_Name_Slot20 = New System.Windows.Forms.Label
        Me.Label_Name_Slot19 = New System.Windows.Forms.Label
        Me.Label_Name_Slot18 = New System.Windows.Forms.Label
        Me.Label_Name_Slot17 = New System.Windows.Forms.Label
        Me.Label_Name_Slot16 = New System.Windows.Forms.Label
        Me.Label_Name_Slot15 = New System.Windows.Forms.Label
        Me.Label_Name_Slot14 = New System.Windows.Forms.Label
        Me.Label_Name_Slot13 = New System.Windows.Forms.Label
        Me.Label_Name_Slot12 = New System.Windows.Forms.Label
        Me.Label_Name_Slot11 = New System.Windows.Forms.Label
        Me.Label_Name_Slot10 = New System.Windows.Forms.Label
        Me.Label_Name_Slot9 = New System.Windows.Forms.Label
        Me.Label_Name_Slot8 = New System.Windows.Forms.Label
        Me.Label_Name_Slot7 = New System.Windows.Forms.Label
        Me.Label_Name_Slot6 = New System.Windows.Forms.Label
        Me.Label_Name_Slot5 = New System.Windows.Forms.Label
        Me.Label_Name_Slot4 = New System.Windows.Forms.Label
        Me.Label_Name_Slot3 = New System.Windows.Forms.Label
        Me.Label_Name_Slot2 = New System.Windows.Forms.Label
        Me.Label_Name_Slot1 = New System.Windows.Forms.Label
        Me.Label_Date_Slot1 = New System.Windows.Forms.Label
        Me.Label_Date_Slot2 = New System.Windows.Forms.Label
        Me.Label_Date_Slot3 = New System.Windows.Forms.Label
        Me.Label_Date_Slot4 = New System.Windows.Forms.Label
        Me.Label_Date_Slot5 = New System.Windows.Forms.Label
        Me.Label_Date_Slot6 = New System.Windows.Forms.Label
        Me.Label_Date_Slot7 = New System.Windows.Forms.Label
        Me.Label_Date_Slot8 = New System.Windows.Forms.Label
        Me.Label_Date_Slot9 = New System.Windows.Forms.Label
        Me.Label_Date_Slot10 = New System.Windows.Forms.Label
        Me.Label_Date_Slot11 = New System.Windows.Forms.Label
        Me.Label_Date_Slot12 = New System.Windows.Forms.Label
        Me.Label_Date_Slot13 = New System.Windows.Forms.Label
        Me.Label_Date_Slot14 = New System.Windows.Forms.Label
        Me.Label_Date_Slot15 = New System.Windows.Forms.Label
        Me.Label_Date_Slot16 = New System.Windows.Forms.Label
        Me.Label_Date_Slot17 = New System.Windows.Forms.Label
        Me.Label_Date_Slot18 = New System.Windows.Forms.Label
        Me.Label_Date_Slot19 = New System.Windows.Forms.Label
        Me.Label_Date_Slot20 = New System.Windows.Forms.Label
        Me.Button_Slot1 = New System.Windows.Forms.Button
        Me.Button_Slot2 = New System.Windows.Forms.Button
        Me.Button_Slot3 = New System.Windows.Forms.Button
        Me.Button_Slot4 = New System.Windows.Forms.Button
        Me.Button_Slot5 = New System.Windows.Forms.Button
        Me.Button_Slot6 = New System.Windows.Forms.Button
        Me.Button_Slot7 = New System.Windows.Forms.Button
        Me.Button_Slot8 = New System.Windows.Forms.Button
        Me.Button_Slot9 = New System.Windows.Forms.Button
        Me.Button_Slot10 = New System.Windows.Forms.Button
        Me.Button_Slot11 = New System.Windows.Forms.Button
        Me.Button_Slot12 = New System.Windows.Forms.Button
        Me.Button_Slot13 = New System.Windows.Forms.Button
        Me.Button_Slot14 = New System.Windows.Forms.Button
        Me.Button_Slot15 = New System.Windows.Forms.Button
        Me.Button_Slot16 = New System.Windows.Forms.Button
        Me.Button_Slot17 = New System.Windows.Forms.Button
        Me.Button_Slot18 = New System.Windows.Forms.Button
        Me.Button_Slot19 = New System.Windows.Forms.Button
        Me.Button_Slot20 = New System.Windows.Forms.Button
        Me.Label_Header = New System.Windows.Forms.Label
        Me.Label_Verbage = New System.Windows.Forms.Label
        Me.Label_Completed = New System.Windows.Forms.Label
        Me.Label_Function = New System.Windows.Forms.Label
        Me.Button_Previous = New System.Windows.Forms.Button
        Me.Button_Next = New System.Windows.Forms.Button
        Me.Label_Page = New System.Windows.Forms.Label
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.Button_Del1 = New System.Windows.Forms.Button
        Me.Label_Del = New System.Windows.Forms.Label
        Me.Button_Del2 = New System.Windows.Forms.Button
        Me.Button_Del4 = New System.Windows.Forms.Button
        Me.Button_Del3 = New System.Windows.Forms.Button
        Me.Button_Del8 = New System.Windows.Forms.Button
        Me.Button_Del7 = New System.Windows.Forms.Button
        Me.Button_Del6 = New System.Windows.Forms.Button
        Me.Button_Del5 = New System.Windows.Forms.Button
        Me.Button_Del16 = New System.Windows.Forms.Button
        Me.Button_Del15 = New System.Windows.Forms.Button
        Me.Button_Del14 = New System.Windows.Forms.Button
        Me.Button_Del13 = New System.Windows.Forms.Button
        Me.Button_Del12 = New System.Windows.Forms.Button
        Me.Button_Del11 = New System.Windows.Forms.Button
        Me.Button_Del10 = New System.Windows.Forms.Button
        Me.Button_Del9 = New System.Windows.Forms.Button
        Me.Button_Del20 = New System.Windows.Forms.Button
        Me.Button_Del19 = New System.Windows.Forms.Button
        Me.Button_Del18 = New System.Windows.Forms.Button
        Me.Button_Del17 = New System.Windows.Forms.Button
        Me.Label_Msg = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.dlgSaveFile = New System.Windows.Forms.SaveFileDialog
        Me.CheckBox_Include_Profile = New System.Windows.Forms.CheckBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label_Size = New System.Windows.Forms.Label
        Me.Label_Size_Slot1 = New System.Windows.Forms.Label
        Me.Label_Size_Slot2 = New System.Windows.Forms.Label
        Me.Label_Size_Slot3 = New System.Windows.Forms.Label
        Me.Label_Size_Slot4 = New System.Windows.Forms.Label
        Me.Label_Size_Slot5 = New System.Windows.Forms.Label
        Me.Label_Size_Slot6 = New System.Windows.Forms.Label
        Me.Label_Size_Slot7 = New System.Windows.Forms.Label
        Me.Label_Size_Slot8 = New System.Windows.Forms.Label
        Me.Label_Size_Slot9 = New System.Windows.Forms.Label
        Me.Label_Size_Slot10 = New System.Windows.Forms.Label
        Me.Label_Size_Slot11 = New System.Windows.Forms.Label
        Me.Label_Size_Slot12 = New System.Windows.Forms.Label
        Me.Label_Size_Slot13 = New System.Windows.Forms.Label
        Me.Label_Size_Slot14 = New System.Windows.Forms.Label
        Me.Label_Size_Slot15 = New System.Windows.Forms.Label
        Me.Label_Size_Slot16 = New System.Windows.Forms.Label
        Me.Label_Size_Slot17 = New System.Windows.Forms.Label
        Me.Label_Size_Slot18 = New System.Windows.Forms.Label
        Me.Label_Size_Slot19 = New System.Windows.Forms.Label
        Me.Label_Size_Slot20 = New System.Windows.Forms.Label
        Me.CheckBox_Interlace_Events = New System.Windows.Forms.CheckBox
        Me.Timer_Progress = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox_Exp1 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp2 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp4 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp3 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp8 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp7 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp6 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp5 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp10 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp9 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp20 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp19 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp18 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp17 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp16 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp15 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp14 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp13 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp12 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Exp11 = New System.Windows.Forms.CheckBox
        Me.Button_Exp_Group = New System.Windows.Forms.Button
        Me.Label_Exp_Count = New System.Windows.Forms.Label
        Me.Button_Sel_All = New System.Windows.Forms.Button
        Me.Button_Sel_None = New System.Windows.Forms.Button
        Me.Label_Count = New System.Windows.Forms.Label
        Me.Button_Help = New System.Windows.Forms.Button
        Me.Label_Enable_Raw = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_Name_Slot20
        '
        Me.Label_Name_Slot20.BackColor = System.Drawing.Color.White
        Me.Label_Name_Slot20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot20.Location = New System.Drawing.Point(72, 458)
        Me.Label_Name_Slot20.Name = "Label_Name_Slot20"
        Me.Label_Name_Slot20.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot20.TabIndex = 19
        Me.Label_Name_Slot20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot19
        '
        Me.Label_Name_Slot19.BackColor = System.Drawing.Color.Silver
        Me.Label_Name_Slot19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot19.Location = New System.Drawing.Point(72, 436)
        Me.Label_Name_Slot19.Name = "Label_Name_Slot19"
        Me.Label_Name_Slot19.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot19.TabIndex = 18
        Me.Label_Name_Slot19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot18
        '
        Me.Label_Name_Slot18.BackColor = System.Drawing.Color.White
        Me.Label_Name_Slot18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot18.Location = New System.Drawing.Point(72, 414)
        Me.Label_Name_Slot18.Name = "Label_Name_Slot18"
        Me.Label_Name_Slot18.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot18.TabIndex = 17
        Me.Label_Name_Slot18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot17
        '
        Me.Label_Name_Slot17.BackColor = System.Drawing.Color.Silver
        Me.Label_Name_Slot17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot17.Location = New System.Drawing.Point(72, 392)
        Me.Label_Name_Slot17.Name = "Label_Name_Slot17"
        Me.Label_Name_Slot17.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot17.TabIndex = 16
        Me.Label_Name_Slot17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot16
        '
        Me.Label_Name_Slot16.BackColor = System.Drawing.Color.White
        Me.Label_Name_Slot16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot16.Location = New System.Drawing.Point(72, 370)
        Me.Label_Name_Slot16.Name = "Label_Name_Slot16"
        Me.Label_Name_Slot16.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot16.TabIndex = 15
        Me.Label_Name_Slot16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot15
        '
        Me.Label_Name_Slot15.BackColor = System.Drawing.Color.Silver
        Me.Label_Name_Slot15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot15.Location = New System.Drawing.Point(72, 348)
        Me.Label_Name_Slot15.Name = "Label_Name_Slot15"
        Me.Label_Name_Slot15.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot15.TabIndex = 14
        Me.Label_Name_Slot15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot14
        '
        Me.Label_Name_Slot14.BackColor = System.Drawing.Color.White
        Me.Label_Name_Slot14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot14.Location = New System.Drawing.Point(72, 326)
        Me.Label_Name_Slot14.Name = "Label_Name_Slot14"
        Me.Label_Name_Slot14.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot14.TabIndex = 13
        Me.Label_Name_Slot14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot13
        '
        Me.Label_Name_Slot13.BackColor = System.Drawing.Color.Silver
        Me.Label_Name_Slot13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot13.Location = New System.Drawing.Point(72, 304)
        Me.Label_Name_Slot13.Name = "Label_Name_Slot13"
        Me.Label_Name_Slot13.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot13.TabIndex = 12
        Me.Label_Name_Slot13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot12
        '
        Me.Label_Name_Slot12.BackColor = System.Drawing.Color.White
        Me.Label_Name_Slot12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot12.Location = New System.Drawing.Point(72, 282)
        Me.Label_Name_Slot12.Name = "Label_Name_Slot12"
        Me.Label_Name_Slot12.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot12.TabIndex = 11
        Me.Label_Name_Slot12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot11
        '
        Me.Label_Name_Slot11.BackColor = System.Drawing.Color.Silver
        Me.Label_Name_Slot11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot11.Location = New System.Drawing.Point(72, 260)
        Me.Label_Name_Slot11.Name = "Label_Name_Slot11"
        Me.Label_Name_Slot11.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot11.TabIndex = 10
        Me.Label_Name_Slot11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot10
        '
        Me.Label_Name_Slot10.BackColor = System.Drawing.Color.White
        Me.Label_Name_Slot10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot10.Location = New System.Drawing.Point(72, 238)
        Me.Label_Name_Slot10.Name = "Label_Name_Slot10"
        Me.Label_Name_Slot10.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot10.TabIndex = 9
        Me.Label_Name_Slot10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot9
        '
        Me.Label_Name_Slot9.BackColor = System.Drawing.Color.Silver
        Me.Label_Name_Slot9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot9.Location = New System.Drawing.Point(72, 216)
        Me.Label_Name_Slot9.Name = "Label_Name_Slot9"
        Me.Label_Name_Slot9.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot9.TabIndex = 8
        Me.Label_Name_Slot9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot8
        '
        Me.Label_Name_Slot8.BackColor = System.Drawing.Color.White
        Me.Label_Name_Slot8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot8.Location = New System.Drawing.Point(72, 194)
        Me.Label_Name_Slot8.Name = "Label_Name_Slot8"
        Me.Label_Name_Slot8.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot8.TabIndex = 7
        Me.Label_Name_Slot8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot7
        '
        Me.Label_Name_Slot7.BackColor = System.Drawing.Color.Silver
        Me.Label_Name_Slot7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot7.Location = New System.Drawing.Point(72, 172)
        Me.Label_Name_Slot7.Name = "Label_Name_Slot7"
        Me.Label_Name_Slot7.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot7.TabIndex = 6
        Me.Label_Name_Slot7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot6
        '
        Me.Label_Name_Slot6.BackColor = System.Drawing.Color.White
        Me.Label_Name_Slot6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot6.Location = New System.Drawing.Point(72, 150)
        Me.Label_Name_Slot6.Name = "Label_Name_Slot6"
        Me.Label_Name_Slot6.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot6.TabIndex = 5
        Me.Label_Name_Slot6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot5
        '
        Me.Label_Name_Slot5.BackColor = System.Drawing.Color.Silver
        Me.Label_Name_Slot5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot5.Location = New System.Drawing.Point(72, 128)
        Me.Label_Name_Slot5.Name = "Label_Name_Slot5"
        Me.Label_Name_Slot5.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot5.TabIndex = 4
        Me.Label_Name_Slot5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot4
        '
        Me.Label_Name_Slot4.BackColor = System.Drawing.Color.White
        Me.Label_Name_Slot4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot4.Location = New System.Drawing.Point(72, 106)
        Me.Label_Name_Slot4.Name = "Label_Name_Slot4"
        Me.Label_Name_Slot4.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot4.TabIndex = 3
        Me.Label_Name_Slot4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot3
        '
        Me.Label_Name_Slot3.BackColor = System.Drawing.Color.Silver
        Me.Label_Name_Slot3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot3.Location = New System.Drawing.Point(72, 84)
        Me.Label_Name_Slot3.Name = "Label_Name_Slot3"
        Me.Label_Name_Slot3.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot3.TabIndex = 2
        Me.Label_Name_Slot3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot2
        '
        Me.Label_Name_Slot2.BackColor = System.Drawing.Color.White
        Me.Label_Name_Slot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot2.Location = New System.Drawing.Point(72, 62)
        Me.Label_Name_Slot2.Name = "Label_Name_Slot2"
        Me.Label_Name_Slot2.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot2.TabIndex = 1
        Me.Label_Name_Slot2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot1
        '
        Me.Label_Name_Slot1.BackColor = System.Drawing.Color.Silver
        Me.Label_Name_Slot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot1.Location = New System.Drawing.Point(72, 40)
        Me.Label_Name_Slot1.Name = "Label_Name_Slot1"
        Me.Label_Name_Slot1.Size = New System.Drawing.Size(546, 20)
        Me.Label_Name_Slot1.TabIndex = 0
        Me.Label_Name_Slot1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Date_Slot1
        '
        Me.Label_Date_Slot1.BackColor = System.Drawing.Color.Silver
        Me.Label_Date_Slot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot1.Location = New System.Drawing.Point(620, 40)
        Me.Label_Date_Slot1.Name = "Label_Date_Slot1"
        Me.Label_Date_Slot1.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot1.TabIndex = 39
        Me.Label_Date_Slot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot2
        '
        Me.Label_Date_Slot2.BackColor = System.Drawing.Color.White
        Me.Label_Date_Slot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot2.Location = New System.Drawing.Point(620, 62)
        Me.Label_Date_Slot2.Name = "Label_Date_Slot2"
        Me.Label_Date_Slot2.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot2.TabIndex = 38
        Me.Label_Date_Slot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot3
        '
        Me.Label_Date_Slot3.BackColor = System.Drawing.Color.Silver
        Me.Label_Date_Slot3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot3.Location = New System.Drawing.Point(620, 84)
        Me.Label_Date_Slot3.Name = "Label_Date_Slot3"
        Me.Label_Date_Slot3.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot3.TabIndex = 37
        Me.Label_Date_Slot3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot4
        '
        Me.Label_Date_Slot4.BackColor = System.Drawing.Color.White
        Me.Label_Date_Slot4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot4.Location = New System.Drawing.Point(620, 106)
        Me.Label_Date_Slot4.Name = "Label_Date_Slot4"
        Me.Label_Date_Slot4.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot4.TabIndex = 36
        Me.Label_Date_Slot4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot5
        '
        Me.Label_Date_Slot5.BackColor = System.Drawing.Color.Silver
        Me.Label_Date_Slot5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot5.Location = New System.Drawing.Point(620, 128)
        Me.Label_Date_Slot5.Name = "Label_Date_Slot5"
        Me.Label_Date_Slot5.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot5.TabIndex = 35
        Me.Label_Date_Slot5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot6
        '
        Me.Label_Date_Slot6.BackColor = System.Drawing.Color.White
        Me.Label_Date_Slot6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot6.Location = New System.Drawing.Point(620, 150)
        Me.Label_Date_Slot6.Name = "Label_Date_Slot6"
        Me.Label_Date_Slot6.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot6.TabIndex = 34
        Me.Label_Date_Slot6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot7
        '
        Me.Label_Date_Slot7.BackColor = System.Drawing.Color.Silver
        Me.Label_Date_Slot7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot7.Location = New System.Drawing.Point(620, 172)
        Me.Label_Date_Slot7.Name = "Label_Date_Slot7"
        Me.Label_Date_Slot7.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot7.TabIndex = 33
        Me.Label_Date_Slot7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot8
        '
        Me.Label_Date_Slot8.BackColor = System.Drawing.Color.White
        Me.Label_Date_Slot8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot8.Location = New System.Drawing.Point(620, 194)
        Me.Label_Date_Slot8.Name = "Label_Date_Slot8"
        Me.Label_Date_Slot8.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot8.TabIndex = 32
        Me.Label_Date_Slot8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot9
        '
        Me.Label_Date_Slot9.BackColor = System.Drawing.Color.Silver
        Me.Label_Date_Slot9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot9.Location = New System.Drawing.Point(620, 216)
        Me.Label_Date_Slot9.Name = "Label_Date_Slot9"
        Me.Label_Date_Slot9.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot9.TabIndex = 31
        Me.Label_Date_Slot9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot10
        '
        Me.Label_Date_Slot10.BackColor = System.Drawing.Color.White
        Me.Label_Date_Slot10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot10.Location = New System.Drawing.Point(620, 238)
        Me.Label_Date_Slot10.Name = "Label_Date_Slot10"
        Me.Label_Date_Slot10.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot10.TabIndex = 30
        Me.Label_Date_Slot10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot11
        '
        Me.Label_Date_Slot11.BackColor = System.Drawing.Color.Silver
        Me.Label_Date_Slot11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot11.Location = New System.Drawing.Point(620, 260)
        Me.Label_Date_Slot11.Name = "Label_Date_Slot11"
        Me.Label_Date_Slot11.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot11.TabIndex = 29
        Me.Label_Date_Slot11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot12
        '
        Me.Label_Date_Slot12.BackColor = System.Drawing.Color.White
        Me.Label_Date_Slot12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot12.Location = New System.Drawing.Point(620, 282)
        Me.Label_Date_Slot12.Name = "Label_Date_Slot12"
        Me.Label_Date_Slot12.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot12.TabIndex = 28
        Me.Label_Date_Slot12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot13
        '
        Me.Label_Date_Slot13.BackColor = System.Drawing.Color.Silver
        Me.Label_Date_Slot13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot13.Location = New System.Drawing.Point(620, 304)
        Me.Label_Date_Slot13.Name = "Label_Date_Slot13"
        Me.Label_Date_Slot13.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot13.TabIndex = 27
        Me.Label_Date_Slot13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot14
        '
        Me.Label_Date_Slot14.BackColor = System.Drawing.Color.White
        Me.Label_Date_Slot14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot14.Location = New System.Drawing.Point(620, 326)
        Me.Label_Date_Slot14.Name = "Label_Date_Slot14"
        Me.Label_Date_Slot14.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot14.TabIndex = 26
        Me.Label_Date_Slot14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot15
        '
        Me.Label_Date_Slot15.BackColor = System.Drawing.Color.Silver
        Me.Label_Date_Slot15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot15.Location = New System.Drawing.Point(620, 348)
        Me.Label_Date_Slot15.Name = "Label_Date_Slot15"
        Me.Label_Date_Slot15.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot15.TabIndex = 25
        Me.Label_Date_Slot15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot16
        '
        Me.Label_Date_Slot16.BackColor = System.Drawing.Color.White
        Me.Label_Date_Slot16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot16.Location = New System.Drawing.Point(620, 370)
        Me.Label_Date_Slot16.Name = "Label_Date_Slot16"
        Me.Label_Date_Slot16.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot16.TabIndex = 24
        Me.Label_Date_Slot16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot17
        '
        Me.Label_Date_Slot17.BackColor = System.Drawing.Color.Silver
        Me.Label_Date_Slot17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot17.Location = New System.Drawing.Point(620, 392)
        Me.Label_Date_Slot17.Name = "Label_Date_Slot17"
        Me.Label_Date_Slot17.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot17.TabIndex = 23
        Me.Label_Date_Slot17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot18
        '
        Me.Label_Date_Slot18.BackColor = System.Drawing.Color.White
        Me.Label_Date_Slot18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot18.Location = New System.Drawing.Point(620, 414)
        Me.Label_Date_Slot18.Name = "Label_Date_Slot18"
        Me.Label_Date_Slot18.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot18.TabIndex = 22
        Me.Label_Date_Slot18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot19
        '
        Me.Label_Date_Slot19.BackColor = System.Drawing.Color.Silver
        Me.Label_Date_Slot19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot19.Location = New System.Drawing.Point(620, 436)
        Me.Label_Date_Slot19.Name = "Label_Date_Slot19"
        Me.Label_Date_Slot19.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot19.TabIndex = 21
        Me.Label_Date_Slot19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Date_Slot20
        '
        Me.Label_Date_Slot20.BackColor = System.Drawing.Color.White
        Me.Label_Date_Slot20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Slot20.Location = New System.Drawing.Point(620, 458)
        Me.Label_Date_Slot20.Name = "Label_Date_Slot20"
        Me.Label_Date_Slot20.Size = New System.Drawing.Size(106, 20)
        Me.Label_Date_Slot20.TabIndex = 20
        Me.Label_Date_Slot20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Slot1
        '
        Me.Button_Slot1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot1.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot1.Location = New System.Drawing.Point(40, 39)
        Me.Button_Slot1.Name = "Button_Slot1"
        Me.Button_Slot1.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot1.TabIndex = 40
        Me.Button_Slot1.Text = "1"
        Me.Button_Slot1.UseVisualStyleBackColor = False
        '
        'Button_Slot2
        '
        Me.Button_Slot2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot2.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot2.Location = New System.Drawing.Point(40, 61)
        Me.Button_Slot2.Name = "Button_Slot2"
        Me.Button_Slot2.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot2.TabIndex = 41
        Me.Button_Slot2.Text = "2"
        Me.Button_Slot2.UseVisualStyleBackColor = False
        '
        'Button_Slot3
        '
        Me.Button_Slot3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot3.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot3.Location = New System.Drawing.Point(40, 83)
        Me.Button_Slot3.Name = "Button_Slot3"
        Me.Button_Slot3.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot3.TabIndex = 42
        Me.Button_Slot3.Text = "3"
        Me.Button_Slot3.UseVisualStyleBackColor = False
        '
        'Button_Slot4
        '
        Me.Button_Slot4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot4.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot4.Location = New System.Drawing.Point(40, 105)
        Me.Button_Slot4.Name = "Button_Slot4"
        Me.Button_Slot4.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot4.TabIndex = 43
        Me.Button_Slot4.Text = "4"
        Me.Button_Slot4.UseVisualStyleBackColor = False
        '
        'Button_Slot5
        '
        Me.Button_Slot5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot5.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot5.Location = New System.Drawing.Point(40, 127)
        Me.Button_Slot5.Name = "Button_Slot5"
        Me.Button_Slot5.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot5.TabIndex = 44
        Me.Button_Slot5.Text = "5"
        Me.Button_Slot5.UseVisualStyleBackColor = False
        '
        'Button_Slot6
        '
        Me.Button_Slot6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot6.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot6.Location = New System.Drawing.Point(40, 149)
        Me.Button_Slot6.Name = "Button_Slot6"
        Me.Button_Slot6.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot6.TabIndex = 45
        Me.Button_Slot6.Text = "6"
        Me.Button_Slot6.UseVisualStyleBackColor = False
        '
        'Button_Slot7
        '
        Me.Button_Slot7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot7.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot7.Location = New System.Drawing.Point(40, 171)
        Me.Button_Slot7.Name = "Button_Slot7"
        Me.Button_Slot7.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot7.TabIndex = 46
        Me.Button_Slot7.Text = "7"
        Me.Button_Slot7.UseVisualStyleBackColor = False
        '
        'Button_Slot8
        '
        Me.Button_Slot8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot8.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot8.Location = New System.Drawing.Point(40, 193)
        Me.Button_Slot8.Name = "Button_Slot8"
        Me.Button_Slot8.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot8.TabIndex = 47
        Me.Button_Slot8.Text = "8"
        Me.Button_Slot8.UseVisualStyleBackColor = False
        '
        'Button_Slot9
        '
        Me.Button_Slot9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot9.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot9.Location = New System.Drawing.Point(40, 215)
        Me.Button_Slot9.Name = "Button_Slot9"
        Me.Button_Slot9.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot9.TabIndex = 48
        Me.Button_Slot9.Text = "9"
        Me.Button_Slot9.UseVisualStyleBackColor = False
        '
        'Button_Slot10
        '
        Me.Button_Slot10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot10.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot10.Location = New System.Drawing.Point(40, 237)
        Me.Button_Slot10.Name = "Button_Slot10"
        Me.Button_Slot10.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot10.TabIndex = 49
        Me.Button_Slot10.Text = "10"
        Me.Button_Slot10.UseVisualStyleBackColor = False
        '
        'Button_Slot11
        '
        Me.Button_Slot11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot11.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot11.Location = New System.Drawing.Point(40, 259)
        Me.Button_Slot11.Name = "Button_Slot11"
        Me.Button_Slot11.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot11.TabIndex = 50
        Me.Button_Slot11.Text = "11"
        Me.Button_Slot11.UseVisualStyleBackColor = False
        '
        'Button_Slot12
        '
        Me.Button_Slot12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot12.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot12.Location = New System.Drawing.Point(40, 281)
        Me.Button_Slot12.Name = "Button_Slot12"
        Me.Button_Slot12.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot12.TabIndex = 51
        Me.Button_Slot12.Text = "12"
        Me.Button_Slot12.UseVisualStyleBackColor = False
        '
        'Button_Slot13
        '
        Me.Button_Slot13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot13.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot13.Location = New System.Drawing.Point(40, 303)
        Me.Button_Slot13.Name = "Button_Slot13"
        Me.Button_Slot13.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot13.TabIndex = 52
        Me.Button_Slot13.Text = "13"
        Me.Button_Slot13.UseVisualStyleBackColor = False
        '
        'Button_Slot14
        '
        Me.Button_Slot14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot14.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot14.Location = New System.Drawing.Point(40, 325)
        Me.Button_Slot14.Name = "Button_Slot14"
        Me.Button_Slot14.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot14.TabIndex = 53
        Me.Button_Slot14.Text = "14"
        Me.Button_Slot14.UseVisualStyleBackColor = False
        '
        'Button_Slot15
        '
        Me.Button_Slot15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot15.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot15.Location = New System.Drawing.Point(40, 347)
        Me.Button_Slot15.Name = "Button_Slot15"
        Me.Button_Slot15.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot15.TabIndex = 54
        Me.Button_Slot15.Text = "15"
        Me.Button_Slot15.UseVisualStyleBackColor = False
        '
        'Button_Slot16
        '
        Me.Button_Slot16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot16.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot16.Location = New System.Drawing.Point(40, 369)
        Me.Button_Slot16.Name = "Button_Slot16"
        Me.Button_Slot16.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot16.TabIndex = 55
        Me.Button_Slot16.Text = "16"
        Me.Button_Slot16.UseVisualStyleBackColor = False
        '
        'Button_Slot17
        '
        Me.Button_Slot17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot17.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot17.Location = New System.Drawing.Point(40, 391)
        Me.Button_Slot17.Name = "Button_Slot17"
        Me.Button_Slot17.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot17.TabIndex = 56
        Me.Button_Slot17.Text = "17"
        Me.Button_Slot17.UseVisualStyleBackColor = False
        '
        'Button_Slot18
        '
        Me.Button_Slot18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot18.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot18.Location = New System.Drawing.Point(40, 413)
        Me.Button_Slot18.Name = "Button_Slot18"
        Me.Button_Slot18.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot18.TabIndex = 57
        Me.Button_Slot18.Text = "18"
        Me.Button_Slot18.UseVisualStyleBackColor = False
        '
        'Button_Slot19
        '
        Me.Button_Slot19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot19.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot19.Location = New System.Drawing.Point(40, 435)
        Me.Button_Slot19.Name = "Button_Slot19"
        Me.Button_Slot19.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot19.TabIndex = 58
        Me.Button_Slot19.Text = "19"
        Me.Button_Slot19.UseVisualStyleBackColor = False
        '
        'Button_Slot20
        '
        Me.Button_Slot20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Slot20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Slot20.ForeColor = System.Drawing.Color.Gray
        Me.Button_Slot20.Location = New System.Drawing.Point(40, 457)
        Me.Button_Slot20.Name = "Button_Slot20"
        Me.Button_Slot20.Size = New System.Drawing.Size(30, 21)
        Me.Button_Slot20.TabIndex = 59
        Me.Button_Slot20.Text = "20"
        Me.Button_Slot20.UseVisualStyleBackColor = False
        '
        'Label_Header
        '
        Me.Label_Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Header.ForeColor = System.Drawing.Color.Gray
        Me.Label_Header.Location = New System.Drawing.Point(130, -4)
        Me.Label_Header.Name = "Label_Header"
        Me.Label_Header.Size = New System.Drawing.Size(492, 28)
        Me.Label_Header.TabIndex = 60
        Me.Label_Header.Text = "Loading...."
        Me.Label_Header.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Verbage
        '
        Me.Label_Verbage.BackColor = System.Drawing.Color.Transparent
        Me.Label_Verbage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Verbage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Verbage.Location = New System.Drawing.Point(146, 18)
        Me.Label_Verbage.Name = "Label_Verbage"
        Me.Label_Verbage.Size = New System.Drawing.Size(453, 20)
        Me.Label_Verbage.TabIndex = 61
        Me.Label_Verbage.Text = "NOTE: Test is currently running using Memory Slot number  99"
        Me.Label_Verbage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Verbage.Visible = False
        '
        'Label_Completed
        '
        Me.Label_Completed.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Completed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Completed.ForeColor = System.Drawing.Color.Gray
        Me.Label_Completed.Location = New System.Drawing.Point(630, 15)
        Me.Label_Completed.Name = "Label_Completed"
        Me.Label_Completed.Size = New System.Drawing.Size(89, 20)
        Me.Label_Completed.TabIndex = 62
        Me.Label_Completed.Text = "Completed"
        Me.Label_Completed.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label_Function
        '
        Me.Label_Function.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Function.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Function.ForeColor = System.Drawing.Color.Gray
        Me.Label_Function.Location = New System.Drawing.Point(-1, 17)
        Me.Label_Function.Name = "Label_Function"
        Me.Label_Function.Size = New System.Drawing.Size(72, 20)
        Me.Label_Function.TabIndex = 63
        Me.Label_Function.Text = "Select"
        Me.Label_Function.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Previous
        '
        Me.Button_Previous.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Previous.ForeColor = System.Drawing.Color.Gray
        Me.Button_Previous.Location = New System.Drawing.Point(77, 510)
        Me.Button_Previous.Name = "Button_Previous"
        Me.Button_Previous.Size = New System.Drawing.Size(84, 26)
        Me.Button_Previous.TabIndex = 64
        Me.Button_Previous.Text = "<< Previous"
        Me.Button_Previous.UseVisualStyleBackColor = False
        '
        'Button_Next
        '
        Me.Button_Next.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Next.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Next.ForeColor = System.Drawing.Color.Gray
        Me.Button_Next.Location = New System.Drawing.Point(213, 510)
        Me.Button_Next.Name = "Button_Next"
        Me.Button_Next.Size = New System.Drawing.Size(84, 26)
        Me.Button_Next.TabIndex = 65
        Me.Button_Next.Text = "Next >>"
        Me.Button_Next.UseVisualStyleBackColor = False
        '
        'Label_Page
        '
        Me.Label_Page.BackColor = System.Drawing.Color.White
        Me.Label_Page.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Page.ForeColor = System.Drawing.Color.Black
        Me.Label_Page.Location = New System.Drawing.Point(162, 512)
        Me.Label_Page.Name = "Label_Page"
        Me.Label_Page.Size = New System.Drawing.Size(50, 22)
        Me.Label_Page.TabIndex = 66
        Me.Label_Page.Text = "1 of 5"
        Me.Label_Page.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Cancel
        '
        Me.Button_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.ForeColor = System.Drawing.Color.Gray
        Me.Button_Cancel.Location = New System.Drawing.Point(722, 509)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(88, 26)
        Me.Button_Cancel.TabIndex = 68
        Me.Button_Cancel.Text = "Main Menu"
        Me.Button_Cancel.UseVisualStyleBackColor = False
        '
        'Button_Del1
        '
        Me.Button_Del1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del1.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del1.Location = New System.Drawing.Point(790, 39)
        Me.Button_Del1.Name = "Button_Del1"
        Me.Button_Del1.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del1.TabIndex = 69
        Me.Button_Del1.Text = "x"
        Me.Button_Del1.UseVisualStyleBackColor = False
        '
        'Label_Del
        '
        Me.Label_Del.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Del.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del.ForeColor = System.Drawing.Color.Gray
        Me.Label_Del.Location = New System.Drawing.Point(770, 14)
        Me.Label_Del.Name = "Label_Del"
        Me.Label_Del.Size = New System.Drawing.Size(59, 20)
        Me.Label_Del.TabIndex = 70
        Me.Label_Del.Text = "Delete"
        Me.Label_Del.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button_Del2
        '
        Me.Button_Del2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del2.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del2.Location = New System.Drawing.Point(790, 61)
        Me.Button_Del2.Name = "Button_Del2"
        Me.Button_Del2.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del2.TabIndex = 71
        Me.Button_Del2.Text = "x"
        Me.Button_Del2.UseVisualStyleBackColor = False
        '
        'Button_Del4
        '
        Me.Button_Del4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del4.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del4.Location = New System.Drawing.Point(790, 105)
        Me.Button_Del4.Name = "Button_Del4"
        Me.Button_Del4.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del4.TabIndex = 73
        Me.Button_Del4.Text = "x"
        Me.Button_Del4.UseVisualStyleBackColor = False
        '
        'Button_Del3
        '
        Me.Button_Del3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del3.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del3.Location = New System.Drawing.Point(790, 83)
        Me.Button_Del3.Name = "Button_Del3"
        Me.Button_Del3.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del3.TabIndex = 72
        Me.Button_Del3.Text = "x"
        Me.Button_Del3.UseVisualStyleBackColor = False
        '
        'Button_Del8
        '
        Me.Button_Del8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del8.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del8.Location = New System.Drawing.Point(790, 193)
        Me.Button_Del8.Name = "Button_Del8"
        Me.Button_Del8.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del8.TabIndex = 77
        Me.Button_Del8.Text = "x"
        Me.Button_Del8.UseVisualStyleBackColor = False
        '
        'Button_Del7
        '
        Me.Button_Del7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del7.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del7.Location = New System.Drawing.Point(790, 171)
        Me.Button_Del7.Name = "Button_Del7"
        Me.Button_Del7.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del7.TabIndex = 76
        Me.Button_Del7.Text = "x"
        Me.Button_Del7.UseVisualStyleBackColor = False
        '
        'Button_Del6
        '
        Me.Button_Del6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del6.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del6.Location = New System.Drawing.Point(790, 149)
        Me.Button_Del6.Name = "Button_Del6"
        Me.Button_Del6.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del6.TabIndex = 75
        Me.Button_Del6.Text = "x"
        Me.Button_Del6.UseVisualStyleBackColor = False
        '
        'Button_Del5
        '
        Me.Button_Del5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del5.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del5.Location = New System.Drawing.Point(790, 127)
        Me.Button_Del5.Name = "Button_Del5"
        Me.Button_Del5.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del5.TabIndex = 74
        Me.Button_Del5.Text = "x"
        Me.Button_Del5.UseVisualStyleBackColor = False
        '
        'Button_Del16
        '
        Me.Button_Del16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del16.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del16.Location = New System.Drawing.Point(790, 369)
        Me.Button_Del16.Name = "Button_Del16"
        Me.Button_Del16.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del16.TabIndex = 85
        Me.Button_Del16.Text = "x"
        Me.Button_Del16.UseVisualStyleBackColor = False
        '
        'Button_Del15
        '
        Me.Button_Del15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del15.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del15.Location = New System.Drawing.Point(790, 347)
        Me.Button_Del15.Name = "Button_Del15"
        Me.Button_Del15.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del15.TabIndex = 84
        Me.Button_Del15.Text = "x"
        Me.Button_Del15.UseVisualStyleBackColor = False
        '
        'Button_Del14
        '
        Me.Button_Del14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del14.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del14.Location = New System.Drawing.Point(790, 325)
        Me.Button_Del14.Name = "Button_Del14"
        Me.Button_Del14.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del14.TabIndex = 83
        Me.Button_Del14.Text = "x"
        Me.Button_Del14.UseVisualStyleBackColor = False
        '
        'Button_Del13
        '
        Me.Button_Del13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del13.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del13.Location = New System.Drawing.Point(790, 303)
        Me.Button_Del13.Name = "Button_Del13"
        Me.Button_Del13.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del13.TabIndex = 82
        Me.Button_Del13.Text = "x"
        Me.Button_Del13.UseVisualStyleBackColor = False
        '
        'Button_Del12
        '
        Me.Button_Del12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del12.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del12.Location = New System.Drawing.Point(790, 281)
        Me.Button_Del12.Name = "Button_Del12"
        Me.Button_Del12.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del12.TabIndex = 81
        Me.Button_Del12.Text = "x"
        Me.Button_Del12.UseVisualStyleBackColor = False
        '
        'Button_Del11
        '
        Me.Button_Del11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del11.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del11.Location = New System.Drawing.Point(790, 259)
        Me.Button_Del11.Name = "Button_Del11"
        Me.Button_Del11.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del11.TabIndex = 80
        Me.Button_Del11.Text = "x"
        Me.Button_Del11.UseVisualStyleBackColor = False
        '
        'Button_Del10
        '
        Me.Button_Del10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del10.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del10.Location = New System.Drawing.Point(790, 237)
        Me.Button_Del10.Name = "Button_Del10"
        Me.Button_Del10.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del10.TabIndex = 79
        Me.Button_Del10.Text = "x"
        Me.Button_Del10.UseVisualStyleBackColor = False
        '
        'Button_Del9
        '
        Me.Button_Del9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del9.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del9.Location = New System.Drawing.Point(790, 215)
        Me.Button_Del9.Name = "Button_Del9"
        Me.Button_Del9.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del9.TabIndex = 78
        Me.Button_Del9.Text = "x"
        Me.Button_Del9.UseVisualStyleBackColor = False
        '
        'Button_Del20
        '
        Me.Button_Del20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del20.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del20.Location = New System.Drawing.Point(790, 457)
        Me.Button_Del20.Name = "Button_Del20"
        Me.Button_Del20.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del20.TabIndex = 89
        Me.Button_Del20.Text = "x"
        Me.Button_Del20.UseVisualStyleBackColor = False
        '
        'Button_Del19
        '
        Me.Button_Del19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del19.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del19.Location = New System.Drawing.Point(790, 435)
        Me.Button_Del19.Name = "Button_Del19"
        Me.Button_Del19.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del19.TabIndex = 88
        Me.Button_Del19.Text = "x"
        Me.Button_Del19.UseVisualStyleBackColor = False
        '
        'Button_Del18
        '
        Me.Button_Del18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del18.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del18.Location = New System.Drawing.Point(790, 413)
        Me.Button_Del18.Name = "Button_Del18"
        Me.Button_Del18.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del18.TabIndex = 87
        Me.Button_Del18.Text = "x"
        Me.Button_Del18.UseVisualStyleBackColor = False
        '
        'Button_Del17
        '
        Me.Button_Del17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Del17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del17.ForeColor = System.Drawing.Color.Gray
        Me.Button_Del17.Location = New System.Drawing.Point(790, 391)
        Me.Button_Del17.Name = "Button_Del17"
        Me.Button_Del17.Size = New System.Drawing.Size(20, 21)
        Me.Button_Del17.TabIndex = 86
        Me.Button_Del17.Text = "x"
        Me.Button_Del17.UseVisualStyleBackColor = False
        '
        'Label_Msg
        '
        Me.Label_Msg.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Msg.Location = New System.Drawing.Point(392, 509)
        Me.Label_Msg.Name = "Label_Msg"
        Me.Label_Msg.Size = New System.Drawing.Size(325, 22)
        Me.Label_Msg.TabIndex = 90
        Me.Label_Msg.Text = "Test just completed is in Memory Slot  #99"
        Me.Label_Msg.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'CheckBox_Include_Profile
        '
        Me.CheckBox_Include_Profile.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CheckBox_Include_Profile.Checked = True
        Me.CheckBox_Include_Profile.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Include_Profile.ForeColor = System.Drawing.Color.Gray
        Me.CheckBox_Include_Profile.Location = New System.Drawing.Point(140, 483)
        Me.CheckBox_Include_Profile.Name = "CheckBox_Include_Profile"
        Me.CheckBox_Include_Profile.Size = New System.Drawing.Size(220, 20)
        Me.CheckBox_Include_Profile.TabIndex = 91
        Me.CheckBox_Include_Profile.Text = "Include Profile with the Export file"
        Me.CheckBox_Include_Profile.UseVisualStyleBackColor = False
        Me.CheckBox_Include_Profile.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(-24, -12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(869, 574)
        Me.PictureBox1.TabIndex = 551
        Me.PictureBox1.TabStop = False
        '
        'Label_Size
        '
        Me.Label_Size.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size.ForeColor = System.Drawing.Color.Gray
        Me.Label_Size.Location = New System.Drawing.Point(725, 14)
        Me.Label_Size.Name = "Label_Size"
        Me.Label_Size.Size = New System.Drawing.Size(50, 20)
        Me.Label_Size.TabIndex = 572
        Me.Label_Size.Text = "Size"
        Me.Label_Size.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_Size_Slot1
        '
        Me.Label_Size_Slot1.BackColor = System.Drawing.Color.Silver
        Me.Label_Size_Slot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot1.Location = New System.Drawing.Point(728, 40)
        Me.Label_Size_Slot1.Name = "Label_Size_Slot1"
        Me.Label_Size_Slot1.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot1.TabIndex = 571
        Me.Label_Size_Slot1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot2
        '
        Me.Label_Size_Slot2.BackColor = System.Drawing.Color.White
        Me.Label_Size_Slot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot2.Location = New System.Drawing.Point(728, 62)
        Me.Label_Size_Slot2.Name = "Label_Size_Slot2"
        Me.Label_Size_Slot2.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot2.TabIndex = 570
        Me.Label_Size_Slot2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot3
        '
        Me.Label_Size_Slot3.BackColor = System.Drawing.Color.Silver
        Me.Label_Size_Slot3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot3.Location = New System.Drawing.Point(728, 84)
        Me.Label_Size_Slot3.Name = "Label_Size_Slot3"
        Me.Label_Size_Slot3.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot3.TabIndex = 569
        Me.Label_Size_Slot3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot4
        '
        Me.Label_Size_Slot4.BackColor = System.Drawing.Color.White
        Me.Label_Size_Slot4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot4.Location = New System.Drawing.Point(728, 106)
        Me.Label_Size_Slot4.Name = "Label_Size_Slot4"
        Me.Label_Size_Slot4.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot4.TabIndex = 568
        Me.Label_Size_Slot4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot5
        '
        Me.Label_Size_Slot5.BackColor = System.Drawing.Color.Silver
        Me.Label_Size_Slot5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot5.Location = New System.Drawing.Point(728, 128)
        Me.Label_Size_Slot5.Name = "Label_Size_Slot5"
        Me.Label_Size_Slot5.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot5.TabIndex = 567
        Me.Label_Size_Slot5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot6
        '
        Me.Label_Size_Slot6.BackColor = System.Drawing.Color.White
        Me.Label_Size_Slot6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot6.Location = New System.Drawing.Point(728, 150)
        Me.Label_Size_Slot6.Name = "Label_Size_Slot6"
        Me.Label_Size_Slot6.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot6.TabIndex = 566
        Me.Label_Size_Slot6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot7
        '
        Me.Label_Size_Slot7.BackColor = System.Drawing.Color.Silver
        Me.Label_Size_Slot7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot7.Location = New System.Drawing.Point(728, 172)
        Me.Label_Size_Slot7.Name = "Label_Size_Slot7"
        Me.Label_Size_Slot7.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot7.TabIndex = 565
        Me.Label_Size_Slot7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot8
        '
        Me.Label_Size_Slot8.BackColor = System.Drawing.Color.White
        Me.Label_Size_Slot8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot8.Location = New System.Drawing.Point(728, 194)
        Me.Label_Size_Slot8.Name = "Label_Size_Slot8"
        Me.Label_Size_Slot8.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot8.TabIndex = 564
        Me.Label_Size_Slot8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot9
        '
        Me.Label_Size_Slot9.BackColor = System.Drawing.Color.Silver
        Me.Label_Size_Slot9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot9.Location = New System.Drawing.Point(728, 216)
        Me.Label_Size_Slot9.Name = "Label_Size_Slot9"
        Me.Label_Size_Slot9.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot9.TabIndex = 563
        Me.Label_Size_Slot9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot10
        '
        Me.Label_Size_Slot10.BackColor = System.Drawing.Color.White
        Me.Label_Size_Slot10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot10.Location = New System.Drawing.Point(728, 238)
        Me.Label_Size_Slot10.Name = "Label_Size_Slot10"
        Me.Label_Size_Slot10.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot10.TabIndex = 562
        Me.Label_Size_Slot10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot11
        '
        Me.Label_Size_Slot11.BackColor = System.Drawing.Color.Silver
        Me.Label_Size_Slot11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot11.Location = New System.Drawing.Point(728, 260)
        Me.Label_Size_Slot11.Name = "Label_Size_Slot11"
        Me.Label_Size_Slot11.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot11.TabIndex = 561
        Me.Label_Size_Slot11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot12
        '
        Me.Label_Size_Slot12.BackColor = System.Drawing.Color.White
        Me.Label_Size_Slot12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot12.Location = New System.Drawing.Point(728, 282)
        Me.Label_Size_Slot12.Name = "Label_Size_Slot12"
        Me.Label_Size_Slot12.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot12.TabIndex = 560
        Me.Label_Size_Slot12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot13
        '
        Me.Label_Size_Slot13.BackColor = System.Drawing.Color.Silver
        Me.Label_Size_Slot13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot13.Location = New System.Drawing.Point(728, 304)
        Me.Label_Size_Slot13.Name = "Label_Size_Slot13"
        Me.Label_Size_Slot13.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot13.TabIndex = 559
        Me.Label_Size_Slot13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot14
        '
        Me.Label_Size_Slot14.BackColor = System.Drawing.Color.White
        Me.Label_Size_Slot14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot14.Location = New System.Drawing.Point(728, 326)
        Me.Label_Size_Slot14.Name = "Label_Size_Slot14"
        Me.Label_Size_Slot14.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot14.TabIndex = 558
        Me.Label_Size_Slot14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot15
        '
        Me.Label_Size_Slot15.BackColor = System.Drawing.Color.Silver
        Me.Label_Size_Slot15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot15.Location = New System.Drawing.Point(728, 348)
        Me.Label_Size_Slot15.Name = "Label_Size_Slot15"
        Me.Label_Size_Slot15.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot15.TabIndex = 557
        Me.Label_Size_Slot15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot16
        '
        Me.Label_Size_Slot16.BackColor = System.Drawing.Color.White
        Me.Label_Size_Slot16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot16.Location = New System.Drawing.Point(728, 370)
        Me.Label_Size_Slot16.Name = "Label_Size_Slot16"
        Me.Label_Size_Slot16.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot16.TabIndex = 556
        Me.Label_Size_Slot16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot17
        '
        Me.Label_Size_Slot17.BackColor = System.Drawing.Color.Silver
        Me.Label_Size_Slot17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot17.Location = New System.Drawing.Point(728, 392)
        Me.Label_Size_Slot17.Name = "Label_Size_Slot17"
        Me.Label_Size_Slot17.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot17.TabIndex = 555
        Me.Label_Size_Slot17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot18
        '
        Me.Label_Size_Slot18.BackColor = System.Drawing.Color.White
        Me.Label_Size_Slot18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot18.Location = New System.Drawing.Point(728, 414)
        Me.Label_Size_Slot18.Name = "Label_Size_Slot18"
        Me.Label_Size_Slot18.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot18.TabIndex = 554
        Me.Label_Size_Slot18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot19
        '
        Me.Label_Size_Slot19.BackColor = System.Drawing.Color.Silver
        Me.Label_Size_Slot19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot19.Location = New System.Drawing.Point(728, 436)
        Me.Label_Size_Slot19.Name = "Label_Size_Slot19"
        Me.Label_Size_Slot19.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot19.TabIndex = 553
        Me.Label_Size_Slot19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Size_Slot20
        '
        Me.Label_Size_Slot20.BackColor = System.Drawing.Color.White
        Me.Label_Size_Slot20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Size_Slot20.Location = New System.Drawing.Point(728, 458)
        Me.Label_Size_Slot20.Name = "Label_Size_Slot20"
        Me.Label_Size_Slot20.Size = New System.Drawing.Size(46, 20)
        Me.Label_Size_Slot20.TabIndex = 552
        Me.Label_Size_Slot20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_Interlace_Events
        '
        Me.CheckBox_Interlace_Events.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CheckBox_Interlace_Events.ForeColor = System.Drawing.Color.Gray
        Me.CheckBox_Interlace_Events.Location = New System.Drawing.Point(367, 483)
        Me.CheckBox_Interlace_Events.Name = "CheckBox_Interlace_Events"
        Me.CheckBox_Interlace_Events.Size = New System.Drawing.Size(436, 20)
        Me.CheckBox_Interlace_Events.TabIndex = 573
        Me.CheckBox_Interlace_Events.Text = "Interlace logged events (such as TEST PAUSE) with the data section."
        Me.CheckBox_Interlace_Events.UseVisualStyleBackColor = False
        Me.CheckBox_Interlace_Events.Visible = False
        '
        'Timer_Progress
        '
        Me.Timer_Progress.Enabled = True
        Me.Timer_Progress.Interval = 300
        '
        'CheckBox_Exp1
        '
        Me.CheckBox_Exp1.AutoSize = True
        Me.CheckBox_Exp1.Location = New System.Drawing.Point(18, 42)
        Me.CheckBox_Exp1.Name = "CheckBox_Exp1"
        Me.CheckBox_Exp1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp1.TabIndex = 574
        Me.CheckBox_Exp1.UseVisualStyleBackColor = True
        Me.CheckBox_Exp1.Visible = False
        '
        'CheckBox_Exp2
        '
        Me.CheckBox_Exp2.AutoSize = True
        Me.CheckBox_Exp2.Location = New System.Drawing.Point(18, 64)
        Me.CheckBox_Exp2.Name = "CheckBox_Exp2"
        Me.CheckBox_Exp2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp2.TabIndex = 575
        Me.CheckBox_Exp2.UseVisualStyleBackColor = True
        Me.CheckBox_Exp2.Visible = False
        '
        'CheckBox_Exp4
        '
        Me.CheckBox_Exp4.AutoSize = True
        Me.CheckBox_Exp4.Location = New System.Drawing.Point(18, 108)
        Me.CheckBox_Exp4.Name = "CheckBox_Exp4"
        Me.CheckBox_Exp4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp4.TabIndex = 577
        Me.CheckBox_Exp4.UseVisualStyleBackColor = True
        Me.CheckBox_Exp4.Visible = False
        '
        'CheckBox_Exp3
        '
        Me.CheckBox_Exp3.AutoSize = True
        Me.CheckBox_Exp3.Location = New System.Drawing.Point(18, 86)
        Me.CheckBox_Exp3.Name = "CheckBox_Exp3"
        Me.CheckBox_Exp3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp3.TabIndex = 576
        Me.CheckBox_Exp3.UseVisualStyleBackColor = True
        Me.CheckBox_Exp3.Visible = False
        '
        'CheckBox_Exp8
        '
        Me.CheckBox_Exp8.AutoSize = True
        Me.CheckBox_Exp8.Location = New System.Drawing.Point(18, 196)
        Me.CheckBox_Exp8.Name = "CheckBox_Exp8"
        Me.CheckBox_Exp8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp8.TabIndex = 581
        Me.CheckBox_Exp8.UseVisualStyleBackColor = True
        Me.CheckBox_Exp8.Visible = False
        '
        'CheckBox_Exp7
        '
        Me.CheckBox_Exp7.AutoSize = True
        Me.CheckBox_Exp7.Location = New System.Drawing.Point(18, 174)
        Me.CheckBox_Exp7.Name = "CheckBox_Exp7"
        Me.CheckBox_Exp7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp7.TabIndex = 580
        Me.CheckBox_Exp7.UseVisualStyleBackColor = True
        Me.CheckBox_Exp7.Visible = False
        '
        'CheckBox_Exp6
        '
        Me.CheckBox_Exp6.AutoSize = True
        Me.CheckBox_Exp6.Location = New System.Drawing.Point(18, 152)
        Me.CheckBox_Exp6.Name = "CheckBox_Exp6"
        Me.CheckBox_Exp6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp6.TabIndex = 579
        Me.CheckBox_Exp6.UseVisualStyleBackColor = True
        Me.CheckBox_Exp6.Visible = False
        '
        'CheckBox_Exp5
        '
        Me.CheckBox_Exp5.AutoSize = True
        Me.CheckBox_Exp5.Location = New System.Drawing.Point(18, 130)
        Me.CheckBox_Exp5.Name = "CheckBox_Exp5"
        Me.CheckBox_Exp5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp5.TabIndex = 578
        Me.CheckBox_Exp5.UseVisualStyleBackColor = True
        Me.CheckBox_Exp5.Visible = False
        '
        'CheckBox_Exp10
        '
        Me.CheckBox_Exp10.AutoSize = True
        Me.CheckBox_Exp10.Location = New System.Drawing.Point(18, 241)
        Me.CheckBox_Exp10.Name = "CheckBox_Exp10"
        Me.CheckBox_Exp10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp10.TabIndex = 583
        Me.CheckBox_Exp10.UseVisualStyleBackColor = True
        Me.CheckBox_Exp10.Visible = False
        '
        'CheckBox_Exp9
        '
        Me.CheckBox_Exp9.AutoSize = True
        Me.CheckBox_Exp9.Location = New System.Drawing.Point(18, 219)
        Me.CheckBox_Exp9.Name = "CheckBox_Exp9"
        Me.CheckBox_Exp9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp9.TabIndex = 582
        Me.CheckBox_Exp9.UseVisualStyleBackColor = True
        Me.CheckBox_Exp9.Visible = False
        '
        'CheckBox_Exp20
        '
        Me.CheckBox_Exp20.AutoSize = True
        Me.CheckBox_Exp20.Location = New System.Drawing.Point(18, 461)
        Me.CheckBox_Exp20.Name = "CheckBox_Exp20"
        Me.CheckBox_Exp20.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp20.TabIndex = 593
        Me.CheckBox_Exp20.UseVisualStyleBackColor = True
        Me.CheckBox_Exp20.Visible = False
        '
        'CheckBox_Exp19
        '
        Me.CheckBox_Exp19.AutoSize = True
        Me.CheckBox_Exp19.Location = New System.Drawing.Point(18, 439)
        Me.CheckBox_Exp19.Name = "CheckBox_Exp19"
        Me.CheckBox_Exp19.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp19.TabIndex = 592
        Me.CheckBox_Exp19.UseVisualStyleBackColor = True
        Me.CheckBox_Exp19.Visible = False
        '
        'CheckBox_Exp18
        '
        Me.CheckBox_Exp18.AutoSize = True
        Me.CheckBox_Exp18.Location = New System.Drawing.Point(18, 416)
        Me.CheckBox_Exp18.Name = "CheckBox_Exp18"
        Me.CheckBox_Exp18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp18.TabIndex = 591
        Me.CheckBox_Exp18.UseVisualStyleBackColor = True
        Me.CheckBox_Exp18.Visible = False
        '
        'CheckBox_Exp17
        '
        Me.CheckBox_Exp17.AutoSize = True
        Me.CheckBox_Exp17.Location = New System.Drawing.Point(18, 394)
        Me.CheckBox_Exp17.Name = "CheckBox_Exp17"
        Me.CheckBox_Exp17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp17.TabIndex = 590
        Me.CheckBox_Exp17.UseVisualStyleBackColor = True
        Me.CheckBox_Exp17.Visible = False
        '
        'CheckBox_Exp16
        '
        Me.CheckBox_Exp16.AutoSize = True
        Me.CheckBox_Exp16.Location = New System.Drawing.Point(18, 372)
        Me.CheckBox_Exp16.Name = "CheckBox_Exp16"
        Me.CheckBox_Exp16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp16.TabIndex = 589
        Me.CheckBox_Exp16.UseVisualStyleBackColor = True
        Me.CheckBox_Exp16.Visible = False
        '
        'CheckBox_Exp15
        '
        Me.CheckBox_Exp15.AutoSize = True
        Me.CheckBox_Exp15.Location = New System.Drawing.Point(18, 350)
        Me.CheckBox_Exp15.Name = "CheckBox_Exp15"
        Me.CheckBox_Exp15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp15.TabIndex = 588
        Me.CheckBox_Exp15.UseVisualStyleBackColor = True
        Me.CheckBox_Exp15.Visible = False
        '
        'CheckBox_Exp14
        '
        Me.CheckBox_Exp14.AutoSize = True
        Me.CheckBox_Exp14.Location = New System.Drawing.Point(18, 328)
        Me.CheckBox_Exp14.Name = "CheckBox_Exp14"
        Me.CheckBox_Exp14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp14.TabIndex = 587
        Me.CheckBox_Exp14.UseVisualStyleBackColor = True
        Me.CheckBox_Exp14.Visible = False
        '
        'CheckBox_Exp13
        '
        Me.CheckBox_Exp13.AutoSize = True
        Me.CheckBox_Exp13.Location = New System.Drawing.Point(18, 306)
        Me.CheckBox_Exp13.Name = "CheckBox_Exp13"
        Me.CheckBox_Exp13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp13.TabIndex = 586
        Me.CheckBox_Exp13.UseVisualStyleBackColor = True
        Me.CheckBox_Exp13.Visible = False
        '
        'CheckBox_Exp12
        '
        Me.CheckBox_Exp12.AutoSize = True
        Me.CheckBox_Exp12.Location = New System.Drawing.Point(18, 284)
        Me.CheckBox_Exp12.Name = "CheckBox_Exp12"
        Me.CheckBox_Exp12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp12.TabIndex = 585
        Me.CheckBox_Exp12.UseVisualStyleBackColor = True
        Me.CheckBox_Exp12.Visible = False
        '
        'CheckBox_Exp11
        '
        Me.CheckBox_Exp11.AutoSize = True
        Me.CheckBox_Exp11.Location = New System.Drawing.Point(18, 262)
        Me.CheckBox_Exp11.Name = "CheckBox_Exp11"
        Me.CheckBox_Exp11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Exp11.TabIndex = 584
        Me.CheckBox_Exp11.UseVisualStyleBackColor = True
        Me.CheckBox_Exp11.Visible = False
        '
        'Button_Exp_Group
        '
        Me.Button_Exp_Group.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Exp_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Exp_Group.ForeColor = System.Drawing.Color.Gray
        Me.Button_Exp_Group.Location = New System.Drawing.Point(11, 478)
        Me.Button_Exp_Group.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Exp_Group.Name = "Button_Exp_Group"
        Me.Button_Exp_Group.Size = New System.Drawing.Size(97, 21)
        Me.Button_Exp_Group.TabIndex = 594
        Me.Button_Exp_Group.Text = "Export Group"
        Me.Button_Exp_Group.UseVisualStyleBackColor = False
        Me.Button_Exp_Group.Visible = False
        '
        'Label_Exp_Count
        '
        Me.Label_Exp_Count.BackColor = System.Drawing.Color.White
        Me.Label_Exp_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Exp_Count.ForeColor = System.Drawing.Color.Black
        Me.Label_Exp_Count.Location = New System.Drawing.Point(44, 516)
        Me.Label_Exp_Count.Name = "Label_Exp_Count"
        Me.Label_Exp_Count.Size = New System.Drawing.Size(24, 18)
        Me.Label_Exp_Count.TabIndex = 595
        Me.Label_Exp_Count.Text = "99"
        Me.Label_Exp_Count.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Exp_Count.Visible = False
        '
        'Button_Sel_All
        '
        Me.Button_Sel_All.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Sel_All.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Sel_All.ForeColor = System.Drawing.Color.Gray
        Me.Button_Sel_All.Location = New System.Drawing.Point(11, 517)
        Me.Button_Sel_All.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Sel_All.Name = "Button_Sel_All"
        Me.Button_Sel_All.Size = New System.Drawing.Size(28, 19)
        Me.Button_Sel_All.TabIndex = 596
        Me.Button_Sel_All.Text = "All"
        Me.Button_Sel_All.UseVisualStyleBackColor = False
        Me.Button_Sel_All.Visible = False
        '
        'Button_Sel_None
        '
        Me.Button_Sel_None.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button_Sel_None.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Sel_None.ForeColor = System.Drawing.Color.Gray
        Me.Button_Sel_None.Location = New System.Drawing.Point(11, 498)
        Me.Button_Sel_None.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Sel_None.Name = "Button_Sel_None"
        Me.Button_Sel_None.Size = New System.Drawing.Size(28, 19)
        Me.Button_Sel_None.TabIndex = 597
        Me.Button_Sel_None.Text = "Clr."
        Me.Button_Sel_None.UseVisualStyleBackColor = False
        Me.Button_Sel_None.Visible = False
        '
        'Label_Count
        '
        Me.Label_Count.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Count.ForeColor = System.Drawing.Color.Gray
        Me.Label_Count.Location = New System.Drawing.Point(39, 502)
        Me.Label_Count.Name = "Label_Count"
        Me.Label_Count.Size = New System.Drawing.Size(36, 15)
        Me.Label_Count.TabIndex = 598
        Me.Label_Count.Text = "Count"
        Me.Label_Count.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label_Count.Visible = False
        '
        'Button_Help
        '
        Me.Button_Help.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Help.Location = New System.Drawing.Point(305, 512)
        Me.Button_Help.Name = "Button_Help"
        Me.Button_Help.Size = New System.Drawing.Size(77, 22)
        Me.Button_Help.TabIndex = 652
        Me.Button_Help.Text = "Help"
        Me.Button_Help.UseVisualStyleBackColor = False
        '
        'Label_Enable_Raw
        '
        Me.Label_Enable_Raw.BackColor = System.Drawing.Color.LightPink
        Me.Label_Enable_Raw.Enabled = False
        Me.Label_Enable_Raw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Enable_Raw.ForeColor = System.Drawing.Color.Purple
        Me.Label_Enable_Raw.Location = New System.Drawing.Point(22, -1)
        Me.Label_Enable_Raw.Name = "Label_Enable_Raw"
        Me.Label_Enable_Raw.Size = New System.Drawing.Size(205, 20)
        Me.Label_Enable_Raw.TabIndex = 653
        Me.Label_Enable_Raw.Text = "Click here to export ""raw"" data"
        Me.Label_Enable_Raw.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Enable_Raw.Visible = False
        '
        'Mem_Slots
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(828, 536)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label_Enable_Raw)
        Me.Controls.Add(Me.Button_Help)
        Me.Controls.Add(Me.Button_Sel_All)
        Me.Controls.Add(Me.Button_Sel_None)
        Me.Controls.Add(Me.Button_Exp_Group)
        Me.Controls.Add(Me.Label_Count)
        Me.Controls.Add(Me.Label_Exp_Count)
        Me.Controls.Add(Me.CheckBox_Exp20)
        Me.Controls.Add(Me.CheckBox_Exp19)
        Me.Controls.Add(Me.CheckBox_Exp18)
        Me.Controls.Add(Me.CheckBox_Exp17)
        Me.Controls.Add(Me.CheckBox_Exp16)
        Me.Controls.Add(Me.CheckBox_Exp15)
        Me.Controls.Add(Me.CheckBox_Exp14)
        Me.Controls.Add(Me.CheckBox_Exp13)
        Me.Controls.Add(Me.CheckBox_Exp12)
        Me.Controls.Add(Me.CheckBox_Exp11)
        Me.Controls.Add(Me.CheckBox_Exp10)
        Me.Controls.Add(Me.CheckBox_Exp9)
        Me.Controls.Add(Me.CheckBox_Exp8)
        Me.Controls.Add(Me.CheckBox_Exp7)
        Me.Controls.Add(Me.CheckBox_Exp6)
        Me.Controls.Add(Me.CheckBox_Exp5)
        Me.Controls.Add(Me.CheckBox_Exp4)
        Me.Controls.Add(Me.CheckBox_Exp3)
        Me.Controls.Add(Me.CheckBox_Exp2)
        Me.Controls.Add(Me.CheckBox_Exp1)
        Me.Controls.Add(Me.CheckBox_Interlace_Events)
        Me.Controls.Add(Me.Label_Size)
        Me.Controls.Add(Me.Label_Size_Slot1)
        Me.Controls.Add(Me.Label_Size_Slot2)
        Me.Controls.Add(Me.Label_Size_Slot3)
        Me.Controls.Add(Me.Label_Size_Slot4)
        Me.Controls.Add(Me.Label_Size_Slot5)
        Me.Controls.Add(Me.Label_Size_Slot6)
        Me.Controls.Add(Me.Label_Size_Slot7)
        Me.Controls.Add(Me.Label_Size_Slot8)
        Me.Controls.Add(Me.Label_Size_Slot9)
        Me.Controls.Add(Me.Label_Size_Slot10)
        Me.Controls.Add(Me.Label_Size_Slot11)
        Me.Controls.Add(Me.Label_Size_Slot12)
        Me.Controls.Add(Me.Label_Size_Slot13)
        Me.Controls.Add(Me.Label_Size_Slot14)
        Me.Controls.Add(Me.Label_Size_Slot15)
        Me.Controls.Add(Me.Label_Size_Slot16)
        Me.Controls.Add(Me.Label_Size_Slot17)
        Me.Controls.Add(Me.Label_Size_Slot18)
        Me.Controls.Add(Me.Label_Size_Slot19)
        Me.Controls.Add(Me.Label_Size_Slot20)
        Me.Controls.Add(Me.Label_Header)
        Me.Controls.Add(Me.CheckBox_Include_Profile)
        Me.Controls.Add(Me.Label_Msg)
        Me.Controls.Add(Me.Button_Del20)
        Me.Controls.Add(Me.Button_Del19)
        Me.Controls.Add(Me.Button_Del18)
        Me.Controls.Add(Me.Button_Del17)
        Me.Controls.Add(Me.Button_Del16)
        Me.Controls.Add(Me.Button_Del15)
        Me.Controls.Add(Me.Button_Del14)
        Me.Controls.Add(Me.Button_Del13)
        Me.Controls.Add(Me.Button_Del12)
        Me.Controls.Add(Me.Button_Del11)
        Me.Controls.Add(Me.Button_Del10)
        Me.Controls.Add(Me.Button_Del9)
        Me.Controls.Add(Me.Button_Del8)
        Me.Controls.Add(Me.Button_Del7)
        Me.Controls.Add(Me.Button_Del6)
        Me.Controls.Add(Me.Button_Del5)
        Me.Controls.Add(Me.Button_Del4)
        Me.Controls.Add(Me.Button_Del3)
        Me.Controls.Add(Me.Button_Del2)
        Me.Controls.Add(Me.Label_Del)
        Me.Controls.Add(Me.Button_Del1)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Label_Page)
        Me.Controls.Add(Me.Button_Next)
        Me.Controls.Add(Me.Button_Previous)
        Me.Controls.Add(Me.Label_Function)
        Me.Controls.Add(Me.Label_Completed)
        Me.Controls.Add(Me.Label_Verbage)
        Me.Controls.Add(Me.Button_Slot20)
        Me.Controls.Add(Me.Button_Slot19)
        Me.Controls.Add(Me.Button_Slot18)
        Me.Controls.Add(Me.Button_Slot17)
        Me.Controls.Add(Me.Button_Slot16)
        Me.Controls.Add(Me.Button_Slot15)
        Me.Controls.Add(Me.Button_Slot14)
        Me.Controls.Add(Me.Button_Slot13)
        Me.Controls.Add(Me.Button_Slot12)
        Me.Controls.Add(Me.Button_Slot11)
        Me.Controls.Add(Me.Button_Slot10)
        Me.Controls.Add(Me.Button_Slot9)
        Me.Controls.Add(Me.Button_Slot8)
        Me.Controls.Add(Me.Button_Slot7)
        Me.Controls.Add(Me.Button_Slot6)
        Me.Controls.Add(Me.Button_Slot5)
        Me.Controls.Add(Me.Button_Slot4)
        Me.Controls.Add(Me.Button_Slot3)
        Me.Controls.Add(Me.Button_Slot2)
        Me.Controls.Add(Me.Button_Slot1)
        Me.Controls.Add(Me.Label_Date_Slot1)
        Me.Controls.Add(Me.Label_Date_Slot2)
        Me.Controls.Add(Me.Label_Date_Slot3)
        Me.Controls.Add(Me.Label_Date_Slot4)
        Me.Controls.Add(Me.Label_Date_Slot5)
        Me.Controls.Add(Me.Label_Date_Slot6)
        Me.Controls.Add(Me.Label_Date_Slot7)
        Me.Controls.Add(Me.Label_Date_Slot8)
        Me.Controls.Add(Me.Label_Date_Slot9)
        Me.Controls.Add(Me.Label_Date_Slot10)
        Me.Controls.Add(Me.Label_Date_Slot11)
        Me.Controls.Add(Me.Label_Date_Slot12)
        Me.Controls.Add(Me.Label_Date_Slot13)
        Me.Controls.Add(Me.Label_Date_Slot14)
        Me.Controls.Add(Me.Label_Date_Slot15)
        Me.Controls.Add(Me.Label_Date_Slot16)
        Me.Controls.Add(Me.Label_Date_Slot17)
        Me.Controls.Add(Me.Label_Date_Slot18)
        Me.Controls.Add(Me.Label_Date_Slot19)
        Me.Controls.Add(Me.Label_Date_Slot20)
        Me.Controls.Add(Me.Label_Name_Slot20)
        Me.Controls.Add(Me.Label_Name_Slot19)
        Me.Controls.Add(Me.Label_Name_Slot18)
        Me.Controls.Add(Me.Label_Name_Slot17)
        Me.Controls.Add(Me.Label_Name_Slot16)
        Me.Controls.Add(Me.Label_Name_Slot15)
        Me.Controls.Add(Me.Label_Name_Slot14)
        Me.Controls.Add(Me.Label_Name_Slot13)
        Me.Controls.Add(Me.Label_Name_Slot12)
        Me.Controls.Add(Me.Label_Name_Slot11)
        Me.Controls.Add(Me.Label_Name_Slot10)
        Me.Controls.Add(Me.Label_Name_Slot9)
        Me.Controls.Add(Me.Label_Name_Slot8)
        Me.Controls.Add(Me.Label_Name_Slot7)
        Me.Controls.Add(Me.Label_Name_Slot6)
        Me.Controls.Add(Me.Label_Name_Slot5)
        Me.Controls.Add(Me.Label_Name_Slot4)
        Me.Controls.Add(Me.Label_Name_Slot3)
        Me.Controls.Add(Me.Label_Name_Slot2)
        Me.Controls.Add(Me.Label_Name_Slot1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Gray
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(844, 574)
        Me.MinimumSize = New System.Drawing.Size(844, 574)
        Me.Name = "Mem_Slots"
        Me.Text = "XC6000-Mem_Slots"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
