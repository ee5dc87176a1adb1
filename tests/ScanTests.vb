''' <summary>
''' Runs Form1's Start Scan over temporary folders with chosen keywords, then checks which files end
''' up in ListBox1 and which messages appear. The Scan helper fills all six keyword boxes, blanking
''' the unused ones so keywords from an earlier call don't carry over, and copies the list out
''' inside the same Run so it is read on the UI thread. An unregistered scan lists at most the first
''' match and opens the ordering page.
''' </summary>
Public Class ScanTests
    ' Sets the folder box and the six keywords, runs Start Scan and returns the listed files.
    Private Function Scan(folder As String, ParamArray keywords As String()) As List(Of String)
        Dim listed As New List(Of String)
        Run(Sub()
                Form1.dafultfldrTextBox.Text = folder
                Dim boxes = {Form1.FrstKeyMenuItem, Form1.ScndKeyMenuItem, Form1.ThrdToolStripMenuItem, Form1.FrthToolStripMenuItem, Form1.FthToolStripMenuItem, Form1.SxtMenuItem}
                For i = 0 To 5
                    ' Boxes beyond the given keywords get an empty string, so Scan(folder) runs
                    ' with all six boxes blank.
                    boxes(i).Text = If(i < keywords.Length, keywords(i), "")
                Next
                Form1.StartScanToolStripMenuItem1.PerformClick()
                listed.AddRange(Form1.ListBox1.Items.Cast(Of String))
            End Sub)
        Return listed
    End Function

    <Fact>
    Public Sub ChooseFolderSetsTheFolderBox()
        Dim folder = NewFolder("")
        Fresh()
        Choose(folder)
        Run(Sub()
                Form1.ChooseFolderMenuItem.PerformClick()
                Assert.Equal(folder, Form1.dafultfldrTextBox.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksFirstAndNoKeepsTheProgram()
        Fresh()
        Press("No")
        Run(Sub() Form1.ExitToolStripMenuItem.PerformClick())
        Assert.Equal({"Are you sure you want to exit?"}, Shown)
        Assert.Single(Opened(Of NorreVan.Form1))
    End Sub

    <Fact>
    Public Sub ClearKeywordsEmptiesAllSix()
        Fresh()
        Run(Sub()
                Form1.ClearKeywordsMenuItem.PerformClick()
                Assert.All({Form1.FrstKeyMenuItem, Form1.ScndKeyMenuItem, Form1.ThrdToolStripMenuItem, Form1.FrthToolStripMenuItem, Form1.FthToolStripMenuItem, Form1.SxtMenuItem}, Sub(box) Assert.Equal("", box.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub UnregisteredScanListsTheFirstMatchThenAsksToRegister()
        Dim folder = NewFolder("senior java developer", "a.txt", "b.txt")
        Fresh()
        Dim before = OrderPages()
        Dim listed = Scan(folder, "java")
        ' Both a.txt and b.txt contain java, yet only one is listed while unregistered.
        Assert.Single(listed)
        Assert.StartsWith(folder, listed(0))
        Assert.Equal("Only one result can be shown for your search while unregistered." & Chr(13) & "For complete results register NorreVan online now.", Shown.Single())
        Assert.Equal(before + 1, OrderPages(before))
        ' The scan closed the file it read, so it can be opened for sole use.
        File.Open(listed(0), FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
    End Sub

    <Fact>
    Public Sub UnregisteredScanHidesTheExaminingBarOverItsResult()
        Dim folder = NewFolder("java", "a.txt")
        Fresh()
        Assert.Equal({Path.Combine(folder, "a.txt")}, Scan(folder, "java"))
        Run(Sub() Assert.False(Form1.examiningtxtBox.Visible))
    End Sub

    <Fact>
    Public Sub ScanSkipsNamesWithTildeOrDollar()
        ' Both names contain java in their text, so the empty result comes from the name filter.
        Dim folder = NewFolder("java", "~a.txt", "b$.txt")
        Fresh()
        Assert.Empty(Scan(folder, "java"))
        Assert.Equal("No resumes with matching keywords found.", Shown.Single())
    End Sub

    <Fact>
    Public Sub AnyOneNonEmptyKeywordMatchesAndEmptyKeywordsMatchNothing()
        Dim folder = NewFolder("knows cobol", "a.txt")
        Fresh()
        Assert.Single(Scan(folder, "java", "", "", "", "", "cobol"))
        ' matchngTextBox counts the listed matches; here one file matched cobol in the sixth box.
        Run(Sub() Assert.Equal("1", Form1.matchngTextBox.Text))
        ' With every box blank nothing matches, so blank keywords don't match all files.
        Assert.Empty(Scan(folder))
    End Sub

    <Fact>
    Public Sub ScanStopsWithoutFolderOrForAMissingOneAndAsksAboutTheFirstKeyword()
        Dim folder = NewFolder("First", "a.txt")
        Dim missing = Path.Combine(folder, "gone")
        Fresh()
        ' An empty folder box and a missing folder each stop the scan with their own message,
        ' before any keyword prompt.
        Scan("", "java")
        Scan(missing, "java")
        ' Scanning with First as the first keyword brings up the continue prompt; No ends the scan
        ' before any file is listed.
        Press("No")
        Assert.Empty(Scan(folder, "First"))
        Assert.Equal({"You must start by selecting a folder" & Chr(13) & "Then select desired keywords.",
                      "Windows can't find " & missing,
                      "Are you sure you want to continue using the current keyword?" & Chr(13) & "It appears you haven't yet chosen a unique keyword for this search."}, Shown)
    End Sub

    <Fact>
    Public Sub AdvancedScanAsksToRegister()
        Fresh()
        Run(Sub() Form1.ScanmultiplMenuItem2.PerformClick())
        Assert.Equal({"Please register to access the advanced feature!"}, Shown)
    End Sub
End Class
