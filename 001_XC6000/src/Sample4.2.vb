Option Explicit On

Imports System.IO.Ports
Imports System.Threading
Imports System.ServiceProcess

Partial Public Class Sample4
    Inherits System.Windows.Forms.Form

End Class
