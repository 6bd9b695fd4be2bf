''' <summary>
''' Lets the user change the stored password and pick a profile picture, both saved in My.Settings.
''' The first password click shows the input fields and relabels the button "Save". Later clicks
''' check both boxes, test the old password against the stored hash via loginText, and store a hash
''' of the new one. The picture path is saved when a file is chosen, reloaded on startup if the file
''' still exists, and cleared by the default button.
''' </summary>
Public Class users
    ''' <summary>
    ''' Counts how many of the two password boxes are filled; the password change is attempted only
    ''' when this reaches 2.
    ''' </summary>
    Dim correct As Integer = 0
    Private Sub btn_change_save_Click(sender As Object, e As EventArgs) Handles btn_change_save.Click
        lbl_new.Visible = True
        txt_new.Visible = True
        lbl_old.Visible = True
        txt_old.Visible = True
        ' Until the button reads "Save", a click only reveals the fields and relabels the button
        ' below.
        If btn_change_save.Text = "Save" Then
            If txt_new.Text = Nothing Then
                correct = 0

                lbl_succes_failure.Text = "Please fill all the data"
                lbl_succes_failure.ForeColor = Color.Red
                lbl_succes_failure.Visible = True
            Else
                correct = 1
            End If
            If txt_old.Text = Nothing Then
                correct = 0

                lbl_succes_failure.Text = "Please fill all the data"
                lbl_succes_failure.ForeColor = Color.Red
                lbl_succes_failure.Visible = True
            Else
                ' Both boxes filled gives 1 then 2, but an empty old box resets the count to 0
                ' even if the new box was filled.
                correct = correct + 1
            End If

            If correct = 2 Then
                If loginText.Matches(txt_old.Text, My.Settings.password) Then
                    My.Settings.password = loginText.Hash(txt_new.Text)
                    My.Settings.Save()
                    lbl_succes_failure.Text = "Success"
                    lbl_succes_failure.ForeColor = Color.Green
                    lbl_succes_failure.Visible = True
                Else
                    lbl_succes_failure.Text = "Wrong password"
                    lbl_succes_failure.ForeColor = Color.Red
                    lbl_succes_failure.Visible = True
                End If
            End If

        End If
        btn_change_save.Text = "Save"
    End Sub

    Private Sub btn_browse_Click(sender As Object, e As EventArgs) Handles btn_browse.Click
        OpenFileDialog.ShowDialog()
    End Sub

    Private Sub OpenFileDialog_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog.FileOk
        Dim old As Image = PictureBox1.Image
        PictureBox1.Image = Image.FromFile(OpenFileDialog.FileName)
        ' The old image is disposed only after the new one is assigned, so the PictureBox never
        ' holds a disposed image.
        If old IsNot Nothing Then old.Dispose()
        PictureBox1.BackColor = Color.Transparent
        My.Settings.user = OpenFileDialog.FileName
        My.Settings.Save()
    End Sub

    Private Sub users_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A missing or deleted file falls back to the default resource, so Image.FromFile is not
        ' called on a path that does not exist.
        If My.Settings.user = Nothing OrElse Not IO.File.Exists(My.Settings.user) Then
            PictureBox1.Image = My.Resources.User_Profile
        Else
            PictureBox1.BackColor = Color.Transparent
            PictureBox1.Image = Image.FromFile(My.Settings.user)
        End If

    End Sub

    Private Sub btn_default_Click(sender As Object, e As EventArgs) Handles btn_default.Click
        My.Settings.user = Nothing
        PictureBox1.Image = My.Resources.User_Profile
        PictureBox1.BackColor = Color.FromArgb(0, 134, 134)
        My.Settings.Save()
    End Sub
End Class
