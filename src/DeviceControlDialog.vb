' Declares the controls and private Boolean state of a Windows Forms dialog: numeric up-down
' boxes, check boxes, labels, a top OK button in a table layout panel, a tool tip and a group box.
' Option Strict On means narrowing conversions, such as a NumericUpDown's Decimal Value into an
' Integer, must be written explicitly.
Option Strict On
Option Explicit On
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents, so any method in the class can attach to its events
    ''' with a Handles clause; Friend makes the controls reachable from other code in the same
    ''' assembly.
    ''' </summary>
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents XWUseAutoOffGridWattsUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents XwAutoOnTimerNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents XwAutoOnHighBatVNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents XwAutoOnLowBatVNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents XwAutoOffTimerNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents XwAutoOffHighBatVNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents XwAutoOnTimerLowNBatUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents XwAutoOnGridWattsNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents XwUseAux1C2GridSellCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents XwUseAux1C1GridSellCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents XWUseDisqualifySellCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents XwAutoOffGridPVWattsUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OKButtonTop As System.Windows.Forms.Button
    Friend WithEvents TopOKTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ToolTip is a component rather than a control, so it shows text for the controls it is
    ''' given but is not itself placed on the form.
    ''' </summary>
    Friend WithEvents ToolTipConnect As System.Windows.Forms.ToolTip
    Friend WithEvents XWAutoSupControlGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label

#Region "Variables"
    ''' <summary>
    ''' Each Boolean flag below starts as False when the dialog is created, until code assigns it.
    ''' </summary>
    Private isInitialised As Boolean
    Private Ob_UseAC_Changed As Boolean
    Private Ob_Charge_Changed As Boolean
    Private Ob_Inverter_Changed As Boolean
    Private Ob_LoadForm_Update As Boolean

    Private Xw_GridSuport_Changed As Boolean
    Private Xw_CharEnabl_Changed As Boolean
    Private Xw_AcPriority_Changed As Boolean

    Private Xw_Connected As Boolean

#End Region

End Class
