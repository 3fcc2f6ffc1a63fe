''' <summary>
''' The tests run this as a child process: it starts the program through its own Main and, once
''' Form1 is up, prints the window's title and menu of terms ("show") or clicks Stop ("stop").
''' </summary>
Module Child
    Private mode As String

    Sub Main(args As String())
        mode = args(0)
        Console.OutputEncoding = Text.Encoding.UTF8
        AddHandler Application.Idle, AddressOf FirstIdle
        Warunek.My.MyApplication.Main(args)
    End Sub

    Private Sub FirstIdle(sender As Object, e As EventArgs)
        RemoveHandler Application.Idle, AddressOf FirstIdle
        Dim licence = Application.OpenForms.OfType(Of Form1)().Single()
        If mode = "stop" Then licence.Button2.PerformClick()
        Console.WriteLine(licence.Text)
        For Each term In licence.WarunekLicencjiToolStripMenuItem.DropDownItems.OfType(Of ToolStripMenuItem)()
            Console.WriteLine(term.Text & ": " & term.DropDownItems(0).Text)
        Next
        licence.Close()
    End Sub
End Module
