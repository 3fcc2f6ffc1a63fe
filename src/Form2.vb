' Runs a three-picture random draw with a running balance: Form2_Load fills owce with image paths,
' Button1 draws and scores one path per box, and Button2 resets the boxes, the draw count and the
' balance.
Option Explicit On
Public Class Form2
    Dim owce(18) As String
    Dim licz As Integer
    Dim mony As Double
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        licz = licz + 1
        Randomize()
        ' Int(Rnd() * 18 + 1) yields 1 to 18, so owce(0) appears only after a reset; for example,
        ' Rnd() = 0.5 gives Int(10) = 10.
        PictureBox1.ImageLocation = owce(Int(Rnd() * 18 + 1))
        PictureBox2.ImageLocation = owce(Int(Rnd() * 18 + 1))
        PictureBox3.ImageLocation = owce(Int(Rnd() * 18 + 1))
        Label1.Text = "Ile Razy " & licz
        ' Each box whose path equals owce(18) adds 20 and any other box subtracts 1, so one match
        ' in three boxes nets 20 - 2 = 18.
        If PictureBox1.ImageLocation = owce(18) Then
            mony = mony + 20

        Else
            mony = mony - 1
        End If
        If PictureBox2.ImageLocation = owce(18) Then
            mony = mony + 20

        Else
            mony = mony - 1
        End If
        If PictureBox3.ImageLocation = owce(18) Then
            mony = mony + 20

        Else
            mony = mony - 1
        End If
        Label2.Text = "Pieniadze " & mony
        Beep()
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        owce(0) = "Foty/Fota0.gif"
        owce(1) = "Foty/Fota1.gif"
        owce(2) = "Foty/Fota2.gif"
        owce(3) = "Foty/Fota3.gif"
        owce(4) = "Foty/Fota4.gif"
        owce(5) = "Foty/Fota5.gif"
        owce(6) = "Foty/Fota6.gif"
        owce(7) = "Foty/Fota7.gif"
        owce(8) = "Foty/Fota8.gif"
        owce(9) = "Foty/Fota9.gif"
        owce(10) = "Foty/Fota10.gif"
        owce(11) = "Foty/Fota11.gif"
        owce(12) = "Foty/Fota12.gif"
        owce(13) = "Foty/Fota13.gif"
        owce(14) = "Foty/Fota14.gif"
        owce(15) = "Foty/Fota15.gif"
        owce(16) = "Foty/Fota16.gif"
        owce(17) = "Foty/Fota17.gif"
        owce(18) = "Foty/Fota18.gif"


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        PictureBox1.ImageLocation = owce(0)
        PictureBox2.ImageLocation = owce(0)
        PictureBox3.ImageLocation = owce(0)
        licz = 0
        ' The balance restarts at 1000; before the first reset, mony holds the Double default of
        ' 0.
        mony = 1000
        Label2.Text = "Pieniadze " & mony
        Beep()
    End Sub
End Class
