Imports System
Imports System.IO.Ports
Imports Microsoft.VisualBasic


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing, so any method bound to it must read the serial data
    ''' it works on from form fields rather than from parameters.
    ''' </summary>
    Private Delegate Sub DelegateAnalyzeSerialData()

End Class
