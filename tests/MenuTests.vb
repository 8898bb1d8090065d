Imports System.Reflection
Imports ClassicStatus4_Plus.My

Public Class MenuTests

    ''' <summary>A click on the close box of a menu that has the focus closes it once (its LostFocus closes it too).</summary>
    <Fact>
    Public Sub CloseBoxesCloseTheMenus()
        Dim errors As New List(Of Exception)
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(o, e) errors.Add(e.Exception)
        AddHandler Windows.Forms.Application.ThreadException, onError
        MyProject.Forms.ProgramMain.Show()
        For Each menu As Form In {MyProject.Forms.MainMenu, MyProject.Forms.HelpMenu}
            menu.Show()
            menu.Activate()
            WaitFor(Function() menu.ContainsFocus)
            Dim box = menu.Controls.Find("MenuClosePictureBox1", True)(0)
            GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
            Assert.True(menu.IsDisposed)
        Next
        RemoveHandler Windows.Forms.Application.ThreadException, onError
        Assert.Empty(errors)
    End Sub
End Class
