Partial Public Class MainSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores the temperature radio chosen last time (unit 1's radio restores itself through its
    ''' C1_Temp_Select binding), the Classic 6/7 options when ShowHide_6_7 is set, as
    ''' Show6_7PictureBox's show branch does, and each device's settings group as its Add box says.
    ''' </summary>
    Private Sub MainSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.ClassicTempSelect > 1 Then CType(Controls.Find("C" & My.Settings.ClassicTempSelect & "_Temp_RadioButton", True)(0), RadioButton).Checked = True
        If My.Settings.ShowHide_6_7 Then
            For Each Option6_7 As Control In {AddSixthClassic_CheckBox, AddSeventhClassic_CheckBox, C6_Temp_RadioButton, C7_Temp_RadioButton, Show_TotalClassic_6_WattsCheck, Show_TotalClassic_7_WattsCheck}
                Option6_7.Visible = True
            Next
        End If
        Dim Adds = AddBoxes(), Groups = SettingsGroups()
        For i = 0 To 7
            Groups(i).Visible = Adds(i).Checked
        Next
    End Sub

    Private Function AddBoxes() As CheckBox()
        Return {AddSecondClassic_CheckBox, AddThirdClassic_CheckBox, AddFourthClassic_CheckBox, AddFifthClassic_CheckBox, AddSixthClassic_CheckBox, AddSeventhClassic_CheckBox, AddConextCheckBox, AddOutbackAXSCheckBox}
    End Function

    Private Function SettingsGroups() As GroupBox()
        Return {Classic2_GroupBox, Classic3_GroupBox, Classic4_GroupBox, Classic5_GroupBox, Classic6_GroupBox, Classic7_GroupBox, SchneiderGroupBox, AXS_GroupBox}
    End Function

    ''' <summary>
    ''' Each Add box shows or hides that device's settings group. Unticking it also hides the
    ''' device's panel on the main window; ticking leaves that to OK and the show boxes.
    ''' </summary>
    Private Sub AddDevice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSecondClassic_CheckBox.CheckedChanged, AddThirdClassic_CheckBox.CheckedChanged, AddFourthClassic_CheckBox.CheckedChanged, AddFifthClassic_CheckBox.CheckedChanged, AddSixthClassic_CheckBox.CheckedChanged, AddSeventhClassic_CheckBox.CheckedChanged, AddConextCheckBox.CheckedChanged, AddOutbackAXSCheckBox.CheckedChanged
        Dim i = Array.IndexOf(AddBoxes(), sender)
        SettingsGroups()(i).Visible = sender.Checked
        If Not sender.Checked Then
            With ProgramMain
                Dim Panels = {.Classic2GroupBox, .Classic3GroupBox, .Classic4GroupBox, .Classic5GroupBox, .Classic6GroupBox, .Classic7GroupBox, .ConextGroupBox1, .OutbackGroupBox1}
                Panels(i).Visible = False
            End With
        End If
    End Sub

    ''' <summary>The chosen unit's battery temperature shows in the main window's aux temperature box.</summary>
    Private Sub Temp_RadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2_Temp_RadioButton.Click, C3_Temp_RadioButton.Click, C4_Temp_RadioButton.Click, C5_Temp_RadioButton.Click, C6_Temp_RadioButton.Click, C7_Temp_RadioButton.Click
        My.Settings.ClassicTempSelect = CInt(sender.Name.Substring(1, 1))
    End Sub

    ''' <summary>
    ''' Test IP N: checks the address (a name is looked up), reads the unit and shows its name, IP,
    ''' ID and MAC. Index n of the read is register 4101+n; the name and IP come from the other
    ''' two blocks that ReadRegisterValues reads.
    ''' </summary>
    Private Sub TestIp_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestIp1_Button.Click, TestIp2_Button.Click, TestIp3_Button.Click, TestIp4_Button.Click, TestIp5_Button.Click, TestIp6_Button.Click, TestIp7_Button.Click
        Dim C = Function(Item As String) Controls.Find(Item.Replace("#", sender.Name.Substring(6, 1)), True)(0)
        SettingErrorTxtLabel.Visible = True
        SettingErrorTxtLabel.Text = ""
        ipAddress = C("Classic#IP_TextBox").Text
        If Not IsValidIPAddress(ipAddress) Then ipAddress = DnsLookup(ipAddress)
        If Not IsValidIPAddress(ipAddress) Then
            SettingErrorTxtLabel.Text = "Dns lookup Failed,  Check Ip Address " & DnsErrorText
            Exit Sub
        End If
        tcpPort = CInt(Val(C("Classic#Port_TextBox").Text))
        ReadRegisterValues(4100, 12)
        If ExceptionMessage <> "" Then
            SettingErrorTxtLabel.Text = ExceptionMessage
            Exit Sub
        End If
        C("C#DeviNameLabText").Text = GetIdName(0)
        C("C#DevIPLabelTXT").Text = GetUnitIp(0)
        C("C#DevIDLabelTXT").Text = GetDeviceId(0)
        C("C#DevMACLabelTXT").Text = GetDeviceMac(0)
    End Sub

    ''' <summary>FX and GS exclude each other: ticking one unticks the other.</summary>
    Private Sub ObCheckFXGS_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ObCheckFX.MouseUp, ObCheckGS.MouseUp
        If sender Is ObCheckFX And ObCheckFX.Checked Then ObCheckGS.Checked = False
        If sender Is ObCheckGS And ObCheckGS.Checked Then ObCheckFX.Checked = False
    End Sub

    ''' <summary>A hidden toggle, like Show6_7PictureBox's: shows or hides the main window's debug text.</summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ProgramMain.TestDebugTextBox.Text = DebugText
        ProgramMain.TestDebugTextBox.Visible = Not ProgramMain.TestDebugTextBox.Visible
    End Sub

    Private Sub WebPageHelpLink_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WebPageHelpLink.MouseUp
        MakeWebPage.getWebHelp()
    End Sub

    ''' <summary>Ticking writes the web data at once; each poll writes it from then on.</summary>
    Private Sub WebPageMakeCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebPageMakeCheck.Click
        If WebPageMakeCheck.Checked Then CreateWebData()
    End Sub

    ''' <summary>
    ''' Clears the main window's readings, lights, error text and title, so nothing read under the
    ''' old settings stays on show until the next poll.
    ''' </summary>
    Private Sub ResetMainFormDataText()
        ResetReadings(ProgramMain)
        ProgramMain.ExceptionMessageTextLabel.Text = ""
        ProgramMain.ErrorPicture_Box1.Visible = False
        ProgramMain.Text = "Classic Status Monitor"
    End Sub

    Private Sub ResetReadings(ByVal Parent As Control)
        For Each Item As Control In Parent.Controls
            Dim N = Item.Name
            If N Like "C#Dat*" Or N Like "ObDat*" Or N Like "ConextDat#" Or N = "BatVoltLabel" Or N = "ChargeStateLabel" Or N = "TotalClassic_WattsData" Or N = "ClassicAUX_Temp_Data" Then Item.Text = ""
            If N Like "ConectLedBox*" Or N Like "AU[GX]#Led*Box" Then CType(Item, PictureBox).Image = My.Resources.led_none
            ResetReadings(Item)
        Next
    End Sub

End Class
