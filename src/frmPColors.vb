''' <summary>
''' Lets each player pick a colour from one shared colour dialog, then paints that player's pad and
''' move buttons on the game window's default instance.
''' </summary>
Public Class frmPColors
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then 'colours player1's pad and the buttons that move it
            Form1.Pad1.BackColor = ColorDialog1.Color
            Form1.Button2.BackColor = ColorDialog1.Color
            Form1.Button3.BackColor = ColorDialog1.Color
        End If
    End Sub
    ''' <summary>
    ''' Does the same for player 2's pad and its two buttons; on Cancel nothing changes.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            Form1.Pad2.BackColor = ColorDialog1.Color
            Form1.Button5.BackColor = ColorDialog1.Color
            Form1.Button4.BackColor = ColorDialog1.Color
        End If
    End Sub
End Class
