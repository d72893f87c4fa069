' Converts raw mass-flow readings for two channels, A and B, into real-world values by piecewise
' linear interpolation over calibration points kept in the shared Gi_Calibrated_Values array. The
' constants are indices into that array: each ADC index holds the raw reading at a calibration
' point, and the SCCM index with the same number holds the real-world value at that point. Both
' converters test the ADC points in ascending order and interpolate within the first segment whose
' upper point exceeds the input. The shared Gb_Use_Extended_Func flag decides what happens past
' ADC_4. When it is set, the further points up to 10 are used. When it is not, the input is
' extrapolated along the ADC_4-to-ADC_5 segment.
Option Strict Off
Option Explicit On

Partial Module _Public
    ''' <summary>
    ''' These are array indices, not values. Channel A's points 0 to 3 have no constants and are
    ''' reached as Gi_MASS_A_ADC_4 - 4 through - 1, which is 97 to 100. So A's raw points sit at 97
    ''' to 102 and 140 to 144, and its values sit at 103 to 108 and, for points 7 to 10, at 146 to
    ''' 149.
    ''' </summary>
    Public Const Gi_MASS_B_SCCM_5 As Integer = 120
    Public Const Gi_MASS_B_SCCM_4 As Integer = 119
    Public Const Gi_MASS_B_SCCM_3 As Integer = 118
    Public Const Gi_MASS_B_SCCM_2 As Integer = 117
    Public Const Gi_MASS_B_SCCM_1 As Integer = 116
    Public Const Gi_MASS_B_SCCM_0 As Integer = 115
    Public Const Gi_MASS_A_SCCM_5 As Integer = 108
    Public Const Gi_MASS_A_SCCM_4 As Integer = 107
    Public Const Gi_MASS_A_SCCM_3 As Integer = 106
    Public Const Gi_MASS_A_SCCM_2 As Integer = 105
    Public Const Gi_MASS_A_SCCM_1 As Integer = 104
    Public Const Gi_MASS_A_SCCM_0 As Integer = 103
    Public Const Gi_MASS_A_ADC_5 As Integer = 102
    Public Const Gi_MASS_A_ADC_4 As Integer = 101
    ''' <summary>
    ''' When False, which is a Boolean field's default until something sets it, both converters
    ''' extrapolate every reading at or above ADC_4 along the ADC_4-to-ADC_5 segment. When True,
    ''' they use the extended points through index 10.
    ''' </summary>
    Public Gb_Use_Extended_Func As Boolean
    Public Const Gi_MASS_B_SCCM_9 As Integer = 158
    Public Const Gi_MASS_B_SCCM_8 As Integer = 157
    ''' <summary>
    ''' Channel B keeps raw points 0 to 5 at 109 to 114 and their values at 115 to 120. The
    ''' converter reaches points 7 to 9 as offsets from Gi_MASS_B_ADC_6 and value 7 as
    ''' Gi_MASS_B_SCCM_6 + 1.
    ''' </summary>
    Public Const Gi_MASS_B_ADC_5 As Integer = 114
    Public Const Gi_MASS_B_ADC_4 As Integer = 113
    Public Const Gi_MASS_B_ADC_3 As Integer = 112
    Public Const Gi_MASS_B_ADC_2 As Integer = 111
    Public Const Gi_MASS_B_ADC_1 As Integer = 110
    Public Const Gi_MASS_B_ADC_0 As Integer = 109
    Public Const Gi_MASS_A_SCCM_9 As Integer = 148
    Public Const Gi_MASS_A_SCCM_8 As Integer = 147
    Public Const Gi_MASS_A_ADC_9 As Integer = 143
    Public Const Gi_MASS_A_ADC_8 As Integer = 142
    Public Const Gi_MASS_A_ADC_7 As Integer = 141
    Public Const Gi_MASS_A_ADC_6 As Integer = 140
    Public Const Gi_MASS_A_ADC_10 As Integer = 144
    Public Const Gi_MASS_B_ADC_10 As Integer = 154
    Public Const Gi_MASS_B_SCCM_10 As Integer = 159
    Public Const Gi_MASS_A_SCCM_10 As Integer = 149
    Public Const Gi_MASS_A_SCCM_7 As Integer = 146

    ''' <summary>
    ''' Segment k is chosen when ADC_k &lt;= input &lt; ADC_k+1, and its result is SCCM_k + (input -
    ''' ADC_k) * (SCCM_k+1 - SCCM_k) / (ADC_k+1 - ADC_k). The / is floating division, and the Double
    ''' becomes an Integer on assignment or Return, rounding to nearest with halves going to even.
    ''' The ADC points must ascend for this chain to pick the right segment.
    ''' </summary>
    Function Conveter_MASS_A_2_Realworld(ByVal iCurrentValue As Integer) As Integer
        Dim Li_Result, Li_Data As Integer

        ' Any reading below the first calibration point, including a negative one, maps to 0. A
        ' reading exactly equal to that point is not below it, so it falls through to the next
        ' branch and yields SCCM_0.
        If (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 4)) Then
            Conveter_MASS_A_2_Realworld = 0
            Exit Function
        ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 3)) Then
            ' Example: with ADC_0=100, ADC_1=300, SCCM_0=0 and SCCM_1=50, an input of 206 gives 0
            ' + (106 * 50) / 200 = 26.5. That value converts to 26.
            Li_Result = Gi_Calibrated_Values(Gi_MASS_A_SCCM_0) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 4)) * (Gi_Calibrated_Values(Gi_MASS_A_SCCM_1) - Gi_Calibrated_Values(Gi_MASS_A_SCCM_0))) / (Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 3) - Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 4))
        ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 2)) Then
            Li_Result = Gi_Calibrated_Values(Gi_MASS_A_SCCM_1) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 3)) * (Gi_Calibrated_Values(Gi_MASS_A_SCCM_2) - Gi_Calibrated_Values(Gi_MASS_A_SCCM_1))) / (Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 2) - Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 3))
        ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 1)) Then
            Li_Result = Gi_Calibrated_Values(Gi_MASS_A_SCCM_2) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 2)) * (Gi_Calibrated_Values(Gi_MASS_A_SCCM_3) - Gi_Calibrated_Values(Gi_MASS_A_SCCM_2))) / (Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 1) - Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 2))
        ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_A_ADC_4)) Then
            Li_Result = Gi_Calibrated_Values(Gi_MASS_A_SCCM_3) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 1)) * (Gi_Calibrated_Values(Gi_MASS_A_SCCM_4) - Gi_Calibrated_Values(Gi_MASS_A_SCCM_3))) / (Gi_Calibrated_Values(Gi_MASS_A_ADC_4) - Gi_Calibrated_Values(Gi_MASS_A_ADC_4 - 1))

        ElseIf (Gb_Use_Extended_Func) Then
            ' The extended branches Return directly. Li_Result and the final assignment therefore
            ' serve only the four lower segments.
            If (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_A_ADC_5)) Then
                Return Gi_Calibrated_Values(Gi_MASS_A_SCCM_4) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_A_ADC_4)) * (Gi_Calibrated_Values(Gi_MASS_A_SCCM_5) - Gi_Calibrated_Values(Gi_MASS_A_SCCM_4))) / (Gi_Calibrated_Values(Gi_MASS_A_ADC_5) - Gi_Calibrated_Values(Gi_MASS_A_ADC_4))

            ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_A_ADC_6)) Then
                Return Gi_Calibrated_Values(Gi_MASS_A_SCCM_5) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_A_ADC_5)) * (Gi_Calibrated_Values(Gi_MASS_A_SCCM_6) - Gi_Calibrated_Values(Gi_MASS_A_SCCM_5))) / (Gi_Calibrated_Values(Gi_MASS_A_ADC_6) - Gi_Calibrated_Values(Gi_MASS_A_ADC_5))

            ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_A_ADC_7)) Then
                Return Gi_Calibrated_Values(Gi_MASS_A_SCCM_6) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_A_ADC_6)) * (Gi_Calibrated_Values(Gi_MASS_A_SCCM_7) - Gi_Calibrated_Values(Gi_MASS_A_SCCM_6))) / (Gi_Calibrated_Values(Gi_MASS_A_ADC_7) - Gi_Calibrated_Values(Gi_MASS_A_ADC_6))

            ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_A_ADC_8)) Then
                Return Gi_Calibrated_Values(Gi_MASS_A_SCCM_7) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_A_ADC_7)) * (Gi_Calibrated_Values(Gi_MASS_A_SCCM_8) - Gi_Calibrated_Values(Gi_MASS_A_SCCM_7))) / (Gi_Calibrated_Values(Gi_MASS_A_ADC_8) - Gi_Calibrated_Values(Gi_MASS_A_ADC_7))

            ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_A_ADC_9)) Then
                Return Gi_Calibrated_Values(Gi_MASS_A_SCCM_8) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_A_ADC_8)) * (Gi_Calibrated_Values(Gi_MASS_A_SCCM_9) - Gi_Calibrated_Values(Gi_MASS_A_SCCM_8))) / (Gi_Calibrated_Values(Gi_MASS_A_ADC_9) - Gi_Calibrated_Values(Gi_MASS_A_ADC_8))

            Else
                ' Past ADC_9, the last segment is extended with no upper limit. The gap to ADC_10
                ' is checked first, so equal or descending top points return 0. Any exception
                ' here, such as Integer overflow in the product, also returns 0.
                Try
                    Li_Data = Gi_Calibrated_Values(Gi_MASS_A_ADC_10) - Gi_Calibrated_Values(Gi_MASS_A_ADC_9)
                    If (Li_Data > 0) Then
                        Return Gi_Calibrated_Values(Gi_MASS_A_SCCM_9) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_A_ADC_9)) * (Gi_Calibrated_Values(Gi_MASS_A_SCCM_10) - Gi_Calibrated_Values(Gi_MASS_A_SCCM_9))) / Li_Data
                    Else
                        Return 0
                    End If
                Catch ex As Exception
                    Return 0
                End Try
            End If

        Else
            ' Without the extended flag, the ADC_4-to-ADC_5 line is followed even beyond ADC_5.
            ' Example: with ADC_4=1000, ADC_5=2000, SCCM_4=400 and SCCM_5=500, an input of 2500
            ' gives 400 + (1500 * 100) / 1000 = 550.
            Try
                Li_Data = Gi_Calibrated_Values(Gi_MASS_A_ADC_5) - Gi_Calibrated_Values(Gi_MASS_A_ADC_4)
                If (Li_Data > 0) Then
                    Return Gi_Calibrated_Values(Gi_MASS_A_SCCM_4) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_A_ADC_4)) * (Gi_Calibrated_Values(Gi_MASS_A_SCCM_5) - Gi_Calibrated_Values(Gi_MASS_A_SCCM_4))) / Li_Data
                Else
                    Return 0
                End If
            Catch ex As Exception
                Return 0
            End Try
        End If

        ' Only the four lower segments reach this line. Li_Result already holds their interpolated
        ' value converted to Integer.
        Conveter_MASS_A_2_Realworld = Li_Result
    End Function

    ''' <summary>
    ''' Channel B uses the same interpolation scheme as channel A, but over B's indices. Here each
    ''' lower point has its own constant, so no offsets from ADC_4 are needed.
    ''' </summary>
    Function Conveter_MASS_B_2_Realworld(ByVal iCurrentValue As Integer) As Integer
        Dim Li_Result, Li_Data As Integer

        ' As for channel A, any reading under B's first point returns 0 without touching the
        ' higher points.
        If (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_B_ADC_0)) Then
            Conveter_MASS_B_2_Realworld = 0
            Exit Function
        ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_B_ADC_1)) Then
            Li_Result = Gi_Calibrated_Values(Gi_MASS_B_SCCM_0) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_B_ADC_0)) * (Gi_Calibrated_Values(Gi_MASS_B_SCCM_1) - Gi_Calibrated_Values(Gi_MASS_B_SCCM_0))) / (Gi_Calibrated_Values(Gi_MASS_B_ADC_1) - Gi_Calibrated_Values(Gi_MASS_B_ADC_0))
        ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_B_ADC_2)) Then
            Li_Result = Gi_Calibrated_Values(Gi_MASS_B_SCCM_1) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_B_ADC_1)) * (Gi_Calibrated_Values(Gi_MASS_B_SCCM_2) - Gi_Calibrated_Values(Gi_MASS_B_SCCM_1))) / (Gi_Calibrated_Values(Gi_MASS_B_ADC_2) - Gi_Calibrated_Values(Gi_MASS_B_ADC_1))
        ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_B_ADC_3)) Then
            Li_Result = Gi_Calibrated_Values(Gi_MASS_B_SCCM_2) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_B_ADC_2)) * (Gi_Calibrated_Values(Gi_MASS_B_SCCM_3) - Gi_Calibrated_Values(Gi_MASS_B_SCCM_2))) / (Gi_Calibrated_Values(Gi_MASS_B_ADC_3) - Gi_Calibrated_Values(Gi_MASS_B_ADC_2))
        ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_B_ADC_4)) Then
            Li_Result = Gi_Calibrated_Values(Gi_MASS_B_SCCM_3) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_B_ADC_3)) * (Gi_Calibrated_Values(Gi_MASS_B_SCCM_4) - Gi_Calibrated_Values(Gi_MASS_B_SCCM_3))) / (Gi_Calibrated_Values(Gi_MASS_B_ADC_4) - Gi_Calibrated_Values(Gi_MASS_B_ADC_3))

        ElseIf (Gb_Use_Extended_Func) Then
            If (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_B_ADC_5)) Then
                Return Gi_Calibrated_Values(Gi_MASS_B_SCCM_4) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_B_ADC_4)) * (Gi_Calibrated_Values(Gi_MASS_B_SCCM_5) - Gi_Calibrated_Values(Gi_MASS_B_SCCM_4))) / (Gi_Calibrated_Values(Gi_MASS_B_ADC_5) - Gi_Calibrated_Values(Gi_MASS_B_ADC_4))

            ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_B_ADC_6)) Then
                Return Gi_Calibrated_Values(Gi_MASS_B_SCCM_5) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_B_ADC_5)) * (Gi_Calibrated_Values(Gi_MASS_B_SCCM_6) - Gi_Calibrated_Values(Gi_MASS_B_SCCM_5))) / (Gi_Calibrated_Values(Gi_MASS_B_ADC_6) - Gi_Calibrated_Values(Gi_MASS_B_ADC_5))

            ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_B_ADC_6 + 1)) Then
                Return Gi_Calibrated_Values(Gi_MASS_B_SCCM_6) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_B_ADC_6)) * (Gi_Calibrated_Values(Gi_MASS_B_SCCM_6 + 1) - Gi_Calibrated_Values(Gi_MASS_B_SCCM_6))) / (Gi_Calibrated_Values(Gi_MASS_B_ADC_6 + 1) - Gi_Calibrated_Values(Gi_MASS_B_ADC_6))

            ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_B_ADC_6 + 2)) Then
                Return Gi_Calibrated_Values(Gi_MASS_B_SCCM_6 + 1) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_B_ADC_6 + 1)) * (Gi_Calibrated_Values(Gi_MASS_B_SCCM_8) - Gi_Calibrated_Values(Gi_MASS_B_SCCM_6 + 1))) / (Gi_Calibrated_Values(Gi_MASS_B_ADC_6 + 2) - Gi_Calibrated_Values(Gi_MASS_B_ADC_6 + 1))

            ElseIf (iCurrentValue < Gi_Calibrated_Values(Gi_MASS_B_ADC_6 + 3)) Then
                Return Gi_Calibrated_Values(Gi_MASS_B_SCCM_8) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_B_ADC_6 + 2)) * (Gi_Calibrated_Values(Gi_MASS_B_SCCM_9) - Gi_Calibrated_Values(Gi_MASS_B_SCCM_8))) / (Gi_Calibrated_Values(Gi_MASS_B_ADC_6 + 3) - Gi_Calibrated_Values(Gi_MASS_B_ADC_6 + 2))

            Else
                ' This is the same guarded extrapolation as channel A, running from point 9 toward
                ' ADC_10. It returns 0 when the gap is not positive or when the arithmetic throws.
                Try
                    Li_Data = Gi_Calibrated_Values(Gi_MASS_B_ADC_10) - Gi_Calibrated_Values(Gi_MASS_B_ADC_6 + 3)
                    If (Li_Data > 0) Then
                        Return Gi_Calibrated_Values(Gi_MASS_B_SCCM_9) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_B_ADC_6 + 3)) * (Gi_Calibrated_Values(Gi_MASS_B_SCCM_10) - Gi_Calibrated_Values(Gi_MASS_B_SCCM_9))) / Li_Data
                    Else
                        Return 0
                    End If
                Catch ex As Exception
                    Return 0
                End Try
            End If

        Else
            ' This is the non-extended path. It extrapolates along B's ADC_4-to-ADC_5 segment, and
            ' a non-positive gap or an exception yields 0 instead of a value.
            Try
                Li_Data = Gi_Calibrated_Values(Gi_MASS_B_ADC_5) - Gi_Calibrated_Values(Gi_MASS_B_ADC_4)
                If (Li_Data > 0) Then
                    Return Gi_Calibrated_Values(Gi_MASS_B_SCCM_4) + ((iCurrentValue - Gi_Calibrated_Values(Gi_MASS_B_ADC_4)) * (Gi_Calibrated_Values(Gi_MASS_B_SCCM_5) - Gi_Calibrated_Values(Gi_MASS_B_SCCM_4))) / Li_Data
                Else
                    Return 0
                End If
            Catch ex As Exception
                Return 0
            End Try

        End If

        ' Only B's four lower segments reach this line, so the earlier Returns bypass it.
        Conveter_MASS_B_2_Realworld = Li_Result
    End Function
End Module
