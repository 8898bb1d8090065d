Partial Public Class MainSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>Reads the ComBox and XW 1 (and the XW 2 name when added) into the ComBox labels.</summary>
    Private Sub ConextXWComboxTestButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConextXWComboxTestButton.Click
        ' Both addresses come from the saved settings and are read once; CB is passed to the
        ' ComBox reads and XW to the XW 1 reads.
        Dim CB As String = My.Settings.ConextComBxMbAddress, XW As String = My.Settings.ConextXW1MbAddress
        Try
            ' Any exception that reaches this handler from ComBoxDo goes to the Catch below, and
            ' labels set before the failing read keep their new text.
            ComBoxDo(Sub()
                         ConextComBoxNameLabText.Text = XwText(CB, "XWNameID")
                         ConextComBoxFirmwareVersionLabText.Text = XwText(CB, "Firmware")
                         ConextXW1DeviNameLabText.Text = XwText(XW, "XWNameID")
                         ConextXWFirmwareVersionLabText.Text = XwText(XW, "Firmware")
                         ConextXWDeviIDLabText.Text = XwText(XW, "DeviceID")
                         ConextXW1_ModelLabText.Text = XwText(XW, "Model")
                         ' Unit 2 gets only its name read, and only when AddSecondXwInvCheck is
                         ' set.
                         If My.Settings.AddSecondXwInvCheck Then ConextXW2DeviNameLabText.Text = XwText(My.Settings.ConextXw2MbAddress, "XWNameID")
                     End Sub)
        Catch ex As Exception
            ' The message puts the saved ComBox address and port first, then a Chr(13) break, then
            ' the exception text.
            MyDialogBoxForm.MyDialogBoxMsg = "ComBox Test Failed  " & My.Settings.ConextIP & ":" & My.Settings.ConextPort & Chr(13) & ex.Message
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
        End Try
    End Sub
End Class
