' Lets the operator pick one of the console's memory slots, shown 20 per page over five pages, and
' then save the working profile into it, load a profile from it, or export its test to a text
' file. The mode comes from Gi_SD_MEM_Slot_State: 1 is load, 2 is export and 3 is save. When the
' form loads, it reads the slot directory from the console, binds the twenty row controls by name
' and colours them for the mode. Each row handler turns its row number and iCurrentPage into an
' absolute slot number. Saving runs through Confirm_n_close and Save_Profile_To_Slot, and
' exporting runs Export_Mem_Slot, then Export, then ExportData. Reading the directory, saving and
' exporting are wrapped in Set_CPU_to_Manual_Mode and Set_CPU_to_Auto_Mode, while a Msg form shows
' Gs_Msg and Gs_Msg2.
Partial Public Class Mem_Slots
    Inherits System.Windows.Forms.Form

    Private Sub Mem_Slots_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '........................................................................
        Dim gp As New Delay
        '........................................................................
        If Gi_Console_Type = 1 Then
            Me.Text = "XC6000: Mem_Slots"
        Else
            Me.Text = "XC-30B: Mem_Slots"
        End If
        ' Startup shows the Msg form modelessly with Gb_Msg_OK_Flag False and disables this form,
        ' so the user can't click slots while the directory is read; both are undone once reading
        ' ends.
        Gi_Button_Delay = 0
        Label_Msg.Text = ""
        Gs_Msg = "Reading Profiles from internal Memory Slots"
        Gs_Msg2 = "<<< Please Wait >>>"
        Dim frmMsg As New Msg
        frmMsg.StartPosition = FormStartPosition.CenterScreen
        Gb_Msg_OK_Flag = False
        Me.Enabled = False
        frmMsg.Show()
        Me.Show()
        Set_CPU_to_Manual_Mode()
        ' Only save mode skips the single T100ms wait, and only save mode passes True to
        ' Read_Profiles_From_SD.
        If Gi_SD_MEM_Slot_State = 3 Then 'Saveing
            Read_Profiles_From_SD(True)
        Else
            gp.T100ms(1)
            Read_Profiles_From_SD(False)
        End If
        gp = Nothing
        Set_CPU_to_Auto_Mode()
        Me.Enabled = True
        Button_Previous.Enabled = False
        Dim iInd As Integer

        ' The handlers below recover a row number from the control name's numeric suffix (for
        ' example "Button_Slot7" gives 7) and index these arrays with it, so the loops run 1 to 20
        ' to match.
        Label_Name_Slot = ControlArrayUtils.getControlArray(Me, "Label_Name_Slot", "")
        Label_Date_Slot = ControlArrayUtils.getControlArray(Me, "Label_Date_Slot", "")
        Label_Size_Slot = ControlArrayUtils.getControlArray(Me, "Label_Size_Slot", "")
        CheckBox_Exp = ControlArrayUtils.getControlArray(Me, "CheckBox_Exp", "")
        Buttons_Slot = ControlArrayUtils.getControlArray(Me, "Button_Slot", "")
        Buttons_Del = ControlArrayUtils.getControlArray(Me, "Button_Del", "")

        ' Every row button and checkbox shares one handler per kind, and the sender's name tells
        ' them apart.
        For iInd = 1 To 20
            AddHandler Buttons_Slot(iInd).Click, AddressOf Button_Slot_Click_Handler
            AddHandler Buttons_Del(iInd).Click, AddressOf Button_Slot_Del_Handler
            AddHandler CheckBox_Exp(iInd).CheckedChanged, AddressOf CheckBox_Exp_CheckedChanged
        Next iInd
        ' The colours are held As Object and given values per mode. RedLight is only assigned in
        ' the export branch, and it is read only when the state is 2.
        Dim PurpleLight, PurpleUp, White, BlueLight, RedLight As Object
        If Gi_SD_MEM_Slot_State = 3 Then 'Saveing
            BlueLight = Color.FromArgb(244, 200, 188)
            PurpleLight = Color.FromArgb(223, 97, 63)
            PurpleUp = Color.FromArgb(223, 97, 63)
            White = Color.White
            Label_Header.ForeColor = PurpleUp
            Button_Cancel.ForeColor = PurpleUp
            Button_Previous.ForeColor = PurpleUp
            Button_Next.ForeColor = PurpleUp
            Label_Header.Text = "Select Memory Slot To Store The Test"
            Label_Header.ForeColor = PurpleUp
            Label_Function.Text = "Select"
        End If
        If Gi_SD_MEM_Slot_State = 2 Then 'Exporthing
            BlueLight = Color.FromArgb(238, 221, 238)
            PurpleLight = Color.FromArgb(207, 159, 207)
            PurpleUp = Color.Purple
            White = Color.White
            RedLight = Color.OrangeRed
            CheckBox_Include_Profile.Visible = True
            CheckBox_Include_Profile.ForeColor = Color.Black
            CheckBox_Interlace_Events.Visible = True
            CheckBox_Interlace_Events.ForeColor = Color.Black
            Label_Header.ForeColor = PurpleUp
            Button_Cancel.ForeColor = PurpleUp
            Button_Previous.ForeColor = PurpleUp
            Button_Next.ForeColor = PurpleUp
            Label_Header.Text = "Select Memory Slot(s) To Export"
            Label_Function.Text = "Export"
            ' In export mode the form opens on the page holding the last slot used. For example,
            ' Gi_Memory_Slot = 47 gives Int(46 / 20) = 2, which is the third page, and the label
            ' reads "3 of 5".
            If Gi_Memory_Slot > 0 Then
                Label_Msg.ForeColor = Color.DarkRed
                Label_Msg.Text = "The last Memory_Slot used was #" & Gi_Memory_Slot
                Label_Header.ForeColor = Color.DarkRed
                iCurrentPage = Int((Gi_Memory_Slot - 1) / 20)
                Timer1.Enabled = True
                Label_Page.Text = (iCurrentPage + 1) & " of 5"
            End If
            ' Pages are numbered from 0, so Previous turns on from the second page and Next turns
            ' off on the fifth and last page.
            If iCurrentPage + 1 > 1 Then Button_Previous.Enabled = True
            If iCurrentPage + 1 > 4 Then Button_Next.Enabled = False
            ' The export checkboxes are shown only in this mode, because multi-slot selection
            ' applies to exporting alone.
            For iInd = 1 To 20
                CheckBox_Exp(iInd).Visible = True
            Next iInd
            Label_Function.ForeColor = RedLight
            Button_Exp_Group.Visible = True
            Button_Exp_Group.ForeColor = RedLight
            Button_Exp_Group.BackColor = BlueLight
            Button_Sel_All.Visible = True
            Button_Sel_All.ForeColor = RedLight
            Button_Sel_All.BackColor = BlueLight
            Button_Sel_None.Visible = True
            Button_Sel_None.ForeColor = RedLight
            Button_Sel_None.BackColor = BlueLight
            Label_Count.Visible = True
            Label_Count.ForeColor = RedLight
            Label_Count.BackColor = BlueLight
            Label_Exp_Count.Visible = True
            Label_Exp_Count.ForeColor = RedLight

        End If
        If Gi_SD_MEM_Slot_State = 1 Then 'Loading
            BlueLight = Color.FromArgb(205, 227, 218)
            PurpleLight = Color.FromArgb(113, 174, 148)
            PurpleUp = Color.Green
            White = Color.White
            Label_Header.Text = "Select Profile To Load From Internal Memory"
            Label_Header.ForeColor = PurpleUp
            Button_Cancel.ForeColor = PurpleUp
            Button_Previous.ForeColor = PurpleUp
            Button_Next.ForeColor = PurpleUp
            Label_Function.Text = "Load"
        End If
        ' Slot buttons take RedLight in export mode and PurpleUp otherwise. Even rows get
        ' BlueLight behind the name, date and size labels, and odd rows get White, which gives
        ' alternating bands.
        For iInd = 1 To 20
            If Gi_SD_MEM_Slot_State = 2 Then
                Buttons_Slot(iInd).ForeColor = RedLight
                Label_Function.ForeColor = RedLight
            Else
                Buttons_Slot(iInd).ForeColor = PurpleUp
                Label_Function.ForeColor = PurpleUp
            End If
            Buttons_Del(iInd).ForeColor = PurpleUp
            Label_Name_Slot(iInd).ForeColor = Color.Black
            Label_Date_Slot(iInd).ForeColor = Color.Black
            Label_Size_Slot(iInd).ForeColor = Color.Black
            If iInd Mod 2 = 0 Then
                Label_Name_Slot(iInd).BackColor = BlueLight
                Label_Date_Slot(iInd).BackColor = BlueLight
                Label_Size_Slot(iInd).BackColor = BlueLight
            Else
                Label_Name_Slot(iInd).BackColor = White
                Label_Date_Slot(iInd).Backcolor = White
                Label_Size_Slot(iInd).BackColor = White
            End If
        Next iInd
        Button_Previous.BackColor = BlueLight
        Button_Next.BackColor = BlueLight
        Label_Function.BackColor = BlueLight
        Label_Completed.BackColor = BlueLight
        Label_Completed.ForeColor = Color.Black
        Label_Size.BackColor = BlueLight
        Label_Size.ForeColor = Color.Black
        Label_Del.BackColor = BlueLight
        Label_Del.ForeColor = Color.Black
        Label_Msg.BackColor = BlueLight
        Label_Header.BackColor = BlueLight
        CheckBox_Include_Profile.BackColor = BlueLight
        CheckBox_Interlace_Events.BackColor = BlueLight
        PictureBox1.BackColor = BlueLight
        Button_Help.BackColor = Color.Honeydew
        Button_Help.ForeColor = Color.Black
        Label_Del.ForeColor = PurpleUp
        ' Gs_Msg is emptied after the slot labels are filled, which lets the waiting Msg form
        ' close.
        Buttons_Slot_Refresh()
        Gs_Msg = ""
        '.....................................................................................
        For iInd = 1 To 99
            Exp_Slected(iInd) = False
        Next iInd
        '.....................................................................................
        Refresh()
        ' A nonzero Gi_Inbound(27) sets b_Eporting_While_Running; the rest of the code reads it
        ' from this shared flag.
        If Gi_Inbound(27) <> 0 Then
            b_Eporting_While_Running = True
        Else
            b_Eporting_While_Running = False
        End If
        '.....................................................................................
    End Sub

    ''' <summary>
    ''' Zeroes the running sums and counts that ExportData's closing lines pass to Average_Of, and
    ''' sets both bSkip_Start_Test flags. Export calls it before each export so one slot's totals
    ''' don't carry into the next file.
    ''' </summary>
    Sub Init_Counters()
        '..................................
        bSkip_Start_Test_A = True
        bSkip_Start_Test_B = True
        '..................................
        dStack_Sum = 0
        dStack_Count = 0
        dProbe_Sum = 0
        dProbe_Count = 0
        dChiller_Sum = 0
        dChiller_Count = 0
        dAux_Sum = 0
        dAux_Count = 0
        dDGM_Sum_A = 0
        dDGM_Count_A = 0
        dDGM_Sum_B = 0
        dDGM_Count_B = 0
        dTrap_Sum = 0
        dTrap_Count = 0
        dInternal_Sum = 0
        dInternal_Count = 0
        dMass_Sum_A = 0
        dMass_Count_A = 0
        dMass_Sum_B = 0
        dMass_Count_B = 0
        dVac_Sum_A = 0
        dVac_Count_A = 0
        dVac_Sum_B = 0
        dVac_Count_B = 0
        dDel_P_Sum = 0
        dDel_P_Count = 0
        dBaro_Sum = 0
        dBaro_Count = 0
        dExt_Flow_Sum = 0
        dExt_Flow_Count = 0
        dExt_Moisture_Sum = 0
        dExt_Moisture_Count = 0
    End Sub

    ''' <summary>
    ''' Records the checkbox state under its absolute slot rather than its row. For example,
    ''' "CheckBox_Exp12" on the second page (iCurrentPage = 1) sets Exp_Slected(32).
    ''' </summary>
    Private Sub CheckBox_Exp_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim iInd As Integer
        iInd = CInt(Microsoft.VisualBasic.Right(sender.name, Len(sender.name) - Len("CheckBox_Exp")))
        If CheckBox_Exp(iInd).Checked Then
            Exp_Slected((iCurrentPage * 20) + iInd) = True
        Else
            Exp_Slected((iCurrentPage * 20) + iInd) = False
        End If
    End Sub

    ''' <summary>
    ''' Strips a trailing ".pro" or ".PRO" and leaves any other casing alone. For example,
    ''' "Run1.pro" gives "Run1" and "Run1.Pro" stays as it is.
    ''' </summary>
    Function No_Pro(sTemp As String) As String
        If Microsoft.VisualBasic.Right(sTemp, 4) = ".pro" Or Microsoft.VisualBasic.Right(sTemp, 4) = ".PRO" Then
            No_Pro = Microsoft.VisualBasic.Left(sTemp, Len(sTemp) - 4)
        Else
            No_Pro = sTemp
        End If
    End Function

    ''' <summary>
    ''' Builds a file-name-friendly copy after trimming. Letters, digits, space, parentheses, period
    ''' and square brackets are kept, a colon is dropped, and anything else becomes "-". For
    ''' example, "Run: 12:30" gives "Run 1230", and "A/B" gives "A-B". Blank input returns "".
    ''' </summary>
    Function Fix4_Proper_FileName(sTemp As String) As String
        Dim ind As Integer, ind_c As Integer, sNew As String = ""
        sTemp = Trim(sTemp)
        If Len(sTemp) = 0 Then Return ""
        For ind = 1 To Len(sTemp)
            ind_c = Asc(Mid(sTemp, ind, 1))
            If (ind_c > 47 And ind_c < 58) Or (ind_c > 64 And ind_c < 91) Or (ind_c > 96 And ind_c < 123) Or ind_c = 32 Or ind_c = 40 Or ind_c = 41 Or ind_c = 46 Or ind_c = 91 Or ind_c = 93 Then
                ''20 = space 45 = - 40 = (   41 = ) 48 = 0 57 = 9, 46 = .   91 = [  93 = ]
                sNew = sNew & Chr(ind_c)
            ElseIf ind_c = 58 Then
                'SIKE this line is to permit me to export the profiles
            Else
                sNew = sNew & "-"
            End If
        Next ind
        Fix4_Proper_FileName = sNew
    End Function

    ''' <summary>
    ''' Runs one slot's export: it resets the per-export volume state, derives the profile name that
    ''' ExportData writes into the header, clears the averaging counters, and then calls ExportData.
    ''' </summary>
    Sub Export(iSlotNum As Integer, sFileName As String, iSlot_Size As Integer)
        Dim s As String, gpDelay As Delay
        '.....................................................................................
        l_U_Quad_A_Old = 0
        l_U_Quad_B_Old = 0
        dStd_Vol_A = 0
        dStd_Vol_B = 0
        '.....................................................................................
        sExporting_Profile_Name = Fix4_Proper_FileName(Gs_Slot_Names(iSlotNum, 0))
        dlgSaveFile.FileName = sFileName
        Init_Counters()
        ' The progress timer is paused for the whole synchronous export and turned back on
        ' afterwards.
        Timer_Progress.Enabled = False
        ExportData(iSlotNum, dlgSaveFile.FileName, iSlot_Size)
        Timer_Progress.Enabled = True
        '................................
        s = dlgSaveFile.FileName
        '................................
        Gb_Profile_Available = False
        Gb_LeakTest_Passed = False
        Gb_Probe_Passed = False
        gpDelay = New Delay
        gpDelay.T100ms(4)
        gpDelay = Nothing
        Gb_LeakTest_Passed = False
        Gb_Probe_Passed = False
        Gb_Profile_Available = False
    End Sub

    Function Get_Dir_Name(sTemp As String) As String
        Dim ind, ind_Spce As Integer
        ind_Spce = 0
        ' Each separator found overwrites ind_Spce, so the loop leaves the position of the last
        ' one.
        For ind = 1 To Len(sTemp)
            If Mid(sTemp, ind, 1) = "\" Or Mid(sTemp, ind, 1) = "/" Then ind_Spce = ind
        Next ind
        ' Returns the path up to and including the last separator ("\", or "/" as Mono's dialog
        ' gives), so "C:\a\b.txt" gives "C:\a\"; a path without one gives "".
        Get_Dir_Name = Microsoft.VisualBasic.Left(sTemp, ind_Spce)
    End Function

    ''' <summary>
    ''' Asks for a destination with a save dialog, exports the slot, and reports the outcome. It can
    ''' also offer to mark the slot BAD, in which case the form is closed.
    ''' </summary>
    Sub Export_Mem_Slot(iSlotNum As Integer)
        Dim sFileName, sFileNameSave, res As String
        '.....................................................................................
        dlgSaveFile.AddExtension = True
        dlgSaveFile.DefaultExt = ".txt"
        dlgSaveFile.Filter = "(*.txt)|*.txt"
        ' The suggested name is the profile name without ".pro", then the slot number in
        ' parentheses, then column 1 of the slot record, passed through Fix4_Proper_FileName. For
        ' example, "Stack1.pro" in slot 12 with "A/B" in column 1 gives "Stack1 (12) A-B".
        sFileName = (No_Pro(Trim(Gs_Slot_Names(iSlotNum, 0))) & " (" & iSlotNum & ") ")
        sFileName = sFileName & Trim(Gs_Slot_Names(iSlotNum, 1))
        sFileName = Fix4_Proper_FileName(sFileName)
        dlgSaveFile.FileName = sFileName
        Timer_Progress.Enabled = False
        ' Cancelling leaves before the busy flag is set, so only the progress timer needs turning back on.
        If dlgSaveFile.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Timer_Progress.Enabled = True
            Exit Sub
        End If
        ' Gb_Busy_Exporting stays True from here until the success message has been dismissed.
        Gb_Busy_Exporting = True
        sFileNameSave = dlgSaveFile.FileName
        ' The chosen folder is kept in sDirectory_Name for use after this dialog has closed.
        sDirectory_Name = Get_Dir_Name(sFileNameSave)
        '....Save the name as a global so that the user can not get confused as to which name was selected
        System.Windows.Forms.Application.DoEvents()
        System.Threading.Thread.Sleep(100)
        System.Windows.Forms.Application.DoEvents()
        ' Column 3 of the slot record holds the number of records that ExportData reads.
        Export(iSlotNum, sFileNameSave, (CInt(Gs_Slot_Names(iSlotNum, 3))))
        Timer_Progress.Enabled = True
        '.....................................................................................
        If Not bNo_Congrag Then
            '.....................................................................................
            Gs_Msg = "Sucessfully exported from Slot " & iSlotNum & " to " & dlgSaveFile.FileName & vbCrLf & "[ " & iExportSize & " blocks ]"
            Gs_Msg2 = "Click OK to continue"
            Gb_Msg_OK_Flag = True
            Dim frmMsg As New Msg
            frmMsg.StartPosition = FormStartPosition.CenterScreen
            Me.Enabled = False
            frmMsg.ShowDialog()
            Me.Enabled = True
            Gb_Msg_OK_Flag = False
        End If
        Gb_Busy_Exporting = False
        '.....................................................................................
        If Gi_Error_Read_100_Sectors > 200 Then
            res = MsgBox("Memory slot #" & iSlotNum & " has a high number of bad sectors.  It is recommended that you flag this slot as 'BAD'.  You can still access the data that are stored in this memory slot.  Do you want to flag this memory slot as BAD?", MsgBoxStyle.YesNo)
            If CDbl(res) = vbYes Then
                Add_BAD_2_Slot_Name(iSlotNum)
                Gi_Slot_Number = 0
                Me.Dispose(True)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Acts on a row click according to the mode. The row number plus 20 times the zero-based page
    ''' gives iScratch; for example, page index 2 and button 7 give slot 47. Blank rows are ignored
    ''' when exporting or loading.
    ''' </summary>
    Private Sub Button_Slot_Click_Handler(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim iInd, iScratch As Integer, sReturn As String

        iInd = CInt(Microsoft.VisualBasic.Right(sender.name, Len(sender.name) - Len("Button_Slot")))
        iScratch = (iCurrentPage * 20) + iInd
        If Gi_SD_MEM_Slot_State = 2 And Not Len(Trim(Label_Name_Slot(iInd).Text)) = 0 Then
            bNo_Congrag = False
            ' The record parser is reset with "init" before each export so that no state from an
            ' earlier slot remains.
            Par_SD_RAM_Data2("init", " ")
            Export_Mem_Slot(iScratch)
        End If
        '........................................................
        If Gi_SD_MEM_Slot_State = 3 Then 'Save
            ' Save mode empties Gs_Memory_Slots_Cache, and asks for confirmation only when the row
            ' already shows a name.
            Gs_Memory_Slots_Cache = ""
            If Not Len(Trim(Label_Name_Slot(iInd).Text)) = 0 Then
                Dim res
                res = MsgBox("Plese confirm that you want to overwrite slot #" & iScratch, MsgBoxStyle.YesNo)
                If res = vbYes Then
                    Confirm_n_close(iInd)
                End If
            Else
                Confirm_n_close(iInd)
            End If
            ' Gi_Slot_Number holds the absolute slot even when the overwrite is declined, because
            ' it is set here as well as in Confirm_n_close.
            Gi_Slot_Number = (iCurrentPage * 20) + iInd
        End If
        '........................................................
        If Gi_SD_MEM_Slot_State = 1 And Not Len(Trim(Label_Name_Slot(iInd).Text)) = 0 Then 'load
            ' Load mode shows the reading message, loads the clicked slot through
            ' Load_Profile_From_Console with True, and then disposes the form.
            Gs_Msg = "Reading Profile from internal Memory Slot number " & iScratch
            Gs_Msg2 = ""
            Dim frmMsg As New Msg
            frmMsg.StartPosition = FormStartPosition.CenterScreen
            Me.Enabled = False
            frmMsg.Show()
            Me.Enabled = True
            Me.Show()
            Set_CPU_to_Manual_Mode()
            sReturn = Load_Profile_From_Console((iScratch), True)
            Me.Dispose(True) 'close this form
        End If
    End Sub

    ''' <summary>
    ''' Saves the working profile to the slot under the given row on the current page, then closes
    ''' the form.
    ''' </summary>
    Sub Confirm_n_close(ByVal iButtonNumber As Integer)
        Gi_Slot_Number = (iCurrentPage * 20) + iButtonNumber
        ' The profile name is copied into field 9 before saving, so it travels inside the sector 1
        ' string as well as in the name block.
        Gs_Profile(9) = Gs_Profile_Name
        Save_Profile_To_Slot(Gi_Slot_Number)
        ' Gb_End is checked both before and after DoEvents, because pending events handled there
        ' may set it. End stops the program at once.
        If Gb_End Then End
        System.Windows.Forms.Application.DoEvents()
        If Gb_End Then End
        Me.Dispose(True)
    End Sub

    ''' <summary>
    ''' Sends the working profile to a memory slot in the layout Load_Profile_From_Console reads
    ''' back: sector 1 holds Gs_Profile(1 to 99) tab-separated and ended by a CR (Pars_Profile),
    ''' sector 0 the name block with the profile name from position 256 (Get_Profile_Name).
    ''' </summary>
    Sub Save_Profile_To_Slot(ByVal iSlotNum As Integer)
        Dim sProfile As String, sName_Block As String
        Dim i As Integer

        ' Joining 99 fields gives 98 tabs, and the closing CR marks the end that Pars_Profile
        ' reads up to.
        sProfile = Gs_Profile(1)
        For i = 2 To 99
            sProfile = sProfile & vbTab & Gs_Profile(i)
        Next i
        sProfile = sProfile & vbCr
        ' The first 255 characters of the slot's directory record are kept, as Add_BAD_2_Slot_Name
        ' does; the name fills the other 255 of the 510 data bytes.
        sName_Block = Microsoft.VisualBasic.Left(Gs_Slot_Name2(iSlotNum) & Space(255), 255)
        sName_Block = sName_Block & Microsoft.VisualBasic.Left(Gs_Profile_Name & Space(255), 255)

        Gs_Msg = "Saving Profile to internal Memory Slot number " & iSlotNum
        Gs_Msg2 = ""
        Dim frmMsg As New Msg
        frmMsg.StartPosition = FormStartPosition.CenterScreen
        frmMsg.Show()
        Set_CPU_to_Manual_Mode()
        ' Both sectors are written only when Set_Memory_Slot answers "OK". Auto mode is restored
        ' in either case.
        If Set_Memory_Slot(iSlotNum) = "OK" Then
            UploadString(sProfile, 1, "Mem_Slots/Save_Profile_To_Slot")
            UploadString(sName_Block, 0, "Mem_Slots/Save_Profile_To_Slot")
        End If
        Set_CPU_to_Auto_Mode()
        ' An empty message closes the Msg form.
        Gs_Msg = ""
    End Sub

    ''' <summary>
    ''' Writes one slot's test to sFileName: a header (the profile when CheckBox_Include_Profile is
    ''' checked, console and DGM serial numbers, leak test results), one line per data record with
    ''' the logged events between them when CheckBox_Interlace_Events is checked, the averages and
    ''' totals, and last the validation string that Config's Check Data File verifies. Records are
    ''' typed by the high nibble of their first byte (Par_SD_RAM_Data2): 1 a data record, 2 to 8 the
    ''' events the Get_* helpers read, 14 a record that failed its date check.
    ''' </summary>
    Sub ExportData(ByVal iSlotNum As Integer, ByVal sFileName As String, ByVal iSlot_Size As Integer)
        Dim oWriter As System.IO.StreamWriter
        Dim sRecord As String, sEvent As String, sHeader As String
        Dim i As Integer, iType As Integer

        ' iExportSize and the real-time duration start from zero, because the record loop and the
        ' event helpers add to them.
        iExportSize = 0
        l_Test_Duration_Real_Time = 0
        ' 293.15 K over 760 mmHg, the standard conditions the program uses elsewhere (dK3).
        d_Standard_PV = dK3
        Try
            ' The output goes to sFileName plus "_Temp" first; the named file is produced only by
            ' Add_Validation_String at the end.
            oWriter = New System.IO.StreamWriter(sFileName & "_Temp", False)
        Catch ex As Exception
            ' If the file can't be opened, the routine leaves before the Msg form is shown or
            ' manual mode is set, so nothing else needs undoing.
            MsgBox("ERROR: Unable to write to file - " & sFileName)
            bNo_Congrag = True
            Exit Sub
        End Try

        Gs_Msg = "Exporting Memory Slot #" & iSlotNum & "  " & sExport_Progress
        Gs_Msg2 = "<<< Please Wait >>>"
        Dim frmMsg As New Msg
        frmMsg.StartPosition = FormStartPosition.CenterScreen
        frmMsg.Show()
        Set_CPU_to_Manual_Mode()
        ' Reads the slot's first 100 sectors: profile, calibration and leak results (Pars_Profile).
        SDRAM_Sub_Block_Reader("init", iSlotNum)
        Try
            ' Profile fields 66 to 68 are turned into seconds as ((a * 24 + b) * 60 + c) * 60. For
            ' example, 0, 2 and 30 give 9000. A non-numeric field makes the whole value 0.
            l_Test_Duration = ((CLng(Gs_Profile(66)) * 24 + CLng(Gs_Profile(67))) * 60 + CLng(Gs_Profile(68))) * 60
        Catch ex As Exception
            l_Test_Duration = 0
        End Try

        '---------- Header ----------
        oWriter.WriteLine("'Memory Slot:'," & iSlotNum & ",'" & sExporting_Profile_Name & "','" & Gs_Slot_Names(iSlotNum, 1) & " " & Gs_Slot_Names(iSlotNum, 2) & "'")
        oWriter.WriteLine("'Console:','" & Trim(Gs_Export_Console_Name) & "','Console S/N:','" & Trim(Gs_Export_Console_Sr) & "'")
        oWriter.WriteLine("'DGM A S/N:','" & Trim(Gs_Export_DGM_Sr_A) & "','Gamma A:'," & Gd_Export_Gamma_A)
        oWriter.WriteLine("'DGM B S/N:','" & Trim(Gs_Export_DGM_Sr_B) & "','Gamma B:'," & Gd_Export_Gamma_B)
        oWriter.WriteLine("'Pre-Leak Test:','" & Trim(Gs_Pre_Leak_Test_Results) & "'")
        oWriter.WriteLine("'Post-Leak Test:','" & Trim(Gs_Post_Leak_Test_Results) & "'")
        If CheckBox_Include_Profile.Checked Then
            Profile_Members_Def()
            For i = 1 To 99
                ' With the profile included, each field prints as a two-digit number, its
                ' definition and its value, for example "07. <definition> <value>".
                oWriter.WriteLine(Format(i, "00") & ". " & Gs_Profile_Def(i) & " " & Gs_Profile(i))
            Next i
        End If
        oWriter.WriteLine()
        ' The columns of Create_Output_String; the standard volumes only where a gamma was read.
        sHeader = "Date,Time,Stack,Probe,Chiller,Aux,DGM_A_Temp,DGM_B_Temp,Trap,Internal,Mass_A,Vac_A,Vol_A,Mass_B,Vac_B,Vol_B,Delta_P,Baro,"
        ' The standard-volume columns are left out when a gamma error is flagged, and the matching
        ' totals at the end follow the same rule, so the columns stay aligned.
        If Gb_Export_Gamma_Err_A = False Then sHeader = sHeader & "Std_Vol_A,"
        If Gb_Export_Gamma_Err_B = False Then sHeader = sHeader & "Std_Vol_B,"
        sHeader = sHeader & "Ext_Flow,Moisture,Target,Valve_A_%,Valve_B_%,Por_Flow_A,Por_Flow_B,"
        If Gb_English_Unit Then
            oWriter.WriteLine("'Units:','°F','inHg','inH2O'")
        Else
            oWriter.WriteLine("'Units:','°C','cmHg','cmH2O'")
        End If
        oWriter.WriteLine(sHeader)

        '---------- Records ----------
        For i = 1 To iSlot_Size
            If Gb_End Then End
            ' Progress shows every tenth record. For example, at i = 30 of 250, Gs_Msg2 reads "30
            ' / 250".
            If i Mod 10 = 0 Then Gs_Msg2 = i & " / " & iSlot_Size
            ' Each pass reads the next record of the slot; Par_SD_RAM_Data2 then parses it, and
            ' its return value chooses the case.
            sRecord = SDRAM_Sub_Block_Reader("", iSlotNum)
            iType = Par_SD_RAM_Data2("", sRecord)
            sEvent = ""
            Select Case iType
                Case 1
                    Create_Output_String(True)
                    ' Write adds no line ending here, so the row ends with whatever sOut_CSV
                    ' carries. Create_Output_String must run first because it fills sOut_CSV from
                    ' the record just parsed.
                    oWriter.Write(Record_Time_Stamp() & "," & sOut_CSV)
                    iExportSize = iExportSize + 1
                Case 2
                    sEvent = "Flow Adjust: " & Get_Flow_Adjust(sRecord)
                Case 3
                    sEvent = "New Trap/Probe Temperature: " & Get_New_Trap_temp(sRecord)
                Case 4
                    sEvent = "Alarms Disabled:" & Get_Alam_Disables(sRecord)
                Case 5
                    sEvent = "New Test Duration: " & Get_New_Duration_Time(sRecord)
                Case 6
                    sEvent = "Pause:" & Get_Pause_Events(sRecord)
                Case 7
                    sEvent = "Actual Running Time: " & Get_Actual_Running_Time(sRecord)
                Case 8
                    sEvent = Get_Flow_Type(sRecord)
            End Select
            ' Event lines are stamped with the time of their own record and written only when
            ' interlacing is checked. Types with no case, such as 14, add nothing to the file.
            If sEvent <> "" And CheckBox_Interlace_Events.Checked Then
                oWriter.WriteLine(Record_Time_Stamp() & ",'" & sEvent & "'")
            End If
        Next i

        '---------- Averages and totals ----------
        oWriter.WriteLine()
        oWriter.WriteLine("'Data Records:'," & iExportSize)
        ' The actual running time line appears only if some record added to
        ' l_Test_Duration_Real_Time during the loop.
        If l_Test_Duration_Real_Time > 0 Then oWriter.WriteLine("'Actual Running Time:','" & Get_Actual_Running_Time("") & "'")
        ' Each average comes from the sums and counts that Init_Counters zeroed before this
        ' export. A column with no samples prints "-".
        oWriter.WriteLine("'Average Stack:'," & Average_Of(dStack_Sum, dStack_Count))
        oWriter.WriteLine("'Average Probe:'," & Average_Of(dProbe_Sum, dProbe_Count))
        oWriter.WriteLine("'Average Chiller:'," & Average_Of(dChiller_Sum, dChiller_Count))
        oWriter.WriteLine("'Average Aux:'," & Average_Of(dAux_Sum, dAux_Count))
        oWriter.WriteLine("'Average DGM A Temp:'," & Average_Of(dDGM_Sum_A, dDGM_Count_A))
        oWriter.WriteLine("'Average DGM B Temp:'," & Average_Of(dDGM_Sum_B, dDGM_Count_B))
        oWriter.WriteLine("'Average Trap:'," & Average_Of(dTrap_Sum, dTrap_Count))
        oWriter.WriteLine("'Average Internal:'," & Average_Of(dInternal_Sum, dInternal_Count))
        oWriter.WriteLine("'Average Mass A:'," & Average_Of(dMass_Sum_A, dMass_Count_A))
        oWriter.WriteLine("'Average Mass B:'," & Average_Of(dMass_Sum_B, dMass_Count_B))
        oWriter.WriteLine("'Average Vac A:'," & Average_Of(dVac_Sum_A, dVac_Count_A))
        oWriter.WriteLine("'Average Vac B:'," & Average_Of(dVac_Sum_B, dVac_Count_B))
        oWriter.WriteLine("'Average Delta P:'," & Average_Of(dDel_P_Sum, dDel_P_Count))
        oWriter.WriteLine("'Average Baro:'," & Average_Of(dBaro_Sum, dBaro_Count))
        oWriter.WriteLine("'Average Ext Flow:'," & Average_Of(dExt_Flow_Sum, dExt_Flow_Count))
        ' Moisture is summed as read: whole numbers from Modbus, hundredths from the analog input.
        If InStr(Gs_Profile(PRO_MAC_FLOW_SELECT), "External") And Gs_Profile(PRO_MAC_EXT_INPUT_TYPE) = "Modbus" Then
            oWriter.WriteLine("'Average Moisture:'," & Average_Of(dExt_Moisture_Sum, dExt_Moisture_Count))
        Else
            ' Analog moisture is scaled down before averaging. For example, a sum of 12345 over 5
            ' samples gives 123.45 / 5 = 24.69.
            oWriter.WriteLine("'Average Moisture:'," & Average_Of(dExt_Moisture_Sum / 100.0, dExt_Moisture_Count))
        End If
        ' The raw totals are multiplied by each meter's gamma; the standard totals are printed as
        ' accumulated.
        oWriter.WriteLine("'Total Volume A:'," & Format4Three(dTotal_Vol_A * Gd_Export_Gamma_A))
        oWriter.WriteLine("'Total Volume B:'," & Format4Three(dTotal_Vol_B * Gd_Export_Gamma_B))
        If Gb_Export_Gamma_Err_A = False Then oWriter.WriteLine("'Total Standard Volume A:'," & Format4Three(dTotal_Std_Vol_A))
        If Gb_Export_Gamma_Err_B = False Then oWriter.WriteLine("'Total Standard Volume B:'," & Format4Three(dTotal_Std_Vol_B))
        oWriter.Close()

        ' Copies the _Temp file into sFileName and appends the validation string.
        Add_Validation_String(sFileName, "CSV_File")
        ' The console goes back to auto mode only after the file is complete. Clearing both
        ' messages closes the Msg form.
        Set_CPU_to_Auto_Mode()
        Gs_Msg2 = ""
        Gs_Msg = ""
    End Sub

    ''' <summary>
    ''' Date and time of the record Par_SD_RAM_Data2 parsed last: Gi_Inbound(20) = year * 100 +
    ''' day, (21) = month * 100 + hour, (22) = minute * 100 + second; written mm/dd/yy,hh:mm:ss.
    ''' </summary>
    Function Record_Time_Stamp() As String
        ' Each Gi_Inbound word packs two two-digit values: "\ 100" takes the high pair and "Mod
        ' 100" the low pair, so 1234 splits into 12 and 34. The fields are then rearranged into
        ' month, day, year and hour, minute, second order.
        Return Format(Gi_Inbound(21) \ 100, "00") & "/" & Format(Gi_Inbound(20) Mod 100, "00") & "/" & Format(Gi_Inbound(20) \ 100, "00") & "," & _
               Format(Gi_Inbound(21) Mod 100, "00") & ":" & Format(Gi_Inbound(22) \ 100, "00") & ":" & Format(Gi_Inbound(22) Mod 100, "00")
    End Function

    ''' <summary>
    ''' Returns "-" when there are no samples rather than dividing by zero. Otherwise it returns the
    ''' quotient formatted by Format4Two; for example, a sum of 10 over a count of 4 gives 2.5
    ''' before formatting.
    ''' </summary>
    Function Average_Of(ByVal dSum As Double, ByVal dCount As Double) As String
        If dCount = 0 Then Return "-"
        Return Format4Two(dSum / dCount)
    End Function

End Class
