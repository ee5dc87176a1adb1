''' <summary>
''' Checks Form1's load: with a saved colour and a saved default folder, the list takes that colour
''' and crntresmeTextBox counts the folder's files, skipping names with ~ or $, which leaves two of
''' the four here.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub LoadShowsSavedColourAndCountsResumesOfDefaultFolder()
        Dim folder = NewFolder("x", "a.txt", "b.doc", "~$lock.doc", "pay$.txt")
        Fresh("SOFTWARE\\NorreVan\\List Backcolor\\", "Backcolor", "Red",
              "SOFTWARE\\NorreVan\\Default Folder\\", "Folder", folder)
        Run(Sub()
                Assert.Equal(folder, Form1.dafultfldrTextBox.Text)
                Assert.Equal(Color.Red.ToArgb(), Form1.ListBox1.BackColor.ToArgb())
                Assert.Equal("2", Form1.crntresmeTextBox.Text)
            End Sub)
    End Sub
End Class
