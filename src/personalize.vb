''' <summary>
''' Personalize page of Settings: chooses the lock screen background that SuperWinLock reads from
''' My.Settings.Back ("", or a file that is gone, is the built-in image).
''' </summary>
Public Class personalize

    Private Sub personalize_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.Back = "" OrElse Not IO.File.Exists(My.Settings.Back) Then
            PictureBox1.Image = My.Resources.LOCK
        Else
            PictureBox1.Image = Image.FromFile(My.Settings.Back)
        End If
    End Sub

    Private Sub btn_browse_Click(sender As Object, e As EventArgs) Handles btn_browse.Click
        OpenFileDialog.ShowDialog()
    End Sub

    Private Sub OpenFileDialog_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog.FileOk
        PictureBox1.Image = Image.FromFile(OpenFileDialog.FileName)
        My.Settings.Back = OpenFileDialog.FileName
        My.Settings.Save()
        SuperWinLock.BackgroundImage = PictureBox1.Image
    End Sub

    Private Sub btn_default_Click(sender As Object, e As EventArgs) Handles btn_default.Click
        My.Settings.Back = ""
        PictureBox1.Image = My.Resources.LOCK
        SuperWinLock.BackgroundImage = My.Resources.LOCK
        My.Settings.Save()
    End Sub
End Class
