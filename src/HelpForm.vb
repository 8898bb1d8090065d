Imports System

Public Class HelpForm

    Private Sub HelpAboutForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim appPath As Object = GetAppPath()
        '
        Me.Text = "Midnite Classic Help    "
        '
        Try
            ' GetAppPath has no trailing backslash, hence the "\Help" part.
            WebBrowser1.Navigate("file:\" & appPath & "\Help\help.html")
            '
            ' Uninitialized after Navigate means there is no browser engine (Mono has none here),
            ' so the wait ends and the page is shown as plain text instead.
            Do Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete Or WebBrowser1.ReadyState = WebBrowserReadyState.Uninitialized
                ' Pumps messages so the form stays responsive until loading completes.
                Application.DoEvents()
            Loop
            If WebBrowser1.ReadyState = WebBrowserReadyState.Uninitialized Then
                WebBrowser1.Visible = False
                Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill,
                    .Text = System.Text.RegularExpressions.Regex.Replace(IO.File.ReadAllText(appPath & "\Help\help.html"), "<[^>]+>", "").Replace(vbLf, vbCrLf)})
            End If
            '
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
