Imports System.Math
Imports System.IO.Ports
Imports System.Net.Sockets
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

End Class
