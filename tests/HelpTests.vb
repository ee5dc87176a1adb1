Imports Microsoft.Win32

''' <summary>
''' Drives Form1's Help menu items and the About, unlock and remind windows, and checks the windows
''' opened, the ordering-page requests, the stored registry name and the message-box texts. Each
''' test starts with Fresh and does its form work inside Run, which executes it on the helper's UI
''' thread. OrderPages is read before an action so that only the request that action adds is
''' counted.
''' </summary>
Public Class HelpTests
    <Fact>
    Public Sub AboutShowsTheAssemblyInformationAndOKCloses()
        Fresh()
        Run(Sub()
                Form1.AboutToolStripMenuItem.PerformClick()
                Dim about = Opened(Of NorreVan.AboutBox1).Single()
                Assert.Equal({"About NorreVan", "NorreVan", "Version 1.0.0.0", "Copyright © NorreVan 2026", "NorreVan", "NorreVan scans a folder of resumes for keywords and lists the matching files."},
                             {about.Text, about.LabelProductName.Text, about.LabelVersion.Text, about.LabelCopyright.Text, about.LabelCompanyName.Text, about.TextBoxDescription.Text})
                about.OKButton.PerformClick()
                Assert.Empty(Opened(Of NorreVan.AboutBox1))
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpWindow()
        Fresh()
        Run(Sub()
                Form1.HelpToolStripMenuItem1.PerformClick()
                Assert.Single(Opened(Of NorreVan.zhelp))
            End Sub)
    End Sub

    <Fact>
    Public Sub OrderSendsTheOrderingPageToTheBrowser()
        Fresh()
        Dim before = OrderPages()
        Run(Sub() Form1.OrderToolStripMenuItem.PerformClick())
        ' Passing the earlier count makes OrderPages poll for up to five seconds, 50 checks 100 ms
        ' apart, until the count rises.
        Assert.Equal(before + 1, OrderPages(before))
    End Sub

    <Fact>
    Public Sub UnlockRefusesAnEmptyNameAndStoresANameWithoutRegistering()
        Fresh()
        Run(Sub()
                Form1.UnlockToolStripMenuItem.PerformClick()
                Dim unlocking = Opened(Of NorreVan.unlock).Single()
                ' The first click, with the name box empty, shows a message box that the helper
                ' answers with OK, and the unlock window stays open.
                unlocking.UnlockButton.PerformClick()
                Assert.Single(Opened(Of NorreVan.unlock))
                unlocking.UserTextBox.Text = "alice"
                unlocking.UnlockButton.PerformClick()
                Assert.Empty(Opened(Of NorreVan.unlock))
                Assert.Equal("alice", Registry.CurrentUser.OpenSubKey("SOFTWARE\\NorreVan\\User Name").GetValue("user"))
                Assert.Equal("alice.txt", Form1.localregval.Text)
                ' Storing the name sets localregval to the name plus .txt but leaves paidbox
                ' unchecked.
                Assert.Equal(CheckState.Unchecked, Form1.paidbox.CheckState)
            End Sub)
        Assert.Equal({"Please enter your registered user name."}, Shown)
    End Sub

    <Fact>
    Public Sub UnregisteredRemindWindowOpensAt32SecondsAndAgainAt333()
        Fresh()
        Wait(2.5)
        ' Setting txtTime to 31 lets the timer count on to 32, where the first remind window
        ' opens; 332 likewise leads to the second window at 333.
        Run(Sub() Form1.txtTime.Text = "31")
        Wait(1.5)
        Assert.Single(Opened(Of NorreVan.remind))
        Run(Sub() Form1.txtTime.Text = "332")
        Wait(1.5)
        Assert.Equal(2, Opened(Of NorreVan.remind).Count)
        ' After the second window the counter reads 33 to 35, well below 333, so it has been set
        ' back.
        Run(Sub() Assert.InRange(CInt(Form1.txtTime.Text), 33, 35))
        Dim before = OrderPages()
        Run(Sub() Opened(Of NorreVan.remind).First().OrderButton.PerformClick())
        Assert.Equal(before + 1, OrderPages(before))
    End Sub
End Class
