' Holds state and controls for a window that talks to a serial port: counters, sixteen byte
' fields, RSSI bounds and mode flags shared across the class, plus the designer's WithEvents
' controls. The constructor builds the controls through InitializeComponent, and when the window
' is first shown all four tab pages are disabled. UpdateCOMPortList rebuilds the port selector
' from the serial port names the system reports, each time it is called.
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1

    Private varPortName As String = ""
    Dim err_counter As Integer
    Dim line_counter As Integer
    Dim errorTestModePercent As Double
    Dim errPacket_Counter As Integer
    Dim Packet_Counter As Integer
    Dim Packet_CounterTotal As Integer
    Dim second As Double
    ''' <summary>
    ''' Sixteen separate byte fields, msg0 through msg15, each starting at zero; because they are
    ''' not an array, any code that sets or reads them in turn must name each field.
    ''' </summary>
    Dim msg0 As Byte = 0
    Dim msg1 As Byte = 0
    Dim msg2 As Byte = 0
    Dim msg3 As Byte = 0
    Dim msg4 As Byte = 0
    Dim msg5 As Byte = 0
    Dim msg6 As Byte = 0
    Dim msg7 As Byte = 0
    Dim msg8 As Byte = 0
    Dim msg9 As Byte = 0
    Dim msg10 As Byte = 0
    Dim msg11 As Byte = 0
    Dim msg12 As Byte = 0
    Dim msg13 As Byte = 0
    Dim msg14 As Byte = 0
    Dim msg15 As Byte = 0
    ''' <summary>
    ''' Both RSSI extremes start at 1 rather than zero, so the first comparison against either bound
    ''' uses 1 as its baseline.
    ''' </summary>
    Dim minRSSI As Integer = 1
    Dim maxRSSI As Integer = 1
    Dim LinesCounter As Integer
    Dim totalRssi As Integer
    Dim totalRssiAverage As Integer
    Dim notHex As String
    Dim rssiDec As Integer
    Dim notDecInt As Integer
    Dim msg As String
    Dim old_msg As String
    Dim Send As String
    Dim RXmsg As String
    ''' <summary>
    ''' Every mode, baud-rate and RSSI flag starts False, so the form opens with none of these
    ''' states marked active.
    ''' </summary>
    Dim isConfStatus As Boolean = False
    Dim isRXTXStatus As Boolean = False
    Dim isNetEnabled As Boolean = False
    Dim isPingPong As Boolean = False
    Dim isRXNormalTXADC As Boolean = False
    Dim SerialError As Boolean = False
    Dim is9600 As Boolean = False
    Dim is115200 As Boolean = False
    Dim isRSSIEnabled As Boolean = False
    ''' <summary>
    ''' Bound to AnalyzeSerialData once, when the form instance is created, so every use of this
    ''' field invokes that same method.
    ''' </summary>
    Dim MethodDelegateAnalyzeSerialData As New DelegateAnalyzeSerialData(AddressOf AnalyzeSerialData)

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods marked Handles attach to each control automatically once
    ''' InitializeComponent assigns it; before that call the fields are Nothing.
    ''' </summary>
    Friend WithEvents RButtonBW1 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TextBoxMinRSSI As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMaxRSSI As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents CommandSection As System.Windows.Forms.GroupBox
    Friend WithEvents CommandBox As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonSendCommand As System.Windows.Forms.Button
    Friend WithEvents CommandModebtn As System.Windows.Forms.Button
    Friend WithEvents TextString As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSendStringCmd As System.Windows.Forms.Button
    Friend WithEvents LabelNet As System.Windows.Forms.Label
    Friend WithEvents NetNoRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents NetYesRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents LocalStatusBox As System.Windows.Forms.GroupBox
    Friend WithEvents SFLabel As System.Windows.Forms.Label
    Friend WithEvents RFPowerLabel As System.Windows.Forms.Label
    Friend WithEvents BandwidthLabel As System.Windows.Forms.Label
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents NetENLabel As System.Windows.Forms.Label
    Friend WithEvents NetworkLabel As System.Windows.Forms.Label
    Friend WithEvents SendingStringModeLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents RadioTestModeLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents RXNormalTXADCModeLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ConfigurationModeLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip2 As System.Windows.Forms.StatusStrip
    Friend WithEvents DebugLabel As System.Windows.Forms.Label
    Friend WithEvents MasterSlaveLabel As System.Windows.Forms.Label
    Friend WithEvents TXTimeLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NetNoRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents NetYesRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RSSILabel As System.Windows.Forms.Label
    Friend WithEvents RSSIEnButton As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents DefaultButton As System.Windows.Forms.Button
    Friend WithEvents RegisterListButton As System.Windows.Forms.Button
    Friend WithEvents CommandsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents RSSIOffbtn As System.Windows.Forms.Button
    Friend WithEvents RSSIOnbtn As System.Windows.Forms.Button
    Friend WithEvents NetOFFbtn As System.Windows.Forms.Button
    Friend WithEvents NetONbtn As System.Windows.Forms.Button
    Friend WithEvents PPNonebtn As System.Windows.Forms.Button
    Friend WithEvents PPSlavebtn As System.Windows.Forms.Button
    Friend WithEvents PPMasterbtn As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label

    ''' <summary>
    ''' InitializeComponent must run first so the controls exist before any Load or Shown handler
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        

    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Runs on the Shown event, after Load, so the tabs are disabled once the window is
        ' actually on screen; index 3 requires the TabControl to hold at least four pages, or an
        ' ArgumentOutOfRangeException is thrown.
        TabControl.TabPages(0).Enabled = False
        TabControl.TabPages(1).Enabled = False
        TabControl.TabPages(2).Enabled = False
        TabControl.TabPages(3).Enabled = False

    End Sub
    Sub UpdateCOMPortList()
        Dim k As Integer
        'Clear combobox becasue otherwise it will duplicate all ports every time this is called
        COMPortSelect.Items.Clear()
        ' The upper bound is computed once, from the count at loop entry; with three ports k runs
        ' 0, 1, 2 and adds each name in the order the system lists them, while with no ports the
        ' range 0 to -1 runs no iterations and leaves the list empty.
        For k = 0 To My.Computer.Ports.SerialPortNames.Count - 1
            COMPortSelect.Items.Add(My.Computer.Ports.SerialPortNames(k))
        Next
    End Sub
   
End Class
