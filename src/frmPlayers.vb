''' <summary>
''' Edits the two player names, kept as the captions of the game window's player boxes, and writes
''' them back on OK.
''' </summary>
Public Class frmPlayers
    Private Sub frmPlayers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = Form1.GroupBox4.Text 'the names are the captions of the players' boxes
        TextBox2.Text = Form1.GroupBox5.Text
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.GroupBox4.Text = TextBox1.Text
        Form1.GroupBox5.Text = TextBox2.Text
        ' This disposes the form, so the next Load reads the captions afresh.
        Me.Close()
    End Sub
End Class
