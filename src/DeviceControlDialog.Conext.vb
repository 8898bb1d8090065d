Partial Public Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads XW 1 again and sets the XW radios from its grid support, charger enable and AC
    ''' priority, with isInitialised False so setting them sends no write.
    ''' </summary>
    Private Sub GetUpdateXwDisplay()
        If Not ReadXw(0, My.Settings.ConextXW1MbAddress) Then
            XWControlErrLabel.Text = ExceptionMessageConext
            Exit Sub
        End If
        Dim WasInitialised As Boolean = isInitialised
        isInitialised = False
        With RegistersValuesConext(0)
            XwContGridSupEnablRadio.Checked = .GridSupport = 1
            XwContGridSupDisablRadio.Checked = .GridSupport <> 1
            XwContCharEnablRadio.Checked = .ChargerEnable = 1
            XwContCharDisablRadio.Checked = .ChargerEnable <> 1
            XwContACPriorityDisQualRadio.Checked = .ACPriority = 0
            XwContACPriorityGridRadio.Checked = .ACPriority = 1
            XwContACPriorityGenRadio.Checked = .ACPriority = 2
        End With
        isInitialised = WasInitialised
    End Sub
End Class
