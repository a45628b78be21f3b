''' <summary>
''' Centres itself on the primary screen when loaded and lets the user pick one of two options: each
''' select button stores 0 or 1 in the shared g_Tani and closes the form, while the exit button ends
''' the application without touching g_Tani.
''' </summary>
Public Class frmInit
    Private Sub frmInit_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2   ' 表示位置（水平方向）を決定する
        Me.Top = (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2 ' 表示位置（垂直方向）を決定する
    End Sub

    Private Sub cmdSel1_Click(sender As Object, e As EventArgs) Handles cmdSel1.Click
        g_Tani = 0
        Me.Close()
    End Sub

    Private Sub cmdSel2_Click(sender As Object, e As EventArgs) Handles cmdSel2.Click
        g_Tani = 1
        Me.Close()
    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        ' No change!
        Application.Exit()
    End Sub
End Class
