<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmailSend
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents mainEmailTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents EmailServerGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents e_C6SettingsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents e_XWSettingsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents e_gridOutCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents e_mailFromText As System.Windows.Forms.TextBox
    Friend WithEvents e_mailpasswordText As System.Windows.Forms.TextBox
    Friend WithEvents e_mailusernameText As System.Windows.Forms.TextBox
    Friend WithEvents e_mailSmtpPortText As System.Windows.Forms.TextBox
    Friend WithEvents e_mailSmtpHostText As System.Windows.Forms.TextBox
    Friend WithEvents e_mailEnableSslCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents e_mailToText As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents e_testmodeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_gridUpCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_XwLowBatteryCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_XwLowBatteryVoltUpDn As System.Windows.Forms.NumericUpDown
    Friend WithEvents e_GridOutDelayUpDn As System.Windows.Forms.NumericUpDown
    Friend WithEvents e_ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents e_XwErrorsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_XwbatUpCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C1batUpCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C1LowBatteryVoltUpDn As System.Windows.Forms.NumericUpDown
    Friend WithEvents e_C1LowBatteryCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C1SettingsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents XwNetUpErrorCheck As System.Windows.Forms.CheckBox
    Friend WithEvents C1NetUpErrorCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents e_mailFromAddText As System.Windows.Forms.TextBox
    Friend WithEvents e_C6NetUpErrorCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C6LowBatteryCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C6LowBatteryVoltUpDn As System.Windows.Forms.NumericUpDown
    Friend WithEvents e_C6batUpCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C7NetUpErrorCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C7LowBatteryCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C7LowBatteryVoltUpDn As System.Windows.Forms.NumericUpDown
    Friend WithEvents e_76batUpCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C7FetTmpCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C7FetTmpUpDn As System.Windows.Forms.NumericUpDown
    Friend WithEvents e_C7PcbTmpCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C7PcbTmpUpDn As System.Windows.Forms.NumericUpDown
    Friend WithEvents e_C7BatTmpCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C7BatTmpUpDn As System.Windows.Forms.NumericUpDown
    Friend WithEvents e_C7BatAboveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C7FetNameText As System.Windows.Forms.TextBox
    Friend WithEvents e_C7PcbNameText As System.Windows.Forms.TextBox
    Friend WithEvents e_C7BatNameText As System.Windows.Forms.TextBox
    Friend WithEvents e_C7FetAboveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C7PcbAboveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C6FetNameText As System.Windows.Forms.TextBox
    Friend WithEvents e_C6PcbNameText As System.Windows.Forms.TextBox
    Friend WithEvents e_C6BatNameText As System.Windows.Forms.TextBox
    Friend WithEvents e_C6FetAboveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C6PcbAboveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C6FetTmpCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C6FetTmpUpDn As System.Windows.Forms.NumericUpDown
    Friend WithEvents e_C6PcbTmpCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C6PcbTmpUpDn As System.Windows.Forms.NumericUpDown
    Friend WithEvents e_C6BatTmpCheck As System.Windows.Forms.CheckBox
    Friend WithEvents e_C6BatTmpUpDn As System.Windows.Forms.NumericUpDown
    Friend WithEvents e_C6BatAboveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents e_C7SettingsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents C6BatFLabel As System.Windows.Forms.Label
    Friend WithEvents C6FetFLabel As System.Windows.Forms.Label
    Friend WithEvents C6PcbFLabel As System.Windows.Forms.Label
    Friend WithEvents C7FetFLabel As System.Windows.Forms.Label
    Friend WithEvents C7PcbFLabel As System.Windows.Forms.Label
    Friend WithEvents C7BatFLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents e_mailTo2Text As System.Windows.Forms.TextBox
    Friend WithEvents e_EmSendCtUpDn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
