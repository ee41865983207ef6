''' <summary>
''' Runs a credits animation that closes itself, driven by Timer1: each tick scrolls LinkLabel1 left
''' and Label1 up, steps five progress bars and resizes the window. The window grows while Label1
''' rises, shrinks once Label1 reaches the top, then narrows and closes. Clicking the form, Label1
''' or the link closes it sooner.
''' </summary>
Public Class frmAbout

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        LinkLabel1.Left = LinkLabel1.Left - 1
        ' The scrolling link ends the show by itself once it is more than 540 pixels past the left
        ' edge, even if the window has not shrunk away yet.
        If LinkLabel1.Left < -540 Then Close()

        If Label1.Top > -124 Then
            Label1.Top = Label1.Top - 1
        End If
        ProgressBar1.Value = ProgressBar1.Value + 1
        ' Each bar restarts just short of its Maximum: with Maximum 100 it climbs to 99, flips
        ' RightToLeftLayout and carries on from 1.
        If ProgressBar1.Value = ProgressBar1.Maximum - 1 Then
            ProgressBar1.RightToLeftLayout = Not ProgressBar1.RightToLeftLayout
            ProgressBar1.Value = 0
            ProgressBar1.Value = ProgressBar1.Value + 1
        End If
        ProgressBar2.Value = ProgressBar2.Value + 1
        If ProgressBar2.Value = ProgressBar2.Maximum - 1 Then
            ProgressBar2.RightToLeftLayout = Not ProgressBar2.RightToLeftLayout
            ProgressBar2.Value = 0
            ProgressBar2.Value = ProgressBar2.Value + 1
        End If
        ProgressBar3.Value = ProgressBar3.Value + 1
        If ProgressBar3.Value = ProgressBar3.Maximum - 1 Then
            ProgressBar3.RightToLeftLayout = Not ProgressBar3.RightToLeftLayout
            ProgressBar3.Value = 0
            ProgressBar3.Value = ProgressBar3.Value + 1
        End If
        ProgressBar4.Value = ProgressBar4.Value + 1
        If ProgressBar4.Value = ProgressBar4.Maximum - 1 Then
            ProgressBar4.RightToLeftLayout = Not ProgressBar4.RightToLeftLayout
            ProgressBar4.Value = 0
            ProgressBar4.Value = ProgressBar4.Value + 1
        End If
        ProgressBar5.Value = ProgressBar5.Value + 1
        If ProgressBar5.Value = ProgressBar5.Maximum - 1 Then
            ProgressBar5.RightToLeftLayout = Not ProgressBar5.RightToLeftLayout
            ProgressBar5.Value = 0
            ProgressBar5.Value = ProgressBar5.Value + 1
        End If

        ' Height grows one pixel per tick, up to 345, only while Label1 is still below the top.
        ' After that the next check shrinks it instead.
        If Me.Height < 345 And Label1.Top > 0 Then Me.Height = Me.Height + 1

        If Label1.Top <= 0 Then
            Me.Height = Me.Height - 1
        End If
        ' Below 10 pixels of height the window loses 4 pixels of width per tick while Left moves
        ' right, until the width check below closes it.
        If Me.Height < 10 Then
            Me.Width = Me.Width - 4
            Me.Left = Me.Left + 1.5
        End If
        If Me.Width < 5 Then Me.Close()


    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Close()
    End Sub

    Private Sub frmAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.Close()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Me.Close()
    End Sub

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ProgressBar1.MarqueeAnimationSpeed = 1
        ProgressBar1.Enabled = True
    End Sub
End Class
