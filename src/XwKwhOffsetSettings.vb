''' <summary>
''' The lifetime kWh offsets the web page takes from the XW grid in and out totals, for XW 1
''' (KwhGridInOffSet, KwhGridOutOffSet) and XW 2 (KwhGridInOffSet2, KwhGridOutOffSet2).
''' </summary>
Public Class XwKwhOffsetSettings

    Private Sub XwKwhOffsetSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GridInUpDown.Value = My.Settings.KwhGridInOffSet
        GridOutUpDown.Value = My.Settings.KwhGridOutOffSet
        GridIn2UpDown.Value = My.Settings.KwhGridInOffSet2
        GridOut2UpDown.Value = My.Settings.KwhGridOutOffSet2
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        My.Settings.KwhGridInOffSet = GridInUpDown.Value
        My.Settings.KwhGridOutOffSet = GridOutUpDown.Value
        My.Settings.KwhGridInOffSet2 = GridIn2UpDown.Value
        My.Settings.KwhGridOutOffSet2 = GridOut2UpDown.Value
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub
End Class
