''' <summary>
''' Drives the licence window and the Jednoreki window it opens purely through button clicks,
''' checking that Start keeps one game open, that Nowa Gra resets it, and how spins pay. Each game
''' test begins with OpenGame on the shared licence form, and Dispose closes all open forms
''' afterwards so no game window carries into the next test.
''' </summary>
Public Class GameTests
    Implements IDisposable

    Private ReadOnly licence As New Form1()

    ''' <summary>Form1 shown and its Start clicked: the Jednoreki window it opened, loading pictures at once.</summary>
    Private Function OpenGame() As Form2
        licence.Show()
        licence.Button1.PerformClick()
        ' Single throws unless exactly one game window is open.
        Dim game = Application.OpenForms.OfType(Of Form2)().Single()
        For Each box In Boxes(game)
            ' Makes each box load its picture synchronously rather than in the background.
            box.WaitOnLoad = True
        Next
        Return game
    End Function

    Private Shared Function Boxes(game As Form2) As PictureBox()
        Return {game.PictureBox1, game.PictureBox2, game.PictureBox3}
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list first, since closing a form removes it from OpenForms mid-loop.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub

    <Fact>
    Public Sub StartShowsOneJednorekiAndOpensItAgainOnceClosed()
        Dim game = OpenGame()
        licence.Button1.PerformClick()
        Assert.Same(game, Application.OpenForms.OfType(Of Form2)().Single())
        Assert.Equal("Jednoreki", game.Text)
        game.Close()
        licence.Button1.PerformClick()
        Assert.NotSame(game, Application.OpenForms.OfType(Of Form2)().Single())
    End Sub

    <Fact>
    Public Sub NowaGraStartsOverOnPicture0With1000()
        Dim game = OpenGame()
        game.Button1.PerformClick()
        ' One spin before Nowa Gra means the reset is checked against changed state.
        game.Button2.PerformClick()
        Assert.All(Boxes(game), Sub(box) Assert.Equal("Foty/Fota0.gif", box.ImageLocation))
        Assert.Equal("Pieniadze 1000", game.Label2.Text)
        game.Button1.PerformClick()
        Assert.Equal("Ile Razy 1", game.Label1.Text)
    End Sub

    <Fact>
    Public Sub SpinsDrawPictures1To18AndPay20For18Else1()
        Dim game = OpenGame()
        game.Button2.PerformClick()
        Dim money = 1000
        For spin = 1 To 60
            game.Button1.PerformClick()
            Assert.Equal("Ile Razy " & spin, game.Label1.Text)
            For Each box In Boxes(game)
                ' A path such as Foty/Fota7.gif becomes picture 7.
                Dim picture = CInt(box.ImageLocation.Replace("Foty/Fota", "").Replace(".gif", ""))
                Assert.InRange(picture, 1, 18)
                ' Picture 18 in a box pays 20 and any other picture costs 1, so pictures 18, 3, 18
                ' take 1000 to 1039.
                money += If(picture = 18, 20, -1)
            Next
            Assert.Equal("Pieniadze " & money, game.Label2.Text)
        Next
    End Sub
End Class
