''' <summary>
''' Writes one AXS field. TabedDatamain sets Wblock, WAxsFieldNum, WFieldName, Wrawval and Wfieldval
''' before Show; Write sends the new value and reads the block again into its tab.
''' </summary>
Public Class WriteDataAXSDialog
    Public Wblock As Integer
    Public WAxsFieldNum As Integer
    Public WFieldName As String
    Public Wrawval As Long
    Public Wfieldval As String

    Private Sub WriteDataAXSDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FieldInfoLabel.Text = "Block " & Wblock + 1 & "   AXS Field " & WAxsFieldNum & Chr(13) & WFieldName & Chr(13) & "Raw Data: " & Wrawval & "   Value: " & Wfieldval & Chr(13) & Chr(13) & "New Value:"
        NewValueTextBox.Text = Wfieldval
    End Sub

    Private Sub Write_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Write_Button.Click
        If WriteFieldWithString(Wblock, WAxsFieldNum, NewValueTextBox.Text) = -1 Then
            MyDialogBoxForm.MyDialogBoxMsg = "Error Writing AXS Field " & WAxsFieldNum & Chr(13) & ExceptionMessageAXS
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
            Exit Sub
        End If
        GetFieldDataClass.GetfieldData(Wblock, GetfieldData.aryBlockDatafields(Wblock).StartAddress, GetfieldData.aryBlockDatafields(Wblock).fieldsInBlock)
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub
End Class
