Imports ClassicStatus4_Plus.My

''' <summary>
''' The Outback added, against axs.regs: FX real time block at 40548 (battery volts 40563, mode
''' 40560, AC input state 40571), system control block at 40491 (use AC 40497, inverter mode 40498,
''' charger mode 40500).
''' </summary>
Public Class OutbackTests
    Implements IDisposable

    Public Sub New()
        MySettings.Default.AddOutbackAXSCheckBox = True
        UseAC_TimerRuning = False : UseAC_DelayTimeUp = False : NotUseAC_TimerRuning = False : NotUseAC_DelayTimeUp = False
        AutoCharge_TimerRuning = False : AutoCharge_TimeUp = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        With MySettings.Default
            .AddOutbackAXSCheckBox = False : .AutoAcUseAutoOnOffCheck = False : .AutoChargeOnChec = False
        End With
        DisconnectAXS()
        mainAXSconnected = False
    End Sub

    ' One poll of the added devices, against the stand-in.
    Private Function Poll(device As DeviceServer) As ProgramMain
        AXS_Ip = "127.0.0.1"
        AXS_Port = CStr(device.Port)
        Dim main = MyProject.Forms.ProgramMain
        main.UpdateTimer1.Stop()
        main.GetOtherDevices()
        Return main
    End Function

    <Fact>
    Public Sub PollFillsOutbackPanel()
        Using device = StartStandIn("axs.regs")
            device.SetRegister(1, 40467, 25)   ' OutBack_Temp_Batt, 25 C
            Dim main = Poll(device)
            Assert.True(ObUpdateOK, ExceptionMessageOb)
            Assert.Equal("Inverting", main.ObDataState.Text)
            Assert.Equal("52.6 V", main.ObBatVData.Text)
            Assert.Equal(52.6D, ObBatV)
            Assert.Equal("Yes", main.ObData2.Text)
            Assert.Equal("121 V", main.ObDataVACIN.Text)
            Assert.Equal("31 C", main.ObData6.Text)
            Assert.Equal("77 F", main.ObDataAuxTemp.Text)
            Assert.Equal("Inverting", OutbackfieldsWebData(0).Inverter_Operating_Mode)
        End Using
    End Sub

    <Fact>
    Public Sub PollWithoutDeviceKeepsError()
        Using device = StartStandIn()
            Poll(device)
        End Using
        Assert.False(ObUpdateOK)
        Assert.NotEqual("", ExceptionMessageOb)
    End Sub

    <Fact>
    Public Sub AutoUseAcWaitsForItsDelay()
        UseAC_UpdateTime = 200 : NotUseAC_UpdateTime = 60000
        With MySettings.Default
            .AutoAcUseAutoOnOffCheck = True : .AutoAcBatVLess = 48 : .AutoAcBatVMore = 56
        End With
        Using device = StartStandIn("axs.regs")
            ' On AC with the battery full the drop delay starts; the battery falling back drops it.
            device.SetRegister(1, 40563, 565)
            Dim main = Poll(device)
            Assert.True(NotUseAC_TimerRuning)
            device.SetRegister(1, 40563, 550)
            Poll(device)
            Assert.False(NotUseAC_TimerRuning)
            Assert.False(main.NotUseAC_Timer2.Enabled)
            ' Off AC with the battery low: nothing is written until the use delay has run.
            device.SetRegister(1, 40571, 0)
            device.SetRegister(1, 40563, 475)
            Poll(device)
            Assert.True(UseAC_TimerRuning)
            Assert.Empty(device.Writes)
            WaitFor(Function() UseAC_DelayTimeUp)
            Poll(device)
            Assert.Equal({"1 40497 1"}, device.Writes.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub AutoChargeOnBelowStartOffAfterTime()
        AutoCharge_Time = 300
        With MySettings.Default
            .AutoChargeOnChec = True : .AutoChargeStartVolts = 48 : .AutoChargeStopVolts = 56 : .AutoChargeTime = 0.1D
        End With
        Using device = StartStandIn("axs.regs")
            ' Charger off (mode 7), AC present, battery below the start volts: charger to auto.
            device.SetRegister(1, 40560, 7)
            device.SetRegister(1, 40563, 475)
            Dim main = Poll(device)
            Assert.Equal({"1 40500 2"}, device.Writes.ToArray())
            ' Charging and above the stop volts: off only after the charge time, with the count down shown.
            device.SetRegister(1, 40560, 3)
            device.SetRegister(1, 40563, 565)
            Poll(device)
            Assert.True(AutoCharge_TimerRuning)
            Assert.Single(device.Writes)
            WaitFor(Function() main.CountDownTimeLabel.Text <> "" And AutoCharge_TimeUp)
            Assert.StartsWith("00:00:0", main.CountDownTimeLabel.Text)
            Poll(device)
            Assert.Equal("1 40500 1", device.Writes.Last())
        End Using
    End Sub

    <Fact>
    Public Sub DeviceControlRadioWritesItsField()
        Using device = StartStandIn("axs.regs")
            Poll(device)
            ' A new window, so that its Load sets the radios from this poll.
            MyProject.Forms.DeviceControlDialog = Nothing
            Dim dialog = MyProject.Forms.DeviceControlDialog
            Try
                dialog.Show()
                ' The radios show the last poll (inverter on); search writes 2 to the inverter mode.
                Assert.True(dialog.ObInverterOnRadio.Checked)
                Assert.True(dialog.ObChargeAutoRadio.Checked)
                dialog.ObInverterSearchRadio.Checked = True
                Assert.Equal({"1 40498 2"}, device.Writes.ToArray())
                Assert.Equal("Successfully Changed Value", dialog.testLabel1.Text)
            Finally
                dialog.Close()
            End Try
        End Using
    End Sub
End Class
