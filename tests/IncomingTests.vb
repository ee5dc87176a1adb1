Public Class IncomingTests
    ' Opens Incoming as a click on Form1's new-resume note does, with the given files.
    Private Function OpenIncoming(ParamArray files As String()) As NorreVan.Incoming
        Form1.hidnListBox2.Items.AddRange(files)
        Click(Form1.incmngLabel)
        Return Opened(Of NorreVan.Incoming).Single()
    End Function

    <Fact>
    Public Sub CopyListItemsCopiesTheNewFilesToTheChosenFolder()
        Dim folder = NewFolder("x", "a.txt")
        Dim target = NewFolder("")
        Fresh()
        Press("OK")
        Choose(target)
        Press("OK")
        Run(Sub() OpenIncoming(Path.Combine(folder, "a.txt")).capeeMenuItem.PerformClick())
        Assert.Equal({Path.Combine(target, "a.txt")}, Directory.GetFiles(target))
        Assert.Equal("File(s) copied to: " & vbCr & target, Shown.Last())
    End Sub
End Class
