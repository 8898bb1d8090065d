Partial Class MainSettings

    ''' <summary>
    ''' Tests the AXS address typed: walks its blocks and shows the common and gateway blocks'
    ''' device address, MAC, model and version, and whether an FX inverter block is there.
    ''' </summary>
    Private Sub TestAXSIpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestAXSIpButton.Click
        Dim blocks = GetfieldData.aryBlockDatafields
        Cursor.Current = Cursors.WaitCursor
        DisconnectAXS()
        mainAXSconnected = False
        AXS_Ip = OutbackAXSIPTextBox.Text
        AXS_Port = OutbackAXSPortTextBox.Text
        GetAxsBlocks()
        ' Block 0 is the common block and block 1 the gateway block 64110.
        If ExceptionMessageAXS = "" Then
            For i = 0 To 1
                If GetFieldDataClass.GetfieldData(i, blocks(i).StartAddress, blocks(i).fieldsInBlock) = -1 Then Exit For
            Next
        End If
        Cursor.Current = Cursors.Default
        If ExceptionMessageAXS <> "" Then
            MyDialogBoxForm.MyDialogBoxMsg = "AXS Test Failed  " & AXS_Ip & ":" & AXS_Port & Chr(13) & ExceptionMessageAXS
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
            Exit Sub
        End If
        Dim ip = GetfieldData.B2aryfieldsDataFields(10).RawData
        AxsDeviIPText.Text = (ip >> 24) & "." & (ip >> 16 And 255) & "." & (ip >> 8 And 255) & "." & (ip And 255)
        TestAXSMACADDText.Text = GetfieldData.B2aryfieldsDataFields(7).Value
        AxsDeviNameText.Text = GetfieldData.B1aryfieldsDataFields(4).Value
        AxsDevVerText.Text = GetfieldData.B1aryfieldsDataFields(6).Value
        AxsFXText.Text = If(blocks.Exists(Function(b) b.BlockID = 64113), "FX Found", "No FX Found")
    End Sub

End Class
