' Manages a list of file paths held in hotestBox, with menu commands to clear it, remove or open
' one entry, print it and copy the listed files into a chosen folder. Printing is allowed only
' when the paidbox checkbox on Form1 is checked. The list is first written out, one entry per
' line, to Print.txt in the startup folder, then handed to the print dialog.
Imports System.IO

Public Class Incoming
    Private Sub lstclearMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstclearMenuItem.Click
        hotestBox.Items.Clear()

    End Sub

    Private Sub DeleteSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSelectedToolStripMenuItem.Click
        ' A SelectedIndex of -1 means nothing is selected, and RemoveAt would throw for it, so the
        ' user is told instead.
        If hotestBox.SelectedIndex = -1 Then
            MsgBox("No entry selected")
        Else
            Dim SelectedIndex As Integer = hotestBox.SelectedIndex
            hotestBox.Items.RemoveAt(SelectedIndex)
        End If
    End Sub

    Private Sub PrntLstToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrntLstToolStripMenuItem1.Click
        ' When unchecked, the order menu item on Form1 is clicked from code and printing stops
        ' here.
        If Form1.paidbox.CheckState = CheckState.Unchecked Then
            MsgBox("You must register online to access this feature.")
            Form1.OrderToolStripMenuItem.PerformClick()
            Exit Sub
        End If
        ' The text box is rebuilt from the list on every print, so an empty list leaves it empty
        ' and hits the "Nothing to print" exit below.
        RichTextBox1.Text = ""
        For Each Item In hotestBox.Items
            RichTextBox1.Text = RichTextBox1.Text & Item & vbCr
        Next

        If RichTextBox1.TextLength = 0 Then
            MsgBox("Nothing to print.")
            Exit Sub
        End If
        ' The same Print.txt is rewritten on each print; splitting the text back through Lines
        ' gives one written line per list entry.
        Dim printfile As String = Application.StartupPath & "\" & "Print" & ".txt"

        Using sw As StreamWriter = New StreamWriter(printfile)
            For Each line As String In RichTextBox1.Lines

                sw.WriteLine(line)
            Next
        End Using
        Application.DoEvents()


        PrintDialog1.Document = PrintDocument1

        Dim result As DialogResult = PrintDialog1.ShowDialog()

        ' Printing starts only when the dialog returns OK; what the pages contain is left to
        ' PrintDocument1's own handlers.
        If result = DialogResult.OK Then
            PrintDocument1.Print()

        End If

    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub CopyListItemsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyListItemsMenuItem.Click
        If hotestBox.Items.Count = 0 Then
            MsgBox("Resume list is emnpty.")
            Exit Sub
        End If
        MsgBox("Please select destination for files.")
        Dim fb As New FolderBrowserDialog

        Dim result As DialogResult = fb.ShowDialog()
        ' On Cancel the method exits before movlocBox is changed, so its earlier folder stays.
        If result = DialogResult.Cancel Then Exit Sub
        movlocBox.Text = fb.SelectedPath

        Dim mover As String = movlocBox.Text

        Dim posz As Integer
        Dim fchars As Integer
        Dim nchars As Integer
        Dim newfile As String

        Dim mtargets() As String = Directory.GetFileSystemEntries(mover)

        ' Each entry is taken as a full source path, and the copy keeps its file name inside the
        ' chosen folder.
        For Each found As String In hotestBox.Items

                If hotestBox.Items.Contains(found) Then
                    ' The name after the last directory separator ("\" on Windows) is kept: for
                    ' "C:\cv\a.doc", posz is 6, nchars 11 and fchars 5, giving "a.doc". With no
                    ' separator, posz is 0 and the whole entry is used.
                    posz = InStrRev(found, Path.DirectorySeparatorChar)
                    nchars = Len(found)
                    fchars = nchars - posz
                    newfile = Strings.Right(found, fchars)
                    FileCopy(found, movlocBox.Text & Path.DirectorySeparatorChar & newfile)
                End If

            Next

        MsgBox("File(s) copied to: " & vbCr & movlocBox.Text)
    End Sub

    Private Sub ViewSelectedToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViewSelectedToolStripMenuItem.Click
        If hotestBox.SelectedIndex = -1 Then
            MsgBox("No entry selected")
            Exit Sub
        End If
        Dim selsy As String = hotestBox.Items(hotestBox.SelectedIndex).ToString
        ' The stored path is passed to Process.Start, which opens it with the program associated
        ' with that file type.
        System.Diagnostics.Process.Start(selsy)
    End Sub
End Class
