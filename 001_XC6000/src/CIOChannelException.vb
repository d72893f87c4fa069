' An ApplicationException subclass whose constructors only pass a message, and optionally a
' causing exception, to the base class.
Imports System

Public Class CIOChannelException
    Inherits ApplicationException
    Public Sub New(ByVal Message As String)
        MyBase.New(Message)
    End Sub

    Public Sub New(ByVal Message As String, ByVal InnerException As Exception)
        MyBase.New(Message, InnerException)
    End Sub

End Class
