' Holds shared timer and flag state for AC use, charging, aux delay and grid timing. It also wraps
' calls that talk to a Classic device through a connection library. Each mode-change function
' writes a mode number, as text, into one numbered field of the control block held by
' MainUpdateAxs. Connect and write-unlock call the library, read its last error text into
' ClassicDllErrorText, and return 1 on success or -1 after disconnecting.
Option Explicit On
Imports Microsoft.VisualBasic

Module GlobalDeviceControl

    ''' <summary>
    ''' Nothing in this module reads or writes these timer durations and running or time-up flags.
    ''' </summary>
    Friend UseAC_UpdateTime As UInt32
    Friend NotUseAC_UpdateTime As UInt32
    Friend UseAC_TimerRuning As Boolean
    Friend NotUseAC_TimerRuning As Boolean
    Friend UseAC_DelayTimeUp As Boolean
    Friend NotUseAC_DelayTimeUp As Boolean
    Friend Aux1DelayOff_TimeUp As Boolean = False

    Friend Aux1Delay_TimerRuning As Boolean

    Friend WbJrAmps As Decimal
    Friend UseingAC As Short

    Friend IsAC_Present As Boolean 'Boolean Flay is AC Present 
    Friend ObBatV As Decimal
    Friend ChargOffOn As Boolean

    Friend AutoCharge_Time As UInt32
    Friend AutoCharge_TimerRuning As Boolean
    Friend AutoCharge_TimeUp As Boolean

    Friend XWAutoGridOff_Time As UInt32
    Friend XWAutoGridOn_Time As UInt32
    Friend XwAutoGridTime1_TimeUp As Boolean
    Friend XwAutoOnGrid_TimerRuning As Boolean
    Friend XwAutoOffGrid_TimerRuning As Boolean
    Friend XwAutoLowBat_TimerRuning As Boolean

    ''' <summary>
    ''' With no control block handle (0) nothing is written and 0 is returned. Otherwise the result
    ''' of writing field 67 is returned, for example Mode 2 written as "2".
    ''' </summary>
    Function Use_AC_Mode_Change(ByVal Mode As Integer)

        Dim Ret As Integer = 0

        If (MainUpdateAxs.OB_Control_Block <> 0) Then

            Ret = WriteFieldWithString(MainUpdateAxs.OB_Control_Block, 67, CStr(Mode))

        End If

        Return Ret

    End Function

    ''' <summary>
    ''' Same pattern as Use_AC_Mode_Change, but the mode goes to field 70.
    ''' </summary>
    Function Charge_Mode_Change(ByVal Mode As Integer)

        Dim Ret As Integer = 0

        If (MainUpdateAxs.OB_Control_Block <> 0) Then

            Ret = WriteFieldWithString(MainUpdateAxs.OB_Control_Block, 70, CStr(Mode))

        End If

        Return Ret

    End Function

    ''' <summary>
    ''' Same pattern again, writing field 68.
    ''' </summary>
    Function Inverter_Mode_Change(ByVal Mode As Integer)

        Dim Ret As Integer = 0

        If (MainUpdateAxs.OB_Control_Block <> 0) Then

            Ret = WriteFieldWithString(MainUpdateAxs.OB_Control_Block, 68, CStr(Mode))

        End If

        Return Ret

    End Function


    ' *************************   Write Password  ************       

    Public Function SetWritePasWrdClassic(ByVal SnPasword As String) As Int32

        Dim ErroText As String
        Dim Ret As Integer
        Dim Result As Integer

        Try

            ' A Ret of 1 means the unlock succeeded. The last error text is read straight after
            ' the call, before any other library call.
            Ret = SetWriteLockPassword(SnPasword)
            ErroText = GetLastCProgramError()
            ' AndAlso short-circuits, so CDbl runs only when Ret is not 1 and the password is
            ' numeric. A failing password that is not numeric, or a numeric one of 10 or less,
            ' goes to the generic branch below.
            If ((Ret <> 1)) AndAlso IsNumeric(SnPasword) AndAlso (CDbl(SnPasword) > 10) Then
                ' This branch appends to ClassicDllErrorText instead of replacing it. Example:
                ' password "1234" with Ret 0 adds text naming the password, shows a type-3 dialog,
                ' disconnects and returns -1.
                ClassicDllErrorText = ClassicDllErrorText + "Write Unlock Error, Check Password = " + SnPasword
                MyDialogBoxForm.MyDialogBoxMsg = " Error: Write Unlock, Check Password  "
                MyDialogBoxForm.MyDialogBoxType = 3
                MyDialogBoxForm.ShowDialog()
                DisconnectClassic()
                Result = -1
                Return (Result)
            End If

            If (Ret <> 1) Then
                ' Here the error text is replaced, and the dialog shows the numeric Ret.
                ClassicDllErrorText = "Write Unlock Error " + vbCr + ErroText
                MyDialogBoxForm.MyDialogBoxMsg = CStr(Ret) + " Error: Write Unlock, " + vbCr + ErroText
                MyDialogBoxForm.MyDialogBoxType = 3
                MyDialogBoxForm.ShowDialog()
                DisconnectClassic()
                Result = -1
                Return (Result)
            End If

        Catch ex As Exception
            ' After an exception the dialog is shown without disconnecting, and control continues
            ' to the Result = 1 return below.
            ErroText = GetLastCProgramError()
            ClassicDllErrorText = "Write Unlock Error " + ErroText + Environment.NewLine

            MyDialogBoxForm.MyDialogBoxMsg = " Error: Write Unlock  " + vbCr + ErroText + ex.Message
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
        End Try

        Result = 1
        Return (Result)

    End Function

    ''' <summary>
    ''' Any Ret of 1 or less counts as failure, so success needs 2 or more. Ret 1 sets the error
    ''' text, disconnects and returns -1 without a dialog.
    ''' </summary>
    Public Function ConnectClassicDll(ByVal Ip As String, ByVal Port As Integer) As Int32

        Dim Result As Integer
        Dim Ret As Integer
        Dim ErroText As String = ""

        ClassicDllErrorText = ""

        Try

            Ret = ConnectToClassic(Ip, Port)
            ErroText = GetLastCProgramError()

            If (Ret <= 1) Then
                ClassicDllErrorText = " Error: Connecting To Classic  " + Ip + vbCr + ErroText
                DisconnectClassic()
                Result = -1
                Return (Result)
            End If

        Catch ex As Exception
            ErroText = GetLastCProgramError()
            ClassicDllErrorText = " Error: Connecting To Classic " + ErroText
            MyDialogBoxForm.MyDialogBoxMsg = CStr(Ret) + " Error: Connecting To Classic  " + Ip + vbCr + ErroText + vbCr + ex.Message
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
            DisconnectClassic()
            ' Exit Function leaves the return value at its default, so the caller gets 0 here
            ' rather than -1.
            Exit Function
        End Try

        Result = 1
        Return (Result)

    End Function


   
    Public DebugText As String
    ''' <summary>
    ''' ConnectClassicDll clears this text, the failure branches overwrite it, and the
    ''' numeric-password branch of SetWritePasWrdClassic appends to it.
    ''' </summary>
    Public ClassicDllErrorText As String = ""

End Module
