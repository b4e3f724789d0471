Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Timers
Imports System.Drawing.Imaging
Imports System.Net.Sockets
Imports System.Diagnostics.Process
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


#End Region

End Class
