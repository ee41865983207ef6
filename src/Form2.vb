Public Class Form2
    ''' <summary>
    ''' Ends in a backslash so a file name can be appended directly.
    ''' </summary>
    Dim myFilePath As String = My.Application.Info.DirectoryPath & "\"
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Form1.Show()
    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Me.Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' FileMode.Open needs Save.sav in the application folder. Until File > Save has written
        ' it, there is nothing to load, so the menu says so and shows no game.
        If Not IO.File.Exists(myFilePath & "Save.sav") Then
            MsgBox("There is no saved game to load yet.")
            Exit Sub
        End If
        Form1.Show()
        Dim myFileStream As New System.IO.FileStream(myFilePath & "Save.sav", IO.FileMode.Open)
        Dim myFileReader As New System.IO.StreamReader(myFileStream)

        ' Each ReadLine takes the next line of Save.sav, so these ten reads must keep this order.
        ' Text that is not a number fails the conversion to the position properties; the file is
        ' closed all the same.
        Try
            Form1.Ball.Left = myFileReader.ReadLine()
            Form1.Ball.Top = myFileReader.ReadLine()
            Form1.Pad1.Top = myFileReader.ReadLine()
            Form1.Pad2.Top = myFileReader.ReadLine()
            Form1.lblP1Score.Text = myFileReader.ReadLine()
            Form1.lblP2Score.Text = myFileReader.ReadLine()
            frmSetScore.Label2.Text = myFileReader.ReadLine()
            Form1.txtTimePlayed.Text = myFileReader.ReadLine()
            Form1.GroupBox4.Text = myFileReader.ReadLine()
            Form1.GroupBox5.Text = myFileReader.ReadLine()
            Form1.Button1.Enabled = True 'a won game disabled Start/Pause
        Finally
            myFileReader.Close()
            myFileStream.Close()
        End Try
    End Sub


    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        frmHighScores.Show()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim title As String = "Yeah, right"
        MsgBox("They've played Pong :)", MsgBoxStyle.Information, title)
    End Sub
End Class
