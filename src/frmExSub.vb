Public Class frmExSub

    Private Sub frmExSub_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Centers on the primary screen, e.g. a screen 1920 wide and a form 420 wide give Left
        ' 750.
        Me.Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2   ' 表示位置（水平方向）を決定する
        Me.Top = (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2 ' 表示位置（垂直方向）を決定する
    End Sub

    Private Sub frmExSub_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' 終了ボタンの処理
        Me.Hide() ' hidden first, so frmExplanation's FormClosing does not close this form again
        If frmExplanation.Visible = True Then
            frmExplanation.Close()
        End If
    End Sub

    Private Sub frmExSub_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        WebBrowser1.Dispose()
    End Sub

    Private Sub cmdFoward_Click(sender As Object, e As EventArgs) Handles cmdFoward.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub cmdBack_Click(sender As Object, e As EventArgs) Handles cmdBack.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub cmdReturn_Click(sender As Object, e As EventArgs) Handles cmdReturn.Click
        Me.Close() 'Close Form
    End Sub

    ''' <summary>
    ''' Navigation runs in Shown, not Load, so the form is already on screen when loading starts.
    ''' frmExplanation calls it again to load another page into the open form.
    ''' </summary>
    Friend Sub frmExSub_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The page path is StartupPath plus g_FileName, so g_FileName must be set before this form
        ' is shown.
        WebBrowser1.Navigate(System.Windows.Forms.Application.StartupPath() & "\" & g_FileName) 'Move to Html
        ' Waits here, handling messages, until the browser reports the page as complete or the form
        ' is closed.
        Do While Me.Visible AndAlso WebBrowser1.ReadyState <> WebBrowserReadyState.Complete
            Label2.Text = "Wait!"
            System.Windows.Forms.Application.DoEvents()
        Loop
    End Sub
End Class
