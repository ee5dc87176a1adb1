Public Class ResultsTests
    <Fact>
    Public Sub CopyListItemsCopiesTheListedFilesToTheChosenFolder()
        Dim folder = NewFolder("x", "a.txt", "b.txt")
        Dim target = NewFolder("")
        Fresh("SOFTWARE\\NorreVan\\Default Folder\\", "Folder", folder)
        Press("OK")
        Choose(target)
        Run(Sub()
                Form1.ListBox1.Items.Add(Path.Combine(folder, "a.txt"))
                Form1.moovpiksMenuItem.PerformClick()
            End Sub)
        Assert.Equal({Path.Combine(target, "a.txt")}, Directory.GetFiles(target))
    End Sub

    <Fact>
    Public Sub SearchHistoryFillsTheListFromTheChosenFile()
        Dim folder = NewFolder("first" & vbCrLf & "second", "jobs.txt")
        Fresh()
        Choose(Path.Combine(folder, "jobs.txt"))
        Run(Sub()
                Form1.SrchHstoryMenuItem.PerformClick()
                Assert.Equal({"first", "second"}, Form1.ListBox1.Items.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveSearchCancelClosesTheWindow()
        Fresh()
        Run(Sub()
                Form1.SavSrchToolStripMenuItem.PerformClick()
                Opened(Of NorreVan.FleSave).Single().CanButton.PerformClick()
                Assert.Empty(Opened(Of NorreVan.FleSave))
            End Sub)
    End Sub
End Class
