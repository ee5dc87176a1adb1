Public Class WatchTests
    <Fact>
    Public Sub WatchEverySecondsShowsTheNoteOnlyWhenResumesArriveAndIncomingListsTheNewOnes()
        Dim folder = NewFolder("x", "a.txt")
        Fresh("SOFTWARE\\NorreVan\\Default Folder\\", "Folder", folder)
        Wait(2.5) ' Form1 ignores the watch for its first two seconds.
        Run(Sub()
                Dim settings = OpenPreferences()
                settings.freeqncyCheckBox.Checked = True
                settings.freeqncyComboBox.SelectedItem = "Seconds"
                settings.nmbrslctedComboBox.SelectedItem = "1"
                settings.StrtButton.PerformClick()
            End Sub)
        Wait(1.5)
        Run(Sub() Assert.False(Form1.incmngLabel.Visible))
        File.WriteAllText(Path.Combine(folder, "b.txt"), "x")
        Wait(2)
        Run(Sub()
                Assert.True(Form1.incmngLabel.Visible)
                Click(Form1.incmngLabel)
                Assert.Equal({Path.Combine(folder, "b.txt")}, Opened(Of NorreVan.Incoming).Single().hotestBox.Items.Cast(Of String))
                Assert.False(Form1.incmngLabel.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub WatchImmediatelyShowsTheNoteWhenAResumeArrives()
        Dim folder = NewFolder("x", "a.txt")
        Fresh("SOFTWARE\\NorreVan\\Default Folder\\", "Folder", folder)
        Wait(2.5) ' Form1 ignores the watch for its first two seconds.
        Run(Sub() OpenPreferences().insntnotifyCheckBox.Checked = True)
        File.WriteAllText(Path.Combine(folder, "b.txt"), "x")
        Wait(2)
        Run(Sub() Assert.True(Form1.incmngLabel.Visible))
    End Sub
End Class
