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
            Do Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete
                ' Pumps messages so the form stays responsive until loading completes.
                Application.DoEvents()
            Loop
            '
        Catch ex As Exception
            MsgBox(ex)
        End Try
    End Sub
End Class
