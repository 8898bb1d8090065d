Partial Public Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"

    Friend WithEvents C1ControlAux1OnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C1ControlAux1OffRadio As System.Windows.Forms.RadioButton

    Friend WithEvents C1ControlAux2AutoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C1ControlAux2OnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C1ControlAux2OffRadio As System.Windows.Forms.RadioButton

    Friend WithEvents C3Aux1ContGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents C3ControlAux1AutoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C3ControlAux1OnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C3ControlAux1OffRadio As System.Windows.Forms.RadioButton

    Friend WithEvents C3Aux2ContGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents C3ControlAux2AutoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C3ControlAux2OnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C3ControlAux2OffRadio As System.Windows.Forms.RadioButton

    Friend WithEvents C2Aux1ContGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents C2ControlAux1AutoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C2ControlAux1OnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C2ControlAux1OffRadio As System.Windows.Forms.RadioButton

    Friend WithEvents C2Aux2ContGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents C2ControlAux2AutoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C2ControlAux2OnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C2ControlAux2OffRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C2ControlErrLabel As System.Windows.Forms.Label
    Friend WithEvents C1ControlErrLabel As System.Windows.Forms.Label
    Friend WithEvents C3ControlErrLabel As System.Windows.Forms.Label
    Private WithEvents AutoChargeTimeNumericUpDown As System.Windows.Forms.NumericUpDown

    Friend WithEvents Aux1AutoControllGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AutoAux1AmpsONNumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AutoAux1MinuOFFNumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AutoAux1AutoRadioRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents AutoAux1OFFRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents AutoUseC1Aux1Chec As System.Windows.Forms.CheckBox
    Friend WithEvents AutoAux1AmpsOFFNumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents C4ControlGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents C4ControlErrLabel As System.Windows.Forms.Label
    Friend WithEvents C4Aux1ContGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents C4ControlAux1AutoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C4ControlAux1OnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C4ControlAux1OffRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C4Aux2ContGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents C4ControlAux2AutoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C4ControlAux2OnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C4ControlAux2OffRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents C4ClearLog4354Button As System.Windows.Forms.Button
    Friend WithEvents XwControlGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents C5ControlGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents C7ControlGroupBox As System.Windows.Forms.GroupBox

#End Region

End Class
