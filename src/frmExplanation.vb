Public Class frmExplanation

    Private Sub frmExplanation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Centers on the primary screen, as the other forms do.
        Me.Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2 ' Sent property to center.
        Me.Top = (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2
    End Sub

    ' << Button Routine >>
    Private Sub cmdReturn_Click(sender As Object, e As EventArgs) Handles cmdReturn.Click
        Me.Close() 'Close Form
    End Sub

    ''' <summary>
    ''' Each button stores its page name from the resources in g_FileName before showing frmExSub,
    ''' which reads it when shown, or at once when it is already open.
    ''' </summary>
    Private Sub cmdExplain1_Click(sender As Object, e As EventArgs) Handles cmdExplain1.Click
        g_FileName = My.Resources.res_file_1
        If frmExSub.Visible Then frmExSub.frmExSub_Shown(Me, EventArgs.Empty) Else frmExSub.Show()
    End Sub

    Private Sub cmdExplain2_Click(sender As Object, e As EventArgs) Handles cmdExplain2.Click
        g_FileName = My.Resources.res_file_2
        If frmExSub.Visible Then frmExSub.frmExSub_Shown(Me, EventArgs.Empty) Else frmExSub.Show() 'Move resource Form
    End Sub

    Private Sub cmdExplain3_Click(sender As Object, e As EventArgs) Handles cmdExplain3.Click
        g_FileName = My.Resources.res_file_3
        If frmExSub.Visible Then frmExSub.frmExSub_Shown(Me, EventArgs.Empty) Else frmExSub.Show()
    End Sub

    Private Sub cmdExplain4_Click(sender As Object, e As EventArgs) Handles cmdExplain4.Click
        g_FileName = My.Resources.res_file_4
        If frmExSub.Visible Then frmExSub.frmExSub_Shown(Me, EventArgs.Empty) Else frmExSub.Show()
    End Sub

    Private Sub cmdExplain5_Click(sender As Object, e As EventArgs) Handles cmdExplain5.Click
        g_FileName = My.Resources.res_file_5
        If frmExSub.Visible Then frmExSub.frmExSub_Shown(Me, EventArgs.Empty) Else frmExSub.Show()
    End Sub

    Private Sub frmExplanation_FormClosed(sender As Object, e As FormClosedEventArgs)
    End Sub

    Private Sub frmExplanation_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' If frm2 exist disappear it.
        Me.Hide() ' hidden first, so frmExSub's FormClosing does not close this form again
        If frmExSub.Visible Then
            frmExSub.Close()
        End If
    End Sub

End Class
