''' <summary>
''' A small popup menu form that opens just below the main window's top-left corner and closes
''' itself when it loses focus or its close box is released. Each of its five labels opens another
''' form on mouse-up, or brings it forward if it is already visible, and turns white while hovered.
''' Before opening the settings or data view, the settings and data entries disconnect AXS when the
''' shared mainAXSconnected flag is set, and report a failure through the shared dialog form. The
''' device control entry stops the main form's UpdateTimer1 before showing or raising its dialog.
''' </summary>
Public Class MainMenu

    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Positioning runs on every load, so the menu always reappears anchored to wherever the
        ' main window currently sits.
        SetMeLocalation()


    End Sub
    ''' <summary>
    ''' Offsets the menu 5 pixels right and 37 down from the main window's location; a main window
    ''' at (100, 200) puts the menu at (105, 237). The starting (1, 1) values are overwritten before
    ''' use.
    ''' </summary>
    Private Sub SetMeLocalation()
        Dim local As Point
        Dim x = 1
        Dim y = 1

        local = New Point(x, y)

        local.X = ProgramMain.Location.X + 5
        local.Y = ProgramMain.Location.Y + 37
        Me.Location = local
        Me.Visible = True


    End Sub

    Private Sub MainMenu_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        ' Losing focus dismisses the menu like a dropdown. The Disposing check skips Close when
        ' the form is already being torn down.
        If Not Me.Disposing Then Me.Close()


    End Sub

    Private Sub MenuClosePictureBox1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClosePictureBox1.MouseEnter
        ' Hovering the close box turns the form's frame white. Leaving puts back the Navy set in
        ' the designer.
        Me.BackColor = Color.White


    End Sub

    Private Sub MenuClosePictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClosePictureBox1.MouseLeave
        Me.BackColor = Color.Navy

    End Sub
    Private Sub MenuClosePictureBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuClosePictureBox1.MouseUp
        Me.Close()

    End Sub

    Private Sub MenuLabel1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuLabel1.MouseUp
        ' get basic setup dialog
        If MainSettings.Visible Then
            MainSettings.WindowState = FormWindowState.Normal
            MainSettings.MaximizeBox = True
        Else
            ' The flag is cleared only when DisconnectAXS returns without throwing, so after a
            ' failure it stays True.
            If mainAXSconnected Then
                Try    'close down connection properly
                    DisconnectAXS()
                    mainAXSconnected = False
                Catch ex As Exception
                    ExceptionMessageAXS = "Error Disconnect AXS "
                    ' Chr(13) puts the error text on its own line. ShowDialog blocks until the
                    ' user dismisses it, after which the settings form still opens.
                    MyDialogBoxForm.MyDialogBoxMsg = "Disconnect Error Occurred" & Chr(13) & "ErrorCode: " & ex.Message
                    MyDialogBoxForm.MyDialogBoxType = 3        '0=info  1=question yes/no  2=fatal error 3=disconnect 4=non fatal error
                    MyDialogBoxForm.ShowDialog()


                End Try
            End If

            ' Clears any earlier exception text on the main form so a stale error is not shown
            ' alongside the settings.
            ProgramMain.ExceptionMessageTextLabel.Text = ""
            MainSettings.Visible = True




        End If


    End Sub

    Private Sub MenuLabel2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuLabel2.MouseUp
        If DeviceControlDialog.Visible Then
            DeviceControlDialog.BringToFront()
            ' The timer is stopped in both branches, so the main form's periodic updates pause
            ' while device control is in use. Nothing here restarts it.
            ProgramMain.UpdateTimer1.Enabled = False
            ProgramMain.UpdateTimer1.Stop()

        Else
            ProgramMain.UpdateTimer1.Enabled = False
            ProgramMain.UpdateTimer1.Stop()
            DeviceControlDialog.Show()
        End If

    End Sub

    Private Sub MenuLabel3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuLabel3.MouseUp
        If TabedDatamain.Visible Then
            TabedDatamain.BringToFront()
        Else
            ' Uses the same disconnect-and-report steps as the settings entry, but only when the
            ' data view is not already open.
            If mainAXSconnected = True Then
                Try    'close down connection properly
                    DisconnectAXS()
                    mainAXSconnected = False
                Catch ex As Exception
                    ExceptionMessageAXS = "Error Disconnect AXS "
                    MyDialogBoxForm.MyDialogBoxMsg = "Disconnect Error Occurred" & Chr(13) & "ErrorCode: " & ex.Message
                    MyDialogBoxForm.MyDialogBoxType = 3        '0=info  1=question yes/no  2=fatal error 3=disconnect 4=non fatal error
                    MyDialogBoxForm.ShowDialog()


                End Try
            End If

            TabedDatamain.Show()
        End If

    End Sub

    Private Sub MenuLabel4_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuLabel4.MouseUp
        ' Help and About only show or raise their forms, with no connection or timer changes.
        If HelpMenu.Visible Then
            HelpMenu.BringToFront()
        Else
            HelpMenu.Show()
        End If

    End Sub

    Private Sub MenuLabel5_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuLabel5.MouseUp
        If AboutBox.Visible Then
            AboutBox.BringToFront()
        Else
            AboutBox.Show()
        End If

    End Sub

    Private Sub MenuLabel1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLabel1.MouseEnter
        ' Each of the five labels goes White on enter and back to Linen on leave.
        MenuLabel1.BackColor = Color.White

    End Sub
    Private Sub MenuLabel1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLabel1.MouseLeave
        MenuLabel1.BackColor = Color.Linen
    End Sub

    Private Sub MenuLabel2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLabel2.MouseEnter
        MenuLabel2.BackColor = Color.White
    End Sub
    Private Sub MenuLabel2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLabel2.MouseLeave
        MenuLabel2.BackColor = Color.Linen
    End Sub
    Private Sub MenuLabel3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLabel3.MouseEnter
        MenuLabel3.BackColor = Color.White
    End Sub
    Private Sub MenuLabel3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLabel3.MouseLeave
        MenuLabel3.BackColor = Color.Linen
    End Sub
    Private Sub MenuLabel4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLabel4.MouseEnter
        MenuLabel4.BackColor = Color.White
    End Sub
    Private Sub MenuLabel4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLabel4.MouseLeave
        MenuLabel4.BackColor = Color.Linen
    End Sub

    Private Sub MenuLabel5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLabel5.MouseEnter
        MenuLabel5.BackColor = Color.White
    End Sub
    Private Sub MenuLabel5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLabel5.MouseLeave
        MenuLabel5.BackColor = Color.Linen
    End Sub

End Class
