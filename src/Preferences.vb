' Lets the user pick the main list's background and text colors, a default folder, and how that
' folder is watched, applying each choice straight onto the default instance of Form1. Colors and
' the folder path are stored under the current user's registry. Each choice flows from a dialog
' into a text box, and the save routines write that text box's value, so the box must be filled
' before a save runs. The two watch check boxes untick each other, and their handlers re-enter one
' another. The Start button turns the chosen frequency into seconds, snapshots the folder listing
' into Form1 and starts Form1's timer, and the same button later stops it.
Imports Microsoft.Win32
Imports Microsoft.Win32.Registry
Imports System.IO
Imports System.IO.File
Imports System.IO.Directory
Imports Microsoft.VisualBasic.FileIO
Public Class Preferences
    Public myCaller As Form1 'Added to get hyperlink fix
    Private Sub Preferences_InputLanguageChanging(ByVal sender As Object, ByVal e As System.Windows.Forms.InputLanguageChangingEventArgs) Handles Me.InputLanguageChanging

    End Sub

    Private Sub Preferences_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#Region "Background Colors"

    ''' <summary>
    ''' Only Cancel leaves early; on OK the color goes straight onto Form1's list, and the Color's
    ''' Name text, not its numeric value, goes into the box that setbackclr stores.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim c As New ColorDialog() 'Will get List Box Standard BackColor and Color
        ' With AnyColor on, the dialog's basic palette shows every available color; Button2 turns
        ' this off for the text color.
        c.AnyColor = True

        Dim rslt = c.ShowDialog()
        If rslt = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            Form1.ListBox1.BackColor = c.Color
            bckcolorchoicebox.Text = c.Color.Name
            ' The color is applied either way, but it is written to the registry only while
            ' CheckBox1 is ticked.
            If CheckBox1.CheckState = CheckState.Checked Then
                setbackclr()
            Else
            End If
            Exit Sub
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim c As New ColorDialog() 'Will get List Box Standard Text 
        c.AnyColor = False

        Dim rslt = c.ShowDialog()
        If rslt = Windows.Forms.DialogResult.Cancel Then

            Exit Sub
        Else
            Form1.ListBox1.ForeColor = c.Color
            forecolorchoicebox.Text = c.Color.Name
            ' As with the background color, the registry write depends only on CheckBox2.
            If CheckBox2.CheckState = CheckState.Checked Then
                setforclr()
            Else
            End If
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Clicking the swatch runs the same handler as the button; PerformClick raises Click only when
    ''' the button can be selected, so a disabled Button1 ignores the swatch too.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Button1.PerformClick()
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Button2.PerformClick()
    End Sub

#End Region

#Region "Sub Save Background Color to Registry"

    ''' <summary>
    ''' Opens the key for writing, or creates it when absent (CreateSubKey also returns it
    ''' writable). It then stores the text box's color name as the Backcolor value and closes the
    ''' key to release its handle. The value written is whatever bckcolorchoicebox holds, so Button1
    ''' must have filled it first.
    ''' </summary>
    Sub setbackclr()
        Dim key As Microsoft.Win32.RegistryKey
        key = Registry.CurrentUser.OpenSubKey("SOFTWARE\\NorreVan\\List Backcolor\\", True)
        If key Is Nothing Then
            key = Registry.CurrentUser.CreateSubKey("SOFTWARE\\NorreVan\\List Backcolor\\")
        Else
        End If
        Application.DoEvents()
        key.SetValue("Backcolor", bckcolorchoicebox.Text)
        key.Close()
    End Sub

#End Region

#Region "Sub Save Foreground Color to Registry"

    ''' <summary>
    ''' Same open-or-create pattern as setbackclr under its own key, storing forecolorchoicebox's
    ''' text as the Forecolor value.
    ''' </summary>
    Sub setforclr()
        Dim key As Microsoft.Win32.RegistryKey
        key = Registry.CurrentUser.OpenSubKey("SOFTWARE\\NorreVan\\List Forecolor\\", True)
        If key Is Nothing Then
            key = Registry.CurrentUser.CreateSubKey("SOFTWARE\\NorreVan\\List Forecolor\\")
        Else
        End If
        Application.DoEvents()
        key.SetValue("Forecolor", forecolorchoicebox.Text)
        key.Close()
    End Sub

#End Region

#Region "Default Folder"

    ''' <summary>
    ''' Only fills devltBox; nothing reaches the registry until saveButton is clicked.
    ''' </summary>
    Private Sub brwseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles brwseButton.Click
        Dim fbd As New FolderBrowserDialog
        Dim rslt = fbd.ShowDialog()
        If rslt = Windows.Forms.DialogResult.Cancel Then

            Exit Sub

        Else

            devltBox.Text = fbd.SelectedPath

        End If
    End Sub

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        ' Only an empty box is refused; the path is not checked for existence, so typed text is
        ' stored as it stands.
        If devltBox.Text = "" Then
            MsgBox("No path entered to save.")
        Else
            savfldrpath() 'Save Folder Path
            MsgBox("Path saved " & devltBox.Text)
        End If
    End Sub

#End Region

#Region "Save Default Folder to Registry"

    ''' <summary>
    ''' Writes devltBox's text as the Folder value, creating the key on first use.
    ''' </summary>
    Sub savfldrpath()
        Dim key As Microsoft.Win32.RegistryKey 'Save Folder Path
        key = Registry.CurrentUser.OpenSubKey("SOFTWARE\\NorreVan\\Default Folder\\", True)
        If key Is Nothing Then
            key = Registry.CurrentUser.CreateSubKey("SOFTWARE\\NorreVan\\Default Folder\\")
        Else
        End If
        Application.DoEvents()
        key.SetValue("Folder", devltBox.Text)
        key.Close()
    End Sub

#End Region

#Region "Watch Default Folder"

#Region "Watch Default Folder Immediately"

    ''' <summary>
    ''' Runs both when the user clicks the box and when code sets it, as
    ''' freeqncyCheckBox_CheckedChanged does. The guards run in the order empty path, running timer,
    ''' missing folder. The first and third untick the box and exit; the running-timer guard leaves
    ''' the box as it is and shows its message even when the box is being unticked.
    ''' </summary>
    Private Sub insntnotifyCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles insntnotifyCheckBox.CheckedChanged

        If Form1.dafultfldrTextBox.Text = "" Then
            If insntnotifyCheckBox.Checked Then MsgBox("You must select a default folder to watch first!")
            ' Changing CheckState here raises CheckedChanged again and re-enters this handler,
            ' which then shows no message, as the box is no longer ticked.
            insntnotifyCheckBox.CheckState = CheckState.Unchecked
            Exit Sub
        Else
        End If
        If Form1.montrTimer.Enabled = True Then
            MsgBox("Folder is already being monitored." & Microsoft.VisualBasic.vbCr &
"Click stop to end folder monitoring first.")
            Exit Sub
        Else
        End If
        ' Directory.Exists is false for a missing path and also for one that names a file, so
        ' either case unticks the box.
        If Not Directory.Exists(Form1.dafultfldrTextBox.Text) Then 'If dafault folder is not found
            If insntnotifyCheckBox.Checked Then MsgBox("Can't find " & Form1.dafultfldrTextBox.Text & "")
            insntnotifyCheckBox.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        If insntnotifyCheckBox.CheckState = CheckState.Checked Then

            ' This raises freeqncyCheckBox_CheckedChanged, whose Unchecked path unticks Form1's
            ' "every" box, so only the immediate mode stays on. It runs before the start below,
            ' while no watch is running for that handler to refuse.
            freeqncyCheckBox.CheckState = CheckState.Unchecked

        Else
        End If
        ' Form1's box takes this box's final state, whichever way it went.
        If insntnotifyCheckBox.CheckState = CheckState.Checked Then
            'Start
            Form1.insntnotifyCheckBox.CheckState = CheckState.Checked
        Else
        End If
        If insntnotifyCheckBox.CheckState = CheckState.Unchecked Then
            'Stop
            Form1.insntnotifyCheckBox.CheckState = CheckState.Unchecked

        End If
        Exit Sub


    End Sub

#End Region

#Region "Watch Default Folder Every ..."

    ''' <summary>
    ''' Uses the same three guards, in the same order, as the immediate handler.
    ''' </summary>
    Private Sub freeqncyCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles freeqncyCheckBox.CheckedChanged

        If Form1.dafultfldrTextBox.Text = "" Then
            If freeqncyCheckBox.Checked Then MsgBox("You must select a default folder to watch first!")
            freeqncyCheckBox.CheckState = CheckState.Unchecked
            Exit Sub
        Else
        End If
        If Form1.montrTimer.Enabled = True Then
            MsgBox("Folder is already being monitored." & Microsoft.VisualBasic.vbCr &
"Click stop to end folder monitoring first.")
            Exit Sub
        Else
        End If
        If Not Directory.Exists(Form1.dafultfldrTextBox.Text) Then 'If default folder is not found
            If freeqncyCheckBox.Checked Then MsgBox("Can't find " & Form1.dafultfldrTextBox.Text & "")
            freeqncyCheckBox.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        ' Ticking unticks the immediate box, which re-enters its handler and clears Form1's
        ' immediate box. It then ticks Form1's "every" box and enables the duration, unit and
        ' Start controls. Unticking only clears Form1's box; those controls stay enabled.
        If freeqncyCheckBox.CheckState = CheckState.Checked Then
            'Start
            insntnotifyCheckBox.CheckState = CheckState.Unchecked
            Form1.freeqncyCheckBox.CheckState = CheckState.Checked
            Form1.insntnotifyCheckBox.CheckState = CheckState.Unchecked
            nmbrslctedComboBox.Enabled = True
            freeqncyComboBox.Enabled = True
            StrtButton.Enabled = True


        Else
            'Stop
            Form1.freeqncyCheckBox.CheckState = CheckState.Unchecked

        End If
        Exit Sub

    End Sub

#End Region

#Region "Start or Stop Watching"

    ''' <summary>
    ''' Validation runs before either branch, so even Stop needs a default folder that still exists.
    ''' </summary>
    Private Sub StrtButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StrtButton.Click

        If Form1.dafultfldrTextBox.Text = "" Then
            MsgBox("You must select a default folder to watch first!")
            Exit Sub
        Else
        End If
        If Not Directory.Exists(Form1.dafultfldrTextBox.Text) Then 'If default folder is not found
            MsgBox("Can't find " & Form1.dafultfldrTextBox.Text & "")
            Exit Sub
        Else
        End If

        'If 2nd checkbox is checked and 1st combobox is empty 
        If freeqncyCheckBox.CheckState = CheckState.Checked And freeqncyComboBox.Text = "Frequency" Then
            MsgBox("Frequency type not selected.")
            Exit Sub
        Else
        End If


        ' The starting texts "Frequency" and "0" mean nothing chosen; these checks apply only in
        ' frequency mode.
        If freeqncyCheckBox.CheckState = CheckState.Checked And
            nmbrslctedComboBox.Text = "0" Then
            MsgBox("Frequency duration must be greater than zero.")
            Exit Sub
        Else
        End If

        'This sets the duration of the timer FDS
        If freeqncyCheckBox.CheckState = CheckState.Checked And
            freeqncyComboBox.Text = "Days" Then
            ' Each unit turns the count into seconds and stores it as text in Form1.ptstp; for
            ' example 3 with Hours gives 3 * 3600 = 10800. CInt needs the count to be numeric
            ' text. In immediate mode no branch matches and ptstp keeps its value.
            Form1.ptstp.Text = CInt(nmbrslctedComboBox.Text) * 86400
        Else
        End If

        If freeqncyCheckBox.CheckState = CheckState.Checked And
            freeqncyComboBox.Text = "Hours" Then
            Form1.ptstp.Text = CInt(nmbrslctedComboBox.Text) * 3600
        Else
        End If

        If freeqncyCheckBox.CheckState = CheckState.Checked And
            freeqncyComboBox.Text = "Minutes" Then
            Form1.ptstp.Text = CInt(nmbrslctedComboBox.Text) * 60
        Else
        End If

        If freeqncyCheckBox.CheckState = CheckState.Checked And
            freeqncyComboBox.Text = "Seconds" Then
            Form1.ptstp.Text = CInt(nmbrslctedComboBox.Text)
        Else
        End If

        ' Start copies the selections by index, so Form1's combo boxes are expected to list the
        ' same items in the same order.
        If StrtButton.Text = "Start" Then

            Form1.freeqncyComboBox.SelectedIndex = freeqncyComboBox.SelectedIndex
            Form1.nmbrslctedComboBox.SelectedIndex = nmbrslctedComboBox.SelectedIndex

            Dim Lst As String = Form1.dafultfldrTextBox.Text 'Create list of files
            Dim fileslst As Array
            ' GetFileSystemEntries returns full paths of both files and subfolders, at the top
            ' level only.
            fileslst = GetFileSystemEntries(Lst)
            Dim Iwrdcnt As Integer = 0
            For Each [resume] As String In fileslst
                Dim cntains As Boolean
                'should not include '~', '$'
                cntains = [resume].Contains("~") 'Ignore
                ' The test looks at the whole path, not only the name, so if the watched folder's
                ' own path has ~ or $ (for example C:\Users\a~b\Docs), every entry is left out.
                ' Entries are added to whatever hdnlstBox already holds.
                If cntains Then
                Else
                    cntains = [resume].Contains("$") 'Ignore
                    If cntains Then

                    Else
                        Form1.hdnlstBox.Items.Add([resume])
                    End If
                End If
            Next
            StrtButton.Text = "Stop"

            Form1.montrTimer.Enabled = True
            Form1.montrTimer.Start()

            ' Exit Sub is required: the text was just set to Stop, so falling through would run
            ' the Stop block at once and undo the start.
            Exit Sub
        Else
        End If

        ' Stop turns off Form1's timer and sets its ptstp and montxt texts back to 0.
        If StrtButton.Text = "Stop" Then

            StrtButton.Text = "Start"
            Form1.montrTimer.Enabled = False
            Form1.montrTimer.Stop()
            Form1.ptstp.Text = "0"
            Form1.montxt.Text = "0"
            Form1.freeqncyComboBox.SelectedIndex = 0
            Form1.nmbrslctedComboBox.SelectedIndex = 0
            ' Here the boxes are cleared to no selection and given back the designer's starting
            ' texts, which Start checks as nothing chosen, while Form1's boxes go back to their
            ' first item.
            freeqncyComboBox.SelectedIndex = -1
            nmbrslctedComboBox.SelectedIndex = -1
            freeqncyComboBox.Text = "Frequency"
            nmbrslctedComboBox.Text = "0"

            Exit Sub
        Else
        End If
    End Sub
#End Region

#End Region

#Region "Top Menu Strip"

    ''' <summary>
    ''' Closes only this form; choices already applied to Form1 stay in place.
    ''' </summary>
    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

#End Region

End Class
