Public Class frmSetScore
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Label2.Text = NumericUpDown1.Value
        Me.Hide() 'hidden, not closed, so the next game window still loads this limit
    End Sub
    Private Sub Label2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.TextChanged
        Form1.txtLimit.Text = Label2.Text 'hands each new limit on to the game window, also the one Load Game writes
    End Sub
End Class
