' Declares the controls of a Windows Forms window as fields of the Monitor form: labels, panels,
' group boxes, buttons, radio buttons, track bars, a picture box and a timer. Each field is Friend
' WithEvents, so code in the same assembly can reach it, and any method in the class with a
' Handles clause naming it receives its events. Every field starts as Nothing. Handlers fire only
' after a control object is assigned, and assigning a new object moves the Handles wiring to that
' object.
Option Explicit On
Option Strict On
Imports System.IO.Ports
Imports System.ServiceProcess

Partial Public Class Monitor
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Because of WithEvents, each field here is compiled as a property whose setter detaches
    ''' Handles-bound handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Label_TC_Gas_A As System.Windows.Forms.Label
    Friend WithEvents Label_TC_Gas_B As System.Windows.Forms.Label
    Friend WithEvents Label_MassFlow_B As System.Windows.Forms.Label
    Friend WithEvents Label_MassFlow_A As System.Windows.Forms.Label
    Friend WithEvents Label_TC_Stack As System.Windows.Forms.Label
    Friend WithEvents Label_TC_Probe As System.Windows.Forms.Label
    Friend WithEvents Label_TC_Chiller As System.Windows.Forms.Label
    Friend WithEvents Label_TC_Aux As System.Windows.Forms.Label
    Friend WithEvents Label_Baro As System.Windows.Forms.Label
    Friend WithEvents Label_Gas_Counter_A As System.Windows.Forms.Label
    ''' <summary>
    ''' Visual Basic names are case-insensitive, so code may write this as Label_Gas_Counter_B and
    ''' still reach this field.
    ''' </summary>
    Friend WithEvents Label_Gas_Counter_b As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label_A_Vac_A As System.Windows.Forms.Label
    Friend WithEvents Label_A_Vac_B As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label_Moisture As System.Windows.Forms.Label
    Friend WithEvents Label_Maintain As System.Windows.Forms.Label
    Friend WithEvents Label_Target As System.Windows.Forms.Label
    Friend WithEvents Label_Stack_Flow As System.Windows.Forms.Label
    Friend WithEvents Label_Base_Line As System.Windows.Forms.Label
    Friend WithEvents Label_Per As System.Windows.Forms.Label
    Friend WithEvents Label_Delta As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' The trailing underscore is part of the name, so Label_Target_ and Label_Target are two
    ''' separate fields, as are the other underscore-suffixed labels below.
    ''' </summary>
    Friend WithEvents Label_Target_ As System.Windows.Forms.Label
    Friend WithEvents Label_Delta_ As System.Windows.Forms.Label
    Friend WithEvents Label_Maintain_ As System.Windows.Forms.Label
    Friend WithEvents Label_Base_Line_ As System.Windows.Forms.Label
    Friend WithEvents Label_Stack_Flow_ As System.Windows.Forms.Label
    Friend WithEvents Label_Per_ As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button_Stat As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label_Cartridge_A As System.Windows.Forms.Label
    Friend WithEvents Label_Cartridge_B As System.Windows.Forms.Label
    Friend WithEvents Label_Dry_Gas_Start As System.Windows.Forms.Label
    Friend WithEvents Label_Start_DGM_A As System.Windows.Forms.Label
    Friend WithEvents Label_Start_DGM_B As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread and only while Enabled is True, so its
    ''' handlers can set the labels above directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer_Graph_Update As System.Windows.Forms.Timer
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label_Delta_P_Over As System.Windows.Forms.Label
    Friend WithEvents Label_Flow_Scale As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar keeps Value between its Minimum and Maximum, and assigning a value outside that
    ''' range throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents TrackBar_Flow_Rate As System.Windows.Forms.TrackBar
    Friend WithEvents Label_Stack_Flow_Unit As System.Windows.Forms.Label
    Friend WithEvents Panel_Heater_Control As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label_Heater_Status As System.Windows.Forms.Label
    Friend WithEvents Button_Change_Heater_Stage As System.Windows.Forms.Button
    Friend WithEvents Label_TC_Internal As System.Windows.Forms.Label
    Friend WithEvents Label_TC_Trap As System.Windows.Forms.Label
    Friend WithEvents Label_Ext_Mac As System.Windows.Forms.Label
    Friend WithEvents Label_Ext_Flow As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Ext_Stack_Flow As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_Ext_MAC As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Linear_Input As System.Windows.Forms.Label
    ''' <summary>
    ''' With AutoCheck on, checking a radio button unchecks the others that share its parent
    ''' container, so a pair like this acts as one choice only if both sit in the same container.
    ''' </summary>
    Friend WithEvents RadioButton_Flow_Unit As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Flow_VA As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_MAC_Unit As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_MAC_VA As System.Windows.Forms.RadioButton
    Friend WithEvents Label_Flow_Unit As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Delta_P As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Heater_Control As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel_Porportional As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button_Adjust As System.Windows.Forms.Button
    ''' <summary>
    ''' TrackBar_A and TrackBar_B follow the same Minimum-to-Maximum rule as TrackBar_Flow_Rate,
    ''' each with its own range and its own events.
    ''' </summary>
    Friend WithEvents TrackBar_A As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_B As System.Windows.Forms.TrackBar
    Friend WithEvents Label_Scale_A As System.Windows.Forms.Label
    Friend WithEvents Label_Scale_B As System.Windows.Forms.Label
#End Region

End Class
