Public Class Delay
    Private l_Temp As Long

    Public Sub T100ms(ByVal iDuration As Integer)
        '    Receive -> 100ms = 1 (10 = 1 sec)
        'Response -> One time global variable increment
        '                Loop until time = value of increment
        l_Temp = Gl_100ms_Counter + iDuration + 1
        Do While l_Temp > Gl_100ms_Counter
            Application.DoEvents()
        Loop

    End Sub

End Class
