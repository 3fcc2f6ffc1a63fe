''' <summary>
''' Main window where each button and check box beeps when used; one button opens Form2 and the
''' other ends the program.
''' </summary>
Public Class Form1

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' After the beep, End stops the whole process at once, without raising FormClosing events.
        Beep()
        End
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Beep()
        ' Form2 here is the VB default instance, so repeated clicks reuse one window while it is
        ' open.
        Form2.Show()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        Beep()
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        Beep()
    End Sub
End Class
