Imports Microsoft.Win32

''' <summary>
''' Exercises the Preferences window opened from Form1's Settings menu: the folder and watch
''' settings it copies from Form1, the colour and folder settings it saves to the registry, and the
''' rules for starting and stopping the folder watch. Saved reads registry values straight back, so
''' a test can tell written settings from unwritten ones, and Restart loads a new Form1 to show that
''' a setting carries into the next start. Dialog answers are queued with Press and Choose before
''' the action that opens them.
''' </summary>
Public Class PreferencesTests
    Private Function Saved(key As String, name As String) As Object
        Dim found = Registry.CurrentUser.OpenSubKey(key)
        ' A missing key gives Nothing instead of an exception, which lets Assert.Null confirm that
        ' nothing was saved.
        Return If(found Is Nothing, Nothing, found.GetValue(name))
    End Function

    <Fact>
    Public Sub PreferencesOpensWithTheCurrentFolderAndWatchSettings()
        Dim folder = NewFolder("")
        Fresh()
        Run(Sub()
                Form1.dafultfldrTextBox.Text = folder
                Form1.freeqncyCheckBox.Checked = True
                Dim settings = OpenPreferences()
                Assert.Equal(folder, settings.devltBox.Text)
                Assert.True(settings.freeqncyCheckBox.Checked)
                ' Start is enabled because montrTimer is off; in the running-watch test below it
                ' is disabled.
                Assert.True(settings.StrtButton.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub BackColourIsSavedOnlyWithItsBoxTickedAndUsedAtTheNextStart()
        Fresh()
        ' The two colour dialogs take the colours in order: green for the picture box click, which
        ' applies at once without saving, and red for Button1, which is saved because CheckBox1 is
        ' ticked.
        Choose(Color.Green)
        Choose(Color.Red)
        Run(Sub()
                Dim settings = OpenPreferences()
                Click(settings.PictureBox1)
                Assert.Equal(Color.Green.ToArgb(), Form1.ListBox1.BackColor.ToArgb())
                Assert.Null(Saved("SOFTWARE\\NorreVan\\List Backcolor\\", "Backcolor"))
                settings.CheckBox1.Checked = True
                settings.Button1.PerformClick()
            End Sub)
        Restart()
        Run(Sub() Assert.Equal(Color.Red.ToArgb(), Form1.ListBox1.BackColor.ToArgb()))
    End Sub

    <Fact>
    Public Sub TextColourSavedWithItsBoxTickedIsUsedAtTheNextStart()
        Fresh()
        Choose(Color.Red)
        Run(Sub()
                Dim settings = OpenPreferences()
                settings.CheckBox2.Checked = True
                settings.Button2.PerformClick()
            End Sub)
        Restart()
        Run(Sub() Assert.Equal(Color.Red.ToArgb(), Form1.ListBox1.ForeColor.ToArgb()))
    End Sub

    <Fact>
    Public Sub DefaultFolderIsBrowsedSavedAndUsedAtTheNextStart()
        Dim folder = NewFolder("x", "a.txt")
        Fresh()
        ' OK answers the message from the first save, made with no path, and the folder then goes
        ' to the browse dialog.
        Press("OK")
        Choose(folder)
        Run(Sub()
                Dim settings = OpenPreferences()
                settings.saveButton.PerformClick()
                settings.brwseButton.PerformClick()
                settings.saveButton.PerformClick()
            End Sub)
        Assert.Equal({"No path entered to save.", "Path saved " & folder}, Shown)
        Restart()
        Run(Sub()
                Assert.Equal(folder, Form1.dafultfldrTextBox.Text)
                ' The folder holds only a.txt, so the next start counts one resume.
                Assert.Equal("1", Form1.crntresmeTextBox.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesPreferences()
        Fresh()
        Run(Sub()
                OpenPreferences().ExitToolStripMenuItem1.PerformClick()
                Assert.Empty(Opened(Of NorreVan.Preferences))
            End Sub)
    End Sub

    <Fact>
    Public Sub WatchIsRefusedWithoutFolderForAMissingOneAndWhileRunning()
        Dim folder = NewFolder("")
        Fresh()
        Run(Sub()
                Dim settings = OpenPreferences()
                settings.freeqncyCheckBox.Checked = True
                ' Ticking the box with no default folder is refused, and the box is unticked
                ' again.
                Assert.False(settings.freeqncyCheckBox.Checked)
                Form1.dafultfldrTextBox.Text = Path.Combine(folder, "gone")
                settings.insntnotifyCheckBox.Checked = True
                Assert.False(settings.insntnotifyCheckBox.Checked)
                Form1.dafultfldrTextBox.Text = folder
                ' Turning montrTimer on by hand makes the watch look as if it is already running,
                ' so ticking the frequency box disables Start.
                Form1.montrTimer.Enabled = True
                settings.freeqncyCheckBox.Checked = True
                Assert.False(settings.StrtButton.Enabled)
            End Sub)
        Assert.Equal({"You must select a default folder to watch first!", "Can't find " & Path.Combine(folder, "gone"),
                      "Folder is already being monitored." & vbCr & "Click stop to end folder monitoring first."}, Shown)
    End Sub

    <Fact>
    Public Sub EachFrequencySetsTheIntervalInSecondsAndStopResetsIt()
        Dim folder = NewFolder("")
        Fresh("SOFTWARE\\NorreVan\\Default Folder\\", "Folder", folder)
        Run(Sub()
                Dim settings = OpenPreferences()
                settings.freeqncyCheckBox.Checked = True
                ' Each expected interval is the chosen number 2 times the unit in seconds: 2 ×
                ' 86400 = 172800 for days, 2 × 3600 = 7200 for hours, 2 × 60 = 120 for minutes.
                Dim seconds As New Dictionary(Of String, String) From {{"Days", "172800"}, {"Hours", "7200"}, {"Minutes", "120"}, {"Seconds", "2"}}
                For Each unit In seconds.Keys
                    settings.freeqncyComboBox.SelectedItem = unit
                    settings.nmbrslctedComboBox.SelectedItem = "2"
                    settings.StrtButton.PerformClick()
                    Assert.Equal(seconds(unit), Form1.ptstp.Text)
                    Assert.True(Form1.montrTimer.Enabled)
                    ' A second click on the same button stops the watch, restores its caption to
                    ' Start and zeroes ptstp and montxt.
                    settings.StrtButton.PerformClick()
                    Assert.Equal({"Start", "0", "0", False}, {settings.StrtButton.Text, Form1.ptstp.Text, Form1.montxt.Text, Form1.montrTimer.Enabled})
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub StartIsRefusedUntilFrequencyAndNumberAreChosen()
        Dim folder = NewFolder("")
        Fresh("SOFTWARE\\NorreVan\\Default Folder\\", "Folder", folder)
        Run(Sub()
                Dim settings = OpenPreferences()
                settings.freeqncyCheckBox.Checked = True
                settings.StrtButton.PerformClick()
                settings.freeqncyComboBox.SelectedItem = "Seconds"
                ' With a unit chosen but no number, the duration counts as zero, which gives the
                ' second message.
                settings.StrtButton.PerformClick()
                Assert.False(Form1.montrTimer.Enabled)
                ' After Start and Stop, a second Start asks for the choices again.
                settings.nmbrslctedComboBox.SelectedItem = "3"
                settings.StrtButton.PerformClick()
                ' These three clicks are Start, Stop and Start again; the third reports once more
                ' that no unit is selected, and the timer stays off.
                settings.StrtButton.PerformClick()
                settings.StrtButton.PerformClick()
                Assert.False(Form1.montrTimer.Enabled)
            End Sub)
        Assert.Equal({"Frequency type not selected.", "Frequency duration must be greater than zero.", "Frequency type not selected."}, Shown)
    End Sub
End Class
