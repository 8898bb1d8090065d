Partial Public Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes mode 2 (the On radio) to Aux 2 of controller 1. Every aux handler below follows this
    ''' same pattern. They differ only in the controller number, the mode (0 Off, 1 Auto, 2 On, as
    ''' the radio names say), the last argument (1 or 2 for the aux output), the ReturnedRegisters
    ''' array and the error label.
    ''' </summary>
    Private Sub C1ControlAux2OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1ControlAux2OnRadio.CheckedChanged
        ' isInitialised is False while the radios are set from code, so filling or restoring them
        ' never sends a write to the controller.
        If isInitialised Then
            ' CheckedChanged fires on the radio being cleared as well as the one being set. Acting
            ' only on the newly checked radio gives exactly one write per user choice.
            If C1ControlAux2OnRadio.Checked Then
                ' Ret ends up either -1 or the whole 16-bit value WriteAux12ClassicValue sent. On
                ' success that same value is stored back at ReturnedRegisters1(63), the cache
                ' every controller 1 aux write starts from.
                Dim Ret As Integer
                ' The cached value at index 63 is passed masked to its low 16 bits, so only a
                ' 16-bit register image reaches the write; a stored -1, for example, goes through
                ' as &HFFFF (65535). It is the value from the last read, not a fresh one.
                Ret = WriteAux12ClassicValue(1, 2, ReturnedRegisters1(63) And &HFFFF, 2)
                ' Only -1 counts as failure; every other return, zero included, is reported as
                ' success.
                Select Case Ret
                    ' Any failed step lands here: a refused connection, a refused unlock with the
                    ' serial, or the register write. WriteAux12ClassicValue fills
                    ' ClassicDllErrorText itself only when the write fails, so for the first two
                    ' the label shows the text as those calls left it.
                    Case -1
                        ' The DLL's own error text is shown in place of a generic message, so the
                        ' operator sees why the write failed.
                        C1ControlErrLabel.Text = ClassicDllErrorText
                        ' The guard is dropped while the radios are reset. Otherwise re-checking
                        ' the previous radio would fire its own handler and send another write,
                        ' and a success there would overwrite this error text.
                        isInitialised = False
                        ' The radios are restored from the cached register, not from a new read,
                        ' so they show the state as of the last poll.
                        UpdateAux12RadioButtons(1, ReturnedRegisters1(63) And &HFFFF)
                        ' Set back before leaving so that later user clicks are written again.
                        isInitialised = True
                    ' A success returns the new register image. For example, a cached &H0040 (Aux
                    ' 1 Auto) with Aux 2 set On gives (&H0040 And Not &HC000) Or &H8000 = &H8040,
                    ' 32832.
                    Case Else
                        ' The radios already show the user's choice and the cache now matches
                        ' them, so a following Aux 1 click on controller 1 keeps this Aux 2
                        ' setting.
                        C1ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 2, Aux 1 (last argument 1), mode 0 Off, using ReturnedRegisters2 and
    ''' C2ControlErrLabel.
    ''' </summary>
    Private Sub C2ControlAux1OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ControlAux1OffRadio.CheckedChanged
        ' Load raises isInitialised only after every added controller's radios have been filled
        ' from the cache, so the checks made while loading reach no controller.
        If isInitialised Then
            ' When this radio becomes checked, the radio it replaces also raises CheckedChanged.
            ' That handler sees its own Checked as False and writes nothing, so one click makes
            ' one connection.
            If C2ControlAux1OffRadio.Checked Then
                Dim Ret As Integer
                ' Aux 1 and Aux 2 writes for a controller both start from the same cached index
                ' 63, so both outputs are built from one shared value.
                Ret = WriteAux12ClassicValue(2, 0, ReturnedRegisters2(63) And &HFFFF, 1)
                ' With the last argument 1, only bits 6-7 are rebuilt. A cached &H8080 (both auxes
                ' On) becomes &H8000, 32768, and Aux 2 stays On.
                Select Case Ret
                    ' On -1, ReturnedRegisters2(63) is left as it was, so the restore below
                    ' returns both aux radios to their state before this click.
                    Case -1
                        C2ControlErrLabel.Text = ClassicDllErrorText
                        isInitialised = False
                        ' When the cached Aux 1 bits read 3, UpdateAux12RadioButtons checks no Aux
                        ' 1 radio, so the Off radio just clicked stays checked even though the
                        ' write failed.
                        UpdateAux12RadioButtons(2, ReturnedRegisters2(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        ' The controller now holds the written value, 32768 in the example above,
                        ' and the cache holds it too.
                        C2ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 2, Aux 1, mode 1 Auto: mode 1 shifted by 6 is &amp;H40, so a cached &amp;H8000
    ''' becomes &amp;H8040, 32832.
    ''' </summary>
    Private Sub C2ControlAux1AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ControlAux1AutoRadio.CheckedChanged
        If isInitialised Then
            If C2ControlAux1AutoRadio.Checked Then
                Dim Ret As Integer
                ' The register is rebuilt from the cache, not read fresh. Every bit outside 6-7
                ' therefore goes back to the controller as it stood at the last poll or the last
                ' successful write.
                Ret = WriteAux12ClassicValue(2, 1, ReturnedRegisters2(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C2ControlErrLabel.Text = ClassicDllErrorText
                        isInitialised = False
                        ' The restore reads the same cached value the failed write started from,
                        ' so both the Aux 1 and Aux 2 radios of controller 2 show the state before
                        ' the click.
                        UpdateAux12RadioButtons(2, ReturnedRegisters2(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C2ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 2, Aux 1, mode 2 On: &amp;H80 goes into bits 6-7, so a cached &amp;H4000 becomes
    ''' &amp;H4080, 16512.
    ''' </summary>
    Private Sub C2ControlAux1OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ControlAux1OnRadio.CheckedChanged
        If isInitialised Then
            If C2ControlAux1OnRadio.Checked Then
                Dim Ret As Integer
                ' Mode is shifted without a mask. These handlers pass only 0, 1 or 2, so the Or
                ' can never reach a bit outside the chosen aux's pair.
                Ret = WriteAux12ClassicValue(2, 2, ReturnedRegisters2(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C2ControlErrLabel.Text = ClassicDllErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(2, ReturnedRegisters2(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C2ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 2, Aux 2, mode 0 Off: the last argument 2 selects bits 14-15, so a cached
    ''' &amp;H8040 becomes &amp;H0040, 64, and Aux 1 stays Auto.
    ''' </summary>
    Private Sub C2ControlAux2OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ControlAux2OffRadio.CheckedChanged
        If isInitialised Then
            If C2ControlAux2OffRadio.Checked Then
                Dim Ret As Integer
                ' Off is the one mode that only clears bits; the Or with 0 shifted by 14 adds
                ' nothing.
                Ret = WriteAux12ClassicValue(2, 0, ReturnedRegisters2(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C2ControlErrLabel.Text = ClassicDllErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(2, ReturnedRegisters2(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C2ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 2, Aux 2, mode 1 Auto: 1 shifted by 14 is &amp;H4000, so a cached &amp;H0040
    ''' becomes &amp;H4040, 16448.
    ''' </summary>
    Private Sub C2ControlAux2AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ControlAux2AutoRadio.CheckedChanged
        If isInitialised Then
            If C2ControlAux2AutoRadio.Checked Then
                Dim Ret As Integer
                ' A -1 from any stage keeps the cached value, so after a failure the next click on
                ' this radio starts again from the same bits.
                Ret = WriteAux12ClassicValue(2, 1, ReturnedRegisters2(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C2ControlErrLabel.Text = ClassicDllErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(2, ReturnedRegisters2(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C2ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 2, Aux 2, mode 2 On: &amp;H8000 is ORed in after bits 14-15 are cleared, so a
    ''' cached &amp;H4040 becomes &amp;H8040, 32832.
    ''' </summary>
    Private Sub C2ControlAux2OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ControlAux2OnRadio.CheckedChanged
        If isInitialised Then
            If C2ControlAux2OnRadio.Checked Then
                Dim Ret As Integer
                ' Only bits 14-15 differ between the cached and the written value; the Aux 1 bits
                ' and all others are sent back unchanged.
                Ret = WriteAux12ClassicValue(2, 2, ReturnedRegisters2(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C2ControlErrLabel.Text = ClassicDllErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(2, ReturnedRegisters2(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C2ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 3 handlers, using ReturnedRegisters3 and C3ControlErrLabel.
    ''' </summary>
    Private Sub C3ControlAux1OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ControlAux1OffRadio.CheckedChanged
        ' Controller 3, Aux 1, mode 0 Off. The unit number 3 picks the third entry in both
        ' ClassicConn and ClassicRegisters, so the write goes to Classic3's address, port and
        ' serial, and a success updates ReturnedRegisters3(63).
        If isInitialised Then
            If C3ControlAux1OffRadio.Checked Then
                Dim Ret As Integer
                ' From a cached &H40C0, whose Aux 1 bits read 3 (a mode no radio shows), Off gives
                ' &H4000, 16384.
                Ret = WriteAux12ClassicValue(3, 0, ReturnedRegisters3(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C3ControlErrLabel.Text = ClassicDllErrorText
                        isInitialised = False
                        ' Restoring after a failure cannot show mode 3 either, so the Aux 1 radio
                        ' the user clicked stays checked while the controller keeps bits 11.
                        UpdateAux12RadioButtons(3, ReturnedRegisters3(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C3ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 3, Aux 1, mode 1 Auto: &amp;H40 replaces bits 6-7, so a cached &amp;H4000 becomes
    ''' &amp;H4040, 16448.
    ''' </summary>
    Private Sub C3ControlAux1AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ControlAux1AutoRadio.CheckedChanged
        If isInitialised Then
            If C3ControlAux1AutoRadio.Checked Then
                Dim Ret As Integer
                ' Each call does its own connect, unlock, write and disconnect. Two quick clicks
                ' therefore make two full rounds, the second starting from the value the first
                ' stored at index 63 if it succeeded.
                Ret = WriteAux12ClassicValue(3, 1, ReturnedRegisters3(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C3ControlErrLabel.Text = ClassicDllErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(3, ReturnedRegisters3(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C3ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 3, Aux 1, mode 2 On: a cached &amp;H4040 becomes &amp;H4080, 16512, with bits 6-7
    ''' going from 01 to 10.
    ''' </summary>
    Private Sub C3ControlAux1OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ControlAux1OnRadio.CheckedChanged
        If isInitialised Then
            If C3ControlAux1OnRadio.Checked Then
                Dim Ret As Integer
                ' The unlock uses Classic3_Serial, the fourth entry ClassicConn returns for unit
                ' 3; the address and port are the first and second.
                Ret = WriteAux12ClassicValue(3, 2, ReturnedRegisters3(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C3ControlErrLabel.Text = ClassicDllErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(3, ReturnedRegisters3(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C3ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 3, Aux 2, mode 0 Off: bits 14-15 are cleared, so a cached &amp;HC080 becomes
    ''' &amp;H0080, 128.
    ''' </summary>
    Private Sub C3ControlAux2OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ControlAux2OffRadio.CheckedChanged
        If isInitialised Then
            If C3ControlAux2OffRadio.Checked Then
                Dim Ret As Integer
                Ret = WriteAux12ClassicValue(3, 0, ReturnedRegisters3(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C3ControlErrLabel.Text = ClassicDllErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(3, ReturnedRegisters3(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C3ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 3, Aux 2, mode 1 Auto: a cached &amp;H0080 becomes &amp;H4080, 16512.
    ''' </summary>
    Private Sub C3ControlAux2AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ControlAux2AutoRadio.CheckedChanged
        If isInitialised Then
            If C3ControlAux2AutoRadio.Checked Then
                Dim Ret As Integer
                ' Once the unlock succeeds, DisconnectClassic is called after the write whether or
                ' not it succeeded, before the -1 or the new value comes back here.
                Ret = WriteAux12ClassicValue(3, 1, ReturnedRegisters3(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C3ControlErrLabel.Text = ClassicDllErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(3, ReturnedRegisters3(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C3ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 3, Aux 2, mode 2 On: a cached &amp;H4080 becomes &amp;H8080, 32896.
    ''' </summary>
    Private Sub C3ControlAux2OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ControlAux2OnRadio.CheckedChanged
        If isInitialised Then
            If C3ControlAux2OnRadio.Checked Then
                Dim Ret As Integer
                ' Ret carries the written value rather than a plain success flag, but only the -1
                ' test uses it here.
                Ret = WriteAux12ClassicValue(3, 2, ReturnedRegisters3(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        ' ClassicDLLErrorText differs from ClassicDllErrorText only in letter
                        ' case. VB identifiers are case-insensitive, so both names refer to the
                        ' same member.
                        C3ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        ' With ReturnedRegisters3(63) at &H4080, the restore checks Aux 1 On and
                        ' Aux 2 Auto, moving Aux 2 back to Auto after the failed On write.
                        UpdateAux12RadioButtons(3, ReturnedRegisters3(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C3ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 4 handlers, using ReturnedRegisters4 and C4ControlErrLabel.
    ''' </summary>
    Private Sub C4ControlAux1OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C4ControlAux1OffRadio.CheckedChanged
        ' Load makes controller 4's group visible and fills these radios only when
        ' AddFourthClassic_Check is set, and it does so before isInitialised becomes True.
        If isInitialised Then
            If C4ControlAux1OffRadio.Checked Then
                Dim Ret As Integer
                ' From a cached &H00C0, whose Aux 1 bits read 3, Off gives 0. Ret 0 is not -1, so
                ' the label reports success.
                Ret = WriteAux12ClassicValue(4, 0, ReturnedRegisters4(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C4ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(4, ReturnedRegisters4(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C4ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 4, Aux 1, mode 1 Auto.
    ''' </summary>
    Private Sub C4ControlAux1AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C4ControlAux1AutoRadio.CheckedChanged
        If isInitialised Then
            If C4ControlAux1AutoRadio.Checked Then
                Dim Ret As Integer
                ' From &HFFFF, the image of a stored -1, Auto gives (&HFFFF And Not &HC0) Or &H40
                ' = &HFF7F, 65407; every other bit stays set.
                Ret = WriteAux12ClassicValue(4, 1, ReturnedRegisters4(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C4ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(4, ReturnedRegisters4(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C4ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 4, Aux 1, mode 2 On.
    ''' </summary>
    Private Sub C4ControlAux1OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C4ControlAux1OnRadio.CheckedChanged
        If isInitialised Then
            If C4ControlAux1OnRadio.Checked Then
                Dim Ret As Integer
                ' From &HFFFF the result is &HFFBF, 65471, with bits 6-7 becoming 10.
                Ret = WriteAux12ClassicValue(4, 2, ReturnedRegisters4(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C4ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(4, ReturnedRegisters4(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C4ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 4, Aux 2, mode 0 Off.
    ''' </summary>
    Private Sub C4ControlAux2OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C4ControlAux2OffRadio.CheckedChanged
        If isInitialised Then
            If C4ControlAux2OffRadio.Checked Then
                Dim Ret As Integer
                ' From &HFFFF, shift 14 clears the top two bits, giving &H3FFF, 16383.
                Ret = WriteAux12ClassicValue(4, 0, ReturnedRegisters4(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C4ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(4, ReturnedRegisters4(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C4ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 4, Aux 2, mode 1 Auto.
    ''' </summary>
    Private Sub C4ControlAux2AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C4ControlAux2AutoRadio.CheckedChanged
        If isInitialised Then
            If C4ControlAux2AutoRadio.Checked Then
                Dim Ret As Integer
                ' From &HFFFF the result is &H7FFF, 32767.
                Ret = WriteAux12ClassicValue(4, 1, ReturnedRegisters4(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C4ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(4, ReturnedRegisters4(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C4ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 4, Aux 2, mode 2 On.
    ''' </summary>
    Private Sub C4ControlAux2OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C4ControlAux2OnRadio.CheckedChanged
        If isInitialised Then
            If C4ControlAux2OnRadio.Checked Then
                Dim Ret As Integer
                ' From &HFFFF the result is &HBFFF, 49151.
                Ret = WriteAux12ClassicValue(4, 2, ReturnedRegisters4(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C4ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        ' Restoring from a cached &HFFFF changes no radio, since both auxes then
                        ' read mode 3.
                        UpdateAux12RadioButtons(4, ReturnedRegisters4(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C4ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 5 handlers, using ReturnedRegisters5 and C5ControlErrLabel.
    ''' </summary>
    Private Sub C5ControlAux1OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C5ControlAux1OffRadio.CheckedChanged
        ' Controller 5, Aux 1, mode 0 Off. Its group is shown only when AddFifthClassic_Check is
        ' set.
        If isInitialised Then
            If C5ControlAux1OffRadio.Checked Then
                Dim Ret As Integer
                ' Inside the call, a failed connection to Classic5_Ip at the port from
                ' Classic5_Port returns -1 before any unlock, and a refused unlock returns -1
                ' before any write.
                Ret = WriteAux12ClassicValue(5, 0, ReturnedRegisters5(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C5ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(5, ReturnedRegisters5(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C5ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 5, Aux 1, mode 1 Auto.
    ''' </summary>
    Private Sub C5ControlAux1AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C5ControlAux1AutoRadio.CheckedChanged
        If isInitialised Then
            If C5ControlAux1AutoRadio.Checked Then
                Dim Ret As Integer
                ' The unit number is the Choose index, so 5 both selects Classic5's settings and
                ' makes a successful write land in ReturnedRegisters5(63).
                Ret = WriteAux12ClassicValue(5, 1, ReturnedRegisters5(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C5ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(5, ReturnedRegisters5(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C5ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 5, Aux 1, mode 2 On.
    ''' </summary>
    Private Sub C5ControlAux1OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C5ControlAux1OnRadio.CheckedChanged
        If isInitialised Then
            If C5ControlAux1OnRadio.Checked Then
                Dim Ret As Integer
                ' A success stores this value at index 63, so a later Aux 2 click on controller 5
                ' builds on this change instead of on the last poll.
                Ret = WriteAux12ClassicValue(5, 2, ReturnedRegisters5(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C5ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(5, ReturnedRegisters5(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C5ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 5, Aux 2, mode 0 Off: a cached &amp;H8080 becomes &amp;H0080, 128.
    ''' </summary>
    Private Sub C5ControlAux2OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C5ControlAux2OffRadio.CheckedChanged
        If isInitialised Then
            If C5ControlAux2OffRadio.Checked Then
                Dim Ret As Integer
                Ret = WriteAux12ClassicValue(5, 0, ReturnedRegisters5(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C5ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(5, ReturnedRegisters5(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C5ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 5, Aux 2, mode 1 Auto: a cached &amp;H0080 becomes &amp;H4080, 16512.
    ''' </summary>
    Private Sub C5ControlAux2AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C5ControlAux2AutoRadio.CheckedChanged
        If isInitialised Then
            If C5ControlAux2AutoRadio.Checked Then
                Dim Ret As Integer
                Ret = WriteAux12ClassicValue(5, 1, ReturnedRegisters5(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C5ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(5, ReturnedRegisters5(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C5ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 5, Aux 2, mode 2 On: a cached &amp;H4080 becomes &amp;H8080, 32896.
    ''' </summary>
    Private Sub C5ControlAux2OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C5ControlAux2OnRadio.CheckedChanged
        If isInitialised Then
            If C5ControlAux2OnRadio.Checked Then
                Dim Ret As Integer
                Ret = WriteAux12ClassicValue(5, 2, ReturnedRegisters5(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C5ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        ' The restore reads the same index 63 the write would have updated. A
                        ' failure skips that update, so the radios match the value from before the
                        ' click.
                        UpdateAux12RadioButtons(5, ReturnedRegisters5(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C5ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 6 handlers, using ReturnedRegisters6 and C6ControlErrLabel.
    ''' </summary>
    Private Sub C6ControlAux1OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C6ControlAux1OffRadio.CheckedChanged
        ' Controller 6, Aux 1, mode 0 Off. The Lo and Hi temperature boxes further down are
        ' separate and are not consulted here.
        If isInitialised Then
            If C6ControlAux1OffRadio.Checked Then
                Dim Ret As Integer
                ' Index 63 of ReturnedRegisters6 is register 4165, which holds both aux modes, so
                ' a failed Aux 1 write also sets Aux 2's radios back from it.
                Ret = WriteAux12ClassicValue(6, 0, ReturnedRegisters6(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C6ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(6, ReturnedRegisters6(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C6ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 6, Aux 1, mode 1 Auto.
    ''' </summary>
    Private Sub C6ControlAux1AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C6ControlAux1AutoRadio.CheckedChanged
        If isInitialised Then
            If C6ControlAux1AutoRadio.Checked Then
                Dim Ret As Integer
                ' A cached 0, with both auxes Off, becomes &H0040, 64.
                Ret = WriteAux12ClassicValue(6, 1, ReturnedRegisters6(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C6ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(6, ReturnedRegisters6(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C6ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 6, Aux 1, mode 2 On.
    ''' </summary>
    Private Sub C6ControlAux1OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C6ControlAux1OnRadio.CheckedChanged
        If isInitialised Then
            If C6ControlAux1OnRadio.Checked Then
                Dim Ret As Integer
                ' A cached 0 becomes &H0080, 128.
                Ret = WriteAux12ClassicValue(6, 2, ReturnedRegisters6(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C6ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(6, ReturnedRegisters6(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C6ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 6, Aux 2, mode 0 Off.
    ''' </summary>
    Private Sub C6ControlAux2OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C6ControlAux2OffRadio.CheckedChanged
        If isInitialised Then
            If C6ControlAux2OffRadio.Checked Then
                Dim Ret As Integer
                ' A cached 0 stays 0 for Off, yet the write is still sent and Ret 0 reports
                ' success, because the handler does not compare with the cache first.
                Ret = WriteAux12ClassicValue(6, 0, ReturnedRegisters6(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C6ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(6, ReturnedRegisters6(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C6ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 6, Aux 2, mode 1 Auto.
    ''' </summary>
    Private Sub C6ControlAux2AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C6ControlAux2AutoRadio.CheckedChanged
        If isInitialised Then
            If C6ControlAux2AutoRadio.Checked Then
                Dim Ret As Integer
                ' A cached 0 becomes &H4000, 16384.
                Ret = WriteAux12ClassicValue(6, 1, ReturnedRegisters6(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C6ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(6, ReturnedRegisters6(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C6ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 6, Aux 2, mode 2 On.
    ''' </summary>
    Private Sub C6ControlAux2OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C6ControlAux2OnRadio.CheckedChanged
        If isInitialised Then
            If C6ControlAux2OnRadio.Checked Then
                Dim Ret As Integer
                ' A cached 0 becomes &H8000, 32768.
                Ret = WriteAux12ClassicValue(6, 2, ReturnedRegisters6(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C6ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(6, ReturnedRegisters6(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C6ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 7 handlers, using ReturnedRegisters7 and C7ControlErrLabel.
    ''' </summary>
    Private Sub C7ControlAux1OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C7ControlAux1OffRadio.CheckedChanged
        ' Controller 7, Aux 1, mode 0 Off. ClassicConn's seventh entry supplies the connection,
        ' and the group is shown only with AddSeventhClassic_Check.
        If isInitialised Then
            If C7ControlAux1OffRadio.Checked Then
                Dim Ret As Integer
                ' A cached &H0040 (Aux 1 Auto) becomes 0.
                Ret = WriteAux12ClassicValue(7, 0, ReturnedRegisters7(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C7ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(7, ReturnedRegisters7(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C7ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 7, Aux 1, mode 1 Auto.
    ''' </summary>
    Private Sub C7ControlAux1AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C7ControlAux1AutoRadio.CheckedChanged
        If isInitialised Then
            If C7ControlAux1AutoRadio.Checked Then
                Dim Ret As Integer
                ' A cached &H8000 becomes &H8040, 32832.
                Ret = WriteAux12ClassicValue(7, 1, ReturnedRegisters7(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C7ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(7, ReturnedRegisters7(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C7ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 7, Aux 1, mode 2 On.
    ''' </summary>
    Private Sub C7ControlAux1OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C7ControlAux1OnRadio.CheckedChanged
        If isInitialised Then
            If C7ControlAux1OnRadio.Checked Then
                Dim Ret As Integer
                ' A cached &H8040 becomes &H8080, 32896.
                Ret = WriteAux12ClassicValue(7, 2, ReturnedRegisters7(63) And &HFFFF, 1)
                Select Case Ret
                    Case -1
                        C7ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(7, ReturnedRegisters7(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C7ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 7, Aux 2, mode 0 Off.
    ''' </summary>
    Private Sub C7ControlAux2OffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C7ControlAux2OffRadio.CheckedChanged
        If isInitialised Then
            If C7ControlAux2OffRadio.Checked Then
                Dim Ret As Integer
                ' A cached &H8080 becomes &H0080, 128.
                Ret = WriteAux12ClassicValue(7, 0, ReturnedRegisters7(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C7ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(7, ReturnedRegisters7(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C7ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 7, Aux 2, mode 1 Auto.
    ''' </summary>
    Private Sub C7ControlAux2AutoRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C7ControlAux2AutoRadio.CheckedChanged
        If isInitialised Then
            If C7ControlAux2AutoRadio.Checked Then
                Dim Ret As Integer
                ' A cached &H0080 becomes &H4080, 16512.
                Ret = WriteAux12ClassicValue(7, 1, ReturnedRegisters7(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C7ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(7, ReturnedRegisters7(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C7ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Controller 7, Aux 2, mode 2 On.
    ''' </summary>
    Private Sub C7ControlAux2OnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C7ControlAux2OnRadio.CheckedChanged
        If isInitialised Then
            If C7ControlAux2OnRadio.Checked Then
                Dim Ret As Integer
                ' A cached &H4080 becomes &H8080, 32896; the Aux 1 bits, 10, come through
                ' unchanged.
                Ret = WriteAux12ClassicValue(7, 2, ReturnedRegisters7(63) And &HFFFF, 2)
                Select Case Ret
                    Case -1
                        C7ControlErrLabel.Text = ClassicDLLErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(7, ReturnedRegisters7(63) And &HFFFF)
                        ' After the restore the guard is True again, so the next user click on any
                        ' controller 7 radio is written.
                        isInitialised = True
                    Case Else
                        C7ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Click is handled rather than CheckedChanged, so clearing the partner box from code does not
    ''' raise the partner's handler, and the two boxes cannot bounce each other. These handlers send
    ''' nothing to a device and have no isInitialised check, because setting Checked from code
    ''' during loading does not raise Click.
    ''' </summary>
    Private Sub AutoUseC6Aux1LoTempCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoUseC6Aux1LoTempCheck.Click
        ' Checked already holds the new state when Click runs, since the box toggles before the
        ' event is raised. Unchecking a box leaves its partner alone, so both may end up unchecked
        ' but never both checked.
        If AutoUseC6Aux1LoTempCheck.Checked Then
            ' Setting Checked here raises the Hi box's CheckedChanged but not its Click, so the Hi
            ' handler does not run and cannot clear this box in turn.
            AutoUseC6Aux1HiTempCheck.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the Lo handler above, keeping the pair mutually exclusive from either side.
    ''' </summary>
    Private Sub AutoUseC6Aux1HiTempCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoUseC6Aux1HiTempCheck.Click
        If AutoUseC6Aux1HiTempCheck.Checked Then
            ' Only the partner is touched; the clicked box keeps the state its click gave it.
            AutoUseC6Aux1LoTempCheck.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same exclusive pairing for the above and below temperature options of Aux 2 on controller 6.
    ''' </summary>
    Private Sub C6Aux2AutoAbovTempCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C6Aux2AutoAbovTempCheck.Click
        If C6Aux2AutoAbovTempCheck.Checked Then
            ' Checking Abov clears Belo, so the two Aux 2 temperature options of controller 6 are
            ' never both on after a click.
            C6Aux2AutoBeloTempCheck.Checked = False
        End If
    End Sub

    Private Sub C6Aux2AutoBeloTempCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C6Aux2AutoBeloTempCheck.Click
        ' Unchecking Belo by a click does nothing to Abov, so both can end up off.
        If C6Aux2AutoBeloTempCheck.Checked Then
            C6Aux2AutoAbovTempCheck.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Controller 7 copies of the controller 6 pairs, with the same Click-based exclusivity.
    ''' </summary>
    Private Sub AutoUseC7Aux1LoTempCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoUseC7Aux1LoTempCheck.Click
        If AutoUseC7Aux1LoTempCheck.Checked Then
            ' The same one-way clear as controller 6: checking Lo turns Hi off, and unchecking Lo
            ' leaves Hi alone.
            AutoUseC7Aux1HiTempCheck.Checked = False
        End If
    End Sub

    Private Sub AutoUseC7Aux1HiTempCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoUseC7Aux1HiTempCheck.Click
        If AutoUseC7Aux1HiTempCheck.Checked Then
            ' Runs only on a user click, so the clear made by the Lo handler does not bring
            ' execution back here.
            AutoUseC7Aux1LoTempCheck.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Aux 2 above/below pairing for controller 7, mirroring the controller 6 version.
    ''' </summary>
    Private Sub C7Aux2AutoAbovTempCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C7Aux2AutoAbovTempCheck.Click
        If C7Aux2AutoAbovTempCheck.Checked Then
            ' Checking Abov turns Belo off; nothing here reaches controller 7 itself.
            C7Aux2AutoBeloTempCheck.Checked = False
        End If
    End Sub

    Private Sub C7Aux2AutoBeloTempCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C7Aux2AutoBeloTempCheck.Click
        If C7Aux2AutoBeloTempCheck.Checked Then
            ' Mirror of the Abov handler, so either box can be chosen and the other gives way.
            C7Aux2AutoAbovTempCheck.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Grid support is a two-state setting driven by this one radio. CheckedChanged fires both when
    ''' it is selected and when it is cleared by its partner, so the Else branch writes 0.
    ''' </summary>
    Private Sub XwContGridSupEnablRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XwContGridSupEnablRadio.CheckedChanged
        ' Load calls GetUpdateXwDisplay before it sets isInitialised, so filling these radios from
        ' the inverter writes nothing. GetUpdateXwDisplay also lowers the guard itself while it
        ' sets them.
        If isInitialised Then
            ' Checking the Disabl radio clears this one, and that is how the Else branch comes to
            ' write 0.
            If XwContGridSupEnablRadio.Checked Then
                ' Register numbers carry +2 here, so 433 + 2 sends 435; every inverter write in
                ' this dialog applies the same offset. The returned text goes straight into the
                ' label, whether it reports success or an error.
                XWControlErrLabel.Text = GetConextData.XwWriteNewSingleValue(433 + 2, 1)
            Else
                ' XwWriteNewSingleValue opens its own ComBox connection for this single write to
                ' XW 1's Modbus address, and GetUpdateXwDisplay then opens another one to read the
                ' value back.
                XWControlErrLabel.Text = GetConextData.XwWriteNewSingleValue(433 + 2, 0)
            End If
            ' Called after every write attempt, success or failure, and for both the checked and
            ' the cleared event.
            Call GetUpdateXwDisplay()
        End If
    End Sub

    ''' <summary>
    ''' Charging enable uses the same one-radio toggle: checked writes 1, cleared writes 0, both to
    ''' 354 + 2 = 356.
    ''' </summary>
    Private Sub XwContCharEnablRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XwContCharEnablRadio.CheckedChanged
        ' The refresh after the write reads register 356 back, the same address as the write, so
        ' the radios show what XW 1 reports rather than what was clicked. Anything other than 1
        ' checks Disabl.
        If isInitialised Then
            If XwContCharEnablRadio.Checked Then
                XWControlErrLabel.Text = GetConextData.XwWriteNewSingleValue(354 + 2, 1)
            Else
                XWControlErrLabel.Text = GetConextData.XwWriteNewSingleValue(354 + 2, 0)
            End If
            ' If that read fails, ExceptionMessageConext replaces the write's text in the label,
            ' which then shows the read error instead of the write result.
            Call GetUpdateXwDisplay()
        End If
    End Sub

    ''' <summary>
    ''' AC source priority has three states, one radio each, all writing to 389 + 2 = 391: 0 here, 1
    ''' for Grid, 2 for Gen. Only the radio becoming checked writes, so a change from Grid to Gen
    ''' sends a single write of 2.
    ''' </summary>
    Private Sub XwContACPriorityDisQualRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XwContACPriorityDisQualRadio.CheckedChanged
        ' GetUpdateXwDisplay sets all three priority radios from one value. A read-back outside 0
        ' to 2 clears all three, leaving none checked.
        If isInitialised Then
            If XwContACPriorityDisQualRadio.Checked Then
                ' The refresh runs with isInitialised True. GetUpdateXwDisplay saves that value,
                ' drops it while setting the radios and puts it back, so the radio changes it
                ' makes write nothing.
                XWControlErrLabel.Text = GetConextData.XwWriteNewSingleValue(389 + 2, 0)
                ' Unlike the two toggles above, the refresh sits inside the Checked branch, so the
                ' cleared radio's event causes no extra refresh.
                Call GetUpdateXwDisplay()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Grid priority is 1. When the read after a failed write succeeds, the radios return to the
    ''' priority XW 1 actually holds.
    ''' </summary>
    Private Sub XwContACPriorityGridRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XwContACPriorityGridRadio.CheckedChanged
        If isInitialised Then
            If XwContACPriorityGridRadio.Checked Then
                ' Grid priority writes 1 to the same register 391 that the other two priority
                ' radios use.
                XWControlErrLabel.Text = GetConextData.XwWriteNewSingleValue(389 + 2, 1)
                ' On a failed read the radios keep the user's choice while the label shows the
                ' read error.
                Call GetUpdateXwDisplay()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Generator priority is 2. The value passes through CUShort inside XwWriteNewSingleValue, and
    ''' 0, 1 and 2 all fit one register.
    ''' </summary>
    Private Sub XwContACPriorityGenRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XwContACPriorityGenRadio.CheckedChanged
        If isInitialised Then
            If XwContACPriorityGenRadio.Checked Then
                ' Generator priority writes 2; a change here replaces whichever of 0 or 1 was last
                ' written to 391.
                XWControlErrLabel.Text = GetConextData.XwWriteNewSingleValue(389 + 2, 2)
                ' Any exception from connecting or writing comes back as the returned text, so the
                ' write call itself never throws into this handler.
                Call GetUpdateXwDisplay()
            End If
        End If
    End Sub

End Class
