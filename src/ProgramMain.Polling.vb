' Polls one Classic over Modbus through the GNModbus import each timer tick, fills this form's
' labels and LED images from its registers, then polls the other added devices. ReadClassic moves
' data through shared fields: it sets ipAddress and tcpPort, calls ReadRegisterValues, and copies
' ReturnedRegisters, responseData and ExceptionMessage into the caller's unit fields.
' Clasic1UpDate then decodes ReturnedRegisters1 and ReturnedRegistersWBJR1. GetOtherDevices runs
' at the end of both the failed and the successful path, so alerts and web data are produced even
' when the first Classic cannot be read.
Imports GNModbus

Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    Public Sub Main()
        Clasic1UpDate()
    End Sub

    Private Sub UpdateTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateTimer1.Tick
        ' A poll that still shows a dialog keeps the next one from starting.
        If MyDialogBoxForm.Visible Then Exit Sub
        Main()
    End Sub

    Friend Sub GetClassic1Data()
        ReadClassic(Classic1_Ip, Classic1_Port, My.Settings.CL1WbJrInst, ReturnedRegisters1, ReturnedRegistersWBJR1, ExceptionMessage1)
    End Sub

    ''' <summary>
    ''' Reads one Classic into the unit's own fields, passed in by the caller: index n of Regs is
    ''' register 4102+n (wire address 4101+n), and with a WhizBang Jr index n of WbRegs is
    ''' register 4362+n.
    ''' </summary>
    Friend Sub ReadClassic(ByVal Ip As String, ByVal Port As String, ByVal WbJr As Boolean, ByRef Regs As Integer(), ByVal WbRegs As UInt16(), ByRef Message As String)
        ipAddress = Ip
        ' Val takes the leading number of the port text, so "502" gives 502 and text with no
        ' leading digits gives 0.
        tcpPort = CInt(Val(Port))
        ReadRegisterValues(4101, 64)
        ' A read that failed before the array was reset counts as failed too.
        If ExceptionMessage <> "" Then ReDim ReturnedRegisters(150)
        Regs = ReturnedRegisters
        Message = ExceptionMessage
        If WbJr And ExceptionMessage = "" Then
            ReadRegisterValues(4361, 19)
            ' WbRegs is passed ByVal, but arrays are reference types, so the copy still fills the
            ' caller's array.
            If ExceptionMessage = "" Then System.Array.Copy(responseData, WbRegs, responseData.Length)
        End If
    End Sub

    ''' <summary>Polls every other device that is added.</summary>
    Friend Sub GetOtherDevices()
        GetOtherClassics()
        ' Each device below is polled only when its setting is on; email alerts are sent after all
        ' the reads.
        If My.Settings.AddOutbackAXSCheckBox Then GetOutbackData()
        If My.Settings.AddConextCheckbox Then GetConextXwData()
        SendEmailAlerts()
        If My.Settings.WebPageMake Then CreateWebData()
    End Sub


    Public Sub Clasic1UpDate()
        ' Yellow marks a poll in progress; it turns blue further down only after a successful
        ' decode.
        ConectLedBox1.Image = My.Resources.led_yellow
        TWatts1 = 0
        TWatts2 = 0
        TWatts3 = 0
        TWatts4 = 0
        TWatts5 = 0
        TWatts6 = 0
        TWatts7 = 0


        ConextGroupBox1.Visible = My.Settings.AddConextCheckbox


        Classic1_Ip = My.Settings.Classic1IP
        Classic1_Port = My.Settings.Classic1Port


        C1Con_TimeOut = My.Settings.C1ConTimeOut

        ExceptionMessage1 = ""
        ExceptionMessage2 = ""
        ExceptionMessage3 = ""
        ExceptionMessage4 = ""
        ExceptionMessage5 = ""
        ExceptionMessage6 = ""
        ExceptionMessage7 = ""
        ExceptionMessageOb = ""
        ExceptionMessageConext = ""

        ExceptionMessageTextLabel.Text = ""
        GetClassic1Data()

        ' A length of 151 is the failure marker set by ReadClassic; on that path the registers are
        ' not decoded, but the other devices are still polled.
        If ReturnedRegisters1.Length = "151" Or ReturnedRegisters1.Length = 0 Then

            ExceptionMessageTextLabel.Text = ExceptionMessage1
            ErrorPicture_Box1.Visible = True
            C1UpdateOK = False
            GetOtherDevices()
            Exit Sub
        Else
            ExceptionMessage1 = ""
            C1UpdateOK = True
        End If



        Dim TestWW As Decimal
        Dim CBit As UInt32
        Dim CReg As UInt32
        Dim TVolts As Decimal
        Dim TStatus As String = ""


        ' The charge state is taken from the high byte of index 18.
        TestWW = ReturnedRegisters1(18) >> 8
        TStatus = ChargeState(CInt(TestWW))
        ChargeStateLabel.Text = TStatus

        TestWW = ReturnedRegisters1(13)
        ' Voltages and currents arrive in tenths, so a raw 532 is shown as 53.2 V.
        TestWW = TestWW / 10
        BatVoltLabel.Text = CStr(TestWW) & " V"

        CReg = ReturnedRegisters1(28)
        ' Shifting left by 17 puts bit 14 at bit 31, and the right shift by 31 leaves only that
        ' bit as 0 or 1.
        CBit = CReg << (31 - 14)
        CBit = CBit >> 31
        If CBit = 1 Then AUG1LedBox.Image = My.Resources.led_green Else AUG1LedBox.Image = My.Resources.led_red


        TestWW = ReturnedRegisters1(28)
        ' The same trick with a shift of 16 isolates bit 15 for AUX2.
        CBit = CReg << (31 - 15)
        CBit = CBit >> 31

        If CBit = 1 Then AUX2LedBox.Image = My.Resources.led_green Else AUX2LedBox.Image = My.Resources.led_red


        Dim ORTest As UInt16
        ORTest = ReturnedRegisters1(63)
        Dim ORTestI As UInt32
        ' The mask keeps bits 8 to 13 of index 63; a value of &H12 there overrides the AUX2 image
        ' with the "none" LED.
        ORTestI = (ORTest And &H3F00) >> 8


        If ORTestI = &H12 Then AUX2LedBox.Image = My.Resources.led_none


        If My.Settings.CL1WbJrInst Then
            Dim VVLow = ToShort(ReturnedRegistersWBJR1(9))
            TestWW = VVLow
            WbJrAmps = TestWW / 10
            C1DataWbAmp.Text = CStr(TestWW / 10) & " A"


            Dim VVHigh = ReturnedRegistersWBJR1(8)
            Dim VVTotal As UInt32
            Dim VVLO2 = ReturnedRegistersWBJR1(7)
            ' Index 8 is shifted and added to index 7 before being passed through ToInteger.
            VVTotal = (VVHigh << 16) + VVLO2
            TestWW = ToInteger(VVTotal)
            C1DataWbNet.Text = CStr(TestWW) & " Ah"

            VVTotal = ReturnedRegistersWBJR1(15)
            TestWW = ToInteger(VVTotal)
            C1DataWbAhRemaing.Text = CStr(TestWW) & " Ah"
        End If

        TestWW = ReturnedRegisters1(14)
        TestWW = TestWW / 10
        C1L1.Text = "Volts In"
        C1Data1.Text = CStr(TestWW) & " V"

        TWatts1 = ReturnedRegisters1(17)
        C1L2.Text = "Watts"
        C1Data2.Text = CStr(TWatts1) & " W"

        TestWW = ReturnedRegisters1(15)
        TestWW = TestWW / 10
        C1L3.Text = "Amps Out"
        C1Data3.Text = CStr(TestWW) & " A"

        TestWW = ReturnedRegisters1(16)
        TestWW = TestWW / 10
        C1L4.Text = "KWH Day"
        C1Data4.Text = CStr(TestWW) & " Kwh"

        TestWW = ReturnedRegisters1(23)
        TestWW = TestWW
        C1L5.Text = "AH Day"
        C1Data5.Text = CStr(TestWW) & " Ah"

        TestWW = ReturnedRegisters1(36)
        ' Index 36 is divided by 60 and floored by Int, so a raw 150 is shown as 2 m.
        Dim TVolts2 As String = CStr(Int(TestWW / 60))
        C1L6.Text = "Float T"
        C1Data6.Text = TVolts2 & " m"


        TestWW = ToShort(ReturnedRegisters1(30))
        ' A raw value of -485 is shown as "None" rather than as a temperature.
        If TestWW = -485 Then
            C1Data7.Text = "None"
        Else
            If My.Settings.ClassicTempInC = False Then
                ' Tenths of a degree C are converted to F, so a raw 250 becomes 25.0 C and then 77
                ' F.
                TestWW = TestWW / 10 * 9 / 5 + 32
                Dim TWW2 As Decimal
                TWW2 = Decimal.Round(TestWW, 1)
                C1Data7.Text = CStr(TWW2) & " F"
            Else
                C1Data7.Text = CStr(TestWW / 10) & " C"
            End If
        End If
        TVolts = Decimal.Round(TestWW, 1)


        ' A narrower group box shows only the name, which keeps the title short.
        If Classic1GroupBox.Width >= 150 Then
            Classic1GroupBox.Text = Classic1_Name & "   IP :  " & Classic1_Ip & ":" & Classic1_Port & "  , " & TimeOfDay.ToShortTimeString

        Else
            Classic1GroupBox.Text = Classic1_Name
        End If


        Me.Text = "Classic Status Monitor   BAT : " & BatVoltLabel.Text & "  Status : " & ChargeStateLabel.Text
        If ExceptionMessage1 = "" Then
            ConectLedBox1.Image = My.Resources.led_blue
        Else
            ErrorPicture_Box1.Visible = True
            ExceptionMessageTextLabel.Text = ExceptionMessage1
        End If


        If My.Settings.AutoUseC1Aux1RadioCheck Then AutoAux1_CheckIfC1()
        GetOtherDevices()

    End Sub

End Class
