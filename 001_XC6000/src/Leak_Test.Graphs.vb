' Draws two vertical bar gauges for the sample A and sample B flow readings, builds timestamped
' pass-result text for each sample into result-stage arrays, and routes clicks on labels and check
' boxes to the screen's help system. Each graph call draws a new bitmap, swaps it into its
' PictureBox, disposes the previous image, and toggles a per-sample flash flag so an over-range
' bar alternates color between calls. The result routines share the RTC timestamp formatter and
' the unit flag; pre-test results fill slot 2 and post-test results fill slot 1. Help handlers
' share bHelp_Flag, Gs_Help and Gb_Screen_Help: the button toggles help mode, check-box handlers
' act only while it is on, and label clicks publish a help key regardless.
Partial Public Class Leak_Test
    Inherits System.Windows.Forms.Form

#Region "Graph A and B for Kpa"

    ''' <summary>
    ''' Redraws gauge A from a raw flow reading: the label shows the unscaled reading, while the bar
    ''' uses half of it, clamped to 0..1000, mapped onto pixel rows 6 to about 152 of a
    ''' five-pixel-wide column at x 38 to 42.
    ''' </summary>
    Sub Graph_A(ByVal i_Value As Integer)
        ' A new bitmap is built on every call, sized to the PictureBox, so nothing from the
        ' previous frame carries over and the whole bar is repainted.
        Dim bmap As New Bitmap(Pic_A.Width, Pic_A.Height)
        Dim g As Graphics = Graphics.FromImage(bmap)
        Static d_BarColor1 As Color = System.Drawing.Color.FromArgb(183, 153, 205)
        Static d_BarColor2 As Color = System.Drawing.Color.FromArgb(155, 113, 185)
        Static d_BarColor3 As Color = System.Drawing.Color.FromArgb(103, 40, 150)
        Static d_BarColor4 As Color = System.Drawing.Color.FromArgb(75, 0, 130)
        Static d_SideColor1 As Color = System.Drawing.Color.FromArgb(179, 195, 243)
        Static d_SideColor2 As Color = System.Drawing.Color.FromArgb(149, 171, 238)
        Static d_SideColor3 As Color = System.Drawing.Color.FromArgb(95, 129, 230)
        Static d_SideColor4 As Color = System.Drawing.Color.FromArgb(65, 105, 225)
        Static d_BackColor2 As Color = System.Drawing.Color.FromArgb(230, 230, 230)
        Static d_EdgeColor2 As Color = System.Drawing.Color.FromArgb(220, 200, 200)
        Static d_SideProfile As Color = System.Drawing.Color.FromArgb(202, 202, 202)
        Static d_InsideProfile As Color = System.Drawing.Color.FromArgb(192, 192, 192)

        Dim d_Height As Integer

        ' b_Flash_A flips on every call, so the over-range color is applied only on every other call.
        ' This is what makes the bar flash.
        If b_Flash_A Then
            b_Flash_A = False
        Else
            b_Flash_A = True
        End If

        ' Readings of 50 or less are shown as 0. The text is set before halving and clamping, so
        ' the label can show values far above the bar's full-scale range.
        If i_Value > 50 Then
            Label_Flow_A_.Text = i_Value
        Else
            Label_Flow_A_.Text = 0
        End If
        ' The label color is reset on every call so that an over-range highlight from the previous
        ' call is cleared unless this call sets it again.
        Label_Flow_A_.BackColor = System.Drawing.Color.LavenderBlush

        ' The bar colors are Static, but they are reset here on every call. Without this, once the
        ' over-range color was assigned it would stay after the reading came back into range.
        d_BarColor1 = System.Drawing.Color.FromArgb(183, 153, 205)
        d_BarColor2 = System.Drawing.Color.FromArgb(155, 113, 185)
        d_BarColor3 = System.Drawing.Color.FromArgb(103, 40, 150)
        d_BarColor4 = System.Drawing.Color.FromArgb(75, 0, 130)

        ' Negative readings are clamped before halving, so the bar can never rise above its zero
        ' level.
        If i_Value < 0 Then i_Value = 0
        ' Assigning the Double quotient to an Integer rounds half to even: 5 gives 2, 7 gives 4. A
        ' raw 2001 gives 1000.5, which rounds to 1000 and is not over range; 2002 gives 1001 and
        ' is.
        i_Value = i_Value / 2
        ' An over-range reading pins the bar at full scale. It gets the flash color only on calls
        ' where b_Flash_A is True, so the bar alternates between the normal and over-range colors
        ' on successive updates.
        If i_Value > 1000 Then
            i_Value = 1000
            If b_Flash_A Then
                d_BarColor1 = Go_Over_Range_Color
                d_BarColor2 = Go_Over_Range_Color
                d_BarColor3 = Go_Over_Range_Color
                d_BarColor4 = Go_Over_Range_Color
                Label_Flow_A_.BackColor = Go_Over_Range_Color
            End If
        End If

        ' Maps 0..1000 onto the top y of the bar. 1000 gives 6 + CInt(0.5) = 6, which is full
        ' height. 0 gives 6 + CInt(145.5) = 152. A raw reading of 800 becomes 400, then 600 *
        ' 0.145 + 0.5 = 87.5, which rounds to 88, so the top is at y 94.
        d_Height = 6 + CInt((1000 - i_Value) * 0.145 + 0.5)

        ' One pen is reused for all ten strokes by changing its Color. Each column gets two
        ' strokes: the bar color from d_Height down to row 151, and a background or profile color
        ' from row 6 down to just above the bar.
        Dim myPen1 As Pen
        myPen1 = New Pen(d_BarColor1, 1)
        g.DrawLine(myPen1, 38, d_Height, 38, 151)
        myPen1.Color = d_BackColor2
        g.DrawLine(myPen1, 38, 6, 38, d_Height - 1)
        myPen1.Color = d_BarColor2
        g.DrawLine(myPen1, 39, d_Height, 39, 151)
        myPen1.Color = d_BackColor2
        g.DrawLine(myPen1, 39, 6, 39, d_Height - 1)
        myPen1.Color = d_BarColor3
        g.DrawLine(myPen1, 40, d_Height, 40, 151)
        myPen1.Color = d_BackColor2
        g.DrawLine(myPen1, 40, 6, 40, d_Height - 1)
        myPen1.Color = d_BarColor4
        g.DrawLine(myPen1, 41, d_Height, 41, 151)
        ' The last two columns use the darkest bar color below the top and the side and inside
        ' profile grays above it, which gives the bar its shaded edge.
        myPen1.Color = d_SideProfile
        g.DrawLine(myPen1, 41, 6, 41, d_Height - 1)
        myPen1.Color = d_BarColor4
        g.DrawLine(myPen1, 42, d_Height, 42, 151)
        myPen1.Color = d_InsideProfile
        g.DrawLine(myPen1, 42, 6, 42, d_Height - 1)
        myPen1.Dispose()
        g.Dispose()

        ' The old image is disposed only after the new bitmap is assigned, so the PictureBox never
        ' holds a disposed image while it repaints.
        Dim oldImage As Image = Pic_A.Image
        Pic_A.Image = bmap
        If oldImage IsNot Nothing Then oldImage.Dispose()

    End Sub

    ''' <summary>
    ''' Same gauge as Graph_A, but for sample B. It uses its own flash flag, blue bar colors, rows 7
    ''' to 152, and columns 36 to 40.
    ''' </summary>
    Sub Graph_B(ByVal i_Value As Integer)
        Dim bmap As New Bitmap(Pic_B.Width, Pic_B.Height)
        Dim g As Graphics = Graphics.FromImage(bmap)
        Static d_BarColor1 As Color = System.Drawing.Color.FromArgb(179, 195, 243)
        Static d_BarColor2 As Color = System.Drawing.Color.FromArgb(149, 171, 238)
        Static d_BarColor3 As Color = System.Drawing.Color.FromArgb(95, 129, 230)
        Static d_BarColor4 As Color = System.Drawing.Color.FromArgb(65, 105, 225)
        Static d_BackColor2 As Color = System.Drawing.Color.FromArgb(230, 230, 230)
        Static d_EdgeColor2 As Color = System.Drawing.Color.FromArgb(220, 200, 200)
        Static d_SideProfile As Color = System.Drawing.Color.FromArgb(202, 202, 202)
        Static d_InsideProfile As Color = System.Drawing.Color.FromArgb(192, 192, 192)

        Dim d_Height As Integer


        ' b_Flash_B flips on every call to drive the flashing for train B, separately from b_Flash_A.
        If b_Flash_B Then
            b_Flash_B = False
        Else
            b_Flash_B = True
        End If

        ' As in A, the label shows the raw reading, or 0 when the reading is 50 or less. It is set
        ' before scaling.
        If i_Value > 50 Then
            Label_Flow_B_.Text = i_Value
        Else
            Label_Flow_B_.Text = 0
        End If

        Label_Flow_B_.BackColor = System.Drawing.Color.AliceBlue

        ' The colors are reset every call so that the over-range flash color set on an earlier
        ' call does not persist.
        d_BarColor1 = System.Drawing.Color.FromArgb(179, 195, 243)
        d_BarColor2 = System.Drawing.Color.FromArgb(149, 171, 238)
        d_BarColor3 = System.Drawing.Color.FromArgb(95, 129, 230)
        d_BarColor4 = System.Drawing.Color.FromArgb(65, 105, 225)

        ' Halving comes before the negative clamp here, the reverse of Graph_A. A negative reading
        ' still halves to a value of 0 or below and is then clamped to 0, so the bar ends up the
        ' same.
        i_Value = i_Value / 2
        If i_Value < 0 Then i_Value = 0
        If i_Value > 1000 Then
            i_Value = 1000
            If b_Flash_B Then
                d_BarColor1 = Go_Over_Range_Color
                d_BarColor2 = Go_Over_Range_Color
                d_BarColor3 = Go_Over_Range_Color
                d_BarColor4 = Go_Over_Range_Color
                Label_Flow_B_.BackColor = Go_Over_Range_Color

            End If
        End If

        ' Same mapping as A, shifted down one row. 1000 gives 7, and 0 gives 7 + 146 = 153.
        d_Height = 7 + CInt((1000 - i_Value) * 0.145 + 0.5)

        Dim myPen1 As Pen
        myPen1 = New Pen(d_BarColor1, 1)
        g.DrawLine(myPen1, 36, d_Height, 36, 152)
        myPen1.Color = d_BackColor2
        g.DrawLine(myPen1, 36, 7, 36, d_Height - 1)
        myPen1.Color = d_BarColor2
        g.DrawLine(myPen1, 37, d_Height, 37, 152)
        myPen1.Color = d_BackColor2
        g.DrawLine(myPen1, 37, 7, 37, d_Height - 1)
        myPen1.Color = d_BarColor3
        g.DrawLine(myPen1, 38, d_Height, 38, 152)
        myPen1.Color = d_BackColor2
        g.DrawLine(myPen1, 38, 7, 38, d_Height - 1)
        myPen1.Color = d_BarColor4
        g.DrawLine(myPen1, 39, d_Height, 39, 152)
        myPen1.Color = d_SideProfile
        g.DrawLine(myPen1, 39, 7, 39, d_Height - 1)
        myPen1.Color = d_BarColor4
        g.DrawLine(myPen1, 40, d_Height, 40, 152)
        myPen1.Color = d_InsideProfile
        g.DrawLine(myPen1, 40, 7, 40, d_Height - 1)
        myPen1.Dispose()
        g.Dispose()
        ' The swap-then-dispose order matches Graph_A, so the PictureBox always references a live
        ' bitmap.
        Dim oldImage As Image = Pic_B.Image
        Pic_B.Image = bmap
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

#Region " Recorded Results for Month Of April 1, 2009"
    'Routines Added for Record Leak Test Results

    Public Sub Record_Pre_End_Result_A()
        '(Record Flow Meter vacuum and CGM with maximum allowed flow
        'during pre-leak test stage vs Maximum Ramp)

        sResult_Stage_A(2) = RTC_Format4Export(Gs_Inbound_RTC) & _
           "Sample A: PRE-Leak Test PASSED at Maximum"
        ' Appends the measured flow and the allowed maximum to the timestamped line, which
        ' replaces any earlier contents of slot 2. Each number is preceded by a tilde marker (~A,
        ' ~B), and the line ends with CrLf so later text starts on a new line.
        sResult_Stage_A(2) = sResult_Stage_A(2) & _
          " vacuum, with Flow Rate ~A" & CStr(i_DGM_Flow_A) & " ccm (Max. allowed ~B" _
          & CStr(i_Maximum_Leak_Rate_A) & " ccm)" + ControlChars.CrLf
    End Sub


    ''' <summary>
    ''' Builds the sample B pre-test line in sResult_Stage_B(2). It mirrors sample A but uses
    ''' lowercase markers (~a, ~b) and the B flow and limit values.
    ''' </summary>
    Public Sub Record_Pre_End_Result_B()
        '(Record Flow Meter vacuum and CGM with maximum allowed flow
        'during pre-leak test stage vs Maximum Ramp)

        sResult_Stage_B(2) = RTC_Format4Export(Gs_Inbound_RTC) & _
           "Sample B: PRE-Leak Test PASSED at Maximum"
        sResult_Stage_B(2) = sResult_Stage_B(2) & _
          " vacuum, with Flow Rate ~a" & CStr(i_DGM_Flow_B) & " ccm (Max. allowed ~b" _
          & CStr(i_Maximum_Leak_Rate_B) & " ccm)" + ControlChars.CrLf
    End Sub

    ''' <summary>
    ''' Overwrites slot 1 of sample A's results with a pass line, then appends a second timestamped
    ''' line with the maximum observed vacuum. The wording depends on that vacuum: 5 or above
    ''' reports "maximum observed vacuum", and below 5 (for example 4.2) reports "minimal vacuum".
    ''' Both branches otherwise emit the same fields.
    ''' </summary>
    Public Sub Record_Post_End_Result_A()

        '(Record max vacuum, maximum allowed flow, flow meter vacuum, CGM results)
        If d_Max_Observed_Vac_A >= 5 Then
            '(Tell how much vacuum is obtained from flow meter)
            sResult_Stage_A(1) = RTC_Format4Export(Gs_Inbound_RTC) & _
            "Sample A: POST-Leak Test PASSED at maximum observed vacuum at "
            ' The vacuum figure is the text of CheckBox_A_5, not a computed value. Only the unit
            ' suffix changes with Gb_English_Unit.
            If Gb_English_Unit Then
                sResult_Stage_A(1) = sResult_Stage_A(1) & "~E" & _
                CheckBox_A_5.Text & " inHg"
            Else
                sResult_Stage_A(1) = sResult_Stage_A(1) & "~E" & _
                CheckBox_A_5.Text & " cmHg"
            End If
            '(Tell the CGM Flow Rate and how much flow leaking at that flow rate)
            sResult_Stage_A(1) = sResult_Stage_A(1) & _
                ", with Flow Rate of ~F" & _
                Label_Flow_A.Text & " (Max. allowed ~G" & _
                CStr(i_Maximum_Leak_Rate_A) & " ccm)" + ControlChars.CrLf
        Else
            '(Tell how much vacuum is obtained from flow meter)
            sResult_Stage_A(1) = RTC_Format4Export(Gs_Inbound_RTC) & _
            "Sample A: POST-Leak Test PASSED with minimal vacuum of "
            ' The flow figure in both branches comes from Label_Flow_A.Text, a different control
            ' from Label_Flow_A_, which Graph_A updates.
            If Gb_English_Unit Then
                sResult_Stage_A(1) = sResult_Stage_A(1) & "~E" & _
                CheckBox_A_5.Text & " inHg"
            Else
                sResult_Stage_A(1) = sResult_Stage_A(1) & "~E" & _
                CheckBox_A_5.Text & " cmHg"
            End If
            '(Tell the CGM Flow Rate and how much flow leaking at that flow rate)
            sResult_Stage_A(1) = sResult_Stage_A(1) & _
                ", with Flow Rate of ~F" & _
                Label_Flow_A.Text & " (Max. allowed ~G" & _
                CStr(i_Maximum_Leak_Rate_A) & " ccm)" + ControlChars.CrLf
        End If

        '(Record the Maximum Observed Vacuum)
        sResult_Stage_A(1) = sResult_Stage_A(1) & _
        RTC_Format4Export(Gs_Inbound_RTC) & _
        "Maximum Observed Vacuum for A was "
        ' The second line is appended to the first, not assigned. Slot 1 therefore holds two
        ' CrLf-terminated lines, each with its own timestamp and the value formatted by
        ' Format4One.
        If Gb_English_Unit Then
            sResult_Stage_A(1) = sResult_Stage_A(1) & _
            "~H" & Format4One(d_Max_Observed_Vac_A) & " inHg" + ControlChars.CrLf
        Else
            sResult_Stage_A(1) = sResult_Stage_A(1) & _
            "~H" & Format4One(d_Max_Observed_Vac_A) & " cmHg" + ControlChars.CrLf
        End If

    End Sub

    ''' <summary>
    ''' Sample B counterpart of Record_Post_End_Result_A. It uses the same threshold of 5 with
    ''' lowercase markers (~e, ~f, ~g, ~h), CheckBox_B_5 for the vacuum text, and Label_Flow_B for
    ''' the flow.
    ''' </summary>
    Public Sub Record_Post_End_Result_B()
        '(Record max vacuum, maximum allowed flow, flow meter vacuum, CGM results)
        If d_Max_Observed_Vac_B >= 5 Then
            '(Tell how much vacuum is obtained from flow meter)
            sResult_Stage_B(1) = RTC_Format4Export(Gs_Inbound_RTC) & _
            "Sample B: POST-Leak Test PASSED at maximum observed vacuum at "
            If Gb_English_Unit Then
                sResult_Stage_B(1) = sResult_Stage_B(1) & "~e" & _
                CheckBox_B_5.Text & " inHg"
            Else
                sResult_Stage_B(1) = sResult_Stage_B(1) & "~e" & _
                CheckBox_B_5.Text & " cmHg"
            End If
            '(Tell the CGM Flow Rate and how much flow leaking at that flow rate)
            sResult_Stage_B(1) = sResult_Stage_B(1) & _
                ", with Flow Rate of ~f" & _
                Label_Flow_B.Text & " (Max. allowed ~g" & _
                CStr(i_Maximum_Leak_Rate_B) & " ccm)" + ControlChars.CrLf
        Else
            '(Tell how much vacuum is obtained from flow meter)
            sResult_Stage_B(1) = RTC_Format4Export(Gs_Inbound_RTC) & _
            "Sample B: POST-Leak Test PASSED with minimal vacuum of "
            If Gb_English_Unit Then
                sResult_Stage_B(1) = sResult_Stage_B(1) & "~e" & _
                CheckBox_B_5.Text & " inHg"
            Else
                sResult_Stage_B(1) = sResult_Stage_B(1) & "~e" & _
                CheckBox_B_5.Text & " cmHg"
            End If
            '(Tell the CGM Flow Rate and how much flow leaking at that flow rate)
            sResult_Stage_B(1) = sResult_Stage_B(1) & _
                ", with Flow Rate of ~f" & _
                Label_Flow_B.Text & " (Max. allowed ~g" & _
                CStr(i_Maximum_Leak_Rate_B) & " ccm)" + ControlChars.CrLf
        End If

        '(Record the Maximum Observed Vacuum)
        sResult_Stage_B(1) = sResult_Stage_B(1) & _
        RTC_Format4Export(Gs_Inbound_RTC) & _
        "Maximum Observed Vacuum for B was "
        ' The unit suffix follows Gb_English_Unit here as well, so both lines in slot 1 use the
        ' same unit.
        If Gb_English_Unit Then
            sResult_Stage_B(1) = sResult_Stage_B(1) & _
            "~h" & Format4One(d_Max_Observed_Vac_B) & " inHg" + ControlChars.CrLf
        Else
            sResult_Stage_B(1) = sResult_Stage_B(1) & _
            "~h" & Format4One(d_Max_Observed_Vac_B) & " cmHg" + ControlChars.CrLf
        End If

    End Sub


#End Region

#End Region

    ''' <summary>
    ''' Toggles help mode. Turning it on also publishes this button's own help key. Turning it off
    ''' only restores the button's look and leaves Gb_Screen_Help as it was.
    ''' </summary>
    Private Sub Button_Help_Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Help_Me.Click
        If bHelp_Flag Then
            bHelp_Flag = False
            Button_Help_Me.BackColor = Color.Honeydew
            Button_Help_Me.Text = "Help"
        Else
            bHelp_Flag = True
            Button_Help_Me.BackColor = Color.Orange
            Button_Help_Me.Text = "Exit Help"

            ' Help keys are built by prefixing the control's key with sScreenName. Setting
            ' Gb_Screen_Help marks that Gs_Help holds a new request.
            Gs_Help = sScreenName & "Button_Help_Me_Click"
            Gb_Screen_Help = True
        End If
    End Sub

    ''' <summary>
    ''' While help mode is on, a change to this check box publishes its help key. When help mode is
    ''' off, the handler does nothing.
    ''' </summary>
    Private Sub CheckBox_ByPass_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_ByPass.CheckedChanged

        If bHelp_Flag Then
            Gs_Help = sScreenName & "Checkbox_ByPass"
            Gb_Screen_Help = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Label clicks publish a help key without checking bHelp_Flag, so they request help even
    ''' outside help mode. This label shares its key with the CheckBox_A_5 help entry.
    ''' </summary>
    Private Sub Label_Test_Level_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Test_Level_A.Click

        Gs_Help = sScreenName & "CheckBox_A5"
        Gb_Screen_Help = True

        Exit Sub

    End Sub

    ''' <summary>
    ''' Like the bypass handler, this publishes a help key only in help mode and otherwise leaves
    ''' the check box change unhandled here.
    ''' </summary>
    Private Sub CheckBox_A_Max_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_A_Max.CheckedChanged
        If bHelp_Flag Then
            Gs_Help = sScreenName & "CheckBox_A_MAX"
            Gb_Screen_Help = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Unconditional. It reuses the CheckBox_A_MAX key, so the unit label and the check box open
    ''' the same help entry.
    ''' </summary>
    Private Sub Label_Test_Unit_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Test_Unit_A.Click
        Gs_Help = sScreenName & "CheckBox_A_MAX"
        Gb_Screen_Help = True

        Exit Sub
    End Sub

    ''' <summary>
    ''' Sample B counterpart of the CheckBox_A_Max pattern. It acts only while help mode is on.
    ''' </summary>
    Private Sub CheckBox_B_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_B_5.CheckedChanged

        If bHelp_Flag Then
            Gs_Help = sScreenName & "CheckBox_B5"
            Gb_Screen_Help = True
            Exit Sub
        End If

    End Sub

    Private Sub Label_Test_Level_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Test_Level_B.Click

        Gs_Help = sScreenName & "CheckBox_B5"
        Gb_Screen_Help = True

        Exit Sub
    End Sub
    Private Sub CheckBox_B_Max_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_B_Max.CheckedChanged

        If bHelp_Flag Then
            Gs_Help = sScreenName & "CheckBox_B_MAX"
            Gb_Screen_Help = True
            Exit Sub
        End If

    End Sub

    Private Sub Label_Test_Unit_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Test_Unit_B.Click
        Gs_Help = sScreenName & "CheckBox_B_MAX"
        Gb_Screen_Help = True

        Exit Sub

    End Sub

    ''' <summary>
    ''' Label6, Label5, Label17 and Label25 all publish the same Flow_Average key, so each opens the
    ''' same help entry.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Gs_Help = sScreenName & "Flow_Average"
        Gb_Screen_Help = True

        Exit Sub
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Gs_Help = sScreenName & "Flow_Average"
        Gb_Screen_Help = True

        Exit Sub
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        Gs_Help = sScreenName & "Flow_Average"
        Gb_Screen_Help = True

        Exit Sub
    End Sub

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click

        Gs_Help = sScreenName & "Flow_Average"
        Gb_Screen_Help = True

        Exit Sub

    End Sub

    ''' <summary>
    ''' Label18 and Label23 share the Max_Flow_Allowed key. Label2 and Label12 below likewise share
    ''' the DGM key.
    ''' </summary>
    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        Gs_Help = sScreenName & "Max_Flow_Allowed"
        Gb_Screen_Help = True

        Exit Sub
    End Sub

    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click
        Gs_Help = sScreenName & "Max_Flow_Allowed"
        Gb_Screen_Help = True

        Exit Sub
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Gs_Help = sScreenName & "DGM"
        Gb_Screen_Help = True

        Exit Sub
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

        Gs_Help = sScreenName & "DGM"
        Gb_Screen_Help = True

        Exit Sub

    End Sub

    ''' <summary>
    ''' The A and B time labels share the Min_Time_Interval key, so help is not sample specific.
    ''' </summary>
    Private Sub Label_A_Time_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_A_Time.Click
        Gs_Help = sScreenName & "Min_Time_Interval"
        Gb_Screen_Help = True

        Exit Sub
    End Sub

    Private Sub Label_B_Time_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_B_Time.Click
        Gs_Help = sScreenName & "Min_Time_Interval"
        Gb_Screen_Help = True

        Exit Sub
    End Sub

    ''' <summary>
    ''' Both remaining-time labels publish Time_Limit. Label13 below publishes Current_Flow, and
    ''' like the other label handlers it ignores bHelp_Flag.
    ''' </summary>
    Private Sub Label_Test_Time_Remained_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Test_Time_Remained_A.Click
        Gs_Help = sScreenName & "Time_Limit"
        Gb_Screen_Help = True

        Exit Sub
    End Sub

    Private Sub Label_Test_Time_Remained_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Test_Time_Remained_B.Click
        Gs_Help = sScreenName & "Time_Limit"
        Gb_Screen_Help = True

        Exit Sub
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Gs_Help = sScreenName & "Current_Flow"
        Gb_Screen_Help = True

        Exit Sub
    End Sub

End Class
