Imports System.Reflection
Imports ClassicStatus4_Plus.My

Public Class AxsTests
    Implements IDisposable

    ' The kept AXS connection is closed after each test, so no later test talks to this test's stand-in.
    Public Sub Dispose() Implements IDisposable.Dispose
        DisconnectAXS()
        mainAXSconnected = False
    End Sub

    ''' <summary>A stand-in playing the AXS port, with the program's AXS address pointed at it.</summary>
    Private Shared Function StartAxs() As DeviceServer
        Dim device = StartStandIn("axs.regs")
        AXS_Ip = "127.0.0.1"
        AXS_Port = CStr(device.Port)
        Return device
    End Function

    Private Shared Sub Click(ByVal b As Button)
        GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub BlockInfoListsTheChain()
        Using device = StartAxs()
            Dim w = MyProject.Forms.TabedDatamain
            Click(w.ButtonGetAxsBlockInfo)
            Assert.Equal({40002, 40069, 40491, 40520, 40548, 40586}, GetfieldData.aryBlockDatafields.Select(Function(b) b.StartAddress).ToArray())
            Assert.Equal(6, w.DevBlockTableDataGridView.Rows.Count)
            Assert.Equal("FX Inverter Real Time", w.DevBlockTableDataGridView.Rows(4).Cells(2).Value)
            Assert.Equal(38, GetfieldData.aryBlockDatafields(4).fieldsInBlock)
            Assert.Equal(2, MainUpdateAxs.OB_Control_Block)
            Assert.Equal("", w.AxsErrorLabel1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ActiveTabReadsFieldsWithScaledValues()
        Using device = StartAxs()
            Dim w = MyProject.Forms.TabedDatamain
            w.AxsDataTabControl1.SelectedIndex = 5
            Click(w.ButtonGetActiveAxsTabfields)
            Dim fx = GetfieldData.B5aryfieldsDataFields
            Assert.Equal("FX_Inverter_Operating_Mode", fx(13).FieldName)
            Assert.Equal(2, fx(13).RawData)
            Assert.Equal(121, fx(23).RawData)
            Assert.Equal("52.6", fx(16).Value)
            Assert.Equal("52.6", w.Block5DataGridView.Rows(15).Cells(2).Value)
            Assert.Equal(5, w.AxsDataTabControl1.SelectedIndex)
            ' A read-only field is refused; the control fields GlobalDeviceControl writes are not.
            Assert.Equal(0, GetIsFieldWrite(fx(13).AXSFieldNum))
            Assert.Equal(1, GetIsFieldWrite(67))
        End Using
    End Sub

    <Fact>
    Public Sub GridWriteAndControlWriteReachTheDevice()
        Using device = StartAxs()
            Dim w = MyProject.Forms.TabedDatamain
            Click(w.ButtonUpdateAllAxsfields)
            ' The write dialog as block 3's Write button opens it past the warning (a modal dialog, which
            ' Mono now and then ends at once under the test runner): row 11 of block 3 (64120) is
            ' field 12, OB_Set_Sell_Voltage, scaled by -1.
            Dim f = GetfieldData.B3aryfieldsDataFields(12)
            Dim d = MyProject.Forms.WriteDataAXSDialog
            d.Wblock = 2 : d.WAxsFieldNum = f.AXSFieldNum : d.WFieldName = f.FieldName : d.Wrawval = f.RawData : d.Wfieldval = f.Value
            d.Show()
            Assert.True(d.Visible)
            ' An entry that is not a number is refused and writes nothing.
            d.NewValueTextBox.Text = ""
            Using New DialogAnswerer
                Click(d.Write_Button)
            End Using
            Assert.StartsWith("Error Writing AXS Field " & f.AXSFieldNum, MyProject.Forms.MyDialogBoxForm.MyDialogBoxMsg)
            Assert.Empty(device.Writes)
            d.NewValueTextBox.Text = "52.4"
            Click(d.Write_Button)
            Assert.Contains("1 40502 524", device.Writes)
            Assert.Equal("52.4", GetfieldData.B3aryfieldsDataFields(12).Value)
            ' Field 67 is OB_Inverter_AC_Drop_Use, field 7 of the control block.
            Assert.Equal(0, GlobalDeviceControl.Use_AC_Mode_Change(2))
            Assert.Contains("1 40497 2", device.Writes)
        End Using
    End Sub

    <Fact>
    Public Sub NoDeviceShowsTheErrorAndDisconnects()
        AXS_Ip = "127.0.0.1"
        AXS_Port = CStr(FreePort())
        Dim w = MyProject.Forms.TabedDatamain
        Click(w.ButtonGetAxsBlockInfo)
        Assert.Contains("Error occurred", w.AxsErrorLabel1.Text)
        Assert.False(mainAXSconnected)
        Assert.Equal(-1, WriteFieldWithString(0, 67, "1"))
    End Sub

    <Fact>
    Public Sub TestAxsButtonFillsTheDeviceLabels()
        Using device = StartAxs()
            Dim s = MyProject.Forms.MainSettings
            Dim ip = MySettings.Default.OutbackAXSIP, port = MySettings.Default.OutbackAXSPort
            Try
                s.OutbackAXSIPTextBox.Text = "127.0.0.1"
                s.OutbackAXSPortTextBox.Text = CStr(device.Port)
                AXS_Port = ""
                Click(s.TestAXSIpButton)
                Assert.Equal("127.0.0.1", s.AxsDeviIPText.Text)
                Assert.Equal("0050C2A1B2C3", s.TestAXSMACADDText.Text)
                Assert.Equal("AXS Port", s.Controls.Find("AxsDeviNameText", True)(0).Text)
                Assert.Equal("1.1.2", s.AxsDevVerText.Text)
                Assert.Equal("FX Found", s.Controls.Find("AxsFXText", True)(0).Text)
            Finally
                MySettings.Default.OutbackAXSIP = ip
                MySettings.Default.OutbackAXSPort = port
            End Try
        End Using
    End Sub
End Class
