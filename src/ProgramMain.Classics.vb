Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Polls Classic units 2 to 7 that are added, each the way GetClassic1Data polls unit 1. An
    ''' added unit is read even when it is not shown on the main window (its data still goes to
    ''' the web page). Then the total watts and the aux temperature are shown.
    ''' </summary>
    Friend Sub GetOtherClassics()
        Dim S = My.Settings
        If S.AddSecondClassic_Check Then GetClassicData(2, Classic2_Ip, Classic2_Port, Classic2_Name, S.CL2WbJrInst, S.ShowC2onMainCheck, ReturnedRegisters2, ReturnedRegistersWBJR2, ExceptionMessage2, C2UpdateOK, TWatts2)
        If S.AddThirdClassic_Check Then GetClassicData(3, Classic3_Ip, Classic3_Port, Classic3_Name, S.CL3WbJrInst, S.ShowC3onMainCheck, ReturnedRegisters3, ReturnedRegistersWBJR3, ExceptionMessage3, C3UpdateOK, TWatts3)
        If S.AddFourthClassic_Check Then GetClassicData(4, Classic4_Ip, Classic4_Port, Classic4_Name, S.CL4WbJrInst, S.ShowC4onMainCheck, ReturnedRegisters4, ReturnedRegistersWBJR4, ExceptionMessage4, C4UpdateOK, TWatts4)
        If S.AddFifthClassic_Check Then GetClassicData(5, Classic5_Ip, Classic5_Port, Classic5_Name, S.CL5WbJrInst, S.ShowC5onMainCheck, ReturnedRegisters5, ReturnedRegistersWBJR5, ExceptionMessage5, C5UpdateOK, TWatts5)
        If S.AddSixthClassic_Check Then GetClassicData(6, Classic6_Ip, Classic6_Port, Classic6_Name, S.CL6WbJrInst, S.ShowC6onMainCheck, ReturnedRegisters6, ReturnedRegistersWBJR6, ExceptionMessage6, C6UpdateOK, TWatts6)
        If S.AddSeventhClassic_Check Then GetClassicData(7, Classic7_Ip, Classic7_Port, Classic7_Name, S.CL7WbJrInst, S.ShowC7onMainCheck, ReturnedRegisters7, ReturnedRegistersWBJR7, ExceptionMessage7, C7UpdateOK, TWatts7)

        ' Only the units whose Show_TotalClassic_N box is ticked count toward the total.
        Dim Watts = {TWatts1, TWatts2, TWatts3, TWatts4, TWatts5, TWatts6, TWatts7}
        Dim Total As Integer = 0
        For n = 1 To 7
            If S("Show_TotalClassic_" & n & "_WattsCheck") Then Total += Watts(n - 1)
        Next
        TotalClassic_WattsData.Text = CStr(Total) & " W"

        ' The temperature radios in the settings window choose the unit; 0 means none chosen.
        Dim Unit = If(S.C1_Temp_Select, 1, S.ClassicTempSelect)
        If Unit > 0 AndAlso {C1UpdateOK, C2UpdateOK, C3UpdateOK, C4UpdateOK, C5UpdateOK, C6UpdateOK, C7UpdateOK}(Unit - 1) Then
            ClassicAUX_Temp_Data.Text = ClassicTemp({ReturnedRegisters1, ReturnedRegisters2, ReturnedRegisters3, ReturnedRegisters4, ReturnedRegisters5, ReturnedRegisters6, ReturnedRegisters7}(Unit - 1)(30))
        End If
    End Sub

    ''' <summary>
    ''' Reads Classic unit n with ReadClassic, as GetClassic1Data reads unit 1, and, when the unit is
    ''' shown, fills its panel (controls named C#..., # being n) as Clasic1UpDate fills unit 1's.
    ''' </summary>
    Private Sub GetClassicData(ByVal n As Integer, ByVal Ip As String, ByVal Port As String, ByVal UnitName As String, ByVal WbJr As Boolean, ByVal Shown As Boolean, ByRef Regs As Integer(), ByVal WbRegs As UInt16(), ByRef Message As String, ByRef UpdateOK As Boolean, ByRef Watts As Integer)
        Dim C = Function(Item As String) Controls.Find(Item.Replace("#", CStr(n)), True)(0)
        Dim Led = Sub(Item As String, Pic As Image) CType(C(Item), PictureBox).Image = Pic
        ' Yellow while polling; it turns blue only after a good read.
        Led("ConectLedBox#", My.Resources.led_yellow)
        ReadClassic(Ip, Port, WbJr, Regs, WbRegs, Message)
        ' The same failure test as unit 1: a length of 151 or 0 is a failed read.
        UpdateOK = Not (Regs.Length = 151 Or Regs.Length = 0)
        If Not UpdateOK Then
            ExceptionMessageTextLabel.Text = Message
            ErrorPicture_Box1.Visible = True
            Exit Sub
        End If
        Message = ""
        Watts = Regs(17)
        If n >= 6 Then ClassicTempFunctions(n)
        If Not Shown Then Exit Sub

        Dim T = Sub(Item As String, Text As String) C(Item).Text = Text
        T("C#DatBatVolt", CStr(Regs(13) / 10) & " V")
        T("C#DataChrState", ChargeState(Regs(18) >> 8))
        T("C#L1", "Volts In") : T("C#Data1", CStr(Regs(14) / 10) & " V")
        T("C#L2", "Watts") : T("C#Data2", CStr(Watts) & " W")
        T("C#L3", "Amps Out") : T("C#Data3", CStr(Regs(15) / 10) & " A")
        T("C#L4", "KWH Day") : T("C#Data4", CStr(Regs(16) / 10) & " Kwh")
        T("C#L5", "AH Day") : T("C#Data5", CStr(Regs(23)) & " Ah")
        T("C#L6", "Float T") : T("C#Data6", CStr(Int(Regs(36) / 60)) & " m")
        T("C#L7", "Bat Temp") : T("C#Data7", ClassicTemp(Regs(30)))
        If WbJr Then
            T("C#Data0Wb", CStr(ToShort(WbRegs(9)) / 10) & " A")
            T("C#DataWbAhRemaing", CStr(WbRegs(15)) & " Ah")
        End If

        ' Bits 14 and 15 of index 28 are aux 1 and aux 2; aux 2 function 0x12 (bits 8 to 13 of
        ' index 63) blanks aux 2.
        Led("AUX1LedRedC#Box", If((Regs(28) And &H4000) <> 0, My.Resources.led_green, My.Resources.led_red))
        Led("AUX2LedRedC#Box", If((Regs(28) And &H8000) <> 0, My.Resources.led_green, My.Resources.led_red))
        If (Regs(63) And &H3F00) >> 8 = &H12 Then Led("AUX2LedRedC#Box", My.Resources.led_none)

        Dim Box = C("Classic#GroupBox")
        Box.Text = If(Box.Width >= 150, UnitName & "   IP :  " & Ip & ":" & Port & "  , " & TimeOfDay.ToShortTimeString, UnitName)
        Led("ConectLedBox#", My.Resources.led_blue)
    End Sub

    ''' <summary>
    ''' A Classic battery temperature register (tenths of a degree C) as text: -485 means no probe,
    ''' otherwise C or F as ClassicTempInC says.
    ''' </summary>
    Friend Function ClassicTemp(ByVal Reg As Integer) As String
        Dim TestWW As Decimal = ToShort(Reg)
        If TestWW = -485 Then Return "None"
        If My.Settings.ClassicTempInC Then Return CStr(TestWW / 10) & " C"
        Return CStr(Decimal.Round(TestWW / 10 * 9 / 5 + 32, 1)) & " F"
    End Function

    ''' <summary>Opens the program menu, or brings it forward when it is already open.</summary>
    Private Sub SettingsPictureBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SettingsPictureBox1.MouseUp
        If MainMenu.Visible Then MainMenu.BringToFront() Else MainMenu.Show()
    End Sub

End Class
