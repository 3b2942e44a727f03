Imports CMAnimation

Public Class Form1

    Dim AniData As ProcessAnimation.AnimationData
    Dim c As Integer = 0

    Private Sub ProcessAnimation1_CancelClicked(ByVal sender As System.Object, ByVal e As CMAnimation.ProcessAnimation.CancelClickedEventArgs) Handles ProcessAnimation1.CancelClicked

        ' e.Cancel is True only when Yes is chosen; No is the default, so Enter declines.
        e.Cancel = MessageBox.Show("Do you really want to cancel?", "Cancel", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes
    End Sub


End Class
