Imports GNModbus

Partial Public Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the Outback radios from OB_Control_Status (field 11 of the system control block, block
    ''' 3) as read by the last good poll: 0x0004 AC in use, 0x0008/0x0010/0x0020 inverter off,
    ''' search, on, 0x0080/0x0100/0x0200 charger off, auto, on. The caller keeps isInitialised False.
    ''' </summary>
    Private Sub SetOutbackRadios()
        If Not ObUpdateOK Then Exit Sub
        Dim S As Integer = GetfieldData.B3aryfieldsDataFields(11).RawData
        ObUseAcYesRadio.Checked = (S And &H4) <> 0
        ObUseAcNoRadio.Checked = (S And &H4) = 0
        ObInverterOffRadio.Checked = (S And &H8) <> 0
        ObInverterSearchRadio.Checked = (S And &H10) <> 0
        ObInverterOnRadio.Checked = (S And &H20) <> 0
        ObChargeOffRadio.Checked = (S And &H80) <> 0
        ObChargeAutoRadio.Checked = (S And &H100) <> 0
        ObChargeOnRadio.Checked = (S And &H200) <> 0
    End Sub

    ''' <summary>
    ''' Every Outback radio writes its mode to the control block when it becomes checked: use AC
    ''' 1 use / 2 drop, inverter 1 off / 2 search / 3 on, charger 1 off / 2 auto / 3 on. A failed
    ''' write puts the radios back as the last poll read them, as the Classic aux handlers do.
    ''' </summary>
    Private Sub ObRadios_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObUseAcYesRadio.CheckedChanged, ObUseAcNoRadio.CheckedChanged, ObInverterOffRadio.CheckedChanged, ObInverterSearchRadio.CheckedChanged, ObInverterOnRadio.CheckedChanged, ObChargeOffRadio.CheckedChanged, ObChargeAutoRadio.CheckedChanged, ObChargeOnRadio.CheckedChanged
        If isInitialised AndAlso sender.Checked Then
            Dim Ret As Integer
            Select Case True
                Case sender Is ObUseAcYesRadio : Ret = Use_AC_Mode_Change(1)
                Case sender Is ObUseAcNoRadio : Ret = Use_AC_Mode_Change(2)
                Case sender Is ObInverterOffRadio : Ret = Inverter_Mode_Change(1)
                Case sender Is ObInverterSearchRadio : Ret = Inverter_Mode_Change(2)
                Case sender Is ObInverterOnRadio : Ret = Inverter_Mode_Change(3)
                Case sender Is ObChargeOffRadio : Ret = Charge_Mode_Change(1)
                Case sender Is ObChargeAutoRadio : Ret = Charge_Mode_Change(2)
                Case sender Is ObChargeOnRadio : Ret = Charge_Mode_Change(3)
            End Select
            If Ret = -1 Then
                testLabel1.Text = "Error Occurred, Failed to Change Mode"
                isInitialised = False
                SetOutbackRadios()
                isInitialised = True
            Else
                testLabel1.Text = "Successfully Changed Value"
            End If
        End If
    End Sub

    Private Sub ObUseACInFloatCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObUseACInFloatCheck.CheckedChanged
        NotInFloatLabel.Visible = ObUseACInFloatCheck.Checked
    End Sub

End Class
