' Declares the main window's labels, timer, text box and picture boxes, a TCP client field, and
' counter and countdown state, and stores the window's size and position in My.Settings when the
' form closes. The closing handler is the only method here.
Imports System
Imports System.Threading
Imports System.Net.Sockets


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so any method whose Handles clause names one of these controls is wired
    ''' to that control's events automatically.
    ''' </summary>
    Friend WithEvents C7Data6 As System.Windows.Forms.Label
    Friend WithEvents C7Data7 As System.Windows.Forms.Label
    Friend WithEvents C7LBatv As System.Windows.Forms.Label
    Friend WithEvents C7LChrgStatLab As System.Windows.Forms.Label
    Friend WithEvents C7DatBatVolt As System.Windows.Forms.Label
    Friend WithEvents C7DataChrState As System.Windows.Forms.Label
    Friend WithEvents C7L0 As System.Windows.Forms.Label
    Friend WithEvents C7Data0Wb As System.Windows.Forms.Label
    Friend WithEvents C7DataWbAhRemaing As System.Windows.Forms.Label
    Friend WithEvents C7WbJrAmpHourRemaingLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update these labels
    ''' directly without marshalling.
    ''' </summary>
    Friend WithEvents XwAutoGridTimer1 As System.Windows.Forms.Timer
    Friend WithEvents TestDebugTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GridOnPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents InverterStatusPictureBox As System.Windows.Forms.PictureBox

#Region "Dimension & Declarations"
    '------------------------------------------------------------------------------------------
    '----------------------------- Dimension & Declarations -----------------------------------
    '------------------------------------------------------------------------------------------
#Region "TCP/IP Delcarations"
    '------------------------------------------------------------------------------------------
    '-------------------------------- TCP/IP Delcarations -------------------------------------
    '------------------------------------------------------------------------------------------
    Dim tcpClient1 As TcpClient
#End Region

#Region "Xanbus Application Declarations"
    '------------------------------------------------------------------------------------------
    '----------------------- Xanbus Application Declarations ----------------------------
    '------------------------------------------------------------------------------------------
    '=================================== AUTO GRID ==============================================
    Friend XwAutoCounter As Short

    '=================================== Count Down TIMER ==============================================

    Dim CountDownTime As Integer
    ''' <summary>
    ''' Public, unlike the other countdown fields, so code outside the form can read or set whether
    ''' the countdown is active.
    ''' </summary>
    Public CountDownTimeRunning As Boolean
    ''' <summary>
    ''' Holds DateTime.MinValue until assigned, so any elapsed time computed before a start is
    ''' recorded would be measured from that minimum date.
    ''' </summary>
    Dim elapseStartTime As DateTime

#End Region

#End Region

    ''' <summary>
    ''' Runs before the form closes, while Size and Location still describe the window as the user
    ''' left it.
    ''' </summary>
    Private Sub ProgramMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Size is the outer size including borders and title bar, and Location is the top-left
        ' corner in screen coordinates, so assigning both back restores the same placement.
        My.Settings.MyMainFormSize = Size
        My.Settings.MyMainFormLocation = Location
    End Sub

End Class
