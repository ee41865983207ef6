Public Class frmHighScores
    Dim myFilePath As String = My.Application.Info.DirectoryPath & "\"
    Private Sub frmHighScores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'one line for each game window closed, oldest first; none until a game window has closed
        If System.IO.File.Exists(myFilePath & "HS.hsf") Then ListBox1.Items.AddRange(System.IO.File.ReadAllLines(myFilePath & "HS.hsf"))
    End Sub
End Class
