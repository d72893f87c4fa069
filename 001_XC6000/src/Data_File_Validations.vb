Imports System.Runtime
''' <summary>
''' Builds and checks a digit code that data files carry after a fixed marker.
''' File_Validation_Result reads the file, unshifts the digits after the marker, takes out two
''' stored check values and two offsets, then has Get_Validation_String recompute the code over the
''' text before the marker using those offsets, and compares the check values. Get_Validation_String
''' runs CRC16 on the text, XORs it with a vowel-stripped built-in text and with the CRC table text,
''' and runs CRC16 again. CRC16 reads the shared c_CRC_Array, so each caller fills it right before
''' the call, and both built-in texts end the program if their own check fails.
''' </summary>
Module Data_File_Validations


#Region " File Validation Function "
    '-----------------------------------------------------
    'NEW FUNCTION ADDED TO VERIFY VALIDATION STRING FOR DATA FILES
    'VALID RESULTS RETURNED = "YES" AND "NO"
    '   a return of "NO" means the validation string is either corrupted, the file or honed,
    '   or the file was saved by the built in save function in Lite X.
    '   A new save routine will be written to insure Lite X saves data files properly
    'RETURN VALUE 2 = "NO VALIDATION STRING"
    '-----------------------------------------------------
    '4-20-04
    '   changed file no good value to "NO" from "FILE HAS BEEN HONED"
    '-----------------------------------------------------

    Function File_Validation_Result(ByVal sFileName As String) As String
        ' Besides the results listed above, a file that cannot be opened or read returns "UNABLE
        ' TO READ FILE". The check values are recomputed over only the text before the marker, so
        ' the marker and its codes never feed into their own check.
        Dim l_Temp As Long
        Dim strTempCodes As String

        Dim I As Integer
        Dim iCodeOffset As Byte
        Dim iCode_1 As Integer
        Dim CRC_FromFile As String
        Dim Secret_Offset As String
        Dim CRC_Input As String
        Dim CRC_Offset As Integer
        Dim Secret_Code_Offset As Integer
        Dim CRC_Compare As String
        Dim Secret_Compare As String
        Dim sDecodedCodes As String
        Dim sFileContentTemp As String
        Dim srFile As System.IO.StreamReader
        Dim exe As Exception

        ' The whole file is read into memory at once, and the reader is closed before any parsing
        ' starts.
        Try
            srFile = New System.IO.StreamReader(sFileName)
            sFileContentTemp = srFile.ReadToEnd
            srFile.Close()
        Catch exe
            File_Validation_Result = "UNABLE TO READ FILE"
            Exit Function
        End Try

        Try
            'get validation string from end of data file...
            l_Temp = InStr(sFileContentTemp, "'File Validation String:'")
            ' InStr is 1-based and returns 0 when the marker is missing, which is reported as a
            ' file with no code rather than a bad one.
            If l_Temp = 0 Then
                File_Validation_Result = "NO VALIDATION STRING" 'old file no validation needed
                Exit Function
            End If
            ' Keeps everything after the marker's first character. The codes are taken as running
            ' to the end of the file, so any text after them would become part of the code.
            strTempCodes = Right(sFileContentTemp, Len(sFileContentTemp) - l_Temp)
            'strip off quotes and ,
            strTempCodes = Right(strTempCodes, Len(strTempCodes) - InStr(strTempCodes, ",") - 1)
            ' After the first comma, one more character is dropped in front, and the final
            ' character is dropped here, leaving the bare digits; e.g. a tail of ,"12345" becomes
            ' 12345.
            strTempCodes = Left(strTempCodes, Len(strTempCodes) - 1)

            'validation string decoding
            iCodeOffset = Asc(Right$(strTempCodes, 1)) - 48
            ' The last digit is the shift key. Every digit has it subtracted and wraps back into 0
            ' to 9 by adding 10; e.g. with a last digit of 3, a stored 1 gives 1 - 3 = -2, then 8.
            ' The last digit itself always decodes to 0. Asc minus 48 yields 0 to 9 only for digit
            ' characters.
            sDecodedCodes = ""
            For I = 1 To Len(strTempCodes)        'this returns the straight numbers
                iCode_1 = Asc(Mid$(strTempCodes, I, 1)) - 48
                iCode_1 = iCode_1 - iCodeOffset
                If iCode_1 < 0 Then
                    iCode_1 = iCode_1 + 10
                End If
                sDecodedCodes = sDecodedCodes & iCode_1
            Next
            strTempCodes = sDecodedCodes
            'strTempCodes is now just the codes
            CRC_FromFile = Mid$(strTempCodes, 5, 5)
            ' Positions follow the layout built at the end of Get_Validation_String. The name
            ' Secret_Offset here holds the second check value, not an offset; positions 1-4, 19-25
            ' and the last digit are not read.
            Secret_Offset = Mid$(strTempCodes, 10, 5)
            ' Assigning the Mid result to an Integer converts it implicitly; a non-numeric or
            ' empty field throws and lands in the Catch, giving "NO".
            CRC_Offset = Mid(strTempCodes, 15, 4)
            Secret_Code_Offset = Mid(strTempCodes, 26, 4)

            ' From here on only the text before the marker is used; l_Temp - 1 stops just before
            ' the marker's first character.
            sFileContentTemp = Left$(sFileContentTemp, l_Temp - 1)

            ' Passing the stored offsets makes Get_Validation_String walk the same positions in
            ' both built-in texts as when the code was made, so the two check values come out
            ' identical for unchanged text. Its clock and random fields will differ and are
            ' ignored.
            CRC_Input = Get_Validation_String(sFileContentTemp, CRC_Offset, Secret_Code_Offset)
            ' The leading quote is removed so the fields line up with the positions read from the
            ' file, e.g. characters 5-9 again hold the first check value.
            CRC_Input = Right(CRC_Input, Len(CRC_Input) - 1)
            CRC_Compare = Mid$(CRC_Input, 5, 5)
            Secret_Compare = Mid$(CRC_Input, 10, 5)

            'now compare the file CRC with calculated file CRC
            If CRC_Compare = CRC_FromFile And Secret_Compare = Secret_Offset Then
                ' Both values must match. Changing the text alters the first, and the second also
                ' depends on both offsets through the two XOR passes.
                File_Validation_Result = "YES"
            Else
                File_Validation_Result = "NO"
            End If

        Catch exe
            ' Any failure while parsing or recomputing, such as a bad number, counts as an invalid
            ' file.
            File_Validation_Result = "NO"
        End Try

    End Function

#End Region


#Region " Get Validation String Function "
    '-----------------------------------------------------
    'Rev. A
    '   all loops changed to "For I = 1 to MyString.Length" 
    '
    '-----------------------------------------------------
    'Revision history
    'Rev. B 11/15/2002
    Const Margin_CRC_Array = 1000000
    ''' <summary>
    ''' Shared work buffer read by CRC16. Generate_Secret_String and Get_Validation_String each
    ''' refill it with ReDim, which discards the old contents, so it holds only the text loaded
    ''' last.
    ''' </summary>
    Dim c_CRC_Array(Margin_CRC_Array) As Byte
    '-----------------------------------------------------

    Function Get_Validation_String(ByVal sInput As String, ByVal iOffset_CRC As Integer, ByVal iOffset_Secret As Integer) As String
        'if offset is zero then random will be generated otherwise the offset will be used
        'case sensitive
        Dim l_Temp As Long, CRC_Code As Integer, Code_Sum As Integer, l_Add As Long
        Dim b_Code1 As Byte, b_Code2 As Byte, Start_Offset As Long
        Dim Max_Start_Offset As Integer
        Dim l_Length As Long, l_Length_Secret As Long, l_Length_CRC As Long, l_Data_Length As Long
        Dim l_Last_Index As Long
        Dim s_Temp As String
        Dim s_Cal_CRC As String
        Dim s_CRC_Code_Offset_String As String
        Dim s_Secret_Code_Offset_String As String
        Dim s_Secret As String, s_Codes As String
        Dim s_Random As String, s_Validation As String
        Dim r_Temp As Double, i_Temp As Integer

        ' Positive offsets are reused as given; zero or negative ones are picked at random. Random
        ' offsets give a new code, while passing the offsets stored in a file lets
        ' File_Validation_Result reproduce that file's check values.
        Max_Start_Offset = 1993
        Code_Sum = 0

        l_Length = Len(sInput)                   'the variable length
        ' Called before the array is filled below, because Generate_Secret_String loads its own
        ' text into c_CRC_Array for its check and would overwrite sInput's bytes if it were called
        ' later.
        s_Secret = Generate_Secret_String()      'get Secret_String
        s_Cal_CRC = GetCRC16_String()          'get CRC_String for code table generation

        ' Resizes the buffer to sInput, with one spare slot, and stores each character's Asc
        ' value. CRC16 is then given l_Last_Index so it covers exactly these bytes; for an empty
        ' sInput the loop is skipped and l_Last_Index is -1.
        ReDim c_CRC_Array(Len(sInput))      'array used for code generaton stores only passed string
        l_Last_Index = Len(sInput) - 1      'since zero based array
        For l_Temp = 0 To l_Last_Index
            c_CRC_Array(l_Temp) = Asc(Mid$(sInput, l_Temp + 1, 1)) 'fill array with pass string
        Next


        ' The text offset is a 1-based start position in s_Secret. Random values fall in 1 to
        ' Len(s_Secret) - 2, because 0 is bumped to 1.
        If iOffset_Secret > 0 Then
            Start_Offset = iOffset_Secret
        Else
            Start_Offset = Int(Rnd() * (Len(s_Secret) - 1))
            If Start_Offset = 0 Then Start_Offset = 1
        End If
        ' Left-padded to four digits, e.g. 37 becomes 0037, so it can be read back from a fixed
        ' position.
        s_Secret_Code_Offset_String = Start_Offset
        While Len(s_Secret_Code_Offset_String) < 4
            s_Secret_Code_Offset_String = "0" & s_Secret_Code_Offset_String
        End While

        Randomize()
        ' The table offset is a 1-based start position in the table text. Random values fall in 1
        ' to 1992, inside the table text's 2048 characters.
        If iOffset_CRC > 0 Then
            l_add = iOffset_CRC
        Else
            l_add = Int(Rnd() * Max_Start_Offset)
            If l_add = 0 Then l_add = 1 'start offset
        End If
        s_CRC_Code_Offset_String = l_add
        While Len(s_CRC_Code_Offset_String) < 4
            s_CRC_Code_Offset_String = "0" & s_CRC_Code_Offset_String
        End While

        'calculated CRC VALUE OF THE DATA STRING
        CRC_Code = CRC16(l_Last_Index)

        'loop thru string and sum the ACS values
        For l_Temp = 1 To Len(sInput)
            ' Adds the character codes of sInput for use with the CRC. Whenever the running sum
            ' passes 65529 it drops by 65530; e.g. 65500 plus 65 gives 65565, which becomes 35.
            Code_Sum = Code_Sum + Asc(Mid$(sInput, l_Temp, 1))
            If Code_Sum > 65000 + 529 Then
                Code_Sum = Code_Sum - 65530
            End If
        Next
        ' Since CRC16 stays in 0 to 65535 and the sum in 0 to 65529, the result is at most 43688.
        ' For empty input CRC16 returns its start value, giving Int((65535 + 0) / 3) = 21845.
        CRC_Code = Int((CRC_Code + Code_Sum) / 3)
        'add sum of string ASCII values to calculated CRC


        s_Codes = CRC_Code                  'change CRC to string
        ' Given that range, padding always yields exactly five digits.
        While Len(s_Codes) < 5              'pad with 0's to make 5 digits
            s_Codes = "0" & s_Codes
        End While

        l_Length_Secret = Len(s_Secret)        'string len for loop
        l_Data_Length = Len(sInput)            'string len for loop
        ' First pass: each byte is XORed with successive characters of s_Secret from Start_Offset,
        ' wrapping back to position 1 after the last. The bytes are changed in place, so the plain
        ' values are gone after this loop.
        For l_Temp = 1 To Len(sInput)
            b_Code1 = c_CRC_Array(l_Temp - 1)
            b_Code2 = Asc(Mid(s_Secret, Start_Offset, 1))
            c_CRC_Array(l_Temp - 1) = b_Code1 Xor b_Code2
            Start_Offset = Start_Offset + 1
            If Start_Offset > l_Length_Secret Then
                Start_Offset = 1
            End If
        Next

        l_Length_CRC = Len(s_Cal_CRC)
        ' The second pass does the same with the table text from l_add. The padded offset string
        ' was already built, so advancing l_add does not affect it.
        For l_Temp = 1 To Len(sInput)
            b_Code1 = c_CRC_Array(l_Temp - 1)
            b_Code2 = Asc(Mid(s_Cal_CRC, l_add, 1))
            c_CRC_Array(l_Temp - 1) = b_Code1 Xor b_Code2
            l_add = l_add + 1
            If l_add > l_Length_CRC Then
                l_add = 1
            End If
        Next

        Dim CRC_String_Final As String

        'CRC of the encoded data string
        CRC_String_Final = CRC16(l_Last_Index)
        ' This is the CRC of the twice-XORed bytes. CRC16's 0 to 65535 range keeps it at exactly
        ' five digits after padding.
        While Len(CRC_String_Final) < 5          'pad with zeroes
            CRC_String_Final = "0" & CRC_String_Final
        End While

        'NEW CODE TO PREVENT CORRUPTION OF VALIDATION CODE 11/15/2002
        s_Temp = Now.Millisecond
        ' Four filler characters from the clock, which are not checked on reading. A millisecond
        ' value shorter than four digits gets the date text put in front, then only the last four
        ' characters are kept; e.g. 7 becomes the date's last three characters followed by 7.
        While Len(s_Temp) < 4
            s_Temp = Now.Date & s_Temp
        End While
        If Len(s_Temp) > 4 Then
            s_Temp = Right(s_Temp, 4)
        End If
        ' Seven random filler digits. Rnd() * 100000000 can have up to eight digits, so the value
        ' is left-padded or cut to its last seven.
        r_Temp = Rnd() * 100000000
        s_Random = Int(r_Temp)
        While Len(s_Random) < 7
            s_Random = "0" & s_Random
        End While
        If Len(s_Random) > 7 Then
            s_Random = Right(s_Random, 7)
        End If
        ' The final digit is 1 to 9: assigning to Integer rounds Rnd() * 9 into 0 to 9, and 0 is
        ' moved to 1.
        i_Temp = Rnd() * 9
        If i_Temp = 0 Then i_Temp = 1

        ' This order fixes the positions File_Validation_Result reads: 1-4 clock filler, 5-9 first
        ' check value, 10-14 second check value, 15-18 table offset, 19-25 random filler, 26-29
        ' text offset, then the digit.
        s_Validation = s_Temp & s_Codes & CRC_String_Final & s_CRC_Code_Offset_String & s_Random & s_Secret_Code_Offset_String & i_Temp
        Get_Validation_String = "'" & s_Validation & "'"

        'Rev. B 11/15/2002 end of function 

    End Function

#End Region

#Region " CRC Functions "

    '-----------------------------------------------------
    'Rev. A
    '-----------------------------------------------------
    'Revision history
    'Rev. B 11/15/02 Secret_String added to base validation
    '-----------------------------------------------------

#Region " Secret_String generation Rev. B 11/15/02 "

    ''' <summary>
    ''' Builds the text used as the first XOR key. It loads the raw text into c_CRC_Array, checks
    ''' its CRC16 against a fixed expected value, and returns it with every lowercase a, e, i, o, u
    ''' and every space removed; uppercase vowels and punctuation stay.
    ''' </summary>
    Function Generate_Secret_String() As String
        Dim I As Integer, s_Secret As String, s_Temp As String, s_Temp1 As String
        Dim Orig_Code_Sum As Integer

        ' Expected CRC16 of the full text below; editing the text changes its CRC and stops the
        ' program the next time this runs.
        Orig_Code_Sum = 10867              'used to check function is ok
        s_Secret = ""

        '75 lines fits on 1 page
        '///////////// START OF SECRET STRING ///////////////
        s_Secret = s_Secret & "Anything that can go wrong, will go wrong"
        s_Secret = s_Secret & "You will always find something in the last place you look"
        s_Secret = s_Secret & "No matter how long or how hard you shop for an item, after you've bought it, it will be on sale somewhere cheaper"
        s_Secret = s_Secret & "The other line always moves faster"
        s_Secret = s_Secret & "In order to get a loan, you must first prove you don't need it"
        s_Secret = s_Secret & "Anything you try to fix will take longer and cost you more than you thought"
        s_Secret = s_Secret & "If you fool around with a thing for very long you will screw it up"
        s_Secret = s_Secret & "If it jams - force it. If it breaks, it needed replacing anyway"
        s_Secret = s_Secret & "When a broken appliance is demonstrated for the repairman, it will work perfectly"
        s_Secret = s_Secret & "Build a system that even a fool can use, and only a fool will use it"
        s_Secret = s_Secret & "Everyone has a scheme for getting rich that will not work"
        s_Secret = s_Secret & "In any hierarchy, each individual rises to his own level of incompetence, and then remains there"
        s_Secret = s_Secret & "There() 's never time to do it right, but there's always time to do it over"
        s_Secret = s_Secret & "When in doubt, mumble. When in trouble, delegate"
        s_Secret = s_Secret & "Anything good in life is either illegal, immoral or fattening"
        s_Secret = s_Secret & "Murphy() 's golden rule: whoever has the gold makes the rules"
        s_Secret = s_Secret & "Nature always sides with the hidden flaw"
        s_Secret = s_Secret & "A Smith & Wesson beats four aces"
        s_Secret = s_Secret & "In case of doubt, make it sound convincing"
        s_Secret = s_Secret & "Never argue with a fool, people might not know the difference"
        s_Secret = s_Secret & "Any given program, when running, is obsolete"
        s_Secret = s_Secret & "Any given program costs more and takes longer each time it is run"
        s_Secret = s_Secret & "If a program is useful, it will have to be changed"
        s_Secret = s_Secret & "If a program is useless, it will have to be documented"
        s_Secret = s_Secret & "Here is my totally random thought: sl;dafaso;f0phjvnaojvj ;npofjmvpuasfpmsafpkauifnmvpafjsd f"
        s_Secret = s_Secret & "Any given program will expand to fill all the available memory"
        s_Secret = s_Secret & "The value of a program is inversely proportional to the weight of its output"
        s_Secret = s_Secret & "Program complexity grows until it exceeds the capability of the programmer who must maintain it"
        s_Secret = s_Secret & "Never share a foxhole with anyone braver than you are"
        s_Secret = s_Secret & "No battle plan ever survives contact with the enemy"
        s_Secret = s_Secret & "Friendly fire ain't"
        s_Secret = s_Secret & "The most dangerous thing in the combat zone is an officer with a map"
        s_Secret = s_Secret & "The problem with taking the easy way out is that the enemy has already mined it"
        s_Secret = s_Secret & "The buddy system is essential to your survival; it gives the enemy somebody else to shoot at"
        s_Secret = s_Secret & "The further you are in advance of your own positions, the more likely your artillery will shoot short"
        s_Secret = s_Secret & "Incoming fire has the right of way"
        s_Secret = s_Secret & "If your advance is going well, you are walking into an ambush"
        s_Secret = s_Secret & "The only time suppressive fire works is when it is used on abandoned positions"
        s_Secret = s_Secret & "The only thing more accurate than incoming enemy fire is incoming friendly fire"
        s_Secret = s_Secret & "There is nothing more satisfying that having someone take a shot at you, and miss"
        s_Secret = s_Secret & "If your sergeant can see you, so can the enemy"
        s_Secret = s_Secret & "It is always the wrong time of month"
        s_Secret = s_Secret & "The best way to hold a man is in your arms"
        s_Secret = s_Secret & "When the lights are out, all women are beautiful"
        s_Secret = s_Secret & "Sex is hereditary. If your parents never had it, chances are you won't either"
        s_Secret = s_Secret & "Sow your wild oats on Saturday night -- Then on Sunday pray for crop failure"
        s_Secret = s_Secret & "The younger the better"
        s_Secret = s_Secret & "The game of love is never called off on account of darkness"
        s_Secret = s_Secret & "It was not the apple on the tree but the pair on the ground that caused the trouble in the garden"
        s_Secret = s_Secret & "Sex discriminates against the shy and the ugly"
        s_Secret = s_Secret & "Before you find your handsome prince, you've got to kiss a lot of frogs"
        s_Secret = s_Secret & "There may be some things better than sex, and some things worse than sex. But there is nothing exactly like it"
        s_Secret = s_Secret & "Love your neighbor, but don't get caught"
        s_Secret = s_Secret & "Love is a hole in the heart"
        s_Secret = s_Secret & "If the effort that went in research on the female bosom had gone into our space program, we would now be running hot-dog stands on the moon"
        s_Secret = s_Secret & "Love is a matter of chemistry, sex is a matter of physics"
        s_Secret = s_Secret & "Do it only with the best"
        s_Secret = s_Secret & "Sex is a three-letter word which needs some old-fashioned four-letter words to convey its full meaning"
        s_Secret = s_Secret & "It is no longer enough to be smart -- all the technological tools in the world add meaning and value only if they enhance our core values, "
        s_Secret = s_Secret & "the deepest part of our heart. Acquiring knowledge is no guarantee of practical, useful application. "
        s_Secret = s_Secret & "Wisdom implies a mature integration of appropriate knowledge, a seasoned ability to filter the inessential from the essential."
        s_Secret = s_Secret & "Take this kiss upon the brow!"
        s_Secret = s_Secret & "And, in parting from you now,"
        s_Secret = s_Secret & "Thus much let me avow-"
        s_Secret = s_Secret & "You are not wrong, who deem"
        s_Secret = s_Secret & "That my days have been a dream;"
        s_Secret = s_Secret & "Yet if hope has flown away"
        s_Secret = s_Secret & "In a night, or in a day,"
        s_Secret = s_Secret & "In a vision, or in none,"
        s_Secret = s_Secret & "Is it therefore the less gone?"
        s_Secret = s_Secret & "All that we see or seem"
        s_Secret = s_Secret & "Is but a dream within a dream."
        '---------------- END OF SECRET STRING -------------------

        'make sure the array can hold the whole string
        If UBound(c_CRC_Array) < Len(s_Secret) - 1 Then
            ' An earlier Get_Validation_String call may have shrunk the buffer below the text
            ' length, so it is reset to the full margin size before loading.
            ReDim c_CRC_Array(Margin_CRC_Array)
        End If

        'convert string to integer array
        For I = 1 To Len(s_Secret)             'offset of 1
            c_CRC_Array(I - 1) = Asc(Mid(s_Secret, I, 1))
        Next
        ' CRC16 reads the just-loaded buffer, so this must run right after the loop above, with
        ' nothing refilling the buffer in between.
        If Orig_Code_Sum = CRC16(Len(s_Secret) - 1) Then 'correct sum means code table OK
            s_Temp1 = ""
            For I = 1 To Len(s_Secret)
                s_Temp = Mid(s_Secret, I, 1)
                If s_Temp = "e" Or s_Temp = "a" Or s_Temp = "i" Or s_Temp = "o" Or s_Temp = "u" Or s_Temp = " " Then
                Else
                    s_Temp1 = s_Temp1 & s_Temp
                End If
            Next
            Generate_Secret_String = s_Temp1
        Else
            ' On a mismatch the user is told, and End stops the whole program at once, so callers
            ' never receive a key that failed the check.
            MsgBox("GetSecret_String table fail!" & vbNewLine & _
                    "....Program Will END....")
            End
        End If
    End Function
#End Region

#Region " CRC Table and Functions Rev. B modified to include Strings "
    ''' <summary>
    ''' Returns the CRC table as text: 256 entries, each written as 0x plus four hex digits followed
    ''' by a comma and a space. That gives the fixed eight-character stride CRC16 parses. Before
    ''' returning, it adds up the Asc values of every character and ends the program if the total
    ''' differs from the expected one.
    ''' </summary>
    Function GetCRC16_String() As String         'Get CRC Table
        ' This function will return the CRC table as a string
        ' this is to avoid table detection by programs like: PegSoft
        ' (since CRC tables can be identified by by these programs there is no difference between HEX and DECIMAL) 
        ' candidates for this table can be identified by setting the sort order to number sort
        ' then all tables are clustered together
        Dim I As Integer, s_Validate_String As String, lValidate As Integer
        lValidate = 0
        Dim ValidateSum_Original As Integer
        ValidateSum_Original = 121984              'correct table sums to this value  'Rev. B modified for string  (if errors occur change this value)
        ' just in case the table gets corrupted (alert the programmer on launch)

        s_Validate_String = ""                  'build the table with strings
        '///////////// START OF CRC STRING ///////////////
        s_Validate_String = s_Validate_String & "0x0000, 0x1021, 0x2042, 0x3063, 0x4084, 0x50A5, 0x60C6, 0x70E7, 0x8108, 0x9129, 0xA14A, 0xB16B, 0xC18C, 0xD1AD, 0xE1CE, 0xF1EF, "
        s_Validate_String = s_Validate_String & "0x1231, 0x0210, 0x3273, 0x2252, 0x52B5, 0x4294, 0x72F7, 0x62D6, 0x9339, 0x8318, 0xB37B, 0xA35A, 0xD3BD, 0xC39C, 0xF3FF, 0xE3DE, "
        s_Validate_String = s_Validate_String & "0x2462, 0x3443, 0x0420, 0x1401, 0x64E6, 0x74C7, 0x44A4, 0x5485, 0xA56A, 0xB54B, 0x8528, 0x9509, 0xE5EE, 0xF5CF, 0xC5AC, 0xD58D, "
        s_Validate_String = s_Validate_String & "0x3653, 0x2672, 0x1611, 0x0630, 0x76D7, 0x66F6, 0x5695, 0x46B4, 0xB75B, 0xA77A, 0x9719, 0x8738, 0xF7DF, 0xE7FE, 0xD79D, 0xC7BC, "
        s_Validate_String = s_Validate_String & "0x48C4, 0x58E5, 0x6886, 0x78A7, 0x0840, 0x1861, 0x2802, 0x3823, 0xC9CC, 0xD9ED, 0xE98E, 0xF9AF, 0x8948, 0x9969, 0xA90A, 0xB92B, "
        s_Validate_String = s_Validate_String & "0x5AF5, 0x4AD4, 0x7AB7, 0x6A96, 0x1A71, 0x0A50, 0x3A33, 0x2A12, 0xDBFD, 0xCBDC, 0xFBBF, 0xEB9E, 0x9B79, 0x8B58, 0xBB3B, 0xAB1A, "
        s_Validate_String = s_Validate_String & "0x6CA6, 0x7C87, 0x4CE4, 0x5CC5, 0x2C22, 0x3C03, 0x0C60, 0x1C41, 0xEDAE, 0xFD8F, 0xCDEC, 0xDDCD, 0xAD2A, 0xBD0B, 0x8D68, 0x9D49, "
        s_Validate_String = s_Validate_String & "0x7E97, 0x6EB6, 0x5ED5, 0x4EF4, 0x3E13, 0x2E32, 0x1E51, 0x0E70, 0xFF9F, 0xEFBE, 0xDFDD, 0xCFFC, 0xBF1B, 0xAF3A, 0x9F59, 0x8F78, "
        s_Validate_String = s_Validate_String & "0x9188, 0x81A9, 0xB1CA, 0xA1EB, 0xD10C, 0xC12D, 0xF14E, 0xE16F, 0x1080, 0x00A1, 0x30C2, 0x20E3, 0x5004, 0x4025, 0x7046, 0x6067, "
        s_Validate_String = s_Validate_String & "0x83B9, 0x9398, 0xA3FB, 0xB3DA, 0xC33D, 0xD31C, 0xE37F, 0xF35E, 0x02B1, 0x1290, 0x22F3, 0x32D2, 0x4235, 0x5214, 0x6277, 0x7256, "
        s_Validate_String = s_Validate_String & "0xB5EA, 0xA5CB, 0x95A8, 0x8589, 0xF56E, 0xE54F, 0xD52C, 0xC50D, 0x34E2, 0x24C3, 0x14A0, 0x0481, 0x7466, 0x6447, 0x5424, 0x4405, "
        s_Validate_String = s_Validate_String & "0xA7DB, 0xB7FA, 0x8799, 0x97B8, 0xE75F, 0xF77E, 0xC71D, 0xD73C, 0x26D3, 0x36F2, 0x0691, 0x16B0, 0x6657, 0x7676, 0x4615, 0x5634, "
        s_Validate_String = s_Validate_String & "0xD94C, 0xC96D, 0xF90E, 0xE92F, 0x99C8, 0x89E9, 0xB98A, 0xA9AB, 0x5844, 0x4865, 0x7806, 0x6827, 0x18C0, 0x08E1, 0x3882, 0x28A3, "
        s_Validate_String = s_Validate_String & "0xCB7D, 0xDB5C, 0xEB3F, 0xFB1E, 0x8BF9, 0x9BD8, 0xABBB, 0xBB9A, 0x4A75, 0x5A54, 0x6A37, 0x7A16, 0x0AF1, 0x1AD0, 0x2AB3, 0x3A92, "
        s_Validate_String = s_Validate_String & "0xFD2E, 0xED0F, 0xDD6C, 0xCD4D, 0xBDAA, 0xAD8B, 0x9DE8, 0x8DC9, 0x7C26, 0x6C07, 0x5C64, 0x4C45, 0x3CA2, 0x2C83, 0x1CE0, 0x0CC1, "
        s_Validate_String = s_Validate_String & "0xEF1F, 0xFF3E, 0xCF5D, 0xDF7C, 0xAF9B, 0xBFBA, 0x8FD9, 0x9FF8, 0x6E17, 0x7E36, 0x4E55, 0x5E74, 0x2E93, 0x3EB2, 0x0ED1, 0x1EF0, "
        '//////////// END OF CRC STRING /////////////////
        For I = 1 To Len(s_Validate_String)
            lValidate = lValidate + Asc(Mid(s_Validate_String, I, 1))
        Next
        ' Any edit that changes this total, including adding or removing a character, ends the
        ' program here. CRC16 calls this function on every run, so the check repeats each time a
        ' CRC is taken.
        If lValidate <> ValidateSum_Original Then
            MsgBox("CRC16 string table fail!" & vbNewLine & _
                    "....Program Will END....")
            End  'code table is corrupt abort program
        End If
        GetCRC16_String = s_Validate_String          'Rev. B modified for string

    End Function

    ''' <summary>
    ''' Returns the CRC of c_CRC_Array(0) through c_CRC_Array(l_Array_Len), so the caller passes the
    ''' last index, not a count. A value of -1 skips the loop and returns the start value 65535. The
    ''' table is rebuilt from the text on every call.
    ''' </summary>
    Function CRC16(ByVal l_Array_Len As Long) As Integer          'generates CRC for string
        Dim crc As Integer, CRC16_String_Temp As String, s_Hex As String
        Dim CRC16_Table(256) As Integer
        Dim l_Temp As Long

        CRC16_String_Temp = GetCRC16_String()     'Get CRC Table as a string

        ' Each pass takes the leading eight characters, keeps the four hex digits after 0x, and
        ' drops those eight characters from the front, so the text must keep its exact
        ' eight-character spacing.
        For l_Temp = 0 To 255
            s_Hex = Left(CRC16_String_Temp, 8) 'first number
            s_Hex = Mid(s_Hex, 3, 4)
            CRC16_Table(l_Temp) = ASC_HEX16_2_Int(s_Hex)
            CRC16_String_Temp = Right(CRC16_String_Temp, Len(CRC16_String_Temp) - 8)
        Next

        ' Starts at 65535. Each step indexes the table with the high byte of crc XORed with the
        ' data byte, which is always 0 to 255. It then XORs that entry with the low byte shifted
        ' up eight bits; with four-digit entries, crc stays within 0 to 65535.
        crc = &HFFFF
        For l_Temp = 0 To l_Array_Len
            crc = ((crc And &HFF) << 8 Xor CRC16_Table(crc >> 8 Xor c_CRC_Array(l_Temp) And &HFF))
        Next

        CRC16 = crc
    End Function

    ''' <summary>
    ''' Reads exactly four uppercase hex digits by place value, e.g. "12AB" gives 1*4096 + 2*256 +
    ''' 10*16 + 11 = 4779. Nothing past the fourth character is read.
    ''' </summary>
    Function ASC_HEX16_2_Int(ByVal sTemp As String) As Integer
        Dim iValue As Integer

        iValue = Convert1HEX2int(Mid$(sTemp, 1, 1)) * 4096
        iValue = iValue + Convert1HEX2int(Mid$(sTemp, 2, 1)) * 256
        iValue = iValue + Convert1HEX2int(Mid$(sTemp, 3, 1)) * 16
        iValue = iValue + Convert1HEX2int(Mid$(sTemp, 4, 1))
        ASC_HEX16_2_Int = iValue

    End Function

    ''' <summary>
    ''' Maps one character 0-9 or A-F to its value. Any other character, including lowercase a-f and
    ''' an empty string, matches no Case, and the function returns the Integer default 0.
    ''' </summary>
    Function Convert1HEX2int(ByVal sTemp As String) As Integer

        Select Case sTemp
            Case ("0")
                Return (0)
            Case ("1")
                Return (1)
            Case ("2")
                Return (2)
            Case ("3")
                Return (3)
            Case ("4")
                Return (4)
            Case ("5")
                Return (5)
            Case ("6")
                Return (6)
            Case ("7")
                Return (7)
            Case ("8")
                Return (8)
            Case ("9")
                Return (9)
            Case ("A")
                Return (10)
            Case ("B")
                Return (11)
            Case ("C")
                Return (12)
            Case ("D")
                Return (13)
            Case ("E")
                Return (14)
            Case ("F")
                Return (15)
        End Select

    End Function

#End Region

#End Region

End Module
