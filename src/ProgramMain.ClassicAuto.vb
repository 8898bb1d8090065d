Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Classic 1 Aux 1 by the WhizBang Jr amps: On above the on value. Below the off value it goes
    ''' to Off (or Auto when that radio is chosen) once the off minutes have run on
    ''' DelayAux1OffTimer; amps back at or above the off value drop the pending delay.
    ''' </summary>
    Friend Sub AutoAux1_CheckIfC1()
        Dim Reg As Integer = ReturnedRegisters1(63) And &HFFFF
        Dim OffMode As Integer = If(My.Settings.AutoAux1AutoRadioCheck, 1, 0)
        If WbJrAmps < My.Settings.AutoAux1AmpsValueOFF And AuxMode(Reg, 1) <> OffMode Then
            If Aux1DelayOff_TimeUp Then
                SetAuxMode(1, 1, OffMode, Reg)
            Else
                If Not Aux1Delay_TimerRuning Then
                    DelayAux1OffTimer.Interval = CInt(My.Settings.AutoAux1AmpsOFFTime * 60000)
                    DelayAux1OffTimer.Start()
                    Aux1Delay_TimerRuning = True
                End If
                Exit Sub
            End If
        ElseIf WbJrAmps > My.Settings.AutoAux1AmpsValueON Then
            SetAuxMode(1, 1, 2, Reg)
        End If
        DelayAux1OffTimer.Stop()
        Aux1Delay_TimerRuning = False
        Aux1DelayOff_TimeUp = False
    End Sub

    Private Sub DelayAux1OffTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayAux1OffTimer.Tick
        DelayAux1OffTimer.Stop()
        Aux1DelayOff_TimeUp = True
    End Sub

    ''' <summary>
    ''' The Device Control window's temperature rules for Classic 6 or 7, for each good poll of that
    ''' unit: Aux 1 On/Off by battery temperature, Aux 2 On above or below a temperature of the
    ''' chosen sensor (Off otherwise), and each sensor's WAV above its temperature, repeated after
    ''' the repeat minutes. Indices 30-32 hold the battery, FET and PCB temperatures in tenths of a C.
    ''' </summary>
    Friend Sub ClassicTempFunctions(ByVal Unit As Integer)
        Dim S = Function(Name As String) My.Settings("C" & Unit & Name)
        Dim Regs() As Integer = ClassicRegisters(Unit)
        Dim Reg As Integer = Regs(63) And &HFFFF
        Dim BatT As Decimal = ToShort(Regs(30)) / 10
        Dim FetT As Decimal = ToShort(Regs(31)) / 10
        Dim PcbT As Decimal = ToShort(Regs(32)) / 10
        If My.Settings("AutoUseC" & Unit & "Aux1HiTempCheck") Then
            If BatT > S("Auto1HiTempHiNumUpDn") Then SetAuxMode(Unit, 1, 2, Reg)
            If BatT < S("Auto1HiTempLowNumUpDn") Then SetAuxMode(Unit, 1, 0, Reg)
        ElseIf My.Settings("AutoUseC" & Unit & "Aux1LoTempCheck") Then
            If BatT < S("Auto1LowTempLowNumUpDn") Then SetAuxMode(Unit, 1, 2, Reg)
            If BatT > S("Auto1LowTempHiNumUpDn") Then SetAuxMode(Unit, 1, 0, Reg)
        End If
        Dim T As Decimal = If(S("Aux2AutoFetRadioCheck"), FetT, If(S("Aux2AutoPcbRadioCheck"), PcbT, BatT))
        If S("Aux2AutoAbovTempCheck") Then SetAuxMode(Unit, 2, If(T > S("Aux2AutoTempNumUpDn"), 2, 0), Reg)
        If S("Aux2AutoBeloTempCheck") Then SetAuxMode(Unit, 2, If(T < S("Aux2AutoTempNumUpDn"), 2, 0), Reg)
        If Unit = 6 Then
            TempWav(6, "Bat", BatT, C6UseBatWavTime) : TempWav(6, "Fet", FetT, C6UseFetWavTime) : TempWav(6, "Pcb", PcbT, C6UsePcbWavTime)
        Else
            TempWav(7, "Bat", BatT, C7UseBatWavTime) : TempWav(7, "Fet", FetT, C7UseFetWavTime) : TempWav(7, "Pcb", PcbT, C7UsePcbWavTime)
        End If
    End Sub

    Private Sub TempWav(ByVal Unit As Integer, ByVal Sensor As String, ByVal Temp As Decimal, ByRef NextTime As DateTime)
        If My.Settings("C" & Unit & "Use" & Sensor & "WavCheck") AndAlso Temp > My.Settings("C" & Unit & "Wav" & Sensor & "TemUpDn") AndAlso Now >= NextTime Then
            PlayBackgroundSoundFile(My.Settings("C" & Unit & Sensor & "WavFileTex"))
            NextTime = Now.AddMinutes(My.Settings("C" & Unit & "RepetTimeNumUpDn"))
        End If
    End Sub

End Class
