' Lets the settings form decide which Classic controller group boxes appear on ProgramMain, and
' saves those choices to My.Settings. Each ShowCn checkbox handler shows controller n's box on the
' main form only while the matching AddNthClassic setting is also on; otherwise it hides that box
' and saves False. Double-clicking a picture box flips the ShowHide_6_7 setting, which hides or
' reveals the settings controls for controllers 6 and 7. The last two handlers just open other
' forms.
Partial Public Class MainSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Same rule as controller 3, applied to controller 2.
    ''' </summary>
    Private Sub ShowC2onMainCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowC2onMainCheckBox.CheckedChanged
        ' Both conditions are needed, so a controller that was never added cannot appear on the
        ' main form. For example, with AddSecondClassic_Check False, ticking the box runs the Else
        ' branch. The main-form box is hidden and ShowC2onMainCheck is saved as False, even though
        ' the checkbox itself stays ticked.
        If My.Settings.AddSecondClassic_Check = True And ShowC2onMainCheckBox.Checked = True Then
            ProgramMain.Classic2GroupBox.Visible = True
            My.Settings.ShowC2onMainCheck = True
            Classic2_GroupBox.Visible = True
        Else
            ' Only the main-form box is hidden here. Classic2_GroupBox on this settings form is
            ' left as it is.
            ProgramMain.Classic2GroupBox.Visible = False
            My.Settings.ShowC2onMainCheck = False
        End If
    End Sub
    Private Sub ShowC3onMainCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowC3onMainCheckBox.CheckedChanged
        ' When AddThirdClassic_Check and the box are both True, the main-form box, the saved flag
        ' and this form's Classic3_GroupBox all become visible or True together.
        If My.Settings.AddThirdClassic_Check = True And ShowC3onMainCheckBox.Checked = True Then
            ProgramMain.Classic3GroupBox.Visible = True
            My.Settings.ShowC3onMainCheck = True
            Classic3_GroupBox.Visible = True
        Else
            ProgramMain.Classic3GroupBox.Visible = False
            My.Settings.ShowC3onMainCheck = False
        End If
    End Sub
    Private Sub ShowC4onMainCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowC4onMainCheckBox.CheckedChanged
        If My.Settings.AddFourthClassic_Check = True And ShowC4onMainCheckBox.Checked = True Then
            ProgramMain.Classic4GroupBox.Visible = True
            My.Settings.ShowC4onMainCheck = True
            Classic4_GroupBox.Visible = True
        Else
            ProgramMain.Classic4GroupBox.Visible = False
            My.Settings.ShowC4onMainCheck = False
        End If
    End Sub
    Private Sub ShowC5onMainCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowC5onMainCheckBox.CheckedChanged
        If My.Settings.AddFifthClassic_Check = True And ShowC5onMainCheckBox.Checked = True Then
            ProgramMain.Classic5GroupBox.Visible = True
            My.Settings.ShowC5onMainCheck = True
            Classic5_GroupBox.Visible = True
        Else
            ProgramMain.Classic5GroupBox.Visible = False
            My.Settings.ShowC5onMainCheck = False
        End If
    End Sub
    Private Sub ShowC6onMainCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowC6onMainCheckBox.CheckedChanged
        If My.Settings.AddSixthClassic_Check = True And ShowC6onMainCheckBox.Checked = True Then
            ProgramMain.Classic6GroupBox.Visible = True
            My.Settings.ShowC6onMainCheck = True
            Classic6_GroupBox.Visible = True
        Else
            ProgramMain.Classic6GroupBox.Visible = False
            My.Settings.ShowC6onMainCheck = False
        End If
    End Sub

    Private Sub ShowC7onMainCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowC7onMainCheckBox.CheckedChanged
        ' Uses AddSeventhClassic_Check, so this box only takes effect once the controls that the
        ' 6/7 toggle reveals have been used to add controller 7.
        If My.Settings.AddSeventhClassic_Check = True And ShowC7onMainCheckBox.Checked = True Then
            ProgramMain.Classic7GroupBox.Visible = True
            My.Settings.ShowC7onMainCheck = True
            Classic7_GroupBox.Visible = True
        Else
            ProgramMain.Classic7GroupBox.Visible = False
            My.Settings.ShowC7onMainCheck = False
        End If
    End Sub
    Private Sub Show6_7PictureBox_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Show6_7PictureBox.MouseDoubleClick
        ' ShowHide_6_7 keeps the 6/7 controls visible or hidden across runs. Each double-click
        ' flips it.
        If My.Settings.ShowHide_6_7 = True Then
            My.Settings.ShowHide_6_7 = False
            ' The Add boxes are unchecked before they are hidden, so hiding them never leaves a
            ' hidden controller ticked.
            AddSixthClassic_CheckBox.Checked = False
            AddSeventhClassic_CheckBox.Checked = False
            AddSixthClassic_CheckBox.Visible = False
            AddSeventhClassic_CheckBox.Visible = False
            C6_Temp_RadioButton.Visible = False
            C7_Temp_RadioButton.Visible = False
            Show_TotalClassic_6_WattsCheck.Visible = False
            Show_TotalClassic_7_WattsCheck.Visible = False
            Classic6_GroupBox.Visible = False
            Classic7_GroupBox.Visible = False

        Else
            ' Revealing the controls restores only their visibility. The Add boxes stay unchecked
            ' and the Classic6/7 group boxes stay hidden until they are set again.
            My.Settings.ShowHide_6_7 = True
            AddSixthClassic_CheckBox.Visible = True
            AddSeventhClassic_CheckBox.Visible = True
            C6_Temp_RadioButton.Visible = True
            C7_Temp_RadioButton.Visible = True
            Show_TotalClassic_6_WattsCheck.Visible = True
            Show_TotalClassic_7_WattsCheck.Visible = True
        End If

    End Sub

    Private Sub EmailSettingsButton_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EmailSettingsButton.MouseUp
        ' Shows the EmailSend form by setting Visible, which happens when the mouse button is
        ' released over the button.
        EmailSend.Visible = True
    End Sub
    Private Sub XwLifeOffsetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XwLifeOffsetButton.Click
        ' Opens XwKwhOffsetSettings the same way, by making it visible.
        XwKwhOffsetSettings.Visible = True

    End Sub
End Class
