' Event handlers and helpers for a gas flow calibration form that compares two meter columns over
' three runs: one column uses unsuffixed controls and the other uses underscore-suffixed controls.
' Run buttons copy readings from one run to the next, reopen a run's inputs for recomputation, and
' average the three runs' volume ratios into values that can be copied into global gamma settings.
' Print Screen hides the action controls, copies the whole window into a bitmap through GDI calls,
' and prints that bitmap from the PrintPage handler, so the field m_PrintBitmap must be filled
' before Print is called. Several button handlers first call Not_OK, which blocks them while any
' run label reports Running. Label clicks only post a help key and a flag in globals.
#Region " Imports "

Imports System

Imports System.IO
Imports System.IO.Ports
Imports System.Math
Imports System.Text
Imports XC6000.Serial_Port
Imports System.Convert
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

#End Region

Partial Public Class Cal_Gas_Flow
    Inherits System.Windows.Forms.Form

#Region " Codes Change from partical Class of dataprocessor "

    ''' <summary>
    ''' Formats a count of seconds as hours, minutes and seconds. The hour part appears only when it
    ''' is nonzero, minutes are not padded, and seconds are padded to two digits. Zero gives an
    ''' empty string. Example: 3725 gives hour 1, sec_left 125, min 2 and sec 5, so the result is
    ''' "1h 2m 05s"; 59 gives "0m 59s".
    ''' </summary>
    Function Elapse_Format(ByVal iElapse As Integer) As String

        Dim s1 As String = ""
        Dim hour, min, sec, sec_left As Integer

        If iElapse = 0 Then Return ""
        ' Int truncates the Double quotient rather than rounding it, so 3599 / 3600 yields 0
        ' hours, not 1.
        hour = Int(iElapse / 3600)
        sec_left = iElapse - hour * 3600
        min = Int(sec_left / 60)
        sec = sec_left Mod 60
        If hour > 0 Then
            s1 = Int(hour) & "h "
        End If
        s1 = s1 & Int(min) & "m "

        If sec < 10 Then
            s1 = s1 & "0"
        End If
        s1 = s1 & Int(sec) & "s"

        Return s1

    End Function

    ''' <summary>
    ''' Returns meter A's gas temperature as text. It stays in Fahrenheit when Gb_English_Unit is
    ''' set and is otherwise converted with Conv_F2C. Readings of 100 or more are rounded to a whole
    ''' number by adding 0.5 and truncating with Int; smaller readings go through Format4One.
    ''' </summary>
    Function Get_DGM_Temp_A() As String

        Dim Temp_Target As Single
        If Gb_English_Unit Then
            If Gd_U_TP_Gas_A >= 100 Then
                Return Int(Gd_U_TP_Gas_A + 0.5)
            Else
                Return Format4One(Gd_U_TP_Gas_A)
            End If
        Else
            Temp_Target = Conv_F2C(Gd_U_TP_Gas_A)
            ' The threshold tests the unconverted Gd_U_TP_Gas_A, not Temp_Target, so in metric
            ' mode the switch to whole numbers happens at the same raw reading as in English mode.
            If Gd_U_TP_Gas_A >= 100 Then
                Return Int(Temp_Target + 0.5)
            Else
                Return Format4One(Temp_Target)
            End If
        End If

    End Function

    ''' <summary>
    ''' Follows the same rules as Get_DGM_Temp_A, applied to Gd_U_TP_Gas_B.
    ''' </summary>
    Function Get_DGM_Temp_B() As String

        Dim Temp_Target As Single
        If Gb_English_Unit Then
            If Gd_U_TP_Gas_B >= 100 Then
                Return Int(Gd_U_TP_Gas_B + 0.5)
            Else
                Return Format4One(Gd_U_TP_Gas_B)
            End If
        Else
            Temp_Target = Conv_F2C(Gd_U_TP_Gas_B)
            ' Here too the threshold uses the raw B reading, not the converted value.
            If Gd_U_TP_Gas_B >= 100 Then
                Return Int(Temp_Target + 0.5)
            Else
                Return Format4One(Temp_Target)
            End If
        End If

    End Function

    ''' <summary>
    ''' Only shows a fixed message box; nothing else on the form changes.
    ''' </summary>
    Private Sub Button_Help_Me_Click( _
        ByVal sender As Object _
        , ByVal e As EventArgs _
    ) Handles Button_Help_Me.Click

        Dim sMessage As String

        sMessage = "Help me!"
        MsgBox(sMessage)

    End Sub

    ''' <summary>
    ''' Delegates to moComm's ClearDGM_Counters; no control on the form is updated here.
    ''' </summary>
    Sub Reset_Encoder()
        moComm.ClearDGM_Counters()
    End Sub
#End Region


#Region " Codes Insert for Printing Screen "

    ''' <summary>
    ''' Raster-operation code passed to BitBlt as dwRop, which tells BitBlt to copy source pixels
    ''' straight to the destination.
    ''' </summary>
    Const SRCCOPY As Int32 = 13369376
    ''' <summary>
    ''' Holds the captured window image between GetDecoratedFormImage and the PrintPage handler. It
    ''' must be set before m_PrintDocument.Print is called, because the handler draws it without
    ''' checking it.
    ''' </summary>
    Dim m_PrintBitmap As System.Drawing.Bitmap
    ''' <summary>
    ''' WithEvents lets the Handles clause on m_PrintDocument_PrintPage attach to whichever
    ''' PrintDocument instance is assigned here, so each new document created for a print job is
    ''' wired up automatically.
    ''' </summary>
    Private WithEvents m_PrintDocument As PrintDocument
    ''' <summary>
    ''' Win32 declarations used to copy the window's on-screen pixels, title bar and borders
    ''' included, into a bitmap's device context.
    ''' </summary>
    Private Declare Auto Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, _
                                ByVal nXDest As Integer, _
                                ByVal nYDest As Integer, _
                                ByVal nWidth As Integer, _
                                ByVal nHeight As Integer, _
                                ByVal hdcSrc As IntPtr, _
                                ByVal nXSrc As Integer, _
                                ByVal nYSrc As Integer, _
                                ByVal dwRop As Integer) As Boolean
    Private Declare Auto Function GetWindowDC Lib "user32" ( _
            ByVal hwnd As IntPtr) As IntPtr

    ''' <summary>
    ''' Prints a snapshot of the form, or returns at once when _Public.B_Delay(0) is True. The
    ''' action controls are hidden and the form is repainted before the capture so they stay out of
    ''' the image. They are shown again afterwards whether printing succeeded or failed.
    ''' </summary>
    Private Sub Button_Print_Screen_Click( _
        ByVal sender As Object,  _
        ByVal e As EventArgs  _
    ) Handles Button_Print_Screen.Click

        Dim sTemp As Object

        If _Public.B_Delay(0) Then Exit Sub

        ' The caption is saved because the title bar is part of the capture and is temporarily
        ' replaced with the console serial number.
        sTemp = Text

        Button_Print_Screen.Visible = False
        Button_Exit.Visible = False
        Label_Status.Visible = False
        Panel_Label_Status_Shadow.Visible = False
        Panel_Label_Status_Back.Visible = False
        Button_Save.Visible = False
        Button_Avg.Visible = False

        ' Refresh erases the hidden controls from the screen now, because BitBlt copies what is
        ' actually painted rather than asking the form to redraw.
        Me.Refresh()

        Try

            ' Setting Text changes the window caption, which the window DC includes in the copied
            ' image.
            Text = "Calibration Console Serial#: " + Trim(Label_Console_SN.Text)

            m_PrintBitmap = GetDecoratedFormImage()
            m_PrintDocument = New PrintDocument
            m_PrintDocument.DefaultPageSettings.Landscape = True
            ' With OriginAtMargins False, the page graphics origin is not moved to the margins,
            ' which decides where PrintPage's drawing at 0,0 lands.
            m_PrintDocument.OriginAtMargins = False
            ' Print raises PrintPage on this thread before returning; the handler reads the
            ' m_PrintBitmap filled just above.
            m_PrintDocument.Print()
            Text = sTemp

        Catch exp As Exception

            'display warning if printer path not chosen.
            MsgBox("Recoverable Error: There is no default printer found. Use Windows to set up default printer, then try to print again.")

        End Try

        ' Reached after success and after the Catch block alike, so the hidden controls always
        ' come back.
        Button_Print_Screen.Visible = True
        Button_Exit.Visible = True
        Label_Status.Visible = True
        Panel_Label_Status_Shadow.Visible = True
        Panel_Label_Status_Back.Visible = True
        Button_Save.Visible = True
        Button_Avg.Visible = True

        Me.Refresh()

    End Sub

    ''' <summary>
    ''' The local m_PrintBitmap shadows the field of the same name, and the caller stores the
    ''' returned bitmap in the field. The Graphics g from CreateGraphics only supplies the
    ''' resolution for the new bitmap.
    ''' </summary>
    Private Function GetDecoratedFormImage() As Bitmap

        ' Now we do the actual printing process, and get the hancle to the the .NET Graphics Object.
        Dim g As Graphics = Me.CreateGraphics

        '  The following code copies the drawing from the screen to a bitmap.
        Dim m_PrintBitmap As New Bitmap(Me.Width, Me.Height, g)
        Dim m_Graphics As Graphics = Graphics.FromImage(m_PrintBitmap)

        ' Get Windows to PaintWindow for this Form to a bitmap
        Dim hdcImage As IntPtr = m_Graphics.GetHdc

        ' GetWindowDC covers the whole window, including the title bar and borders, so the copy
        ' uses Me.Width and Me.Height rather than the client size.
        ' The device context is released even when the Windows calls fail (under Mono GetWindowDC
        ' is missing): a Graphics finalized while its DC is out ends the program.
        Try
            Dim hdcSource As IntPtr = GetWindowDC(Me.Handle)
            ' Both contexts start at 0,0, so the bitmap's top-left corner matches the window's
            ' outer top-left corner.
            BitBlt(hdcImage, 0, 0, Me.Width, Me.Height, hdcSource, 0, 0, SRCCOPY)
        Finally
            m_Graphics.ReleaseHdc(hdcImage)
        End Try

        ' The bitmap 'm_PrintBitmap' now contains an image that represents the window painting.
        Return m_PrintBitmap

    End Function

    ''' <summary>
    ''' Draws the captured bitmap on the single printed page.
    ''' </summary>
    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles m_PrintDocument.PrintPage

        ' Draw the bitmap into the upper left hand corder of the
        ' clientArea rectangle within top left point.
        Dim x As Integer = (e.MarginBounds.X + (e.MarginBounds.Width - m_PrintBitmap.Width) \ 2)
        Dim y As Integer = (e.MarginBounds.Y + (e.MarginBounds.Height - m_PrintBitmap.Height) \ 2)
        ' x and y are reset to 0, so the image goes at the page graphics origin instead of the
        ' offsets computed above. With OriginAtMargins False, that origin is not the margin box.
        x = 0
        y = 0
        e.Graphics.DrawImage(m_PrintBitmap, x, y)

        ' Indicate that the Print has been satisfied (Only one page)
        e.HasMorePages = False

    End Sub


#End Region


#Region " Codes Insert for Events "

    ''' <summary>
    ''' Loads fixed starting values into run 1's start fields for both meter columns: zero for both
    ''' volumes and 111 for the WTM temperature.
    ''' </summary>
    Private Sub Button_Auto1_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Button_Auto1.Click

        TextBox_DGM_Vol_Start_1.Text = 0
        TextBox_WTM_Vol_Start_1.Text = 0
        TextBox_WTM_Temp_Start_1.Text = 111
        TextBox_DGM_Vol_Start_1_.Text = 0
        TextBox_WTM_Vol_Start_1_.Text = 0
        TextBox_WTM_Temp_Start_1_.Text = 111

    End Sub

    ''' <summary>
    ''' Chains run 2 onto run 1 by copying run 1's end readings into run 2's start fields, for both
    ''' meter columns. Nothing is copied while any run shows Running.
    ''' </summary>
    Private Sub Button_Get_From_1_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Button_Get_From_1.Click

        If Not_OK() Then Exit Sub
        TextBox_DGM_Vol_Start_2.Text = TextBox_DGM_Vol_End_1.Text
        TextBox_WTM_Vol_Start_2.Text = TextBox_WTM_Vol_End_1.Text
        TextBox_WTM_Temp_Start_2.Text = TextBox_WTM_Temp_End_1.Text
        TextBox_DGM_Vol_Start_2_.Text = TextBox_DGM_Vol_End_1_.Text
        TextBox_WTM_Vol_Start_2_.Text = TextBox_WTM_Vol_End_1_.Text
        TextBox_WTM_Temp_Start_2_.Text = TextBox_WTM_Temp_End_1_.Text

    End Sub

    ''' <summary>
    ''' Chains run 3 onto run 2 in the same way.
    ''' </summary>
    Private Sub Button_Get_From_2_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Button_Get_From_2.Click

        If Not_OK() Then Exit Sub
        TextBox_DGM_Vol_Start_3.Text = TextBox_DGM_Vol_End_2.Text
        TextBox_WTM_Vol_Start_3.Text = TextBox_WTM_Vol_End_2.Text
        TextBox_WTM_Temp_Start_3.Text = TextBox_WTM_Temp_End_2.Text
        TextBox_DGM_Vol_Start_3_.Text = TextBox_DGM_Vol_End_2_.Text
        TextBox_WTM_Vol_Start_3_.Text = TextBox_WTM_Vol_End_2_.Text
        TextBox_WTM_Temp_Start_3_.Text = TextBox_WTM_Temp_End_2_.Text

    End Sub

    ''' <summary>
    ''' Reopens run 1 for entry. The other runs' inputs are disabled first; then all twelve run-1
    ''' start and end fields for both columns are enabled and colored Active_Color. The Recomp
    ''' button hides itself, Clear_Bottom_1 clears run 1's results, and Button_1 is relabeled from
    ''' the target: a target of " 2.0 " becomes "Compute 2.0" after Trim.
    ''' </summary>
    Private Sub Button_Recomp1_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Button_Recomp1.Click

        If Not_OK() Then Exit Sub

        Disable_Inputs_2()
        Disable_Inputs_3()
        TextBox_DGM_Vol_Start_1.Enabled = True
        TextBox_DGM_Vol_Start_1.BackColor = Active_Color
        TextBox_WTM_Vol_Start_1.Enabled = True
        TextBox_WTM_Vol_Start_1.BackColor = Active_Color
        TextBox_WTM_Temp_Start_1.Enabled = True
        TextBox_WTM_Temp_Start_1.BackColor = Active_Color
        TextBox_DGM_Vol_End_1.Enabled = True
        TextBox_DGM_Vol_End_1.BackColor = Active_Color
        TextBox_WTM_Vol_End_1.Enabled = True
        TextBox_WTM_Vol_End_1.BackColor = Active_Color
        TextBox_WTM_Temp_End_1.Enabled = True
        TextBox_WTM_Temp_End_1.BackColor = Active_Color
        TextBox_DGM_Vol_Start_1_.Enabled = True
        TextBox_DGM_Vol_Start_1_.BackColor = Active_Color
        TextBox_WTM_Vol_Start_1_.Enabled = True
        TextBox_WTM_Vol_Start_1_.BackColor = Active_Color
        TextBox_WTM_Temp_Start_1_.Enabled = True
        TextBox_WTM_Temp_Start_1_.BackColor = Active_Color
        TextBox_DGM_Vol_End_1_.Enabled = True
        TextBox_DGM_Vol_End_1_.BackColor = Active_Color
        TextBox_WTM_Vol_End_1_.Enabled = True
        TextBox_WTM_Vol_End_1_.BackColor = Active_Color
        TextBox_WTM_Temp_End_1_.Enabled = True
        TextBox_WTM_Temp_End_1_.BackColor = Active_Color
        Button_Recomp1.Visible = False
        Clear_Bottom_1()
        Button_1.Text = "Compute " & Trim(TextBox_Target_1.Text)

    End Sub

    ''' <summary>
    ''' Mirrors Button_Recomp1_Click for run 2, disabling runs 1 and 3.
    ''' </summary>
    Private Sub Button_Recomp2_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Button_Recomp2.Click

        If Not_OK() Then Exit Sub

        Disable_Inputs_1()
        Disable_Inputs_3()
        TextBox_DGM_Vol_Start_2.Enabled = True
        TextBox_DGM_Vol_Start_2.BackColor = Active_Color
        TextBox_WTM_Vol_Start_2.Enabled = True
        TextBox_WTM_Vol_Start_2.BackColor = Active_Color
        TextBox_WTM_Temp_Start_2.Enabled = True
        TextBox_WTM_Temp_Start_2.BackColor = Active_Color
        TextBox_DGM_Vol_End_2.Enabled = True
        TextBox_DGM_Vol_End_2.BackColor = Active_Color
        TextBox_WTM_Vol_End_2.Enabled = True
        TextBox_WTM_Vol_End_2.BackColor = Active_Color
        TextBox_WTM_Temp_End_2.Enabled = True
        TextBox_WTM_Temp_End_2.BackColor = Active_Color
        TextBox_DGM_Vol_Start_2_.Enabled = True
        TextBox_DGM_Vol_Start_2_.BackColor = Active_Color
        TextBox_WTM_Vol_Start_2_.Enabled = True
        TextBox_WTM_Vol_Start_2_.BackColor = Active_Color
        TextBox_WTM_Temp_Start_2_.Enabled = True
        TextBox_WTM_Temp_Start_2_.BackColor = Active_Color
        TextBox_DGM_Vol_End_2_.Enabled = True
        TextBox_DGM_Vol_End_2_.BackColor = Active_Color
        TextBox_WTM_Vol_End_2_.Enabled = True
        TextBox_WTM_Vol_End_2_.BackColor = Active_Color
        TextBox_WTM_Temp_End_2_.Enabled = True
        TextBox_WTM_Temp_End_2_.BackColor = Active_Color
        Button_Recomp2.Visible = False
        Clear_Bottom_2()
        Button_2.Text = "Compute " & Trim(TextBox_Target_2.Text)

    End Sub

    ''' <summary>
    ''' Mirrors Button_Recomp1_Click for run 3, disabling runs 1 and 2.
    ''' </summary>
    Private Sub Button_Recomp3_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Button_Recomp3.Click

        If Not_OK() Then Exit Sub

        Disable_Inputs_1()
        Disable_Inputs_2()
        TextBox_DGM_Vol_Start_3.Enabled = True
        TextBox_DGM_Vol_Start_3.BackColor = Active_Color
        TextBox_WTM_Vol_Start_3.Enabled = True
        TextBox_WTM_Vol_Start_3.BackColor = Active_Color
        TextBox_WTM_Temp_Start_3.Enabled = True
        TextBox_WTM_Temp_Start_3.BackColor = Active_Color
        TextBox_DGM_Vol_End_3.Enabled = True
        TextBox_DGM_Vol_End_3.BackColor = Active_Color
        TextBox_WTM_Vol_End_3.Enabled = True
        TextBox_WTM_Vol_End_3.BackColor = Active_Color
        TextBox_WTM_Temp_End_3.Enabled = True
        TextBox_WTM_Temp_End_3.BackColor = Active_Color
        TextBox_DGM_Vol_Start_3_.Enabled = True
        TextBox_DGM_Vol_Start_3_.BackColor = Active_Color
        TextBox_WTM_Vol_Start_3_.Enabled = True
        TextBox_WTM_Vol_Start_3_.BackColor = Active_Color
        TextBox_WTM_Temp_Start_3_.Enabled = True
        TextBox_WTM_Temp_Start_3_.BackColor = Active_Color
        TextBox_DGM_Vol_End_3_.Enabled = True
        TextBox_DGM_Vol_End_3_.BackColor = Active_Color
        TextBox_WTM_Vol_End_3_.Enabled = True
        TextBox_WTM_Vol_End_3_.BackColor = Active_Color
        TextBox_WTM_Temp_End_3_.Enabled = True
        TextBox_WTM_Temp_End_3_.BackColor = Active_Color
        Button_Recomp3.Visible = False
        Clear_Bottom_3()
        Button_3.Text = "Compute " & Trim(TextBox_Target_3.Text)

    End Sub

    ''' <summary>
    ''' Returns True and warns when any of the six run status labels, three per meter column,
    ''' contains "Running"; otherwise the function result keeps its default of False. InStr returns
    ''' the match position or 0, and Or on these Integers is bitwise, so any nonzero result converts
    ''' to True. For example, positions 0 and 5 give 5, which counts as True.
    ''' </summary>
    Function Not_OK() As Boolean

        If InStr(Label_End_1.Text, "Running") _
         Or InStr(Label_End_1_.Text, "Running") _
         Or InStr(Label_End_2.Text, "Running") _
         Or InStr(Label_End_2_.Text, "Running") _
         Or InStr(Label_End_3.Text, "Running") _
         Or InStr(Label_End_3_.Text, "Running") Then
            MsgBox("Calibration is currently running.  Please wait until it is finished.")
            Not_OK = True
            Exit Function
        End If

    End Function

    Private Sub Button_Save_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Button_Save.Click

        If Not_OK() Then Exit Sub

    End Sub

    ''' <summary>
    ''' Averages three per-run ratios of WTM standard volume to DGM standard volume (the Index
    ''' labels) and to encoder standard volume (the Encdr labels). Meter A uses the unsuffixed
    ''' labels and meter B the underscore-suffixed ones, and each average is formatted with
    ''' Format4Four.
    ''' </summary>
    Private Sub Button_Avg_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Button_Avg.Click

        ' Label texts are converted implicitly to Double for the division, so an empty or
        ' non-numeric label raises InvalidCastException, and a label reading 0 in a denominator
        ' gives Infinity or NaN. Example: ratios of 1.002, 0.998 and 1.003 sum to 3.003, and
        ' dividing by 3 gives 1.001.
        Label_Index_A.Text = Format4Four((Label_WTM_Std_Vol_1.Text / Label_DGM_Std_Vol_1.Text + Label_WTM_Std_Vol_2.Text / Label_DGM_Std_Vol_2.Text + Label_WTM_Std_Vol_3.Text / Label_DGM_Std_Vol_3.Text) / 3)
        Label_Index_B.Text = Format4Four((Label_WTM_Std_Vol_1_.Text / Label_DGM_Std_Vol_1_.Text + Label_WTM_Std_Vol_2_.Text / Label_DGM_Std_Vol_2_.Text + Label_WTM_Std_Vol_3_.Text / Label_DGM_Std_Vol_3_.Text) / 3)
        Label_Encdr_A.Text = Format4Four((Label_WTM_Std_Vol_1.Text / Label_Encoder_Std_Vol_1.Text + Label_WTM_Std_Vol_2.Text / Label_Encoder_Std_Vol_2.Text + Label_WTM_Std_Vol_3.Text / Label_Encoder_Std_Vol_3.Text) / 3)
        Label_Encdr_B.Text = Format4Four((Label_WTM_Std_Vol_1_.Text / Label_Encoder_Std_Vol_1_.Text + Label_WTM_Std_Vol_2_.Text / Label_Encoder_Std_Vol_2_.Text + Label_WTM_Std_Vol_3_.Text / Label_Encoder_Std_Vol_3_.Text) / 3)
        ' Refresh paints the new averages before the question is asked.
        Me.Refresh()
        Dim vbResult As MsgBoxResult
        vbResult = MsgBox("Do you now want to apply the new DGM Encoder Gamma values to the calibration table?", MsgBoxStyle.YesNo)
        ' Only the encoder averages are stored, as text, in the global gamma settings, and
        ' Gb_Transfer_Gamma_Values records that they were set. Answering No leaves the globals
        ' unchanged.
        If vbResult = MsgBoxResult.Yes Then
            Gs_DGM_A_Gamma = Label_Encdr_A.Text
            Gs_DGM_B_Gamma = Label_Encdr_B.Text
            Gb_Transfer_Gamma_Values = True
            Me.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Help label clicks only set Gs_Help to sScreenName plus a handler name and raise
    ''' Gb_Screen_Help; no help is displayed from these handlers.
    ''' </summary>
    Private Sub Label_CheckBox_Time_Mode_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_CheckBox_Time_Mode.Click

        Gs_Help = sScreenName & "Label_CheckBox_Time_Mode_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_CheckBox_Totalizer_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_CheckBox_Totalizer.Click

        Gs_Help = sScreenName & "Label_CheckBox_Totalizer_Click"
        Gb_Screen_Help = True

    End Sub

    ''' <summary>
    ''' The second totalizer label reuses the first label's help key, so both post the same topic.
    ''' </summary>
    Private Sub Label_CheckBox_Totalizer2_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_CheckBox_Totalizer2.Click

        Gs_Help = sScreenName & "Label_CheckBox_Totalizer_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Calibration_TV_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_Calibration_TV.Click

        Gs_Help = sScreenName & "Label_Calibration_TV_Click"
        Gb_Screen_Help = True

    End Sub

    ''' <summary>
    ''' Label_TV and Label_TV_Unit reuse the Label_Calibration_TV_Click key.
    ''' </summary>
    Private Sub Label_TV_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_TV.Click

        Gs_Help = sScreenName & "Label_Calibration_TV_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_TV_Unit_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_TV_Unit.Click

        Gs_Help = sScreenName & "Label_Calibration_TV_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Flow_Target_1_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_Flow_Target_1.Click

        Gs_Help = sScreenName & "Label_Flow_Target_1_Click"
        Gb_Screen_Help = True

    End Sub

    ''' <summary>
    ''' Each underscore-suffixed target label reuses its unsuffixed twin's key.
    ''' </summary>
    Private Sub Label_Flow_Target_1__Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_Flow_Target_1_.Click

        Gs_Help = sScreenName & "Label_Flow_Target_1_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Flow_Target_2_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_Flow_Target_2.Click

        Gs_Help = sScreenName & "Label_Flow_Target_2_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Flow_Target_2__Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_Flow_Target_2_.Click

        Gs_Help = sScreenName & "Label_Flow_Target_2_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Flow_Target_3_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_Flow_Target_3.Click

        Gs_Help = sScreenName & "Label_Flow_Target_3_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Flow_Target_3__Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_Flow_Target_3_.Click

        Gs_Help = sScreenName & "Label_Flow_Target_3_Click"
        Gb_Screen_Help = True

    End Sub

    ''' <summary>
    ''' Both meter labels share one key ending in AnB; the serial-number and ID label pairs below
    ''' follow the same pattern.
    ''' </summary>
    Private Sub Label_Meter_A_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_Meter_A.Click

        Gs_Help = sScreenName & "Label_Meter_AnB_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_Meter_B_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_Meter_B.Click

        Gs_Help = sScreenName & "Label_Meter_AnB_Click"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_DGM_SN_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_DGM_SN.Click

        Gs_Help = sScreenName & "Label_DGM_SN_Click_AnB"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_DGM_SN__Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_DGM_SN_.Click

        Gs_Help = sScreenName & "Label_DGM_SN_Click_AnB"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_WTM_ID_Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_WTM_ID.Click

        Gs_Help = sScreenName & "Label_WTM_ID_Click_AnB"
        Gb_Screen_Help = True

    End Sub

    Private Sub Label_WTM_ID__Click( _
        ByVal sender As Object, _
        ByVal e As EventArgs _
    ) Handles Label_WTM_ID_.Click

        Gs_Help = sScreenName & "Label_WTM_ID_Click_AnB"
        Gb_Screen_Help = True

    End Sub


#End Region


End Class
