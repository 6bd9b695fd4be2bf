' Stand-in for the music player control of the maker's MetroMusicPlayer library, which cannot be
' had. The lock screen only shows it, hides it and gives it a context menu.
Imports System.Windows.Forms

Public Class UserControl1
    Inherits UserControl

    Public Sub New()
        Controls.Add(New Label With {.Text = "Music player", .Dock = DockStyle.Fill, .ForeColor = System.Drawing.Color.White})
    End Sub
End Class
