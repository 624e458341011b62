Imports System
Imports System.IO.Ports
Imports Microsoft.VisualBasic


Partial Public Class Form1

    ''' <summary>
    ''' Takes the line that was read, Nothing for a frame, and returns nothing. A frame is read from
    ''' the form's fields msg0 to msg15.
    ''' </summary>
    Private Delegate Sub DelegateAnalyzeSerialData(ByVal line As String)

End Class
