Imports System.Reflection
Imports System.Threading
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Test helper: runs each test's steps on one UI thread with the program's own Form1 default
' instance, and answers the modal message boxes and dialogs it opens, as a user would.
Public Module Ui
    Private marshal As Control
    Private lastAnswered As Form
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    ' The text of each message box the program showed, in order.
    Public ReadOnly Shown As New List(Of String)

    Public ReadOnly Property Form1 As NorreVan.Form1
        Get
            Return NorreVan.My.MyProject.Forms.Form1
        End Get
    End Property

    ' Starts a test: no saved settings but the given registry values (key, value name, data),
    ' no open windows, and a new Form1 loaded.
    Public Sub Fresh(ParamArray saved As String())
        Run(Sub()
                ' Mono's registry keeps each key it has opened under the name it was opened by, so
                ' the values are cleared under the program's own key names, and the keys stay.
                For Each setting In {"List Backcolor\\|Backcolor", "List Forecolor\\|Forecolor", "Default Folder\\|Folder", "User Name|user"}
                    Dim key = Registry.CurrentUser.OpenSubKey("SOFTWARE\\NorreVan\\" & setting.Split("|"c)(0), True)
                    If key IsNot Nothing Then key.DeleteValue(setting.Split("|"c)(1), False)
                Next
                For i = 0 To saved.Length - 1 Step 3
                    Registry.CurrentUser.CreateSubKey(saved(i)).SetValue(saved(i + 1), saved(i + 2))
                Next
            End Sub)
        Restart()
    End Sub

    ' Closes every window and loads a new Form1, keeping the saved settings.
    Public Sub Restart()
        Run(Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                    open.Dispose()
                Next
                NorreVan.My.MyProject.Forms.Form1 = Nothing
                answers.Clear()
                Shown.Clear()
                Form1.Show()
            End Sub)
    End Sub

    ' The open windows of one kind.
    Public Function Opened(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T).Where(Function(f) f.Visible).ToList()
    End Function

    ' Opens Preferences from Form1's Settings menu.
    Public Function OpenPreferences() As NorreVan.Preferences
        Form1.PreferencesToolStripMenuItem.PerformClick()
        Return Opened(Of NorreVan.Preferences).Single()
    End Function

    ' Clicks a control that has no PerformClick, such as a label.
    Public Sub Click(target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
    End Sub

    ' A new empty folder holding the named files, each with the given text.
    Public Function NewFolder(text As String, ParamArray names As String()) As String
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        For Each name In names
            File.WriteAllText(Path.Combine(folder, name), text)
        Next
        Return folder
    End Function

    ' How many ordering pages the Internet Explorer stand-in has received; with a count given,
    ' first waits a little for one more than that.
    Public Function OrderPages(Optional before As Integer = -1) As Integer
        Dim log = Path.Combine(Environment.CurrentDirectory, "iexplore.log")
        For i = 1 To 50
            Dim count = If(File.Exists(log), File.ReadAllLines(log).Count(Function(l) l.EndsWith("/ResumeFilter.html")), 0)
            If count > before Then Return count
            Threading.Thread.Sleep(100)
        Next
        Return before
    End Function

    ' Where ShellResume leaves its mark when the shell opens it.
    Public ReadOnly ShellOpened As String = Path.Combine(Environment.CurrentDirectory, "opened")

    ' A "resume" that leaves the file ShellOpened when it is handed to the shell, which runs an
    ' executable file.
    Public Function ShellResume() As String
        Dim resumeFile = Path.Combine(NewFolder("#!/bin/sh" & vbLf & "touch opened" & vbLf, "a.sh"), "a.sh")
        Diagnostics.Process.Start("chmod", "+x " & resumeFile).WaitForExit()
        File.Delete(ShellOpened)
        Return resumeFile
    End Function

    ' Runs the steps on the UI thread and waits for them.
    Public Sub Run(steps As Action)
        If marshal Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim loopThread As New Thread(Sub()
                                             marshal = New Control()
                                             marshal.CreateControl()
                                             Dim answerer As New Windows.Forms.Timer With {.Interval = 100}
                                             AddHandler answerer.Tick, AddressOf AnswerOpenDialog
                                             answerer.Start()
                                             ready.Set()
                                             Application.Run()
                                         End Sub)
            loopThread.IsBackground = True
            loopThread.Start()
            ready.WaitOne()
        End If
        Dim running = marshal.BeginInvoke(steps)
        If Not running.AsyncWaitHandle.WaitOne(60000) Then Throw New TimeoutException("UI steps still running")
        marshal.EndInvoke(running)
    End Sub

    ' Lets the program's timers run for a while.
    Public Sub Wait(seconds As Double)
        Thread.Sleep(CInt(seconds * 1000))
        Run(Sub() Application.DoEvents())
    End Sub

    ' Queues the answer to the next message box: the caption of the button to press.
    Public Sub Press(caption As String)
        answers.Enqueue(Sub(box) ClickButton(box, caption))
    End Sub

    ' Queues the answer to the next dialog: a folder, a file or a colour, then OK.
    Public Sub Choose(value As Object)
        answers.Enqueue(Sub(shown)
                            Dim dialog As Object = Field(shown, "owner")
                            If TypeOf dialog Is FileDialog Then
                                CType(Field(dialog, "fileNameComboBox"), ComboBox).Text = value
                                CType(Field(dialog, "openSaveButton"), Button).PerformClick()
                            ElseIf TypeOf dialog Is FolderBrowserDialog Then
                                CType(dialog, FolderBrowserDialog).SelectedPath = value
                                CType(Field(dialog, "okButton"), Button).PerformClick()
                            Else
                                CType(dialog, ColorDialog).Color = value
                                CType(Field(dialog, "okButton"), Button).PerformClick()
                            End If
                        End Sub)
    End Sub

    Private Sub AnswerOpenDialog(sender As Object, e As EventArgs)
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not open.Modal OrElse Not open.Visible OrElse open Is lastAnswered Then Continue For
            lastAnswered = open
            Dim text = TryCast(Field(open, "msgbox_text"), String)
            If text IsNot Nothing Then Shown.Add(text)
            If answers.Count > 0 Then
                answers.Dequeue()(open)
            ElseIf Not ClickButton(open, "OK") AndAlso Not ClickButton(open, "No") Then
                open.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    Private Function ClickButton(box As Control, caption As String) As Boolean
        For Each c As Control In box.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = caption Then
                CType(c, Button).PerformClick()
                Return True
            End If
            If ClickButton(c, caption) Then Return True
        Next
        Return False
    End Function

    Private Function Field(target As Object, name As String) As Object
        Dim t = target.GetType()
        Do While t IsNot Nothing
            Dim found = t.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
            If found IsNot Nothing Then Return found.GetValue(target)
            t = t.BaseType
        Loop
        Return Nothing
    End Function
End Module
