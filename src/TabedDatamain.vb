' Reads AXS data blocks into ten block tabs and lets the user start a write of a single field from
' each block's grid. GetAxsBlocks refreshes GetfieldData.aryBlockDatafields. The readers then pass
' each block's StartAddress and fieldsInBlock, with a zero-based block index, to
' GetFieldDataClass.GetfieldData, which returns -1 on failure. Each BlockN grid handler maps a
' clicked row to entry row + 1 of that block's field list, checks GetIsFieldWrite, asks for
' confirmation, and then loads the field's values into WriteDataAXSDialog. The methods share state
' through GetfieldData's lists, ExceptionMessage, ExceptionMessageAXS and mainAXSconnected, and a
' single DrawItem handler paints the headers of all three tab controls.
Partial Public Class TabedDatamain
    Inherits System.Windows.Forms.Form

    Friend Sub GetActiveAXSTabfields()
        Try
            ' The block list is refreshed before it is indexed. If fewer blocks exist than the
            ' selected tab number, Item throws and control falls to the outer Catch, which only
            ' records the message.
            GetAxsBlocks()

            Dim tabIndex As Integer
            Dim startaddress As Integer
            Dim numberFields As Integer
            Dim erSt As Integer
            ' Tab 0 is the one the block-info button selects, so it is skipped. Only tabs 1 to 10
            ' map to blocks.
            tabIndex = AxsDataTabControl1.SelectedIndex

            If tabIndex > 0 And tabIndex <= 10 Then
                tabIndex -= 1
                startaddress = GetfieldData.aryBlockDatafields.Item(tabIndex).StartAddress
                numberFields = GetfieldData.aryBlockDatafields.Item(tabIndex).fieldsInBlock
                ' GetfieldData gets the zero-based block index together with that block's own
                ' start address and field count, and -1 is the only result treated as an error
                ' here.
                erSt = GetFieldDataClass.GetfieldData(tabIndex, startaddress, numberFields)

                ' The selection is moved to tab 1 and then restored to the original tab at the end
                ' of this block, on both the success and failure paths. When tab 1 was already
                ' selected, both assignments give the same index.
                AxsDataTabControl1.SelectedIndex = 1

                ' On a read failure the AXS link is dropped. If the disconnect itself throws, the
                ' combined message is shown first, and the plain read-error dialog below still
                ' follows, so the user then sees two dialogs.
                If erSt = -1 Then
                    ExceptionMessage = "Error geting AXS Data"
                    Try
                        ' The flag is cleared only after DisconnectAXS returns. If DisconnectAXS
                        ' throws, mainAXSconnected keeps its previous value.
                        DisconnectAXS()
                        mainAXSconnected = False
                    Catch ex As Exception
                        ExceptionMessageAXS = "Error Disconnect AXS "
                        MyDialogBoxForm.MyDialogBoxMsg = "Error geting AXS Data & Disconnect Error Occurred" & Chr(13) & "ErrorCode: " & ex.Message
                        MyDialogBoxForm.MyDialogBoxType = 3
                        MyDialogBoxForm.ShowDialog()
                    End Try
                    ' This dialog is reached on every -1 result, whether or not the disconnect
                    ' succeeded.
                    MyDialogBoxForm.MyDialogBoxMsg = "Error geting AXS Data "
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If

                AxsDataTabControl1.SelectedIndex = tabIndex + 1
            End If
        Catch ex As Exception
            ' The outer Catch stores the message in ExceptionMessage but shows nothing itself. The
            ' cursor is reset again after the Try in any case.
            Cursor.Current = Cursors.Default
            ExceptionMessage = "Error occurred, ErrorCode: " & ex.Message
        End Try

        ' This resets the wait cursor that ButtonGetActiveAxsTabfields_Click sets before calling
        ' here.
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub Block1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block1DataGridView.CellContentClick
        ' Only clicks in the write column of a data row act. RowIndex is -1 for the header row, so
        ' header clicks are ignored.
        If e.RowIndex >= 0 And e.ColumnIndex = Block1DataGridView.Columns("Block1WriteColumn").Index Then
            Dim returnZ As Integer
            Dim tempBlock As Integer
            ' Grid 1 is block index 0, the same zero-based numbering that GetActiveAXSTabfields
            ' passes to GetfieldData.
            tempBlock = 0
            Dim rowInxZ As Short
            ' In this handler the list lookup is inside the Try, so an index that does not exist
            ' in B1aryfieldsDataFields is reported in AxsErrorLabel1.
            Try
                ' The field list is read one entry past the grid row. For example, grid row 0
                ' reads Item(1) and grid row 5 reads Item(6).
                rowInxZ = e.RowIndex + 1
                returnZ = GetfieldData.B1aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
                ' A field counts as writable only when GetIsFieldWrite returns exactly 1. Any
                ' other value leads to the not-writable dialog.
                If GetIsFieldWrite(returnZ) = 1 Then

                    ' The warning is modal. Only a Cancel result aborts, and any other result
                    ' continues to the write dialog.
                    WriteAWarningDialog.ShowDialog()
                    Select Case WriteAWarningDialog.DialogResult
                        Case System.Windows.Forms.DialogResult.Cancel
                            Exit Sub
                    End Select

                    ' All five values are copied onto the dialog before it is shown. The field
                    ' number is read again from the same entry, so it equals returnZ.
                    WriteDataAXSDialog.Wblock = tempBlock
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B1aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B1aryfieldsDataFields.Item(rowInxZ).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B1aryfieldsDataFields.Item(rowInxZ).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B1aryfieldsDataFields.Item(rowInxZ).Value
                    ' The write dialog is shown modelessly, so this handler returns straight away
                    ' and the write itself is driven by that dialog.
                    WriteDataAXSDialog.Show()

                Else
                    ' The message carries the AXS field number, not the grid row.
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & returnZ
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                ' Errors go to the label rather than to a dialog, and the click is otherwise
                ' ignored.
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the block 1 handler, for the second grid, block index 1, and
    ''' B2aryfieldsDataFields.
    ''' </summary>
    Private Sub Block2DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block2DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block2DataGridView.Columns("Block2WriteColumn").Index Then
            Dim returnZ As Integer
            Dim tempBlock As Integer
            tempBlock = 1
            Dim rowInxZ As Short
            rowInxZ = e.RowIndex + 1
            ' Here the lookup of entry row + 1 runs before the Try. An exception from it is
            ' therefore not handled by this method's Catch and leaves the handler.
            returnZ = GetfieldData.B2aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
            Try
                If GetIsFieldWrite(returnZ) = 1 Then

                    ' Only Cancel stops the write. Any other result of the warning continues.
                    WriteAWarningDialog.ShowDialog()
                    Select Case WriteAWarningDialog.DialogResult
                        Case System.Windows.Forms.DialogResult.Cancel
                            Exit Sub
                    End Select

                    ' Block index 1 goes to the dialog along with the field's number, name, raw
                    ' data and value.
                    WriteDataAXSDialog.Wblock = tempBlock
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B2aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B2aryfieldsDataFields.Item(rowInxZ).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B2aryfieldsDataFields.Item(rowInxZ).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B2aryfieldsDataFields.Item(rowInxZ).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & returnZ
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow for the third grid, block index 2, and B3aryfieldsDataFields. The row-to-entry
    ''' lookup again sits outside the Try.
    ''' </summary>
    Private Sub Block3DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block3DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block3DataGridView.Columns("Block3WriteColumn").Index Then
            Dim returnZ As Integer
            Dim tempBlock As Integer
            tempBlock = 2
            Dim rowInxZ As Short
            rowInxZ = e.RowIndex + 1
            ' For example, clicking grid row 2 reads B3aryfieldsDataFields.Item(3).
            returnZ = GetfieldData.B3aryfieldsDataFields.Item(rowInxZ).AXSFieldNum

            Try

                ' The write path is taken only when GetIsFieldWrite returns exactly 1.
                If GetIsFieldWrite(returnZ) = 1 Then

                    WriteAWarningDialog.ShowDialog()
                    Select Case WriteAWarningDialog.DialogResult
                        Case System.Windows.Forms.DialogResult.Cancel
                            Exit Sub
                    End Select
                    ' Block index 2 is passed, one less than the grid number.
                    WriteDataAXSDialog.Wblock = tempBlock
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B3aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B3aryfieldsDataFields.Item(rowInxZ).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B3aryfieldsDataFields.Item(rowInxZ).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B3aryfieldsDataFields.Item(rowInxZ).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & returnZ
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow for the fourth grid, block index 3, and B4aryfieldsDataFields.
    ''' </summary>
    Private Sub Block4DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block4DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block4DataGridView.Columns("Block4WriteColumn").Index Then

            Dim returnZ, tempBlock As Integer
            tempBlock = 3
            Dim rowInxZ As Short
            rowInxZ = e.RowIndex + 1
            ' The lookup of entry row + 1 runs before the Try, so its exceptions are not caught
            ' here.
            returnZ = GetfieldData.B4aryfieldsDataFields.Item(rowInxZ).AXSFieldNum

            Try
                ' Fields for which GetIsFieldWrite returns anything other than 1 get the
                ' not-writable dialog.
                If GetIsFieldWrite(returnZ) = 1 Then

                    WriteAWarningDialog.ShowDialog()
                    Select Case WriteAWarningDialog.DialogResult
                        Case System.Windows.Forms.DialogResult.Cancel
                            Exit Sub
                    End Select

                    ' Block index 3 together with the field's data is handed to the modeless write
                    ' dialog.
                    WriteDataAXSDialog.Wblock = tempBlock
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B4aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B4aryfieldsDataFields.Item(rowInxZ).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B4aryfieldsDataFields.Item(rowInxZ).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B4aryfieldsDataFields.Item(rowInxZ).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & returnZ
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow for the fifth grid, block index 4, and B5aryfieldsDataFields.
    ''' </summary>
    Private Sub Block5DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block5DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block5DataGridView.Columns("Block5WriteColumn").Index Then

            Dim returnZ, tempBlock As Integer

            tempBlock = 4
            Dim rowInxZ As Short
            rowInxZ = e.RowIndex + 1
            ' Grid row r reads entry r + 1, and this lookup is outside the Try.
            returnZ = GetfieldData.B5aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
            Try

                If GetIsFieldWrite(returnZ) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    Select Case WriteAWarningDialog.DialogResult
                        Case System.Windows.Forms.DialogResult.Cancel
                            Exit Sub
                    End Select

                    ' Block index 4 is passed on. The values are copied before Show, so the dialog
                    ' starts with this field's data.
                    WriteDataAXSDialog.Wblock = tempBlock
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B5aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B5aryfieldsDataFields.Item(rowInxZ).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B5aryfieldsDataFields.Item(rowInxZ).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B5aryfieldsDataFields.Item(rowInxZ).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & returnZ
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If
            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same flow for the sixth grid, block index 5, and B6aryfieldsDataFields.
    ''' </summary>
    Private Sub Block6DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block6DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block6DataGridView.Columns("Block6WriteColumn").Index Then
            Dim returnZ, tempBlock As Integer
            tempBlock = 5
            Dim rowInxZ As Short
            rowInxZ = e.RowIndex + 1
            ' The field number is taken from entry row + 1 before the Try is entered.
            returnZ = GetfieldData.B6aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
            Try
                If GetIsFieldWrite(returnZ) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    Select Case WriteAWarningDialog.DialogResult
                        Case System.Windows.Forms.DialogResult.Cancel
                            Exit Sub
                    End Select

                    ' Block index 5 is passed to the write dialog, and only Cancel on the warning
                    ' prevents this.
                    WriteDataAXSDialog.Wblock = tempBlock
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B6aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B6aryfieldsDataFields.Item(rowInxZ).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B6aryfieldsDataFields.Item(rowInxZ).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B6aryfieldsDataFields.Item(rowInxZ).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & returnZ
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If

            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try
        End If


    End Sub


    ''' <summary>
    ''' Same flow for the seventh grid, block index 6, and B7aryfieldsDataFields.
    ''' </summary>
    Private Sub Block7DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block7DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block7DataGridView.Columns("Block7WriteColumn").Index Then
            Dim returnZ, tempBlock As Integer
            tempBlock = 6
            Dim rowInxZ As Short
            rowInxZ = e.RowIndex + 1
            ' For example, row 0 of this grid reads B7aryfieldsDataFields.Item(1).
            returnZ = GetfieldData.B7aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
            Try
                If GetIsFieldWrite(returnZ) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    Select Case WriteAWarningDialog.DialogResult
                        Case System.Windows.Forms.DialogResult.Cancel
                            Exit Sub
                    End Select

                    ' Block index 6 is passed, which keeps the grid-number-minus-one rule.
                    WriteDataAXSDialog.Wblock = tempBlock
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B7aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B7aryfieldsDataFields.Item(rowInxZ).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B7aryfieldsDataFields.Item(rowInxZ).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B7aryfieldsDataFields.Item(rowInxZ).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & returnZ
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If

            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try
        End If

    End Sub


    ''' <summary>
    ''' Same flow for the eighth grid, block index 7, and B8aryfieldsDataFields.
    ''' </summary>
    Private Sub Block8DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block8DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block8DataGridView.Columns("Block8WriteColumn").Index Then
            Dim returnZ, tempBlock As Integer

            tempBlock = 7
            Dim rowInxZ As Short
            rowInxZ = e.RowIndex + 1
            ' The lookup of entry row + 1 sits outside the Try, so its exceptions leave the
            ' handler.
            returnZ = GetfieldData.B8aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
            Try

                If GetIsFieldWrite(returnZ) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    Select Case WriteAWarningDialog.DialogResult
                        Case System.Windows.Forms.DialogResult.Cancel
                            Exit Sub
                    End Select

                    ' Block index 7 is passed to the write dialog.
                    WriteDataAXSDialog.Wblock = tempBlock
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B8aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B8aryfieldsDataFields.Item(rowInxZ).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B8aryfieldsDataFields.Item(rowInxZ).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B8aryfieldsDataFields.Item(rowInxZ).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & returnZ
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If

            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Same flow for the ninth grid, block index 8, and B9aryfieldsDataFields.
    ''' </summary>
    Private Sub Block9DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block9DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block9DataGridView.Columns("Block9WriteColumn").Index Then
            Dim returnZ, tempBlock As Integer
            tempBlock = 8
            Dim rowInxZ As Short
            rowInxZ = e.RowIndex + 1
            ' Grid row r reads entry r + 1 before the Try is entered.
            returnZ = GetfieldData.B9aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
            Try
                If GetIsFieldWrite(returnZ) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    Select Case WriteAWarningDialog.DialogResult
                        Case System.Windows.Forms.DialogResult.Cancel
                            Exit Sub
                    End Select

                    ' Block index 8 is passed to the write dialog.
                    WriteDataAXSDialog.Wblock = tempBlock
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B9aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B9aryfieldsDataFields.Item(rowInxZ).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B9aryfieldsDataFields.Item(rowInxZ).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B9aryfieldsDataFields.Item(rowInxZ).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & returnZ
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If

            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same flow for the tenth grid, block index 9, and B10aryfieldsDataFields. Nine is the last
    ''' index that GetActiveAXSTabfields and the update-all loop read.
    ''' </summary>
    Private Sub Block10DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Block10DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Block10DataGridView.Columns("Block10WriteColumn").Index Then
            Dim returnZ, tempBlock As Integer
            tempBlock = 9
            Dim rowInxZ As Short
            rowInxZ = e.RowIndex + 1
            ' For example, grid row 3 reads B10aryfieldsDataFields.Item(4). This lookup is outside
            ' the Try.
            returnZ = GetfieldData.B10aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
            Try
                If GetIsFieldWrite(returnZ) = 1 Then
                    WriteAWarningDialog.ShowDialog()
                    Select Case WriteAWarningDialog.DialogResult
                        Case System.Windows.Forms.DialogResult.Cancel
                            Exit Sub
                    End Select

                    ' Block index 9 is passed to the write dialog.
                    WriteDataAXSDialog.Wblock = tempBlock
                    WriteDataAXSDialog.WAxsFieldNum = GetfieldData.B10aryfieldsDataFields.Item(rowInxZ).AXSFieldNum
                    WriteDataAXSDialog.WFieldName = GetfieldData.B10aryfieldsDataFields.Item(rowInxZ).FieldName
                    WriteDataAXSDialog.Wrawval = GetfieldData.B10aryfieldsDataFields.Item(rowInxZ).RawData
                    WriteDataAXSDialog.Wfieldval = GetfieldData.B10aryfieldsDataFields.Item(rowInxZ).Value
                    WriteDataAXSDialog.Show()
                Else
                    MyDialogBoxForm.MyDialogBoxMsg = "Not Writable Error, Field " & returnZ
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End If

            Catch ex As Exception
                AxsErrorLabel1.Text = "Error occurred, ErrorCode: " & ex.Message
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Draws each tab header of the three tab controls. The selected tab is bold and blue; the others use
    ''' the control font in black. Text starts at the top-left corner of the tab rectangle and is
    ''' not centred.
    ''' </summary>
    Private Sub MainTabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles MainTabControl1.DrawItem, AxsDataTabControl1.DrawItem, ClassicFeildTabControl1.DrawItem
        ' The handler serves three tab controls, so it takes the control from sender and assumes
        ' sender is a TabControl.
        Dim tc As TabControl = sender
        Dim tg As Graphics = e.Graphics
        Dim tf As Font
        tf = tc.Font
        Dim tb As New SolidBrush(Color.Black)
        ' The tab's own rectangle is used both as the layout box and as the clip for DrawString.
        Dim tr As RectangleF = CType(tc.GetTabRect(e.Index), RectangleF)
        If tc.SelectedIndex = e.Index Then
            tf = New Font(tf, FontStyle.Bold)
            ' The black brush is disposed before it is replaced, so that each call disposes every
            ' brush it creates.
            tb.Dispose()
            tb = New SolidBrush(Color.Blue)
        End If
        tg.DrawString(tc.TabPages(e.Index).Text, tf, tb, tr)
        tb.Dispose()
        ' The reference comparison tells a font created here apart from tc.Font, which belongs to
        ' the control.
        If tf IsNot tc.Font Then
            tf.Dispose()
        End If
    End Sub

    ''' <summary>Opens Basic Setup at the AXS address; the AXS connection is closed first, as the menu does.</summary>
    Private Sub AxsIpSettingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxsIpSettingsButton.Click
        ' The connection is closed and the flag is cleared before the settings form opens.
        DisconnectAXS()
        mainAXSconnected = False
        MainSettings.Show()
        MainSettings.BringToFront()
        ' Focus goes to the AXS IP text box so the address can be edited at once.
        MainSettings.OutbackAXSIPTextBox.Select()
    End Sub

    Private Sub ButtonGetAxsBlockInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetAxsBlockInfo.Click
        Cursor.Current = Cursors.WaitCursor
        ' After the block list is refreshed, the label shows whatever ExceptionMessageAXS then
        ' holds, and the view returns to tab 0.
        GetAxsBlocks()
        AxsErrorLabel1.Text = ExceptionMessageAXS
        AxsDataTabControl1.SelectedIndex = 0
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ButtonGetActiveAxsTabfields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetActiveAxsTabfields.Click
        Cursor.Current = Cursors.WaitCursor
        ' The wait cursor set here is reset by GetActiveAXSTabfields when it finishes.
        GetActiveAXSTabfields()
    End Sub

    ''' <summary>Reads every block found, up to the ten block tabs, stopping at a failed read.</summary>
    Private Sub ButtonUpdateAllAxsfields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdateAllAxsfields.Click
        Cursor.Current = Cursors.WaitCursor
        GetAxsBlocks()
        ' The count is capped at 10 because only ten block grids exist. For example, 12 blocks
        ' read indexes 0 to 9, and 0 blocks give an upper bound of -1, so nothing is read.
        For i = 0 To Math.Min(GetfieldData.aryBlockDatafields.Count, 10) - 1
            ' The first -1 result stops the loop, so later blocks keep their previous data. Unlike
            ' GetActiveAXSTabfields, this loop neither disconnects nor shows a dialog.
            If GetFieldDataClass.GetfieldData(i, GetfieldData.aryBlockDatafields(i).StartAddress, GetfieldData.aryBlockDatafields(i).fieldsInBlock) = -1 Then Exit For
        Next
        ' Reports whatever is in ExceptionMessageAXS after the refresh and reads. There is no Try
        ' here, so an exception from these calls leaves the handler without this line or the
        ' cursor reset running.
        AxsErrorLabel1.Text = ExceptionMessageAXS
        Cursor.Current = Cursors.Default
    End Sub

End Class
