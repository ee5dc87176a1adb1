''' <summary>
''' Opens the Incoming window the way Form1's new-resume note does, by filling the hidden
''' hidnListBox2 and clicking incmngLabel, and then drives its menu items. Each test checks the
''' hotestBox list, the copied files, the ordering-page requests or the recorded message boxes.
''' </summary>
Public Class IncomingTests
    ' Opens Incoming as a click on Form1's new-resume note does, with the given files.
    Private Function OpenIncoming(ParamArray files As String()) As NorreVan.Incoming
        ' Incoming takes its list from hidnListBox2 when the label is clicked, so the files must
        ' be added before the click.
        Form1.hidnListBox2.Items.AddRange(files)
        Click(Form1.incmngLabel)
        Return Opened(Of NorreVan.Incoming).Single()
    End Function

    <Fact>
    Public Sub CopyListItemsCopiesTheNewFilesToTheChosenFolder()
        Dim folder = NewFolder("x", "a.txt")
        Dim target = NewFolder("")
        Fresh()
        ' Answers are used in the order the dialogs appear: OK to the first message box, the
        ' target in the folder dialog, then OK to the copy report.
        Press("OK")
        Choose(target)
        Press("OK")
        Run(Sub() OpenIncoming(Path.Combine(folder, "a.txt")).CopyListItemsMenuItem.PerformClick())
        Assert.Equal({Path.Combine(target, "a.txt")}, Directory.GetFiles(target))
        Assert.Equal("File(s) copied to: " & vbCr & target, Shown.Last())
    End Sub

    <Fact>
    Public Sub ClearListDeleteSelectedAndExit()
        Fresh()
        Run(Sub()
                Dim incoming = OpenIncoming("a", "b", "c")
                ' With nothing selected, deleting shows "No entry selected" and removes nothing;
                ' after that, index 1 removes b.
                incoming.DeleteSelectedToolStripMenuItem.PerformClick()
                incoming.hotestBox.SelectedIndex = 1
                incoming.DeleteSelectedToolStripMenuItem.PerformClick()
                Assert.Equal({"a", "c"}, incoming.hotestBox.Items.Cast(Of String))
                incoming.lstclearMenuItem.PerformClick()
                Assert.Empty(incoming.hotestBox.Items)
                incoming.ExitToolStripMenuItem1.PerformClick()
                Assert.Empty(Opened(Of NorreVan.Incoming))
            End Sub)
        Assert.Equal({"No entry selected"}, Shown)
    End Sub

    <Fact>
    Public Sub UnregisteredPrintListAsksToRegister()
        Fresh()
        Dim before = OrderPages()
        Run(Sub() OpenIncoming("a").PrntLstToolStripMenuItem1.PerformClick())
        Assert.Equal(before + 1, OrderPages(before))
        Assert.Equal({"You must register online to access this feature."}, Shown)
    End Sub

    <Fact>
    Public Sub ViewSelectedNeedsASelectionThenHandsTheFileToTheShell()
        Dim resumeFile = ShellResume()
        Fresh()
        Run(Sub()
                Dim incoming = OpenIncoming(resumeFile)
                incoming.ViewSelectedToolStripMenuItem.PerformClick()
                incoming.hotestBox.SelectedIndex = 0
                incoming.ViewSelectedToolStripMenuItem.PerformClick()
            End Sub)
        ' Only the first view, made before any selection, shows a message; the second hands the
        ' script to the shell, which runs it and creates ShellOpened.
        Assert.Equal({"No entry selected"}, Shown)
        ' The script runs outside the test's own steps, so the test waits half a second before
        ' looking for its mark.
        Threading.Thread.Sleep(500)
        Assert.True(File.Exists(ShellOpened))
    End Sub
End Class
