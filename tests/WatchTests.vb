''' <summary>
''' Watches a temporary folder through Preferences, either on a timer every few seconds or
''' immediately, and checks that Form1's incmngLabel note appears only after a new resume arrives
''' and that Incoming then lists just the new file. StartWatchEverySeconds loads a Form1 with the
''' folder saved as the default and waits out Form1's first two seconds. It then ticks the frequency
''' box, picks Seconds and a count, and presses Start.
''' </summary>
Public Class WatchTests
    ' Starts the program with the folder as its default and, in Preferences, watches it every
    ' given number of seconds.
    Private Function StartWatchEverySeconds(folder As String, seconds As String) As NorreVan.Preferences
        Dim settings As NorreVan.Preferences = Nothing
        Fresh("SOFTWARE\\NorreVan\\Default Folder\\", "Folder", folder)
        Wait(2.5) ' Form1 ignores the watch for its first two seconds.
        Run(Sub()
                settings = OpenPreferences()
                settings.freeqncyCheckBox.Checked = True
                settings.freeqncyComboBox.SelectedItem = "Seconds"
                settings.nmbrslctedComboBox.SelectedItem = seconds
                settings.StrtButton.PerformClick()
            End Sub)
        Return settings
    End Function

    <Fact>
    Public Sub WatchEverySecondsShowsTheNoteOnlyWhenResumesArriveAndIncomingListsTheNewOnes()
        Dim folder = NewFolder("x", "a.txt")
        StartWatchEverySeconds(folder, "1")
        ' One period passes with no new file, so the note must stay hidden.
        Wait(1.5)
        Run(Sub() Assert.False(Form1.incmngLabel.Visible))
        File.WriteAllText(Path.Combine(folder, "b.txt"), "x")
        ' Two seconds covers at least one more one-second check after b.txt is written.
        Wait(2)
        Run(Sub()
                Assert.True(Form1.incmngLabel.Visible)
                Click(Form1.incmngLabel)
                Assert.Equal({Path.Combine(folder, "b.txt")}, Opened(Of NorreVan.Incoming).Single().hotestBox.Items.Cast(Of String))
                ' Opening Incoming from the note hides the note again.
                Assert.False(Form1.incmngLabel.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub WatchImmediatelyNotesANewResumeAndIncomingListsOnlyIt()
        Dim folder = NewFolder("x", "a.txt")
        Fresh("SOFTWARE\\NorreVan\\Default Folder\\", "Folder", folder)
        Wait(2.5) ' Form1 ignores the watch for its first two seconds.
        Run(Sub() OpenPreferences().insntnotifyCheckBox.Checked = True)
        File.WriteAllText(Path.Combine(folder, "b.txt"), "x")
        Wait(2)
        Run(Sub()
                Assert.True(Form1.incmngLabel.Visible)
                Click(Form1.incmngLabel)
                Assert.Equal({Path.Combine(folder, "b.txt")}, Opened(Of NorreVan.Incoming).Single().hotestBox.Items.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Public Sub WatchImmediatelyAfterAStoppedEveryWatchNotesANewResume()
        Dim folder = NewFolder("x", "a.txt")
        Dim settings = StartWatchEverySeconds(folder, "3")
        Run(Sub()
                ' This click stops the three-second watch, so only the immediate watch can report
                ' b.txt within two seconds, and switching between the two shows no message box.
                settings.StrtButton.PerformClick()
                settings.insntnotifyCheckBox.Checked = True
            End Sub)
        File.WriteAllText(Path.Combine(folder, "b.txt"), "x")
        Wait(2)
        Run(Sub() Assert.True(Form1.incmngLabel.Visible))
        Assert.Empty(Shown)
    End Sub
End Class
