''' <summary>
''' Acts as a small popup help menu that opens just offset from the main program window and closes
''' itself when it loses focus or its close picture is released. Each of the three labels passes a
''' mouse release to another part of the program: the help form, or one of two MakeWebPage calls.
''' Hover handlers swap highlight colours.
''' </summary>
Public Class HelpMenu


#Region "HelpMenu Form Sub Routines - Main Form Events"


    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetMeLocalation()
    End Sub
    ''' <summary>
    ''' Places the menu 30 pixels right and 37 down from ProgramMain's top-left corner; for example,
    ''' a main window at (100, 200) puts the menu at (130, 237). The starting (1, 1) values are
    ''' always overwritten.
    ''' </summary>
    Private Sub SetMeLocalation()
        Dim f As Point
        Dim x = 1
        Dim y = 1
        f = New Point(x, y)
        f.X = ProgramMain.Location.X + 30
        f.Y = ProgramMain.Location.Y + 37


        Me.Location = f
        Me.Visible = True

    End Sub

    Private Sub MainMenu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus

        ' Skips Close when the form is already being disposed, so a focus loss during teardown
        ' does not start a second close.
        If Not Me.Disposing Then Me.Close()

    End Sub
#End Region
#Region "MenuForm PictureBoxes - Label Events - Main Form Events"

    Private Sub MenuClosePictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuClosePictureBox1.MouseEnter
        ' Hovering the close picture recolours the whole form, not the picture itself; leaving it
        ' restores Navy.
        Me.BackColor = Color.White


    End Sub

    Private Sub MenuClosePictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuClosePictureBox1.MouseLeave
        Me.BackColor = Color.Navy
    End Sub

    Private Sub MenuClosePictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuClosePictureBox1.MouseUp
        Me.Close()
    End Sub

    Private Sub MenuLabel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuLabel1.MouseUp

        ' Reuses an already visible HelpForm instead of calling Show again, so a repeat click only
        ' raises it.
        If HelpForm.Visible Then
            HelpForm.BringToFront()
        Else
            HelpForm.Show()
        End If

    End Sub

    Private Sub MenuLabel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuLabel2.MouseUp
        MakeWebPage.getWebHelp()
    End Sub

    Private Sub MenuLabel3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuLabel3.MouseUp

        MakeWebPage.getWebFolder()

    End Sub
#End Region
    ''' <summary>
    ''' All three labels share one highlight scheme: White while the mouse is over them, Linen after
    ''' it leaves.
    ''' </summary>
    Private Sub MenuLabel1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuLabel1.MouseEnter
        MenuLabel1.BackColor = Color.White
    End Sub

    Private Sub MenuLabel1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuLabel1.MouseLeave
        MenuLabel1.BackColor = Color.Linen
    End Sub

    Private Sub MenuLabel2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuLabel2.MouseEnter
        MenuLabel2.BackColor = Color.White
    End Sub

    Private Sub MenuLabel2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuLabel2.MouseLeave
        MenuLabel2.BackColor = Color.Linen
    End Sub

    Private Sub MenuLabel3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuLabel3.MouseEnter
        MenuLabel3.BackColor = Color.White
    End Sub

    Private Sub MenuLabel3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuLabel3.MouseLeave
        MenuLabel3.BackColor = Color.Linen
    End Sub
End Class
