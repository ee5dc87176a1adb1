Imports System.Text
Imports System.IO
Imports rtb_hyperlinks.RichTextBoxLinks
Imports System.Net
Imports Microsoft.Win32
Imports System.Threading

Public Class Form1


    ''' <summary>
    ''' Empties the captions of all six keyword menu items. The scan ignores any keyword whose text
    ''' is empty, and once the first caption no longer reads "First", starting a scan no longer asks
    ''' for confirmation.
    ''' </summary>
    Private Sub ClearKeywordsMenuItem_Click(sender As Object, e As EventArgs) Handles ClearKeywordsMenuItem.Click
        FrstKeyMenuItem.Text = ""
        ScndKeyMenuItem.Text = ""
        ThrdToolStripMenuItem.Text = ""
        FrthToolStripMenuItem.Text = ""
        FthToolStripMenuItem.Text = ""
        SxtMenuItem.Text = ""

    End Sub

    ''' <summary>
    ''' Shows a new notefy window only when the current user has no Notify subkey under the
    ''' program's registry branch; if the key exists, nothing happens.
    ''' </summary>
    Public Sub checkfornag()
        Dim nagcheck As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\NorreVan\\Notify", False)
        If nagcheck Is Nothing Then
            Dim notefy As notefy = New notefy
            notefy.Show()

        Else

        End If


    End Sub

    ''' <summary>
    ''' Replaces dattdyTextBox's text with the Base64 form of its UTF-8 bytes. The referenced
    ''' ASCIIEncoding.UTF8 is the shared UTF-8 encoding, so non-ASCII characters are encoded as
    ''' UTF-8 and not replaced. decryptdate performs the reverse step on datusedTextBox.
    ''' </summary>
    Public Sub EncryptData()


        Dim originalValue As String = dattdyTextBox.Text
        Dim byteArray As Byte() = System.Text.ASCIIEncoding.UTF8.GetBytes(originalValue)
        Dim encryptedValue As String = System.Convert.ToBase64String(byteArray)
        dattdyTextBox.Text = encryptedValue.ToString

    End Sub


    ''' <summary>
    ''' Encodes dattdyTextBox in place, then stores the result as "lstdateis" under the Date subkey,
    ''' creating the subkey on first use. After this call the text box holds the encoded value, so
    ''' any comparison against the plain date has to happen first.
    ''' </summary>
    Public Sub savethedatoday()
        EncryptData()
        Dim datecheck As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\NorreVan\\Date", True)
        If datecheck Is Nothing Then

            datecheck = Registry.CurrentUser.CreateSubKey("SOFTWARE\\NorreVan\\Date")
            datecheck.SetValue("lstdateis", dattdyTextBox.Text.ToString)
            datecheck.Close()

        Else
            datecheck.SetValue("lstdateis", dattdyTextBox.Text.ToString)
            datecheck.Close()

        End If

    End Sub
    ''' <summary>
    ''' Puts today's date into dattdyTextBox as digits only. It keeps the culture's date string up
    ''' to its first space and removes the slashes, so a string shaped like "M/D/YYYY 12:00:00 AM"
    ''' becomes "MDYYYY". The result depends on the current culture's date format.
    ''' </summary>
    Public Sub savedatoday()


        Dim dat As String = Today.Date.ToString
        Dim pos As Integer
        Dim forfun As String = Today.Date.ToString


        ' InStr is 1-based and returns the space's position, so subtracting one gives the length
        ' of the date part. If no space is found, pos becomes -1.
        pos = InStr(dat, " ")
        pos = pos - 1
        dat = Microsoft.VisualBasic.Left(dat, pos).ToString
        dat = Replace(dat, "/", "")
        dattdyTextBox.Text = dat.ToString


    End Sub
    ''' <summary>
    ''' Decodes datusedTextBox from Base64 back to text. FromBase64String throws FormatException
    ''' when the text is not valid Base64.
    ''' </summary>
    Public Sub decryptdate()

        Dim encodedBytes As Byte() = System.Convert.FromBase64String(datusedTextBox.Text.ToString)
        datusedTextBox.Text = System.Text.ASCIIEncoding.UTF8.GetString(encodedBytes)


    End Sub


    ''' <summary>
    ''' Reads the stored last-use date, decodes it, and compares it with dattdyTextBox. That box
    ''' must already hold today's plain digits, as savedatoday writes them. On a match the process
    ''' ends after the order page opens and a message is shown.
    ''' </summary>
    Public Sub checklstdateused()

        Dim lstusdecheck As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\NorreVan\\Date", False)
        Dim lasdaywasused As String
        If lstusdecheck Is Nothing Then

        Else
            ' GetValue's default of 0 makes a missing value come back as the string "0".
            lasdaywasused = lstusdecheck.GetValue("lstdateis", 0).ToString
            datusedTextBox.Text = lasdaywasused.ToString
            decryptdate()
            lstusdecheck.Close()

            If dattdyTextBox.Text.ToString = datusedTextBox.Text.ToString Then
                ' End terminates the process at once, so form closing events do not run.
                OrderToolStripMenuItem.PerformClick()

                MsgBox("NorreVan has already been used today!" & Chr(13) & "Order online now to get unlimited program access.", MsgBoxStyle.Information)
                End

            End If

            If lasdaywasused = "" Then
                Exit Sub
            End If

            If lasdaywasused = "0" Then


            End If
        End If
    End Sub
    ''' <summary>
    ''' Startup sequence. It opens a shopping web page, detects the install folder, tries to widen
    ''' folder permissions, lays out the controls from the form size, then applies saved list
    ''' colours and the saved folder before counting that folder.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Try
            ' Starting a URL goes through the shell's default handler. A Win32Exception, raised
            ' for example when no handler is registered, is swallowed so loading continues.
            System.Diagnostics.Process.Start("https://www.amazon.com/b?_encoding=UTF8&tag=YOUR-ASSOCIATE-TAG&linkCode=ur2&linkId=YOUR_LINK_ID&camp=1789&creative=9325&node=172282")
        Catch ex As System.ComponentModel.Win32Exception
        End Try

        ' wndwtest must run before stprrmissions, because stprrmissions picks its folder from the
        ' wnvrsn text that wndwtest sets.
        wndwtest()
        Try
            ' Only PlatformNotSupportedException is caught here. Any other exception from changing
            ' the ACL leaves this Load handler.
            stprrmissions()
        Catch ex As PlatformNotSupportedException
        End Try
        ListBox1.Height = Me.Height - 30
        ListBox1.Width = Me.Width
        ' Centres the text box horizontally using integer division. For example, a form width of
        ' 800 and a box width of 200 give Left = 400 - 100 = 300.
        dafultfldrTextBox.Left = (Me.Width \ 2) - (dafultfldrTextBox.Width \ 2)
        incmngLabel.Left = (Me.Width \ 2) - (incmngLabel.Width \ 2)
        ' Places Label1 10 pixels right of the folder box, and the count box directly after the
        ' label.
        Label1.Left = dafultfldrTextBox.Location.X + dafultfldrTextBox.Width + 10
        crntresmeTextBox.Left = Label1.Location.X + Label1.Width

        dafultfldrTextBox.Focus()


        getbackcolor()
        getforecolor()
        ' getdefaultfolder has to fill dafultfldrTextBox before getrsumcount counts that folder.
        getdefaultfolder()
        examiningtxtBox.Width = Me.Width
        getrsumcount()

    End Sub

    ''' <summary>
    ''' Infers the system bitness from the install path. A 32-bit program installed on 64-bit
    ''' Windows lives under "Program Files (x86)", so "x86" in the startup path sets wnvrsn to "64".
    ''' </summary>
    Public Sub wndwtest()

        Dim maybe As String = Application.StartupPath.ToString
        ' Contains yields a Boolean, ToString turns it into "True" or "False", and the If converts
        ' that string back to a Boolean under lenient conversion.
        If maybe.ToString.Contains("x86").ToString Then

            wnvrsn.Text = "64".ToString
        Else
            wnvrsn.Text = "32".ToString

        End If

    End Sub

    ''' <summary>
    ''' Grants the local "Users" group full control of the program folder. The container- and
    ''' object-inherit flags make the rule apply to subfolders and files. SetAccessControl needs
    ''' rights to change the folder's ACL, and it throws if the folder is missing.
    ''' </summary>
    Public Sub stprrmissions()

        Dim src1 As String = "C:\Program Files\NorreVan"
        If wnvrsn.Text.ToString = "64".ToString Then
            src1 = "C:\Program Files (x86)\NorreVan"
        End If
        Dim dirInfo As New System.IO.DirectoryInfo(src1.ToString)
        Dim dirSecurity As New System.Security.AccessControl.DirectorySecurity(src1, System.Security.AccessControl.AccessControlSections.All)
        dirSecurity.AddAccessRule(New System.Security.AccessControl.FileSystemAccessRule("Users", System.Security.AccessControl.FileSystemRights.FullControl, System.Security.AccessControl.InheritanceFlags.ContainerInherit Or System.Security.AccessControl.InheritanceFlags.ObjectInherit, System.Security.AccessControl.PropagationFlags.None, System.Security.AccessControl.AccessControlType.Allow))
        dirInfo.SetAccessControl(dirSecurity)


    End Sub


    ''' <summary>
    ''' Counts the entries in the chosen folder and shows the total in crntresmeTextBox, which later
    ''' serves as the monitoring baseline. GetFileSystemEntries returns subdirectories too, so they
    ''' are counted. An empty folder path leaves the count box unchanged.
    ''' </summary>
    Public Sub getrsumcount()
        If dafultfldrTextBox.Text = "" Then
        Else
            If System.IO.Directory.Exists(dafultfldrTextBox.Text) = False Then
                MsgBox("Folder not found:" & Chr(13) & dafultfldrTextBox.Text)

            Else


                Dim itemstring As String
                Dim myitems As Array
                Dim itemcount As Integer
                Dim rstfiletype As Boolean
                myitems = System.IO.Directory.GetFileSystemEntries(dafultfldrTextBox.Text)
                itemcount = 0

                'COUNTS THE FILES
                For Each itemstring In myitems
                    ' Any entry whose full path contains "~" or "$" is skipped, which covers
                    ' temporary lock files such as "~$name.docx". Because the test is on the whole
                    ' path, a "~" in any parent folder name excludes every entry.
                    rstfiletype = itemstring.Contains("~")
                    If rstfiletype Then

                    Else
                        rstfiletype = itemstring.Contains("$")
                        If rstfiletype Then

                            Continue For

                        End If


                        itemcount = itemcount + 1

                    End If

                Next
                crntresmeTextBox.Text = itemcount.ToString
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only the text box changes here; the folder is not counted until another action reads it.
    ''' </summary>
    Private Sub ChooseFolderMenuItem_Click(sender As Object, e As EventArgs) Handles ChooseFolderMenuItem.Click
        If Me.FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then


            Me.dafultfldrTextBox.Text = Me.FolderBrowserDialog1.SelectedPath
        End If

    End Sub

    ''' <summary>
    ''' Scans every file in the chosen folder for any of the six keywords and lists the matching
    ''' paths. Running WINWORD processes are killed only after the user agrees; otherwise the scan
    ''' is abandoned.
    ''' </summary>
    Private Sub StartScanToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StartScanToolStripMenuItem1.Click


        ListBox1.Items.Clear()


        Dim workPro = Process.GetProcessesByName("WINWORD")
        If workPro.Count > 0 Then
            Dim msg As String = "MS-Word must be closed before proceeding." & Chr(13) & "Would you like To force MS-Word to close?"
            Dim title As String = "Close MS-Word?"
            Dim style As MsgBoxStyle = MsgBoxStyle.YesNo
            Dim response As MsgBoxResult
            response = MsgBox(msg, style, title)

            If response = MsgBoxResult.Yes Then
                For Each proc As Process In Process.GetProcessesByName("WINWORD")
                    proc.Kill()
                Next proc
                ' Gives the killed processes time to exit before the files are opened for reading.
                Threading.Thread.Sleep(600)

            End If

            If response = MsgBoxResult.No Then
                MsgBox("MS-Word to be closed manually.")
                Exit Sub
            End If

        End If

        If dafultfldrTextBox.Text = "" Then

            MsgBox("You must start by selecting a folder" & Chr(13) & "Then select desired keywords.")


        Else
            If System.IO.Directory.Exists(dafultfldrTextBox.Text) = False Then
                MsgBox("Windows can't find " & dafultfldrTextBox.Text)
            Else

                ' "First" is the caption the first keyword item shows before the user sets one, so
                ' the scan asks for confirmation while it is unchanged.
                If FrstKeyMenuItem.Text = "First" Then
                    Dim msg As String = "Are you sure you want to continue using the current keyword?" & Chr(13) & "It appears you haven't yet chosen a unique keyword for this search."
                    Dim title As String = "Start scanning?"
                    Dim style As MsgBoxStyle = MsgBoxStyle.YesNo
                    Dim response As MsgBoxResult


                    response = MsgBox(msg, style, title)
                    If response = MsgBoxResult.No Then
                        Exit Sub
                    End If

                End If

                Dim itemstring As String
                Dim myitems As Array
                Dim matchcnt As Integer
                Dim rstfiletype As Boolean
                myitems = System.IO.Directory.GetFileSystemEntries(dafultfldrTextBox.Text)
                matchngTextBox.Text = "0"

                'ADD MATCHING FILES TO LIST
                For Each itemstring In myitems


                    ' Uses the same "~"/"$" path filter as getrsumcount, so the scanned set
                    ' matches the counted set.
                    rstfiletype = itemstring.Contains("~")

                    If rstfiletype Then

                    Else
                        rstfiletype = itemstring.Contains("$")

                        If rstfiletype Then


                            Continue For
                        End If
                        RTBExtnded.Clear()
                        examiningtxtBox.Visible = True
                        examiningtxtBox.Text = ""
                        examiningtxtBox.Text = "Examining file " + itemstring
                        ' Pauses half a second per file so the "Examining" text stays readable;
                        ' ten files therefore add at least five seconds.
                        Thread.Sleep(500)

                        Dim sr As New StreamReader(itemstring)

                        Do While Not sr.EndOfStream
                            ' Each file is read as text line by line and joined with carriage
                            ' returns, so keywords that span a line break in the file are not
                            ' found.
                            RTBExtnded.Text += sr.ReadLine & Chr(13)

                        Loop
                        sr.Close()

                        ' A file matches when any non-empty keyword appears as an ordinal,
                        ' case-sensitive substring. The Length > 0 guards are needed because every
                        ' string contains the empty string, so a cleared keyword would otherwise
                        ' match every file.
                        If (RTBExtnded.Text.Contains(FrstKeyMenuItem.Text) And FrstKeyMenuItem.Text.Length > 0) Or (RTBExtnded.Text.Contains(ScndKeyMenuItem.Text) And ScndKeyMenuItem.Text.Length > 0) Or (RTBExtnded.Text.Contains(ThrdToolStripMenuItem.Text) And ThrdToolStripMenuItem.Text.Length > 0) Or (RTBExtnded.Text.Contains(FrthToolStripMenuItem.Text) And FrthToolStripMenuItem.Text.Length > 0) Or (RTBExtnded.Text.Contains(FthToolStripMenuItem.Text) And FthToolStripMenuItem.Text.Length > 0) Or (RTBExtnded.Text.Contains(SxtMenuItem.Text) And SxtMenuItem.Text.Length > 0) Then
                            If ListBox1.Items.Contains(itemstring) = False Then
                                ' The running match count is kept as text in matchngTextBox and
                                ' converted back and forth on each hit.
                                matchcnt = matchngTextBox.Text
                                matchcnt = matchcnt + 1
                                matchngTextBox.Text = matchcnt.ToString
                                ListBox1.Items.Add(itemstring)
                            End If
                        End If
                        ' Lets the form repaint and handle input between files during this long
                        ' loop on the UI thread.
                        Application.DoEvents()
                        ' Count is never negative, so this test depends only on paidbox. While
                        ' paidbox is unchecked, the scan stops after the first examined file and
                        ' the order page opens.
                        If paidbox.CheckState = CheckState.Unchecked And ListBox1.Items.Count >= 0 Then

                            MsgBox("Only one result can be shown for your search while unregistered." & Chr(13) & "For complete results register NorreVan online now.")
                            OrderToolStripMenuItem.PerformClick()
                            examiningtxtBox.Visible = False
                            Exit Sub
                        End If


                    End If
                Next


                examiningtxtBox.Visible = False
                ' These final messages report the stored match count. They run only when the loop
                ' finishes without the early exit.
                If matchngTextBox.Text = "0" Then MsgBox("No resumes with matching keywords found.")
                If matchngTextBox.Text <> "0" Then MsgBox(matchngTextBox.Text & " resumes found with matching keywords.")
            End If
        End If
    End Sub



    ''' <summary>
    ''' Clears the result list only after a Yes answer. ClearResultsToolStripMenuItem_Click_1
    ''' handles the menu click itself.
    ''' </summary>
    Private Sub ClearResultsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim msg As String = "Are you sure you want to clear current results?"
        Dim title As String = "Clear results?"
        Dim style As MsgBoxStyle = MsgBoxStyle.YesNo
        Dim response As MsgBoxResult


        response = MsgBox(msg, style, title)

        If response = MsgBoxResult.Yes Then
            ListBox1.Items.Clear()
        End If

    End Sub


    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Dim msg As String = "Are you sure you want to exit?"
        Dim title As String = "Exit program?"
        Dim style As MsgBoxStyle = MsgBoxStyle.YesNo
        Dim response As MsgBoxResult


        response = MsgBox(msg, style, title)

        ' End stops the process immediately without raising form closing events.
        If response = MsgBoxResult.Yes Then
            End
        End If

    End Sub


    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs)
        Dim selectedentry As String
        ' With no selection, SelectedIndex is -1 and this indexer throws.
        selectedentry = ListBox1.Items(ListBox1.SelectedIndex).ToString
        Process.Start(selectedentry)

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim About As New AboutBox1
        About.Show()
    End Sub

    Private Sub ViewResumeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewResumeToolStripMenuItem.Click

        ' Opens the selected path via Process.Start, after first checking that an entry is
        ' selected.
        If ListBox1.SelectedIndex = -1 Then
            MsgBox("No entry selected")
        Else

            Dim selectedentry As String
            selectedentry = ListBox1.Items(ListBox1.SelectedIndex).ToString
            Process.Start(selectedentry)
        End If
    End Sub


    ''' <summary>
    ''' Adds one to the tick count held in txtTime. The TextChanged handler then acts on the new
    ''' value.
    ''' </summary>
    Private Sub Timer1_Tick1(sender As Object, e As EventArgs) Handles Timer1.Tick

        Dim sts As String = txtTime.Text


        Dim st As Integer = CInt(sts)
        Dim sum As Integer = st + 1
        txtTime.Text = CStr(sum)
    End Sub

    ''' <summary>
    ''' Runs the licence schedule from the tick count, doing nothing while loadinTimer is still
    ''' enabled. At 5 it checks for a registered user. At 10 or above with paidbox checked it stops
    ''' the timer. While unchecked, it shows a reminder at 32 and at 333.
    ''' </summary>
    Private Sub txtTime_TextChanged(sender As Object, e As EventArgs) Handles txtTime.TextChanged

        Dim sts As String
        Dim ii As Integer
        If loadinTimer.Enabled = True Then
            Exit Sub
        End If
        sts = txtTime.Text
        ii = CInt(sts)
        If ii = 5 Then

            checkforuser()
        End If
        If ii >= 10 And paidbox.CheckState = CheckState.Checked Then
            Timer1.Stop()
            Timer1.Enabled = False
        End If

        If ii = 32 And paidbox.CheckState = CheckState.Unchecked Then
            Dim r As New remind
            r.Show()
        End If

        If ii = 333 And paidbox.CheckState = CheckState.Unchecked Then
            Dim r As New remind
            r.Show()
            ' Resetting to 33 after the 333 reminder means the next reminder comes 300 ticks
            ' later. Setting the text re-enters this handler with 33, which matches no branch.
            txtTime.Text = "33".ToString
        End If


    End Sub

    ''' <summary>
    ''' Compares the day and year parsed from WebDateBrowser's page text with the local clock and
    ''' ends the process on a mismatch. It needs WebDateBrowser to have a loaded document, because
    ''' Document.Body is read directly.
    ''' </summary>
    Public Sub cheksystemdate()
        'SYSTEM DATE CHECKER
        Dim page = WebDateBrowser.Document.Body.OuterText.ToString
        Dim pos As Integer
        Dim main As String
        Dim tslen As Integer
        Dim cut As Integer
        Dim last As String
        Dim have As String
        Dim haveitcut As Integer
        Dim stayfresh As Integer
        Dim bisconfused As String
        Dim pretty As Integer
        Dim prettylen As Integer
        Dim dayonly As String
        Dim dayend As Integer

        page = Trim(page)
        tslen = Len(page)

        ' pos becomes the length of the first space-delimited token, and tslen the number of
        ' characters after that token's space. main takes that remainder.
        pos = InStr(page, " ")
        pos = pos - 1
        tslen = tslen - pos - 1
        main = Microsoft.VisualBasic.Right(page, tslen)
        ' The last four characters of the trimmed page are taken as the year.
        bisconfused = Microsoft.VisualBasic.Right(page, 4)

        cut = InStr(page, ":")
        ' have is a prefix of the page with the year appended. The two cuts below drop its first
        ' and second space-delimited tokens, leaving dayonly as the third token.
        have = Microsoft.VisualBasic.Left(page, tslen - cut) + " " + bisconfused.ToString
        haveitcut = InStr(have, " ")

        stayfresh = Len(have.ToString)
        stayfresh = stayfresh - haveitcut

        last = Microsoft.VisualBasic.Right(have, stayfresh)
        pretty = InStr(last, " ")
        prettylen = Len(last)
        prettylen = prettylen - pretty
        dayonly = Microsoft.VisualBasic.Right(last, prettylen)
        dayend = InStr(dayonly, " ")
        ' If dayonly contains no space, dayend is 0 and Left receives -1, which throws.
        dayonly = Microsoft.VisualBasic.Left(dayonly, dayend - 1)

        dattdyTextBox.Text = last.ToString

        Dim usersdate As String = Today.Date.Day.ToString
        ' The day is compared as text against Today.Day without a leading zero, so a page token
        ' such as "05" does not equal "5".
        If dayonly.ToString <> usersdate.ToString Then
            MsgBox("What day is it?")
            End
        End If

        If Microsoft.VisualBasic.Right(DateTime.Today.Year.ToString, 4).ToString <> bisconfused.ToString Then
            Dim curentyer As String = DateTime.Today.Year.ToString
            MsgBox("What year is it?")
            End
        End If


        'SYSTEM DATE CHECK
    End Sub

    ''' <summary>
    ''' Reads the stored user name, forms "&lt;name&gt;.txt" in localregval, and asks remotelookup
    ''' to fetch that file. A missing key, an empty value, or the "0" that GetValue returns for a
    ''' missing value all skip the lookup.
    ''' </summary>
    Public Sub checkforuser()
        Dim checkitkey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\NorreVan\\User Name", False)
        Dim userid As String
        Dim userfile As String
        If checkitkey Is Nothing Then

        Else
            userid = checkitkey.GetValue("user", 0).ToString
            checkitkey.Close()
            userfile = userid.ToString + ".txt"
            localregval.Text = ""
            localregval.Text = userfile
            If userid = "" Then

                Exit Sub
            End If
            If userid = "0" Then

                Exit Sub
            End If

            remotelookup()

        End If
    End Sub

    ''' <summary>
    ''' Downloads "&lt;base URL&gt;&lt;user&gt;.txt" into the program folder and checks paidbox on
    ''' success. With On Error GoTo, any failure jumps to bad and is cleared, including a 404 from
    ''' GetResponse or a failed file write, and paidbox is left unchanged.
    ''' </summary>
    Public Sub remotelookup()
        'REMOTE LOOKUP OF THE USER NAME ON THE SERVER, UNLOCK IF FOUND

        Dim targeturl As String = "http://www.softwarevendor.example/".ToString
        On Error GoTo bad

        ' This is the string where you want to store
        ' the contents of the file you receive.

        Dim contents As String = localregval.Text
        ' localregval must already hold the file name, which checkforuser sets before calling
        ' here.
        Dim url As String = targeturl.ToString + contents.ToString
        Dim destination As String = "C:\Program Files\NorreVan\" + contents.ToString

        ' Create a webrequest and get the responsstream.
        Dim req As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)

        Dim res As HttpWebResponse = CType(req.GetResponse, HttpWebResponse)

        ' This is the stream you get from the web server.
        Dim sr As Stream = res.GetResponseStream

        ' The number of bytes to be read at once.
        Dim bufferSize As Integer = 100001

        ' Allocate a buffer to which to read the next block
        ' of bytes from the network stream to.
        Dim buffer(bufferSize) As Byte

        ' Remaining tells us how many bytes we still have
        ' left to read from the stream.
        Dim remaining As Integer = buffer.Length

        ' This is the actual amount of bytes read in each
        ' read operation.
        Dim amountRead As Integer

        ' The position in the buffer to place the next byte
        ' read from the stream into.
        Dim position As Integer

        ' As long as we still have bytes we expect to read
        ' more of do...
        While remaining > 0

            ' We try to read as many bytes as we can to fill
            ' the rest of our buffer. The amount actually
            ' read might be lesser.
            amountRead = sr.Read(buffer, position, remaining)

            ' Nothing more to read, we hit the end of the stream.
            If amountRead = 0 Then
                ' Leaving the loop on a zero-byte read is the only end-of-stream signal. Otherwise
                ' the loop runs until the buffer is full.
                Exit While
            End If

            ' We update the postion in the stream from which to
            ' read from and also in to which to read into based
            ' on how many bytes we were actually able to read
            ' from the source and put into our buffer.
            position += amountRead
            ' Since VB array bounds are inclusive, buffer(100001) holds 100002 bytes. A longer
            ' response is cut at that size without error.
            remaining -= amountRead
        End While

        ' We open a file stream.
        Dim fs As New FileStream(destination.ToString, FileMode.OpenOrCreate, FileAccess.Write)

        ' Write out the contents of what we've read so far
        ' to the stream.
        fs.Write(buffer, 0, position)

        ' Close the stream... and done.
        sr.Close()
        fs.Close()
        ' This line is reached only when the download and the file write both succeed.
        paidbox.CheckState = CheckState.Checked
        Exit Sub
bad:
        Err.Clear()

    End Sub

    Public Sub compareips()

        Dim sr As New StreamReader("C:\Program Files\NorreVan\" + localregval.Text.ToString)
        Dim part1 As String
        Dim part2 As String
        Dim part3 As Long

        part2 = ipaddrssTextBox.Text
        part2 = Replace(part2, ".", "")
        ' CLng throws if the IP text, with dots removed, is not numeric.
        part3 = CLng(part2)

        Do While Not sr.EndOfStream
            part1 = sr.ReadLine
            part1 = Replace(part1, ".", "")
            Dim reg As Long = CLng(part1)

            If reg = part3 Then
                paidbox.CheckState = CheckState.Checked
                sr.Close()
                Exit Sub

            Else
                ' On a mismatch an extra line is read and discarded, so only the 1st, 3rd, 5th and
                ' later lines are compared.
                sr.ReadLine()
            End If
        Loop
        sr.Close()
        System.Diagnostics.Process.Start("shutdown", "-l -t 00")
        'SYSTEM LOGOUT UNLESS VALID IP IS REGISTERED AT DOMAIN
    End Sub


    ''' <summary>
    ''' Fetches the caller's public address from an IP-echo web page using the system proxy and
    ''' default credentials. It keeps only the address text and passes it to compareips.
    ''' </summary>
    Public Sub getipaddress()
        Dim url As String = "http://checkip.dyndns.org/"
        'start a new web client
        Dim my_web_client As New WebClient
        'define a new user agent
        my_web_client.Headers.Add("user-agent", "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.2; .NET CLR1.0.3705;)")
        Dim strReply As String
        Dim my_stream As Stream

        Dim proxy As System.Net.IWebProxy = WebRequest.GetSystemWebProxy()
        proxy.Credentials = CredentialCache.DefaultCredentials()
        my_web_client.Proxy = proxy
        Try
            'Return a stream to my_web_client.
            my_stream = my_web_client.OpenRead(url)
        Catch ex As Exception
            ' When the page cannot be opened, the method returns here and compareips is not
            ' called, so paidbox is unchanged and no logoff occurs.
            MsgBox("open url " + ex.Message)
            Exit Sub
        End Try
        Dim sr As StreamReader

        sr = New StreamReader(my_stream)
        strReply = sr.ReadToEnd()
        my_stream.Close()
        sr.Close()
        ' Removes the exact HTML wrapper and the label text. Any other markup or whitespace in the
        ' reply remains in the address string.
        strReply = strReply.Replace("<html><head><title>Current IP Check</title></head><body>", "").Replace("</body></html>", "").ToString
        strReply = strReply.Replace("Current IP Address:", "")
        ipaddrssTextBox.Text = strReply
        compareips()

    End Sub


    ''' <summary>
    ''' Opens the order page with a browser executable at a fixed install path. Shell throws if that
    ''' file does not exist.
    ''' </summary>
    Private Sub OrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OrderToolStripMenuItem.Click

        'Opens user ordering page for registration
        Dim LinkURL As String = "http://www.softwarevendor.example/ResumeFilter.html"
        Shell("C:\Program Files\Internet Explorer\iexplore.exe " & LinkURL, vbNormalFocus, False)
    End Sub

    Private Sub UnlockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnlockToolStripMenuItem.Click
        'Lauches unlock window on button click
        Dim unlock As New unlock
        unlock.Show()
    End Sub

    Private Sub ClearResultsToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles ClearResultsToolStripMenuItem.Click
        'CLEARS THE RESULT LIST
        ListBox1.Items.Clear()

    End Sub

    'PRINTS THE LIST ITEMS
    Private Sub PrintListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintListToolStripMenuItem.Click

        If paidbox.CheckState = CheckState.Unchecked Then
            MsgBox("You must register online to access this feature.")
            OrderToolStripMenuItem.PerformClick()
            Exit Sub
        End If
        RichTextBox1.Text = ""
        'THE FOLLOWING SENDS OBJECTS IN LIST TO RICHTEXTBOX CONTROL
        For Each objj In ListBox1.Items
            ' Each list item is followed by a carriage return, so the Lines array below yields one
            ' entry per item.
            RichTextBox1.Text = RichTextBox1.Text & objj & Chr(13)
        Next

        'IF RICHTEXTBOX IS EMPTY
        If RichTextBox1.TextLength = 0 Then
            MsgBox("Nothing to print.")
            Exit Sub

        End If

        Dim stredit As String
        Dim fl As String = Application.StartupPath + "\" + "Print" + ".txt"
        ' The StreamWriter overwrites any existing Print.txt. Writing beside the executable needs
        ' write access to that folder.
        Dim sw As StreamWriter = New StreamWriter(fl)

        Try

            For Each stredit In RichTextBox1.Lines
                sw.WriteLine(stredit)
            Next

        Finally


            If Not sw Is Nothing Then

                sw.Dispose()


            End If

        End Try
        System.Windows.Forms.Application.DoEvents()
        PrintDialog1.Document = PrintDocument1
        Dim result As DialogResult = PrintDialog1.ShowDialog

        If (result = DialogResult.OK) Then
            Me.PrintDocument1.Print()

        End If
    End Sub
    ''' <summary>
    ''' Counts loadinTimer ticks in lodetxt. Its TextChanged handler ends the loading phase.
    ''' </summary>
    Private Sub loadinTimer_Tick(sender As Object, e As EventArgs) Handles loadinTimer.Tick
        lodetxt.Text = CStr(CInt(lodetxt.Text) + 1)
    End Sub

    ''' <summary>
    ''' On the second tick the counter resets and loadinTimer stops. From then on the txtTime,
    ''' montxt and notify-checkbox handlers no longer return early. Setting the text to "0" first
    ''' re-enters this handler with 0, which does nothing.
    ''' </summary>
    Private Sub lodetxt_TextChanged(sender As Object, e As EventArgs) Handles lodetxt.TextChanged


        If CInt(lodetxt.Text) = 2 Then

            lodetxt.Text = "0"
            loadinTimer.Stop()
            loadinTimer.Enabled = False


        End If

    End Sub

    Private Sub HelpToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem1.Click
        'launches help window on button click
        Dim helpwindow As New zhelp
        helpwindow.Show()
    End Sub

    Private Sub DeleteSelectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteSelectedToolStripMenuItem.Click
        'REMOVES SELECTED ITEM TO DELETE
        If ListBox1.SelectedIndex = -1 Then
            MsgBox("No entry selected")
        Else
            ' Only the list entry is removed; the file on disk is untouched.
            Dim sind As Integer = ListBox1.SelectedIndex
            ListBox1.Items.RemoveAt(sind)
        End If

    End Sub

    Private Sub PrntLstToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PrntLstToolStripMenuItem1.Click
        'PRINTS LIST ON RT-CLICK-CONTEXT MENU CLICK
        PrintListToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Hands off to ViewResumeToolStripMenuItem, which repeats the selection check before opening
    ''' the file.
    ''' </summary>
    Private Sub ViewSelectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewSelectedToolStripMenuItem.Click
        'VIEWS SELECTED LIST ITEM
        If ListBox1.SelectedIndex = -1 Then

            MsgBox("No entry selected")
        Else
            ViewResumeToolStripMenuItem.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Opens Preferences and passes the current folder to it. The _1 variant below is the one bound
    ''' to the menu click and also copies the monitoring state.
    ''' </summary>
    Private Sub PreferencesToolStripMenuItem_Click(sender As Object, e As EventArgs)
        'Preferences window on settings click clock

        Dim preference As New Preferences
        preference.Show()

        If dafultfldrTextBox.Text.Length > 0 Then
            preference.devltBox.Text = dafultfldrTextBox.Text
        End If
    End Sub



    ''' <summary>
    ''' Applies a list background colour stored by name in the registry. A missing key, an empty
    ''' value, or "0" (GetValue's default) leaves the current colour.
    ''' </summary>
    Public Sub getbackcolor()

        Dim getcolor As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\NorreVan\\List Backcolor\\", False)
        If getcolor Is Nothing Then

        Else
            Dim backcoler As String = getcolor.GetValue("Backcolor", 0).ToString
            getcolor.Close()
            If backcoler = "" Then


                Exit Sub
            End If
            If backcoler = "0" Then


                Exit Sub
            End If

            ListBox1.BackColor = Color.FromName(backcoler)
        End If


    End Sub

    ''' <summary>
    ''' Same scheme as getbackcolor, applied to the list's text colour from its own subkey.
    ''' </summary>
    Public Sub getforecolor()

        Dim getcolor As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\NorreVan\\List Forecolor\\", False)
        If getcolor Is Nothing Then

        Else
            Dim forecoler As String = getcolor.GetValue("Forecolor", 0).ToString
            getcolor.Close()
            If forecoler = "" Then


                Exit Sub
            End If
            If forecoler = "0" Then


                Exit Sub
            End If

            ListBox1.ForeColor = Color.FromName(forecoler)
        End If


    End Sub

    ''' <summary>
    ''' Fills dafultfldrTextBox from the registry and skips a missing key, an empty value or "0".
    ''' Whether the folder exists is checked later, when it is counted or scanned.
    ''' </summary>
    Public Sub getdefaultfolder()
        Dim getfldrchk As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\NorreVan\\Default Folder\\", False)
        If getfldrchk Is Nothing Then


        Else
            Dim defaultfldr As String = getfldrchk.GetValue("Folder", 0).ToString
            getfldrchk.Close()
            If defaultfldr = "" Then


                Exit Sub
            End If
            If defaultfldr = "0" Then


                Exit Sub
            End If

            dafultfldrTextBox.Text = defaultfldr
        End If

    End Sub

    Private Sub lstclearMenuItem_Click(sender As Object, e As EventArgs) Handles lstclearMenuItem.Click
        ClearResultsToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Copies every listed file found in the current default folder to a folder the user chooses.
    ''' List entries from other folders, such as those loaded from search history, are not copied.
    ''' </summary>
    Private Sub CopyListItemsMenuItem_Click(sender As Object, e As EventArgs) Handles CopyListItemsMenuItem.Click


        If ListBox1.Items.Count = 0 Then
            MsgBox("Resume list is emnpty.")

        Else
            MsgBox("Please select destination for files.")

            Dim vv As New FolderBrowserDialog
            Dim result As DialogResult
            result = vv.ShowDialog

            If result = DialogResult.Cancel Then
                Exit Sub


            Else


                movlocBox.Text = vv.SelectedPath
                Dim myitems As Array
                Dim itemstring As String
                myitems = System.IO.Directory.GetFileSystemEntries(dafultfldrTextBox.Text)


                For Each itemstring In myitems
                    If ListBox1.Items.Contains(itemstring) Then
                        ' InStrRev gives the 1-based position of the last separator. For example,
                        ' "C:\a\cv.txt" has length 11 and its last separator at 5, so Right(…, 6)
                        ' yields "cv.txt".
                        Dim loc As Integer = InStrRev(itemstring, Path.DirectorySeparatorChar)
                        Dim size As Integer = Len(itemstring)
                        size = size - loc
                        FileCopy(itemstring, movlocBox.Text + Path.DirectorySeparatorChar + Microsoft.VisualBasic.Right(itemstring, size))
                    End If

                Next


            End If
        End If
    End Sub

    ''' <summary>
    ''' Both branches only show a message, so the command opens no feature for either state.
    ''' </summary>
    Private Sub ScanmultiplMenuItem2_Click(sender As Object, e As EventArgs) Handles ScanmultiplMenuItem2.Click

        If paidbox.CheckState = CheckState.Unchecked Then
            MsgBox("Please register to access the advanced feature!")

        End If

        If paidbox.CheckState = CheckState.Checked Then
            MsgBox("Please use the registered version!")
        End If

    End Sub

    ''' <summary>
    ''' If the default FleSave form instance is minimized, it is restored and no new window opens.
    ''' Otherwise the program folder is created when missing and a fresh FleSave instance is shown.
    ''' </summary>
    Private Sub SavSrchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SavSrchToolStripMenuItem.Click

        If FleSave.WindowState = FormWindowState.Minimized Then
            FleSave.WindowState = FormWindowState.Normal

            Exit Sub

        End If
        'FOLDER CREATOR - ENSURES FOLDER EXIST WHEN PROGRAM IS FIRST RUN
        If Not System.IO.Directory.Exists("C:\Program Files\NorreVan") Then
            System.IO.Directory.CreateDirectory("C:\Program Files\NorreVan")
        End If

        'END OF FOLDER CHECK CREATING SECTION
        Dim formingtotxt As New FleSave
        formingtotxt.Show()

    End Sub

    ''' <summary>
    ''' Opens a saved search record from the user's AppData searches folder, creating that folder
    ''' first. The result list is then replaced with one entry per line of the chosen text file.
    ''' </summary>
    Private Sub SrchHstoryMenuItem_Click(sender As Object, e As EventArgs) Handles SrchHstoryMenuItem.Click

        If System.IO.Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\NorreVan\Searches\") = False Then
            System.IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\NorreVan\Searches\")
            Thread.Sleep(1000)

        End If

        Dim openfle As New OpenFileDialog
        openfle.Title = "Open File Search Record"
        openfle.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\NorreVan\Searches\"
        openfle.Filter = "Text files (*.txt)|*.txt"
        openfle.RestoreDirectory = True
        If openfle.ShowDialog() = DialogResult.OK Then
            ListBox1.Items.Clear()
            Dim sw As New StreamReader(openfle.FileName)
            Do While Not sw.EndOfStream

                ListBox1.Items.Add(sw.ReadLine)
            Loop
            sw.Close()

        End If


    End Sub


    ''' <summary>
    ''' Reads every entry of the default folder into RTBExtnded, appending each file's lines after
    ''' the previous file's. itemcount and cntfwndBox are reset for each file.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs)

        Dim itemstring As String
        Dim myitems As Array
        myitems = System.IO.Directory.GetFileSystemEntries(dafultfldrTextBox.Text)
        RTBExtnded.Clear()

        Dim sr As StreamReader
        Dim sit As String
        Dim itemcount As Integer
        For Each itemstring In myitems
            itemcount = 0
            cntfwndBox.Text = "0"
            sr = New StreamReader(itemstring)
            Do While Not sr.EndOfStream
                sit = sr.ReadLine
                RTBExtnded.Text += sit & Chr(13)

            Loop
            sr.Close()

        Next

    End Sub


    ''' <summary>
    ''' Counts monitoring ticks in montxt. Each increment triggers montxt_TextChanged.
    ''' </summary>
    Private Sub montrTimer_Tick(sender As Object, e As EventArgs) Handles montrTimer.Tick

        montxt.Text = CStr(CInt(montxt.Text) + 1)

    End Sub

    ''' <summary>
    ''' Turning instant notify on records the current filtered entries as already seen in hdnlstBox,
    ''' stores their count as the baseline, and starts montrTimer. Turning it off stops the timer
    ''' and resets the tick count.
    ''' </summary>
    Private Sub insntnotifyCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles insntnotifyCheckBox.CheckedChanged
        If loadinTimer.Enabled = True Then
            Exit Sub
        End If

        If insntnotifyCheckBox.CheckState = CheckState.Unchecked Then
            If montrTimer.Enabled = True Then
                montrTimer.Stop()
            End If
            If montrTimer.Enabled = True Then
                montrTimer.Enabled = False
            End If


            montxt.Text = "0"

            Exit Sub

        End If

        Dim itemstring As String
        Dim myitems As Array
        ' This takes the snapshot against which montxt_TextChanged later detects new files.
        ' Entries are added to hdnlstBox without clearing it, so toggling on again leaves earlier
        ' paths in place.
        myitems = System.IO.Directory.GetFileSystemEntries(dafultfldrTextBox.Text)
        matchngTextBox.Text = "0"
        Dim itemcount As Integer
        itemcount = 0

        'COUNTS THE FILES
        Dim rstfiletype As Boolean
        For Each itemstring In myitems
            rstfiletype = itemstring.Contains("~")
            If rstfiletype Then

            Else
                rstfiletype = itemstring.Contains("$")
                If rstfiletype Then

                    Continue For

                End If

                itemcount = itemcount + 1
                hdnlstBox.Items.Add(itemstring)

            End If

        Next
        crntresmeTextBox.Text = itemcount.ToString
        montrTimer.Start()

    End Sub

    ''' <summary>
    ''' Runs on every monitoring tick. When the frequency option is checked, work happens only when
    ''' the tick count equals ptstp. For example, with ptstp "5" the folder is rechecked every five
    ''' ticks.
    ''' </summary>
    Private Sub montxt_TextChanged(sender As Object, e As EventArgs) Handles montxt.TextChanged


        'MONITORS THE FOLDER DEFINED BY USER FOR INCOMING RESUMES


        If loadinTimer.Enabled = True Then
            Exit Sub
        End If

        If freeqncyCheckBox.CheckState = CheckState.Checked Then
            If ptstp.Text <> montxt.Text Then
                Exit Sub

            End If
        End If
        Dim itemstring As String
        Dim myitems As Array
        myitems = System.IO.Directory.GetFileSystemEntries(dafultfldrTextBox.Text)
        Dim itemcount As Integer
        itemcount = 0

        'COUNTS THE FILES
        Dim rstfiletype As Boolean
        For Each itemstring In myitems
            rstfiletype = itemstring.Contains("~")
            If rstfiletype Then

            Else
                rstfiletype = itemstring.Contains("$")
                If rstfiletype Then

                    Continue For

                End If

                itemcount = itemcount + 1

            End If

        Next


        ' New files are collected only when the filtered count rises above the baseline. If one
        ' file is removed and another added within one interval, the count stays equal and nothing
        ' is collected.
        If itemcount > CInt(crntresmeTextBox.Text) Then
            incmngLabel.Visible = True
            Dim newresms As String = ""
            For Each itemstring In myitems
                rstfiletype = itemstring.Contains("~")
                If rstfiletype Then

                Else
                    rstfiletype = itemstring.Contains("$")
                    If rstfiletype Then

                        Continue For

                    End If
                    ' Already-seen paths are skipped. New ones go into hidnListBox2 once each,
                    ' where they wait until incmngLabel is clicked.
                    If hdnlstBox.Items.Contains(itemstring) Then
                        Continue For
                    End If
                    If hdnlstBox.Items.Contains(itemstring) = False Then

                        If hidnListBox2.Items.Contains(itemstring) = False Then
                            hidnListBox2.Items.Add(itemstring)

                        Else


                        End If
                    End If
                End If
            Next
            ' Resetting the counter re-enters this handler with "0". If the frequency option is
            ' off, or ptstp is "0", that re-entry rescans straight away and finds no further rise.
            montxt.Text = "0"
            crntresmeTextBox.Text = itemcount.ToString
        Else

            ' Without a rise in the count, the counter still wraps to zero at ptstp, so the next
            ' check comes after another full interval.
            If ptstp.Text = montxt.Text Then
                montxt.Text = "0"
            End If
        End If


    End Sub

    Private Sub freeqncyCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles freeqncyCheckBox.CheckedChanged

    End Sub

    ''' <summary>
    ''' Opens Preferences and copies the current folder and both checkbox states into it. The combo
    ''' selections and the "Stop" button state are copied only while montrTimer is running.
    ''' </summary>
    Private Sub PreferencesToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles PreferencesToolStripMenuItem.Click
        'Preferences window on settings click clock

        Dim settingswindow As New Preferences
        settingswindow.Show()

        If dafultfldrTextBox.Text.Length > 0 Then
            settingswindow.devltBox.Text = dafultfldrTextBox.Text
        End If

        If freeqncyCheckBox.CheckState = CheckState.Checked Then
            settingswindow.freeqncyCheckBox.CheckState = CheckState.Checked
        End If

        If insntnotifyCheckBox.CheckState = CheckState.Checked Then
            settingswindow.insntnotifyCheckBox.CheckState = CheckState.Checked
        End If
        If montrTimer.Enabled = True Then
            settingswindow.nmbrslctedComboBox.Enabled = True
            settingswindow.freeqncyComboBox.Enabled = True
            settingswindow.StrtButton.Enabled = True
            settingswindow.StrtButton.Text = "Stop"
            settingswindow.freeqncyComboBox.SelectedIndex = freeqncyComboBox.SelectedIndex
            settingswindow.nmbrslctedComboBox.SelectedIndex = nmbrslctedComboBox.SelectedIndex

        End If

    End Sub

    ''' <summary>
    ''' Shows the pending new files in an Incoming window and moves them into hdnlstBox, so later
    ''' monitoring passes treat them as seen. hidnListBox2 is cleared only after the loop, because
    ''' removing items while enumerating the same collection would throw.
    ''' </summary>
    Private Sub incmngLabel_Click(sender As Object, e As EventArgs) Handles incmngLabel.Click
        Dim newrezumes As New Incoming
        newrezumes.Show()
        incmngLabel.Visible = False
        For Each thin As String In hidnListBox2.Items
            newrezumes.hotestBox.Items.Add(thin)
            hdnlstBox.Items.Add(thin)
            Dim getnummbr As Integer = crntresmeTextBox.Text
            crntresmeTextBox.Text = getnummbr.ToString
        Next
        hidnListBox2.Items.Clear()

    End Sub

    Private Sub RTBExtnded_TextChanged(sender As Object, e As EventArgs) Handles RTBExtnded.TextChanged

    End Sub

End Class
