' Reads measurement data from an SDRAM memory slot one sector at a time, hands it out as
' 51-character records, and writes a column-header file for dumps. SDRAM_Sub_Block_Reader is the
' entry point. An "init" call makes SDRAM_100_Blocks_Reader load the slot's first block and parse
' its profile, and each later call returns the next record. Sectors come from a buffered block
' that is reread when used up, and only sectors whose trailing checksum matches iCS are kept. Both
' readers hold their position in Static locals, so "init" must come before the first record
' request.
Imports System.IO
Partial Public Class Mem_Slots
    Inherits System.Windows.Forms.Form

    Sub SD_Dump()
        Dim FILE_NAME As String = "c:\Orvane\SD_Dump.txt"
        ' False overwrites any existing file, so each call leaves only the two header lines.
        Dim oDump_Writer As StreamWriter = New StreamWriter(FILE_NAME, False)
        Dim I2 As Integer = 0
        ' Numbers 1 to 38 match the 38 names below, each nine characters wide, the width passed to
        ' _UniformLen.
        For I2 = 1 To 38
            oDump_Writer.Write(_UniformLen("   " & I2, 9))
        Next
        oDump_Writer.Write(vbCrLf)
        oDump_Writer.Write("    VAC_A")
        oDump_Writer.Write("    VAC_B")
        oDump_Writer.Write("   MASS_A")
        oDump_Writer.Write("   MASS_B")
        oDump_Writer.Write("  DELTA_P")
        oDump_Writer.Write("     BARO")
        oDump_Writer.Write("     TBD1")
        oDump_Writer.Write("     TBD2")
        oDump_Writer.Write(" TC_STACK")
        oDump_Writer.Write(" TC_PROBE")
        oDump_Writer.Write("  TC_CHIL")
        oDump_Writer.Write("   TC_AUX")
        oDump_Writer.Write(" TC_DGM_A")
        oDump_Writer.Write(" TC_DGM_B")
        oDump_Writer.Write("  TC_TRAP")
        oDump_Writer.Write(" TC_INTER")
        oDump_Writer.Write(" DGM_A_HI")
        oDump_Writer.Write(" DGM_A_LO")
        oDump_Writer.Write(" DGM_B_HI")
        oDump_Writer.Write(" DGM_B_LO")
        oDump_Writer.Write(" RTC_YYMM")
        oDump_Writer.Write(" RTC_DDHH")
        oDump_Writer.Write(" RTC_MMSS")
        oDump_Writer.Write(" BASE_VEL")
        oDump_Writer.Write(" TARGET_F")
        oDump_Writer.Write(" PORVAL_A")
        oDump_Writer.Write(" PORVAL_B")
        oDump_Writer.Write(" CPU_MODE")
        oDump_Writer.Write(" REMA_HRS")
        oDump_Writer.Write(" REMA_SEC")
        oDump_Writer.Write(" STAC_VEL")
        oDump_Writer.Write("  DEL_P_0")
        oDump_Writer.Write("  ID_YYMM")
        oDump_Writer.Write("  ID_DDHH")
        oDump_Writer.Write("  ID_MMSS")
        oDump_Writer.Write("  EXT_FLW")
        oDump_Writer.Write("     MAC_")
        oDump_Writer.Write(" FLOW_TAR")
        oDump_Writer.Write(vbCrLf)
        oDump_Writer.Close()
    End Sub

    ''' <summary>
    ''' The checksum a sector carries in bytes 511 and 512 (high first), by the rule UploadString_
    ''' writes: 65536 minus the 16-bit sum of the 510 data bytes, 0 for a zero sum.
    ''' </summary>
    Function iCS(ByVal s As String) As Integer
        Dim i As Integer, iSum As Integer
        iSum = 0
        ' Only the first 510 characters count, because bytes 511 and 512 hold the checksum itself.
        ' Example: a sum of 70000 wraps to 4464, giving 61072.
        For i = 1 To Math.Min(510, Len(s))
            iSum = iSum + Asc(Mid(s, i, 1))
            If iSum > 65535 Then iSum = iSum - 65536
        Next i
        Return (65536 - iSum) Mod 65536
    End Function

    ' READ ONE SECTOR (512 bytes) at a time for 100 sector...
    Function SDRAM_100_Blocks_Reader(ByVal iSwitch As Integer, ByVal iSlotNum As Integer) As String
        ' Static locals keep the buffer and position between calls, so mode 0 must run before any
        ' mode 1 call.
        Static Gi_First_Time_Flag As Boolean
        Static MemLoc As Long
        Static DataFromSDRAM As String
        Static iTemp As Integer
        Static iVal As Integer

        If iSwitch = 0 Then 'asks to load the sdram data into memory for 100 sectors at a time...
            ' Slots start 10000 sectors apart, so slot 2 starts at sector 20001.
            MemLoc = iSlotNum * 10000 + 1
            DataFromSDRAM = Read_SDRAM_Sectors_Binary_(MemLoc, 151, "Set_Mem_Slot_and_Read_Profile")
            Dim i As Integer = Len(DataFromSDRAM)
            Adv_Message_ProgressBar()
            Pars_Profile((DataFromSDRAM))
            Compute_DGM_Index_Multiplier()
            ' Buffer sectors 0-29 go to Pars_Profile only, and serving starts at buffer sector 30,
            ' which is MemLoc+30.
            iVal = 30
            ' iTemp runs one ahead of the sector served. The first refill takes one back so that
            ' the next block starts exactly at MemLoc+100.
            iTemp = MemLoc + iVal + 1
            Gi_Error_Read_100_Sectors = 0
            Gi_First_Time_Flag = True

        Else 'asks for data from SDRAM 1 sector at a time'
            ' Trace: after 70 mode-1 calls, iVal reaches 100 and iTemp is MemLoc+101. The refill
            ' then reads from MemLoc+100, and later refills read from MemLoc+200 and so on.
            If iVal = 100 Then
                iVal = 0
                If Gi_First_Time_Flag = True Then
                    Gi_First_Time_Flag = False
                    iTemp = iTemp - 1
                End If
                DataFromSDRAM = (Read_SDRAM_Sectors_Binary_(iTemp, 151, "Error: Mem_Slot/SDRAM_Data_Reader"))
            End If
            ' Returns buffer sector iVal, which is bytes 512*iVal+1 through 512*iVal+512.
            SDRAM_100_Blocks_Reader = Mid(DataFromSDRAM, 512 * iVal + 1, 512)
            iVal = iVal + 1
            iTemp = iTemp + 1
        End If

    End Function

    'Accepts request for data to be sent to parser from heavy indexing based sequencial data stream.
    'We need to wait for a complete profile measurement data appear in the SDRAM. 
    Function SDRAM_Sub_Block_Reader(ByVal sSwitch As String, ByVal iSlotNum As Integer) As String
        Static DataStream As String
        Static iStartPoint As Integer = 0

        Dim iTemp, iSOF, iEOF, ctr As Integer
        Dim s As String = Chr(170)
        Dim Line As String

        'if called with "init" then initialize the data stream and re-index..
        If sSwitch = "init" Then
            iStartPoint = 0
            DataStream = SDRAM_100_Blocks_Reader(0, iSlotNum)
            SDRAM_Sub_Block_Reader = ""
            Exit Function
        End If

        While True
            ' A new sector is fetched only after the previous one's records are used up. Calls in
            ' the middle of a sector reuse the already checked DataStream and leave the loop at
            ' once.
            If (iStartPoint = 0) Then
                DataStream = SDRAM_100_Blocks_Reader(1, iSlotNum)
            End If
            ctr = 0

            iSOF = Len(DataStream)
            For iTemp = 1 To Len(DataStream)
                If (Mid(DataStream, iTemp, 1) = s) Then
                    ctr = ctr + 1
                End If
            Next iTemp

            iEOF = iCS(DataStream)
            Try
                ' A sector is kept only if its stored checksum matches and fewer than 50 of its
                ' bytes equal 170. Otherwise the next sector is tried. A short sector makes Asc
                ' fail on an empty string, and the caught exception also moves on to the next
                ' sector.
                If (iEOF = (256 * Asc(Mid(DataStream, 511, 1)) + Asc(Mid(DataStream, 512, 1))) And ctr < 50) Then
                    Exit While
                End If
            Catch ex As Exception
            End Try

        End While

        ' Each sector yields ten 51-character records at offsets 0, 51, …, 459, covering the 510
        ' data bytes. After offset 459, the next call fetches a new sector.
        Line = Mid(DataStream, iStartPoint + 1, 51)
        iStartPoint = iStartPoint + 51
        If (iStartPoint > 459) Then
            iStartPoint = 0
        End If
        SDRAM_Sub_Block_Reader = Line
    End Function
End Class
