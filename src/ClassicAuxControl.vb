''' <summary>
''' Aux 1 and Aux 2 modes of a Classic. Register 4165 (index 63 of a unit's ReturnedRegisters)
''' holds Aux 1's mode in bits 6-7 and Aux 2's in bits 14-15: 0 Off, 1 Auto, 2 On.
''' </summary>
Module ClassicAuxControl

    Friend Function ClassicRegisters(ByVal Unit As Integer) As Integer()
        Return Choose(Unit, ReturnedRegisters1, ReturnedRegisters2, ReturnedRegisters3, ReturnedRegisters4, ReturnedRegisters5, ReturnedRegisters6, ReturnedRegisters7)
    End Function

    ''' <summary>The unit's address, port, name and serial as loaded from the settings.</summary>
    Friend Function ClassicConn(ByVal Unit As Integer) As String()
        Return Choose(Unit, {Classic1_Ip, Classic1_Port, Classic1_Name, Classic1_Serial}, {Classic2_Ip, Classic2_Port, Classic2_Name, Classic2_Serial}, {Classic3_Ip, Classic3_Port, Classic3_Name, Classic3_Serial}, {Classic4_Ip, Classic4_Port, Classic4_Name, Classic4_Serial}, {Classic5_Ip, Classic5_Port, Classic5_Name, Classic5_Serial}, {Classic6_Ip, Classic6_Port, Classic6_Name, Classic6_Serial}, {Classic7_Ip, Classic7_Port, Classic7_Name, Classic7_Serial})
    End Function

    Friend Function AuxMode(ByVal RegValue As Integer, ByVal AuxNum As Integer) As Integer
        Return (RegValue >> If(AuxNum = 1, 6, 14)) And 3
    End Function

    ''' <summary>
    ''' Writes Mode to one aux of a unit: connect, unlock with the unit's serial, write 4165, disconnect.
    ''' Only that aux's mode bits change; the rest comes from the cached value. Returns the value
    ''' written, which the unit's cached 4165 then holds, or -1 with ClassicDllErrorText set.
    ''' </summary>
    Public Function WriteAux12ClassicValue(ByVal Unit As Integer, ByVal Mode As Integer, ByVal CachedValue As Integer, ByVal AuxNum As Integer) As Integer
        Dim Shift As Integer = If(AuxNum = 1, 6, 14)
        Dim NewValue As Integer = (CachedValue And Not (3 << Shift)) Or (Mode << Shift)
        Dim Conn() As String = ClassicConn(Unit)
        If ConnectClassicDll(Conn(0), Val(Conn(1))) <> 1 Then Return -1
        ' A refused unlock has already been shown and disconnected.
        If SetWritePasWrdClassic(Conn(3)) <> 1 Then Return -1
        Dim Ret As Integer = WriteClassicRegister(4164, NewValue)
        If Ret <> 1 Then ClassicDllErrorText = " Error: Writing Aux To Classic " & Unit & vbCr & GetLastCProgramError()
        If Ret = 1 Then ClassicRegisters(Unit)(63) = NewValue
        DisconnectClassic()
        Return If(Ret = 1, NewValue, -1)
    End Function

    ''' <summary>Puts one aux of a unit in Mode unless the cached Reg has it there already; Reg follows a write.</summary>
    Friend Sub SetAuxMode(ByVal Unit As Integer, ByVal AuxNum As Integer, ByVal Mode As Integer, ByRef Reg As Integer)
        If AuxMode(Reg, AuxNum) = Mode Then Exit Sub
        Dim Ret As Integer = WriteAux12ClassicValue(Unit, Mode, Reg, AuxNum)
        If Ret <> -1 Then Reg = Ret
    End Sub

End Module
