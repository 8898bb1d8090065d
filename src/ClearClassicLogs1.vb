''' <summary>
''' Dialog that clears one of seven numbered logs on a remote charge controller over the network.
''' The caller fills CCL_Name, CCL_Ip, CCL_Port and CCL_PW before showing the form, and closing the
''' form resets them. Each log button calls ClearLogX with its log number, which runs a fixed
''' sequence: connect (with a DNS fallback for the address), unlock writing with the stored
''' password, write the clear flag, then disconnect. Progress and errors are appended to
''' InfoBottomTextLabel2, and serious failures also open MyDialogBoxForm as a modal message.
''' </summary>
Public Class ClearClassicLogs1

#Region "Global DECLARATIONS"
    Friend CCL_Name As String
    Friend CCL_Ip As String
    Friend CCL_Port As Integer
    Friend CCL_PW As Integer
    Dim CModel As Integer
#End Region


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears the connection settings on every close, so the caller has to set them again before
    ''' each showing of the form.
    ''' </summary>
    Private Sub ClearClassicLogs1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        CCL_Name = ""
        CCL_Ip = ""
        CCL_Port = 0
        CCL_PW = 0
    End Sub

    ''' <summary>
    ''' The address check here only warns the user; the buttons stay usable, and CCLConnectClassic
    ''' later tries a DNS lookup on the same value.
    ''' </summary>
    Private Sub ClearClassicLogs1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        InfoTopTextLabel1.Text = "Clearing Logs On  " & CCL_Name & "  Charge Controler"
        InfoBottomTextLabel2.Text = ""

        Dim validip As Boolean
        validip = IsValidIPAddress(CCL_Ip)

        If validip = False Then
            MyDialogBoxForm.MyDialogBoxMsg = "Not A Valid IPAddress" & Environment.NewLine & "Please Check Settings "
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Success is the only path with no message box and no Case Else entry: a connect result of 1,
    ''' an unlock result of 1, and a write result of 1280. Every path that opened a connection ends
    ''' with CCL_DisConnectClassic, which also hides the tooltip and restores the cursor set below.
    ''' </summary>
    Private Sub ClearLogX(ByVal LogNumber As Integer)
        Dim ErrorText As String

        Dim result As Integer = 0
        Dim ConnFlag As Boolean = False
        ToolTipConnect.BackColor = Color.BlanchedAlmond
        ToolTipConnect.Active = True
        ToolTipConnect.ToolTipTitle = "Please Wait...."
        ' The tooltip always anchors to the log 1 button whichever log is cleared, because
        ' CCL_DisConnectClassic hides it on that same button; the last argument keeps it up for
        ' 3000 ms.
        ToolTipConnect.Show("Connecting To Classic," & Environment.NewLine & "Clearing ClearClassicLog 4354." & LogNumber & Environment.NewLine & "This Will Take Several Seconds", ClearLogsCat1Button1, ClearLogsCat1Button1.Location.X + 10, ClearLogsCat1Button1.Location.Y + 100, 3000)
        Cursor.Current = Cursors.WaitCursor

        result = CCLConnectClassic()
        If result < 1 Then
            InfoBottomTextLabel2.Text = InfoBottomTextLabel2.Text & CCL_Name & " ClearClassicLog Failed" & Environment.NewLine
            ' -4 means the password check failed before any connection was opened, so there is
            ' nothing to disconnect; -1 can come after a connect attempt, so that path
            ' disconnects.
            If result = -4 Then
                Exit Sub
            Else
                CCL_DisConnectClassic()
                Exit Sub
            End If
        Else
            ConnFlag = True ' this is to set flag for disconect 
            result = SetWritePasClassic()

            If result < 1 Then
                InfoBottomTextLabel2.Text = InfoBottomTextLabel2.Text & CCL_Name & " ClearClassicLog Failed" & Environment.NewLine
                If ConnFlag = True Then
                    CCL_DisConnectClassic()
                    Exit Sub
                Else
                    Exit Sub
                End If

            Else
                Try
                    ' If this call throws, result still holds the 1 returned by
                    ' SetWritePasClassic, so the Select below reports it through Case Else.
                    result = writeCLrFlag4354(LogNumber)
                    ErrorText = GetLastCProgramError()
                Catch ex As Exception
                    ErrorText = GetLastCProgramError()
                    InfoBottomTextLabel2.Text = "Write writeCLrFlag4354 Error " & ErrorText & Environment.NewLine
                    MyDialogBoxForm.MyDialogBoxMsg = result & " Error: writeCLrFlag4354, " & Chr(13) & ErrorText & Chr(13) & ex.Message
                    MyDialogBoxForm.MyDialogBoxType = 3
                    MyDialogBoxForm.ShowDialog()
                End Try

                Select Case result
                    ' 1280 is the only write result reported as success; it disconnects and exits
                    ' here, and all other results fall through to the disconnect after the Select.
                    Case 1280
                        If ConnFlag = True Then
                            InfoBottomTextLabel2.Text = InfoBottomTextLabel2.Text & CCL_Name & " Clear Classic Log 4354." & LogNumber & "  Successful" & Environment.NewLine
                            CCL_DisConnectClassic()
                            Exit Sub
                        End If
                    Case 2560
                        InfoBottomTextLabel2.Text = InfoBottomTextLabel2.Text & " 2560  Failed to Clear Log . " & ErrorText & Environment.NewLine
                    Case 0
                        InfoBottomTextLabel2.Text = InfoBottomTextLabel2.Text & "0  Unkown   Failed to Clear Log . " & ErrorText & Environment.NewLine
                    Case -1 ' error writing 
                        InfoBottomTextLabel2.Text = InfoBottomTextLabel2.Text & "-1 Error While Writing to Classic. is Write Locked or Network error ?? Failed to Clear Log . " & ErrorText & Environment.NewLine
                    Case -2
                        InfoBottomTextLabel2.Text = InfoBottomTextLabel2.Text & "-2 First Write successful, Second Write Failed to 4354,   Failed to Clear Log . " & ErrorText & Environment.NewLine
                    Case -3
                        InfoBottomTextLabel2.Text = InfoBottomTextLabel2.Text & "-3 First Write successful, Second Write Failed to 4354,   Failed to Clear Log . " & ErrorText & Environment.NewLine
                    Case -4
                        InfoBottomTextLabel2.Text = InfoBottomTextLabel2.Text & " Failed to Clear Log .... " & ErrorText & Environment.NewLine
                    Case Else
                        InfoBottomTextLabel2.Text = InfoBottomTextLabel2.Text & "Failed to Clear Log .... Returned  " & result & " _ Error Unknown. " & ErrorText & Environment.NewLine
                End Select
                CCL_DisConnectClassic()
                Exit Sub
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns 1 when connected, -4 when the password is below 100 and no connection was tried, and
    ''' -1 for DNS failure, a non-positive ConnectToClassic result, or an exception. For example,
    ''' CCL_PW = 99 gives -4 and ClearLogX exits without disconnecting.
    ''' </summary>
    Private Function CCLConnectClassic() As Object
        Dim Result As Integer = 0
        Dim ErrorText As String = ""
        Dim mIP As Integer = 0
        Dim IsIPVal As Object
        IsIPVal = IsValidIPAddress(CCL_Ip)

        ' When the setting is not a literal IP address it is treated as a host name; a successful
        ' lookup overwrites CCL_Ip, so later clicks reuse the resolved address until the form
        ' closes.
        If Not IsIPVal Then
            ' CHECK IF WE HAVE A VALID DNS NAME
            Dim newip As String = DnsLookup(CCL_Ip)
            IsIPVal = IsValidIPAddress(newip)

            If IsIPVal Then
                ' WE HAVE A VALID DNS NAME
                CCL_Ip = newip
            Else
                '' WE DO NOT HAVE VALID DNS NAME
                InfoBottomTextLabel2.Text = "Requested Remote Device Address " & CCL_Ip & ":" & CCL_Port & "  Dns lookup Failed,  Check Settings, Ip Address " & vbCr & DnsErrorText
                MyDialogBoxForm.MyDialogBoxMsg = "Requested Remote Device Address " & CCL_Ip & ":" & CCL_Port & "Dns lookup Failed,  Check Settings, Ip Address " & vbCr & DnsErrorText
                MyDialogBoxForm.MyDialogBoxType = 3
                MyDialogBoxForm.ShowDialog()
                Return -1
            End If
        End If

        Try
            ' Any password under 100 is treated as not set, so a value such as 0 from the
            ' FormClosing reset is refused before connecting.
            If CCL_PW < 100 Then
                InfoBottomTextLabel2.Text = "Password Invalid , Please set Pasword for  " & CCL_Name & Environment.NewLine
                Return -4 ' 0 and -4 not used , -4 for exit
            Else
                Result = ConnectToClassic(CCL_Ip, CCL_Port)
                If Result > 0 Then
                    InfoBottomTextLabel2.Text = "Connected to .. " & CCL_Name & "  " & CCL_Ip & Environment.NewLine
                    Return 1
                Else
                    ' Failed To connect
                    InfoBottomTextLabel2.Text = "ConnectToClassic Error occurred, ErrorCode:  " & Result
                End If
            End If
        Catch ex As Exception
            ErrorText = GetLastCProgramError()
            InfoBottomTextLabel2.Text = "ConnectToClassic Error occurred, ErrorCode: " & ex.Message & "  " & Result & Environment.NewLine
            MyDialogBoxForm.MyDialogBoxMsg = "ConnectToClassic Error occurred" & vbCr & ErrorText & vbCr & ex.Message
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
        End Try
        Return -1 'exit AND DISCONECT
    End Function
    ''' <summary>
    ''' Shared cleanup for every connected exit path of ClearLogX; it appends to the status text
    ''' instead of replacing it, so the earlier messages stay visible.
    ''' </summary>
    Private Sub CCL_DisConnectClassic()
        DisconnectClassic()
        InfoBottomTextLabel2.Text = InfoBottomTextLabel2.Text & "Disconected from  " & CCL_Name & Environment.NewLine
        ToolTipConnect.Hide(ClearLogsCat1Button1)
        ToolTipConnect.ToolTipTitle = ""
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Sends CCL_PW as text to unlock writes on the connected controller and must run after a
    ''' successful connect and before writeCLrFlag4354; any result from SetWriteLockPassword other
    ''' than 1 shows the error and returns -1.
    ''' </summary>
    Private Function SetWritePasClassic() As Object
        Dim Result As Integer
        Dim ErrorText As String
        Try
            Result = SetWriteLockPassword(CStr(CCL_PW))
            ErrorText = GetLastCProgramError()
            If Result <> 1 Then
                InfoBottomTextLabel2.Text = InfoBottomTextLabel2.Text & "Write Unlock Error, Check Password " & vbCr & ErrorText & Environment.NewLine
                MyDialogBoxForm.MyDialogBoxMsg = Result & " Error: Write Unlock, " & vbCr & ErrorText
                MyDialogBoxForm.MyDialogBoxType = 3
                MyDialogBoxForm.ShowDialog()
                Return -1
            End If
        Catch ex As Exception
            ErrorText = GetLastCProgramError()
            InfoBottomTextLabel2.Text = "Write Unlock Error " & ErrorText & Environment.NewLine
            MyDialogBoxForm.MyDialogBoxMsg = Result & " Error: Write Unlock, " & vbCr & ErrorText
            MyDialogBoxForm.MyDialogBoxType = 3
            MyDialogBoxForm.ShowDialog()
        End Try
        Return 1
    End Function

    ''' <summary>
    ''' The seven log buttons differ only in the log number passed to ClearLogX, which is also used
    ''' in the tooltip and status text.
    ''' </summary>
    Private Sub ClearLogsCat1Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearLogsCat1Button1.Click
        ClearLogX(1)
    End Sub

    Private Sub ClearLogsCat2Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearLogsCat2Button2.Click
        ClearLogX(2)
    End Sub

    Private Sub ClearLogsCat3Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearLogsCat3Button3.Click
        ClearLogX(3)
    End Sub

    Private Sub ClearLogsCat4Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearLogsCat4Button4.Click
        ClearLogX(4)
    End Sub

    Private Sub ClearLogsCat5Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearLogsCat5Button5.Click
        ClearLogX(5)
    End Sub

    Private Sub ClearLogsCat6Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearLogsCat6Button6.Click
        ClearLogX(6)
    End Sub

    Private Sub ClearLogsCat7Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearLogsCat7Button7.Click
        ClearLogX(7)
    End Sub

    ''' <summary>
    ''' Closing here raises FormClosing, which clears the connection settings.
    ''' </summary>
    Private Sub OK_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub
End Class
