Partial Public Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the controls of each added Classic with its aux radios set from the last poll, fills
    ''' the Outback and XW controls when those are added, and only then lets the handlers write.
    ''' </summary>
    Private Sub DeviceControlDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono shrinks an auto-sized form that scrolls to a few pixels wide; it keeps its designed size.
        AutoSize = False
        Dim Added() As Boolean = {True, My.Settings.AddSecondClassic_Check, My.Settings.AddThirdClassic_Check, My.Settings.AddFourthClassic_Check, My.Settings.AddFifthClassic_Check, My.Settings.AddSixthClassic_Check, My.Settings.AddSeventhClassic_Check}
        For Unit As Integer = 1 To 7
            If Added(Unit - 1) Then
                Controls.Find("C" & Unit & "ControlGroupBox", True)(0).Visible = True
                UpdateAux12RadioButtons(Unit, ClassicRegisters(Unit)(63) And &HFFFF)
            End If
        Next
        If My.Settings.AddOutbackAXSCheckBox Then SetOutbackRadios()
        If My.Settings.AddConextCheckbox Then GetUpdateXwDisplay()
        isInitialised = True
    End Sub

    ''' <summary>Checks the Off, Auto or On radio of the unit's Aux 1 and Aux 2 from register 4165's mode bits.</summary>
    Private Sub UpdateAux12RadioButtons(ByVal Unit As Integer, ByVal RegisterValue As Integer)
        For AuxNum As Integer = 1 To 2
            Dim Mode As Integer = AuxMode(RegisterValue, AuxNum)
            ' Mode 3 is unused and leaves the radios as they are.
            If Mode < 3 Then CType(Controls.Find("C" & Unit & "ControlAux" & AuxNum & {"Off", "Auto", "On"}(Mode) & "Radio", True)(0), RadioButton).Checked = True
        Next
    End Sub

    ''' <summary>
    ''' Controller 1's other aux radios, as C1ControlAux2OnRadio's handler does; the aux number and
    ''' mode come from the radio's name (C1ControlAux1OffRadio is Aux 1, mode 0).
    ''' </summary>
    Private Sub C1ControlAuxRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1ControlAux1OffRadio.CheckedChanged, C1ControlAux1AutoRadio.CheckedChanged, C1ControlAux1OnRadio.CheckedChanged, C1ControlAux2OffRadio.CheckedChanged, C1ControlAux2AutoRadio.CheckedChanged
        If isInitialised Then
            If sender.Checked Then
                Dim Ret As Integer
                Dim Name As String = sender.Name
                Ret = WriteAux12ClassicValue(1, Array.IndexOf({"Off", "Auto", "On"}, Name.Substring(13, Name.Length - 18)), ReturnedRegisters1(63) And &HFFFF, Val(Name.Substring(12, 1)))
                Select Case Ret
                    Case -1
                        C1ControlErrLabel.Text = ClassicDllErrorText
                        isInitialised = False
                        UpdateAux12RadioButtons(1, ReturnedRegisters1(63) And &HFFFF)
                        isInitialised = True
                    Case Else
                        C1ControlErrLabel.Text = "Successfully Changed Value"
                End Select
            End If
        End If
    End Sub

    ''' <summary>Opens the log clearing window for the button's controller, with its name, address, port and serial.</summary>
    Private Sub ClearLog4354Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1ClearLog4354Button.Click, C2ClearLog4354Button.Click, C3ClearLog4354Button.Click, C4ClearLog4354Button.Click, C5ClearLog4354Button.Click, C6ClearLog4354Button.Click, C7ClearLog4354Button.Click
        Dim Conn() As String = ClassicConn(Val(sender.Name.Substring(1, 1)))
        ClearClassicLogs1.CCL_Name = Conn(2)
        ClearClassicLogs1.CCL_Ip = Conn(0)
        ClearClassicLogs1.CCL_Port = Val(Conn(1))
        ClearClassicLogs1.CCL_PW = Val(Conn(3))
        ClearClassicLogs1.ShowDialog()
    End Sub

    ''' <summary>Both close the window and restart the polling that MainMenu stopped when it opened it.</summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click, Cancel_Button.Click, OKButtonTop.Click
        Me.Close()
        ProgramMain.UpdateTimer1.Start()
    End Sub

End Class
