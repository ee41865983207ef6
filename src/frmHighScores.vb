Public Class frmHighScores
    Dim myFilePath As String = My.Application.Info.DirectoryPath & "\" & "HS.hsf"
    Private Sub frmHighScores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'one line for each game window closed, oldest first; none until a game window has closed
        If System.IO.File.Exists(myFilePath) Then ListBox1.Items.AddRange(System.IO.File.ReadAllLines(myFilePath))
    End Sub
End Class
