Public Class FleSave
    ' This code segment is used to 
    ' reference the Form1 control variables. 
    Public myCaller As Form1

    Private Sub SavButton_Click(sender As System.Object, e As System.EventArgs) Handles SavButton.Click


        ' The path is this folder, in the user's own application data, plus the typed text plus
        ' ".txt": "jobs" gives ...\NorreVan\Searches\jobs.txt, and an empty box gives ".txt".
        Dim destinationDirectory As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\NorreVan\Searches\"
        If (Not System.IO.Directory.Exists(destinationDirectory)) Then
            System.IO.Directory.CreateDirectory(destinationDirectory)
            System.Threading.Thread.Sleep(800)
        End If
        ' Create a file name for the file you want to Create()
        If Not (System.IO.File.Exists(destinationDirectory + TextBox1.Text & ".txt")) Then

            Dim fs As System.IO.StreamWriter = System.IO.File.CreateText(destinationDirectory + TextBox1.Text & ".txt")
            ' Reads the list from the Form1 default instance, not from myCaller.
            For Each Item In Form1.ListBox1.Items
                fs.WriteLine(Item.ToString)
            Next
            fs.Close()
        End If

        Dim file As Integer
        file = FreeFile()
        ' Output mode replaces any earlier contents, so saving under an existing name overwrites
        ' that search.
        FileOpen(file, destinationDirectory & TextBox1.Text & ".txt", OpenMode.Output)
        For Each Item In Form1.ListBox1.Items
            PrintLine(file, Item.ToString)
        Next
        FileClose(file)
        MsgBox("Search record " & TextBox1.Text & " saved to folder." & vbCr & destinationDirectory & TextBox1.Text & ".txt")


    End Sub

    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        Select Case e.KeyCode
            Case Keys.OemPeriod
                Dim s As String = TextBox1.Text
                TextBox1.Text = ""
                TextBox1.Refresh()
                ' KeyUp runs after the period is already in the box, so every period is stripped:
                ' "a.b." becomes "ab".
                TextBox1.Text = Replace(s, ".", "")
                e.Handled = True
                MsgBox(prompt:="Please enter file name only without extension.")

        End Select


    End Sub

    Private Sub CanButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanButton.Click
        Me.Close()
    End Sub
End Class
