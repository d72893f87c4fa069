' Shows the second calibration screen by copying global calibration settings into its text boxes
' and check boxes when the form loads, and writes the totalizer choice back to a global when Exit
' is clicked. Two handlers both respond to MyBase.Load: one fills the general calibration fields
' and the other fills the trap and probe rows. Exit writes back only after Validate_Page succeeds.
' Another handler drives the relays through moComm.
Option Strict Off
Option Explicit On

Partial Public Class Calibrations2
	Inherits System.Windows.Forms.Form

    Private Sub Calibrations2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        ' A console type of 1 gives the XC6000 title; any other value, including 0, gives the
        ' XC-30B title.
        If gi_Console_Type = 1 Then
            Me.Text = "XC6000: Calibrations | Screen 2 of 2"
        Else
            Me.Text = "XC-30B: Calibrations | Screen 2 of 2"
        End If


        ' Only the exact string "1" checks the box; an empty or any other string leaves it
        ' unchecked.
        If gs_Single_Heater = "1" Then
            Me.CheckBox_Single_Heater.Checked = True
        Else
            Me.CheckBox_Single_Heater.Checked = False
        End If


        ' The _Temp global takes the multiplier's value at load time, before the text box shows
        ' it.
        gd_DGM_Index_Multiplier_Temp = gd_DGM_Index_Multiplier

        ' The form opens in the saved state, with the delay counter reset to 3.
        iNot_Save_Delay = 3
        b_Saved = True

        ' Option Strict Off lets numeric globals go straight into Text, converted implicitly to
        ' strings.
        Me.TextBox_Gd_DGM_Index_Multiplier.Text = gd_DGM_Index_Multiplier


        If gb_Totalizer_Present Then
            CheckBox_Totalizer.Checked = True
        Else
            CheckBox_Totalizer.Checked = False
        End If

        Me.TextBox_Flow_Voltage_1.Text = gi_Ext_Flow_0V_
        Me.TextBox_Flow_Voltage_10.Text = gi_Ext_Flow_10V_
        Me.TextBox_Flow_Current_4.Text = gi_Ext_Flow_4mA_
        Me.TextBox_Flow_Current_20.Text = gi_Ext_Flow_20mA_

        Me.TextBox_MAC_Voltage_1.Text = gi_Ext_Mac_0V_
        Me.TextBox_MAC_Voltage_10.Text = gi_Ext_Mac_10V_
        Me.TextBox_MAC_Current_4.Text = gi_Ext_Mac_4mA_
        Me.TextBox_MAC_Current_20.Text = gi_Ext_Mac_20mA_

        Me.TextBox_DeltaP_Lo_ADC.Text = gi_DeltaP_Lo_ADC_
        Me.TextBox_DeltaP_Lo_inH2O.Text = gf_DeltaP_Lo_inH2O_
        Me.TextBox_DeltaP_Hi_ADC.Text = gi_DeltaP_Hi_ADC_
        Me.TextBox_DeltaP_Hi_inH2O.Text = gf_DeltaP_Hi_inH2O_

        Me.TextBox_Baro_ADC.Text = gi_Baro_ADC_
        Me.TextBox_Baro_inHg.Text = gf_Baro_inHg100_
        ' These two globals are read back from the text just written, so they end up holding the
        ' value as parsed from its text form. CInt or CSng throws if that text is not numeric.
        gi_Baro_ADC_ = CInt(Me.TextBox_Baro_ADC.Text)
        gf_Baro_inHg100_ = CSng(Me.TextBox_Baro_inHg.Text)

        'change mark for EPA test
        If gi_Calibrated_Values(161) = "0" Then
            ' Element 161 is compared as the string "0". That value clears the box, and any other
            ' value checks it.
            CheckBox_Modbus_ASCII.Checked = False
        Else
            CheckBox_Modbus_ASCII.Checked = True
        End If

        ' A nonzero inbound element 27 switches the form into read-only mode after all fields are
        ' filled. Zero leaves the fields editable.
        If gi_Inbound(27) <> 0 Then 'read only registers
            Call Read_Only_Mode()

        End If

	End Sub

    Private Sub Button_Relay_Change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When B_Delay(0) returns True, the click does nothing.
        If B_Delay(0) Then Exit Sub

        ' The refresh paints the disabled button before the relay call runs. The button is enabled
        ' again only when that call returns.
        Button_Relay_Change.Enabled = False
        Me.Refresh()

        ' A label reading exactly "Voltage" sends "11"; any other text sends "00".
        If Me.Label_Flow.Text = "Voltage" Then
            moComm.Relays_Change_State("11")
        Else
            moComm.Relays_Change_State("00")
        End If
        Button_Relay_Change.Enabled = True
    End Sub

    Private Sub Button_Exit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Exit.Click


        If B_Delay(0) Then Exit Sub

        'test to see mode and any user input is valid
        If Validate_Page() = False Then Exit Sub

        ' This is reached only after Validate_Page returns True, so an invalid page leaves the
        ' totalizer flag unchanged.
        If CheckBox_Totalizer.Checked Then
            gb_Totalizer_Present = True
        Else
            gb_Totalizer_Present = False
        End If


        b_Saved = True 'any parameter change at this point and after that is not saved as the front manifold is removed.
        ' The handler only sets these flags. Nothing in it closes the form.
        gb_Calibaration_Changed = True


    End Sub

    ''' <summary>
    ''' Fills eight trap rows and eight probe rows from indexes 0 to 7 of four global arrays, so
    ''' each array needs at least eight elements.
    ''' </summary>
    Private Sub Heaters_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        TextBox_Trap_Dif_0.Text = gi_Trap_Dif(0)
        TextBox_Trap_Dif_1.Text = gi_Trap_Dif(1)
        TextBox_Trap_Dif_2.Text = gi_Trap_Dif(2)
        TextBox_Trap_Dif_3.Text = gi_Trap_Dif(3)
        TextBox_Trap_Dif_4.Text = gi_Trap_Dif(4)
        TextBox_Trap_Dif_5.Text = gi_Trap_Dif(5)
        TextBox_Trap_Dif_6.Text = gi_Trap_Dif(6)
        TextBox_Trap_Dif_7.Text = gi_Trap_Dif(7)

        TextBox_Trap_Pwr_0.Text = gi_Trap_Pwr(0)
        TextBox_Trap_Pwr_1.Text = gi_Trap_Pwr(1)
        TextBox_Trap_Pwr_2.Text = gi_Trap_Pwr(2)
        TextBox_Trap_Pwr_3.Text = gi_Trap_Pwr(3)
        TextBox_Trap_Pwr_4.Text = gi_Trap_Pwr(4)
        TextBox_Trap_Pwr_5.Text = gi_Trap_Pwr(5)
        TextBox_Trap_Pwr_6.Text = gi_Trap_Pwr(6)
        TextBox_Trap_Pwr_7.Text = gi_Trap_Pwr(7)


        TextBox_Probe_Dif_0.Text = gi_Probe_Dif(0)
        TextBox_Probe_Dif_1.Text = gi_Probe_Dif(1)
        TextBox_Probe_Dif_2.Text = gi_Probe_Dif(2)
        TextBox_Probe_Dif_3.Text = gi_Probe_Dif(3)
        TextBox_Probe_Dif_4.Text = gi_Probe_Dif(4)
        TextBox_Probe_Dif_5.Text = gi_Probe_Dif(5)
        TextBox_Probe_Dif_6.Text = gi_Probe_Dif(6)
        TextBox_Probe_Dif_7.Text = gi_Probe_Dif(7)

        TextBox_Probe_Pwr_0.Text = gi_Probe_Pwr(0)
        TextBox_Probe_Pwr_1.Text = gi_Probe_Pwr(1)
        TextBox_Probe_Pwr_2.Text = gi_Probe_Pwr(2)
        TextBox_Probe_Pwr_3.Text = gi_Probe_Pwr(3)
        TextBox_Probe_Pwr_4.Text = gi_Probe_Pwr(4)
        TextBox_Probe_Pwr_5.Text = gi_Probe_Pwr(5)
        TextBox_Probe_Pwr_6.Text = gi_Probe_Pwr(6)
        TextBox_Probe_Pwr_7.Text = gi_Probe_Pwr(7)

    End Sub


End Class
