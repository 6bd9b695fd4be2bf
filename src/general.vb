''' <summary>
''' Mirrors two switch controls, one for hibernate and one for sleep, into the string settings HIBER
''' and SLEEP, and stores a scaled inactivity value. On load, each saved "TRUE" or "FALSE" sets its
''' switch's image, on_off and one_to_four fields. A timer then polls each switch's on_off, where 0
''' means on and 1 means off, and writes the setting and label back.
''' </summary>
Public Class general

    Private Sub general_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A setting holding any other string leaves that switch as designed.
        If My.Settings.HIBER = "FALSE" Then Switch_hibernate.pb_switch.Image = My.Resources.switch_1 : Switch_hibernate.on_off = 1 : Switch_hibernate.one_to_four = 4
        If My.Settings.SLEEP = "FALSE" Then Switch_sleep.pb_switch.Image = My.Resources.switch_1 : Switch_sleep.on_off = 1 : Switch_sleep.one_to_four = 4
        If My.Settings.HIBER = "TRUE" Then Switch_hibernate.pb_switch.Image = My.Resources.switch_4 : Switch_hibernate.on_off = 0 : Switch_hibernate.one_to_four = 1
        If My.Settings.SLEEP = "TRUE" Then Switch_sleep.pb_switch.Image = My.Resources.switch_4 : Switch_sleep.on_off = 0 : Switch_sleep.one_to_four = 1

    End Sub
    Private Sub on_off_timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles on_off_timer.Tick

        ' An on_off value other than 0 or 1 changes neither the setting nor the label.
        Select Case Switch_hibernate.on_off
            Case 0
                My.Settings.HIBER = "TRUE"
                lbl_hibernate.Text = "On"
            Case 1
                My.Settings.HIBER = "FALSE"
                lbl_hibernate.Text = "Off"
        End Select
        Select Case Switch_sleep.on_off
            Case 0
                My.Settings.SLEEP = "TRUE"
                lbl_sleep.Text = "On"
            Case 1
                My.Settings.SLEEP = "FALSE"
                lbl_sleep.Text = "Off"
        End Select
    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        ' The value is multiplied by 60, so 5 is stored as 300.
        My.Settings.INACTIV = NumericUpDown1.Value * 60
    End Sub
End Class
