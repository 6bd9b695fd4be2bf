''' <summary>
''' On/off switch of the General page. on_off is 0 for on and 1 for off; general reads it.
''' </summary>
Public Class switch
    Public on_off As Integer = 1
    Public one_to_four As Integer = 4

    Private Sub pb_switch_Click(sender As Object, e As EventArgs) Handles pb_switch.Click
        If on_off = 1 Then
            pb_switch.Image = My.Resources.switch_4 : on_off = 0 : one_to_four = 1
        Else
            pb_switch.Image = My.Resources.switch_1 : on_off = 1 : one_to_four = 4
        End If
    End Sub
End Class
