Imports Microsoft.Win32

Public Class PreferencesTests
    <Fact>
    Public Sub TextColourSavedWithItsBoxTickedIsUsedAtTheNextStart()
        Fresh()
        Choose(Color.Red)
        Run(Sub()
                Form1.PreferencesToolStripMenuItem.PerformClick()
                Dim settings = Opened(Of NorreVan.Preferences).Single()
                settings.CheckBox2.Checked = True
                settings.Button2.PerformClick()
            End Sub)
        Restart()
        Run(Sub() Assert.Equal(Color.Red.ToArgb(), Form1.ListBox1.ForeColor.ToArgb()))
    End Sub
End Class
