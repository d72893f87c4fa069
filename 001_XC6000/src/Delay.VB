Imports System.Runtime

Public Class Delay

    Dim l_Temp As Long

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub T100ms(ByVal iDuration As Integer)
        l_Temp = XC6000._Public.Gl_100ms_Counter + iDuration + 1

        While l_Temp > XC6000._Public.Gl_100ms_Counter
            System.Windows.Forms.Application.DoEvents()
        End While

    End Sub



End Class
