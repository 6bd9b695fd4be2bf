''' <summary>
''' Lays out a full-width band across the screen's middle with the login controls, keeps the form on
''' top by timer, and closes SuperWinLock once lgtxt.right_false is 1.
''' </summary>
Public Class close_frm
    Public Sub wrong()
        Label1.Visible = True
    End Sub
    Private Sub close_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Set rectangle label position
        Panel1.Width = My.Computer.Screen.Bounds.Width
        ' Centres the band vertically; e.g. screen height 1080 and panel height 200 give Y = 540 -
        ' 100 = 440.
        Panel1.Location = New Point(0, My.Computer.Screen.Bounds.Height / 2 - Panel1.Height / 2)

        'Set form label position
        tittle.Location = New Point(My.Computer.Screen.Bounds.Width / 2 - tittle.Width, tittle.Location.Y)
        lbl_username.Location = New Point(tittle.Location.X + 13, lbl_username.Location.Y)

        'Set text box position
        lgtxt.Location = New Point(lbl_username.Location.X + lbl_username.Width + 20, lgtxt.Location.Y)
    End Sub
    Private Sub img_back_Click(sender As Object, e As EventArgs)
        ' Starts SuperWinLock's TopMostTimer again before this form closes.
        SuperWinLock.TopMostTimer.Start()
        Me.Close()
    End Sub

    Private Sub topmost_Tick(sender As Object, e As EventArgs) Handles topmostTimer.Tick
        Me.TopMost = True
        ' Checked on every tick, so SuperWinLock closes on the first tick after right_false
        ' becomes 1.
        If lgtxt.right_false = 1 Then
            SuperWinLock.Close()
        End If
    End Sub

    Private Sub btn_cancel_Click(sender As Object, e As EventArgs) Handles btn_cancel.Click
        Me.Close()
    End Sub
End Class
