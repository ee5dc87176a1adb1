''' <summary>
''' Covers Form1's result-list commands: copying the listed files, loading and saving search
''' records, clearing, printing, viewing and deleting entries. Each test fills ListBox1 directly on
''' the UI thread, clicks a menu item, and then checks the list, the files on disk, the
''' ordering-page requests or the recorded message-box texts. Saved searches go to a
''' NorreVan\Searches folder under the roaming application data folder, named by the typed name plus
''' .txt.
''' </summary>
Public Class ResultsTests
    <Fact>
    Public Sub CopyListItemsCopiesTheListedFilesToTheChosenFolder()
        Dim folder = NewFolder("x", "a.txt", "b.txt")
        Dim target = NewFolder("")
        Fresh("SOFTWARE\\NorreVan\\Default Folder\\", "Folder", folder)
        ' With the list empty, the copy only reports that the list is empty.
        Run(Sub() Form1.CopyListItemsMenuItem.PerformClick())
        Assert.Equal({"Resume list is emnpty."}, Shown)
        ' OK answers the message box shown before the folder dialog, and the target then goes to
        ' that dialog.
        Press("OK")
        Choose(target)
        Run(Sub()
                Form1.ListBox1.Items.Add(Path.Combine(folder, "a.txt"))
                Form1.CopyListItemsMenuItem.PerformClick()
            End Sub)
        Assert.Equal({Path.Combine(target, "a.txt")}, Directory.GetFiles(target))
    End Sub

    <Fact>
    Public Sub SearchHistoryFillsTheListFromTheChosenFile()
        Dim folder = NewFolder("first" & vbCrLf & "second", "jobs.txt")
        Fresh()
        ' The open-file dialog gets the record's full path, and each line of the file becomes one
        ' list entry.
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

    <Fact>
    Public Sub SaveSearchWritesTheListAndASecondSaveReplacesIt()
        ' Dots are removed so the name meets the save window's no-extension rule, and the random
        ' part keeps separate runs from sharing a record.
        Dim name = Path.GetRandomFileName().Replace(".", "")
        Dim saved = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\NorreVan\Searches\" & name & ".txt"
        Fresh()
        Run(Sub()
                Form1.ListBox1.Items.AddRange({"one", "two"})
                Form1.SavSrchToolStripMenuItem.PerformClick()
                Dim saving = Opened(Of NorreVan.FleSave).Single()
                saving.TextBox1.Text = name
                saving.SavButton.PerformClick()
                Assert.Equal({"one", "two"}, File.ReadAllLines(saved))
                Form1.ListBox1.Items.Remove("one")
                ' Saving again under the same name replaces the file with the current list rather
                ' than appending to it.
                saving.SavButton.PerformClick()
            End Sub)
        Assert.Equal({"two"}, File.ReadAllLines(saved))
        File.Delete(saved)
        Assert.Equal("Search record " & name & " saved to folder." & vbCr & saved, Shown.Last())
    End Sub

    <Fact>
    Public Sub SaveSearchStripsATypedDotWithAMessage()
        Fresh()
        Run(Sub()
                Form1.SavSrchToolStripMenuItem.PerformClick()
                Dim saving = Opened(Of NorreVan.FleSave).Single()
                saving.TextBox1.Text = "jobs.txt"
                ' OnKeyUp is called by reflection to deliver the period key as a keystroke would,
                ' because setting Text alone raises no key event.
                GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(saving.TextBox1, {New KeyEventArgs(Keys.OemPeriod)})
                Assert.Equal("jobstxt", saving.TextBox1.Text)
            End Sub)
        Assert.Equal({"Please enter file name only without extension."}, Shown)
    End Sub

    <Fact>
    Public Sub ClearResultsAndClearListEmptyTheList()
        Fresh()
        Run(Sub()
                Form1.ListBox1.Items.Add("a")
                Form1.ClearResultsToolStripMenuItem.PerformClick()
                Assert.Empty(Form1.ListBox1.Items)
                Form1.ListBox1.Items.Add("b")
                Form1.lstclearMenuItem.PerformClick()
                Assert.Empty(Form1.ListBox1.Items)
            End Sub)
    End Sub

    <Fact>
    Public Sub UnregisteredPrintListAsksToRegisterFromMenuAndContextMenu()
        Fresh()
        Dim before = OrderPages()
        Run(Sub()
                Form1.ListBox1.Items.Add("a")
                Form1.PrintListToolStripMenuItem.PerformClick()
            End Sub)
        ' Waiting for the first print's request and keeping the new count lets the next check
        ' measure the context-menu print alone.
        before = OrderPages(before)
        Run(Sub() Form1.PrntLstToolStripMenuItem1.PerformClick())
        Assert.Equal(before + 1, OrderPages(before))
        Assert.Equal({"You must register online to access this feature.", "You must register online to access this feature."}, Shown)
    End Sub

    <Fact>
    Public Sub ViewResumeNeedsASelectionThenHandsTheFileToTheShell()
        Dim resumeFile = ShellResume()
        Fresh()
        Run(Sub()
                ' Both the menu's View Resume and the context menu's View Selected refuse without
                ' a selection, which gives two messages.
                Form1.ViewResumeToolStripMenuItem.PerformClick()
                Form1.ViewSelectedToolStripMenuItem.PerformClick()
                Form1.ListBox1.Items.Add(resumeFile)
                Form1.ListBox1.SelectedIndex = 0
                Form1.ViewSelectedToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal({"No entry selected", "No entry selected"}, Shown)
        Threading.Thread.Sleep(500)
        Assert.True(File.Exists(ShellOpened))
    End Sub

    <Fact>
    Public Sub DeleteSelectedNeedsASelectionThenRemovesIt()
        Fresh()
        Run(Sub()
                Form1.ListBox1.Items.AddRange({"a", "b"})
                Form1.DeleteSelectedToolStripMenuItem.PerformClick()
                ' Index 0 is a, so only b is left.
                Form1.ListBox1.SelectedIndex = 0
                Form1.DeleteSelectedToolStripMenuItem.PerformClick()
                Assert.Equal({"b"}, Form1.ListBox1.Items.Cast(Of String))
            End Sub)
        Assert.Equal({"No entry selected"}, Shown)
    End Sub
End Class
