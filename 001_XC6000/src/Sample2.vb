''' <summary>
''' Lets the user edit part of the shared profile (slots 23 through 33 of Gs_Profile) and move
''' between neighbouring profile screens. On load the controls are filled from Gs_Profile, but only
''' when Gb_Profile_Available is set. Next, Previous and Main Menu share one path: first the B_Delay
''' guard, then Validate_Info2_Stack_Screen, then SaveInfo, then navigation. So nothing is written
''' back unless every numeric field passes. Next and Previous hide this form, show the neighbouring
''' screen modally, and dispose this form once that screen closes. Label clicks do no work beyond
''' storing a help key in Gs_Help and raising Gb_Screen_Help.
''' </summary>
Public Class Sample2

    ''' <summary>
    ''' Each help handler prefixes this to its key, so every key this screen stores in Gs_Help
    ''' starts with it.
    ''' </summary>
    Dim sScreenName As String = "Info2_Stack_Info\"  'for help in validation routines

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        ' When B_Delay(0) returns True, the click is ignored: nothing is validated, saved or
        ' opened.
        If B_Delay(0) Then Exit Sub
        ' A failed check has already shown its own ErrorScreen message. The form then stays open,
        ' and Gs_Profile keeps its previous values.
        If Validate_Info2_Stack_Screen() = True Then
            SaveInfo()                         'save contents of screen into Profile before going to next screen.
            Dim Info3_Stack As New Sample3
            Info3_Stack.StartPosition = FormStartPosition.CenterScreen
            ' This form is hidden before the next page opens (disposing it first ends the next
            ' dialog at once under Mono). ShowDialog then blocks, so this handler does not return
            ' until Sample3 closes; the form is disposed then.
            Me.Hide()
            Info3_Stack.ShowDialog()
            Me.Dispose(True)
        End If
    End Sub

    ''' <summary>
    ''' Writes each control into its fixed Gs_Profile slot, the same slots Sample2_Load reads, so a
    ''' save followed by a load brings the screen back. The text-like fields are stored as typed;
    ''' the numeric ones were trimmed during validation.
    ''' </summary>
    Sub SaveInfo()
        Gs_Profile(23) = TextBox_Sample_Location.Text
        ' Only the Circular button is tested. Any other state, including neither button checked,
        ' is stored as "Rectangular/Square".
        If RadioButton_Stack_Geometry_Circular.Checked Then
            Gs_Profile(24) = "Circular"
        Else
            Gs_Profile(24) = "Rectangular/Square"
        End If
        Gs_Profile(25) = TextBox_Fuel_Source_Type.Text
        Gs_Profile(26) = TextBox_Fuel_Factor.Text
        Gs_Profile(27) = ComboBox_Port_Available.Text
        Gs_Profile(28) = ComboBox_Port_Used.Text
        Gs_Profile(29) = TextBox_Far_Wall_Distance.Text
        Gs_Profile(30) = TextBox_Near_Wall_Distance.Text
        Gs_Profile(31) = TextBox_Distance_Upstream_B.Text
        Gs_Profile(32) = TextBox_Distance_Downstream_B.Text
        ' As with geometry, anything other than Particulate checked is stored as "Velocity".
        If RadioButton_Traverse_Particulate.Checked Then
            Gs_Profile(33) = "Particulate"
        Else
            Gs_Profile(33) = "Velocity"
        End If

        ' Runs after every slot above has been written, so the values just taken from the screen
        ' are included in the check.
        No_Tilda_in_Gs_Profile()                                       'check Profile strings for ~ chars
    End Sub

    ''' <summary>
    ''' Going back needs valid input too. An invalid entry blocks the move to Sample1 just as it
    ''' blocks Next.
    ''' </summary>
    Private Sub BtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrev.Click
        If B_Delay(0) Then Exit Sub
        If Validate_Info2_Stack_Screen() = True Then
            SaveInfo()                         'save contents of screen into Profile before going to next screen.
            Dim Info1_Sample As New Sample1
            Info1_Sample.StartPosition = FormStartPosition.CenterScreen
            ' Same hide, modal show, then dispose order as BtnNext. This form stays alive, hidden,
            ' until Sample1 closes.
            Me.Hide()
            Info1_Sample.ShowDialog()
            Me.Dispose(True)
        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If B_Delay(0) Then Exit Sub
        ' Closes without validating or saving. Edits made on this screen are dropped, and
        ' Gs_Profile keeps whatever it held before.
        Me.Dispose(True)                         'clean up properly before exiting program

    End Sub


    Private Sub ClickNType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Starts an external program at a fixed path. Process.Start throws if that file cannot be
        ' started.
        System.Diagnostics.Process.Start("C:\Program Files\Click-N-Type\Click-N-Type.exe")
    End Sub

    Private Sub Sample2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only a Gi_Console_Type of 1 gives the XC6000 title. Every other value shows the XC-30B
        ' title.
        If Gi_Console_Type = 1 Then Me.Text = "XC6000: Profile" Else Me.Text = "XC-30B: Profile"
        ' When no profile is available, the controls keep their designer defaults and the profile
        ' name labels are hidden.
        If Gb_Profile_Available Then                                               'Profile values are available so display them
            TextBox_Sample_Location.Text = Gs_Profile(23)
            ' Mirrors SaveInfo: any stored value other than "Circular", including an empty string,
            ' checks the square button. Both buttons are set explicitly so exactly one is checked.
            If Gs_Profile(24) = "Circular" Then
                RadioButton_Stack_Geometry_Circular.Checked = True
                RadioButton_Stack_Geometry_Square.Checked = False
            Else
                RadioButton_Stack_Geometry_Circular.Checked = False
                RadioButton_Stack_Geometry_Square.Checked = True
            End If
            TextBox_Fuel_Source_Type.Text = Gs_Profile(25)
            TextBox_Fuel_Factor.Text = Gs_Profile(26)
            ComboBox_Port_Available.Text = Gs_Profile(27)
            ComboBox_Port_Used.Text = Gs_Profile(28)
            TextBox_Far_Wall_Distance.Text = Gs_Profile(29)
            TextBox_Near_Wall_Distance.Text = Gs_Profile(30)
            TextBox_Distance_Upstream_B.Text = Gs_Profile(31)
            TextBox_Distance_Downstream_B.Text = Gs_Profile(32)

            ' Any value other than "Particulate" selects Velocity, matching how SaveInfo writes
            ' slot 33.
            If Gs_Profile(33) = "Particulate" Then
                RadioButton_Traverse_Particulate.Checked = True
                RadioButton_Traverse_Velocity.Checked = False
            Else
                RadioButton_Traverse_Particulate.Checked = False
                RadioButton_Traverse_Velocity.Checked = True
            End If

            ' The profile name is shown only in this branch, so it appears only when profile
            ' values were loaded.
            Label_Profile.Text = Gs_Profile_Name
            Label_Profile.Visible = True
            Label_Profile_Name.Visible = True
        Else                                       'Profile values are not available
            Label_Profile.Visible = False
            Label_Profile_Name.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Checks the five numeric fields in screen order and stops at the first failure, showing one
    ''' ErrorScreen message and returning False. Each field is trimmed and the trimmed text is
    ''' written back to the box, so SaveInfo stores it trimmed. A blank field passes. A non-blank
    ''' one must be numeric and lie strictly between 0 and its limit: 10 for the F-Factor, 100 for
    ''' the wall distances, 1000 for the upstream and downstream distances. Sample location, fuel
    ''' source and the two port boxes are not checked here.
    ''' </summary>
    Function Validate_Info2_Stack_Screen() As Boolean
        Dim NumVal As Double

        ' For example, "  9.5 " becomes "9.5" and passes all four tests, while a box holding only
        ' spaces becomes empty and is skipped.
        TextBox_Fuel_Factor.Text = Trim(TextBox_Fuel_Factor.Text)
        If Len(TextBox_Fuel_Factor.Text) > 0 Then
            If IsNumeric(TextBox_Fuel_Factor.Text) = False Then
                ErrorScreen("Fuel F-Factor: must be a numeric number.")
                Return False
            End If
            ' IsNumeric has just accepted this text, so the implicit conversion to Double does not
            ' fail here.
            NumVal = TextBox_Fuel_Factor.Text
            ' The upper limit is exclusive: "10" fails, "9.99" passes.
            If NumVal >= 10.0 Then
                ErrorScreen("Fuel F-Factor: must be less than 10.")
                Return False
            End If

            ' Zero is tested before negatives so that it gets its own message. For example, "-3"
            ' passes the upper-limit and zero tests and then fails the next one.
            If NumVal = 0 Then
                ErrorScreen("Fuel F-Factor: cannot be zero (<blank> is ok).")
                Return False
            End If

            If NumVal < 0 Then
                ErrorScreen("Fuel F-Factor: must be greater than 0.")
                Return False
            End If
        End If

        TextBox_Far_Wall_Distance.Text = Trim(TextBox_Far_Wall_Distance.Text)
        If Len(TextBox_Far_Wall_Distance.Text) > 0 Then
            If IsNumeric(TextBox_Far_Wall_Distance.Text) = False Then
                ErrorScreen("Stack Far Wall Distance: must be a numeric number.")
                Return False
            End If
            NumVal = TextBox_Far_Wall_Distance.Text
            ' Same pattern as the F-Factor with a limit of 100: "99.9" passes, "100" fails.
            If NumVal >= 100.0 Then
                ErrorScreen("Stack Far Wall Distance: must be less than 100.")
                Return False
            End If

            If NumVal = 0 Then
                ErrorScreen("Stack Far Wall Distance: cannot be zero (<blank> is ok).")
                Return False
            End If

            If NumVal < 0 Then
                ErrorScreen("Stack Far Wall Distance: must be greater than 0.")
                Return False
            End If
        End If

        TextBox_Near_Wall_Distance.Text = Trim(TextBox_Near_Wall_Distance.Text)
        If Len(TextBox_Near_Wall_Distance.Text) > 0 Then
            If IsNumeric(TextBox_Near_Wall_Distance.Text) = False Then
                ErrorScreen("Stack Near Wall Distance: must be a numeric number.")
                Return False
            End If
            NumVal = TextBox_Near_Wall_Distance.Text
            If NumVal >= 100.0 Then
                ErrorScreen("Stack Near Wall Distance: must be less than 100.")
                Return False
            End If

            If NumVal = 0 Then
                ErrorScreen("Stack Near Wall Distance: cannot be zero (<blank> is ok).")
                Return False
            End If

            If NumVal < 0 Then
                ErrorScreen("Stack Near Wall Distance: must be greater than 0.")
                Return False
            End If
        End If

        TextBox_Distance_Upstream_B.Text = Trim(TextBox_Distance_Upstream_B.Text)
        If Len(TextBox_Distance_Upstream_B.Text) > 0 Then
            If IsNumeric(TextBox_Distance_Upstream_B.Text) = False Then
                ErrorScreen("Distance Upstream (B): must be a numeric number.")
                Return False
            End If
            NumVal = TextBox_Distance_Upstream_B.Text
            ' Limit of 1000, exclusive, for example "999" passes and "1000" fails. Blank is still
            ' allowed.
            If NumVal >= 1000.0 Then
                ErrorScreen("Distance Upstream (B): must be less than 1000.")
                Return False
            End If

            If NumVal = 0 Then
                ErrorScreen("Distance Upstream (B): cannot be zero (<blank> is ok).")
                Return False
            End If

            If NumVal < 0 Then
                ErrorScreen("Distance Upstream (B): must be greater than 0.")
                Return False
            End If
        End If

        TextBox_Distance_Downstream_B.Text = Trim(TextBox_Distance_Downstream_B.Text)
        If Len(TextBox_Distance_Downstream_B.Text) > 0 Then
            If IsNumeric(TextBox_Distance_Downstream_B.Text) = False Then
                ErrorScreen("Distance Downstream (A): must be a numeric number.")
                Return False
            End If
            NumVal = TextBox_Distance_Downstream_B.Text
            ' Same checks and limit as the upstream field, though the messages here name this
            ' distance (A).
            If NumVal >= 1000.0 Then
                ErrorScreen("Distance Downstream (A): must be less than 1000.")
                Return False
            End If

            If NumVal = 0 Then
                ErrorScreen("Distance Downstream (A): cannot be zero (<blank> is ok).")
                Return False
            End If

            If NumVal < 0 Then
                ErrorScreen("Distance Downstream (A): must be greater than 0.")
                Return False
            End If
        End If

        ' Reached only when each field is blank or strictly inside its range.
        Return True

    End Function

    ''' <summary>
    ''' Validates and saves like Next and Previous, then closes this form without opening another
    ''' screen.
    ''' </summary>
    Private Sub Button_MainMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_MainMenu.Click
        If B_Delay(0) Then Exit Sub
        If Validate_Info2_Stack_Screen() = True Then
            SaveInfo()                         'save contents of screen into Profile before going to next screen.
            Me.Dispose(True)                         'clean up properly before exiting program
        End If
    End Sub

    Private Sub Button_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Help.Click
        ' Only stores the topic key and raises the flag; this form shows nothing itself. Showing
        ' the help is left to whatever code reads Gb_Screen_Help.
        Gs_Help = sScreenName & "Button_Help_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Traverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Traverse.Click
        Gs_Help = sScreenName & "Label_Traverse_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Distance_Downstream_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Distance_Downstream.Click
        Gs_Help = sScreenName & "Label_Distance_Downstream_Click"
        Gb_Screen_Help = True
    End Sub
    ''' <summary>
    ''' Uses the same key as Label_Distance_Downstream, so either label opens the same help topic.
    ''' </summary>
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        Gs_Help = sScreenName & "Label_Distance_Downstream_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Distance_Upstream_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Distance_Upstream.Click
        Gs_Help = sScreenName & "Label_Distance_Upstream_Click"
        Gb_Screen_Help = True
    End Sub
    ''' <summary>
    ''' Shares the upstream distance key, so this label and Label_Distance_Upstream show one topic.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        Gs_Help = sScreenName & "Label_Distance_Upstream_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Stack_Near_Wall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Stack_Near_Wall.Click
        Gs_Help = sScreenName & "Label_Stack_Near_Wall_Click"
        Gb_Screen_Help = True
    End Sub
    ''' <summary>
    ''' Shares the near wall key with Label_Stack_Near_Wall.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Gs_Help = sScreenName & "Label_Stack_Near_Wall_Click"
        Gb_Screen_Help = True
    End Sub
    Private Sub Label_Stack_Wall_Distance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Stack_Wall_Distance.Click
        Gs_Help = sScreenName & "Label_Stack_Wall_Distance_Click"
        Gb_Screen_Help = True
    End Sub
    ''' <summary>
    ''' Shares the Label_Stack_Wall_Distance key, so both labels lead to the same topic.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        Gs_Help = sScreenName & "Label_Stack_Wall_Distance_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Velocity_Transverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Velocity_Transverse.Click
        Gs_Help = sScreenName & "Label_Velocity_Transverse_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Fuel_F_Factor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Fuel_F_Factor.Click
        Gs_Help = sScreenName & "Label_Fuel_F_Factor_Click"
        Gb_Screen_Help = True
    End Sub
    ''' <summary>
    ''' Shares the F-Factor key with Label_Fuel_F_Factor.
    ''' </summary>
    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        Gs_Help = sScreenName & "Label_Fuel_F_Factor_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Fuel_Source_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Fuel_Source.Click
        Gs_Help = sScreenName & "Label_Fuel_Source_Click"
        Gb_Screen_Help = True
    End Sub


    Private Sub Label_Port_Used_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Port_Used.Click
        Gs_Help = sScreenName & "Label_Port_Used_Click"
        Gb_Screen_Help = True
    End Sub
    Private Sub Label_Port_Available_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Port_Available.Click
        Gs_Help = sScreenName & "Label_Port_Available_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Stack_Geometry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Stack_Geometry.Click
        Gs_Help = sScreenName & "Label_Stack_Geometry_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Sample_Location_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Sample_Location.Click
        Gs_Help = sScreenName & "Label_Sample_Location_Click"
        Gb_Screen_Help = True
    End Sub

    Private Sub Label_Stack_Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Stack_Info.Click
        Gs_Help = sScreenName & "Label_Stack_Info_Click"
        Gb_Screen_Help = True
    End Sub

    ''' <summary>
    ''' Like every handler here, this only stores its key; the click leaves the profile name itself
    ''' unchanged.
    ''' </summary>
    Private Sub Label_Profile_Name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Profile_Name.Click
        Gs_Help = sScreenName & "Label_Profile_Name_Click"
        Gb_Screen_Help = True
    End Sub
End Class
