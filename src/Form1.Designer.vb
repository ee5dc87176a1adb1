<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChooseFolderMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeywordFilterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearKeywordsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeywordsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrstKeyMenuItem = New System.Windows.Forms.ToolStripTextBox()
        Me.ScndKeyMenuItem = New System.Windows.Forms.ToolStripTextBox()
        Me.ThrdToolStripMenuItem = New System.Windows.Forms.ToolStripTextBox()
        Me.FrthToolStripMenuItem = New System.Windows.Forms.ToolStripTextBox()
        Me.FthToolStripMenuItem = New System.Windows.Forms.ToolStripTextBox()
        Me.SxtMenuItem = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScanmultiplMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartScanToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResultsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearResultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyListItemsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavSrchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SrchHstoryMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.prefMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewResumeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnlockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.dafultfldrTextBox = New System.Windows.Forms.TextBox()
        Me.RTBExtnded = New rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.loadinTimer = New System.Windows.Forms.Timer(Me.components)
        Me.txtTime = New System.Windows.Forms.TextBox()
        Me.paidbox = New System.Windows.Forms.CheckBox()
        Me.ipaddrssTextBox = New System.Windows.Forms.TextBox()
        Me.localregval = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.lstclearMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrntLstToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lodetxt = New System.Windows.Forms.TextBox()
        Me.movlocBox = New System.Windows.Forms.TextBox()
        Me.mnucntBox = New System.Windows.Forms.TextBox()
        Me.cntfwndBox = New System.Windows.Forms.TextBox()
        Me.examiningtxtBox = New System.Windows.Forms.TextBox()
        Me.matchngTextBox = New System.Windows.Forms.TextBox()
        Me.montrTimer = New System.Windows.Forms.Timer(Me.components)
        Me.montxt = New System.Windows.Forms.TextBox()
        Me.insntnotifyCheckBox = New System.Windows.Forms.CheckBox()
        Me.freeqncyCheckBox = New System.Windows.Forms.CheckBox()
        Me.crntresmeTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ptstp = New System.Windows.Forms.TextBox()
        Me.hdnlstBox = New System.Windows.Forms.ListBox()
        Me.hidnListBox2 = New System.Windows.Forms.ListBox()
        Me.incmngLabel = New System.Windows.Forms.Label()
        Me.freeqncyComboBox = New System.Windows.Forms.ComboBox()
        Me.nmbrslctedComboBox = New System.Windows.Forms.ComboBox()
        Me.datusedTextBox = New System.Windows.Forms.TextBox()
        Me.dattdyTextBox = New System.Windows.Forms.TextBox()
        Me.WebDateBrowser = New System.Windows.Forms.WebBrowser()
        Me.wnvrsn = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FolderToolStripMenuItem, Me.KeywordFilterToolStripMenuItem, Me.ToolStripMenuItem1, Me.ResultsMenuItem, Me.prefMenuItem, Me.ViewMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1192, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FolderToolStripMenuItem
        '
        Me.FolderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChooseFolderMenuItem, Me.ExitToolStripMenuItem})
        Me.FolderToolStripMenuItem.Name = "FolderToolStripMenuItem"
        Me.FolderToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.FolderToolStripMenuItem.Text = "Folder"
        '
        'ChooseFolderMenuItem
        '
        Me.ChooseFolderMenuItem.Name = "ChooseFolderMenuItem"
        Me.ChooseFolderMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ChooseFolderMenuItem.Text = "Choose Folder"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'KeywordFilterToolStripMenuItem
        '
        Me.KeywordFilterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearKeywordsMenuItem, Me.KeywordsMenuItem})
        Me.KeywordFilterToolStripMenuItem.Name = "KeywordFilterToolStripMenuItem"
        Me.KeywordFilterToolStripMenuItem.Size = New System.Drawing.Size(94, 20)
        Me.KeywordFilterToolStripMenuItem.Text = "Keyword Filter"
        '
        'ClearKeywordsMenuItem
        '
        Me.ClearKeywordsMenuItem.Name = "ClearKeywordsMenuItem"
        Me.ClearKeywordsMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ClearKeywordsMenuItem.Text = "Clear Keywords"
        '
        'KeywordsMenuItem
        '
        Me.KeywordsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FrstKeyMenuItem, Me.ScndKeyMenuItem, Me.ThrdToolStripMenuItem, Me.FrthToolStripMenuItem, Me.FthToolStripMenuItem, Me.SxtMenuItem})
        Me.KeywordsMenuItem.Name = "KeywordsMenuItem"
        Me.KeywordsMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.KeywordsMenuItem.Text = "Keywords"
        '
        'FrstKeyMenuItem
        '
        Me.FrstKeyMenuItem.Name = "FrstKeyMenuItem"
        Me.FrstKeyMenuItem.Size = New System.Drawing.Size(152, 23)
        Me.FrstKeyMenuItem.Text = "First"
        '
        'ScndKeyMenuItem
        '
        Me.ScndKeyMenuItem.Name = "ScndKeyMenuItem"
        Me.ScndKeyMenuItem.Size = New System.Drawing.Size(212, 23)
        Me.ScndKeyMenuItem.Text = "Second"
        '
        'ThrdToolStripMenuItem
        '
        Me.ThrdToolStripMenuItem.Name = "ThrdToolStripMenuItem"
        Me.ThrdToolStripMenuItem.Size = New System.Drawing.Size(272, 23)
        Me.ThrdToolStripMenuItem.Text = "Third"
        '
        'FrthToolStripMenuItem
        '
        Me.FrthToolStripMenuItem.Name = "FrthToolStripMenuItem"
        Me.FrthToolStripMenuItem.Size = New System.Drawing.Size(332, 23)
        Me.FrthToolStripMenuItem.Text = "Fourth"
        '
        'FthToolStripMenuItem
        '
        Me.FthToolStripMenuItem.Name = "FthToolStripMenuItem"
        Me.FthToolStripMenuItem.Size = New System.Drawing.Size(392, 23)
        Me.FthToolStripMenuItem.Text = "Fifth"
        '
        'SxtMenuItem
        '
        Me.SxtMenuItem.Name = "SxtMenuItem"
        Me.SxtMenuItem.Size = New System.Drawing.Size(452, 23)
        Me.SxtMenuItem.Text = "Sixth"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ScanmultiplMenuItem2, Me.StartScanToolStripMenuItem1})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(71, 20)
        Me.ToolStripMenuItem1.Text = "Start Scan"
        '
        'ScanmultiplMenuItem2
        '
        Me.ScanmultiplMenuItem2.Name = "ScanmultiplMenuItem2"
        Me.ScanmultiplMenuItem2.Size = New System.Drawing.Size(155, 22)
        Me.ScanmultiplMenuItem2.Text = "Advanced Scan"
        '
        'StartScanToolStripMenuItem1
        '
        Me.StartScanToolStripMenuItem1.Name = "StartScanToolStripMenuItem1"
        Me.StartScanToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.StartScanToolStripMenuItem1.Text = "Start Scan"
        '
        'ResultsMenuItem
        '
        Me.ResultsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearResultsToolStripMenuItem, Me.CopyListItemsMenuItem, Me.PrintListToolStripMenuItem, Me.SavSrchToolStripMenuItem, Me.SrchHstoryMenuItem})
        Me.ResultsMenuItem.Name = "ResultsMenuItem"
        Me.ResultsMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.ResultsMenuItem.Text = "Results"
        '
        'ClearResultsToolStripMenuItem
        '
        Me.ClearResultsToolStripMenuItem.Name = "ClearResultsToolStripMenuItem"
        Me.ClearResultsToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ClearResultsToolStripMenuItem.Text = "Clear Results"
        '
        'CopyListItemsMenuItem
        '
        Me.CopyListItemsMenuItem.Name = "CopyListItemsMenuItem"
        Me.CopyListItemsMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.CopyListItemsMenuItem.Text = "Copy List Items"
        '
        'PrintListToolStripMenuItem
        '
        Me.PrintListToolStripMenuItem.Name = "PrintListToolStripMenuItem"
        Me.PrintListToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.PrintListToolStripMenuItem.Text = "Print List"
        '
        'SavSrchToolStripMenuItem
        '
        Me.SavSrchToolStripMenuItem.Name = "SavSrchToolStripMenuItem"
        Me.SavSrchToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.SavSrchToolStripMenuItem.Text = "Save Search As"
        '
        'SrchHstoryMenuItem
        '
        Me.SrchHstoryMenuItem.Name = "SrchHstoryMenuItem"
        Me.SrchHstoryMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.SrchHstoryMenuItem.Text = "Search History"
        '
        'prefMenuItem
        '
        Me.prefMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreferencesToolStripMenuItem})
        Me.prefMenuItem.Name = "prefMenuItem"
        Me.prefMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.prefMenuItem.Text = "Settings"
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.PreferencesToolStripMenuItem.Text = "Preferences"
        '
        'ViewMenuItem
        '
        Me.ViewMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewResumeToolStripMenuItem})
        Me.ViewMenuItem.Name = "ViewMenuItem"
        Me.ViewMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewMenuItem.Text = "View"
        '
        'ViewResumeToolStripMenuItem
        '
        Me.ViewResumeToolStripMenuItem.Name = "ViewResumeToolStripMenuItem"
        Me.ViewResumeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.ViewResumeToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ViewResumeToolStripMenuItem.Text = "View Resume"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem1, Me.OrderToolStripMenuItem, Me.UnlockToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(111, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'OrderToolStripMenuItem
        '
        Me.OrderToolStripMenuItem.Name = "OrderToolStripMenuItem"
        Me.OrderToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.OrderToolStripMenuItem.Text = "Order"
        '
        'UnlockToolStripMenuItem
        '
        Me.UnlockToolStripMenuItem.Name = "UnlockToolStripMenuItem"
        Me.UnlockToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.UnlockToolStripMenuItem.Text = "Unlock"
        '
        'dafultfldrTextBox
        '
        Me.dafultfldrTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dafultfldrTextBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.dafultfldrTextBox.Location = New System.Drawing.Point(431, 2)
        Me.dafultfldrTextBox.Name = "dafultfldrTextBox"
        Me.dafultfldrTextBox.Size = New System.Drawing.Size(382, 20)
        Me.dafultfldrTextBox.TabIndex = 2
        '
        'RTBExtnded
        '
        Me.RTBExtnded.Location = New System.Drawing.Point(86, 100)
        Me.RTBExtnded.Name = "RTBExtnded"
        Me.RTBExtnded.Size = New System.Drawing.Size(1064, 198)
        Me.RTBExtnded.TabIndex = 5
        Me.RTBExtnded.Text = ""
        Me.RTBExtnded.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'loadinTimer
        '
        Me.loadinTimer.Enabled = True
        Me.loadinTimer.Interval = 1000
        '
        'txtTime
        '
        Me.txtTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTime.Location = New System.Drawing.Point(585, 229)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(25, 20)
        Me.txtTime.TabIndex = 150
        Me.txtTime.Text = "0"
        Me.txtTime.Visible = False
        '
        'paidbox
        '
        Me.paidbox.AutoSize = True
        Me.paidbox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.paidbox.Location = New System.Drawing.Point(171, 77)
        Me.paidbox.Name = "paidbox"
        Me.paidbox.Size = New System.Drawing.Size(46, 17)
        Me.paidbox.TabIndex = 151
        Me.paidbox.Text = "paid"
        Me.paidbox.UseVisualStyleBackColor = True
        Me.paidbox.Visible = False
        '
        'ipaddrssTextBox
        '
        Me.ipaddrssTextBox.Location = New System.Drawing.Point(157, 450)
        Me.ipaddrssTextBox.Name = "ipaddrssTextBox"
        Me.ipaddrssTextBox.Size = New System.Drawing.Size(192, 20)
        Me.ipaddrssTextBox.TabIndex = 157
        Me.ipaddrssTextBox.Visible = False
        '
        'localregval
        '
        Me.localregval.Location = New System.Drawing.Point(641, 437)
        Me.localregval.Name = "localregval"
        Me.localregval.Size = New System.Drawing.Size(85, 20)
        Me.localregval.TabIndex = 156
        Me.localregval.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.RichTextBox1.Location = New System.Drawing.Point(367, 304)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(491, 143)
        Me.RichTextBox1.TabIndex = 158
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.Navy
        Me.ListBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.LightCyan
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(0, 24)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(1192, 368)
        Me.ListBox1.TabIndex = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lstclearMenuItem, Me.DeleteSelectedToolStripMenuItem, Me.PrntLstToolStripMenuItem1, Me.ViewSelectedToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(155, 92)
        '
        'lstclearMenuItem
        '
        Me.lstclearMenuItem.Name = "lstclearMenuItem"
        Me.lstclearMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.lstclearMenuItem.Text = "Clear List"
        '
        'DeleteSelectedToolStripMenuItem
        '
        Me.DeleteSelectedToolStripMenuItem.Name = "DeleteSelectedToolStripMenuItem"
        Me.DeleteSelectedToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.DeleteSelectedToolStripMenuItem.Text = "Delete Selected"
        '
        'PrntLstToolStripMenuItem1
        '
        Me.PrntLstToolStripMenuItem1.Name = "PrntLstToolStripMenuItem1"
        Me.PrntLstToolStripMenuItem1.Size = New System.Drawing.Size(154, 22)
        Me.PrntLstToolStripMenuItem1.Text = "Print List"
        '
        'ViewSelectedToolStripMenuItem
        '
        Me.ViewSelectedToolStripMenuItem.Name = "ViewSelectedToolStripMenuItem"
        Me.ViewSelectedToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ViewSelectedToolStripMenuItem.Text = "View Selected"
        '
        'lodetxt
        '
        Me.lodetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lodetxt.Location = New System.Drawing.Point(12, 168)
        Me.lodetxt.Name = "lodetxt"
        Me.lodetxt.Size = New System.Drawing.Size(25, 20)
        Me.lodetxt.TabIndex = 159
        Me.lodetxt.Text = "0"
        Me.lodetxt.Visible = False
        '
        'movlocBox
        '
        Me.movlocBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.movlocBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.movlocBox.Location = New System.Drawing.Point(391, 51)
        Me.movlocBox.Name = "movlocBox"
        Me.movlocBox.Size = New System.Drawing.Size(382, 20)
        Me.movlocBox.TabIndex = 160
        Me.movlocBox.Visible = False
        '
        'mnucntBox
        '
        Me.mnucntBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnucntBox.Location = New System.Drawing.Point(12, 51)
        Me.mnucntBox.Name = "mnucntBox"
        Me.mnucntBox.Size = New System.Drawing.Size(25, 20)
        Me.mnucntBox.TabIndex = 161
        Me.mnucntBox.Text = "0"
        Me.mnucntBox.Visible = False
        '
        'cntfwndBox
        '
        Me.cntfwndBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cntfwndBox.Location = New System.Drawing.Point(999, 2)
        Me.cntfwndBox.Name = "cntfwndBox"
        Me.cntfwndBox.Size = New System.Drawing.Size(25, 20)
        Me.cntfwndBox.TabIndex = 162
        Me.cntfwndBox.Text = "0"
        Me.cntfwndBox.Visible = False
        '
        'examiningtxtBox
        '
        Me.examiningtxtBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.examiningtxtBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.examiningtxtBox.Location = New System.Drawing.Point(0, 24)
        Me.examiningtxtBox.Name = "examiningtxtBox"
        Me.examiningtxtBox.Size = New System.Drawing.Size(382, 20)
        Me.examiningtxtBox.TabIndex = 163
        Me.examiningtxtBox.Visible = False
        '
        'matchngTextBox
        '
        Me.matchngTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.matchngTextBox.Location = New System.Drawing.Point(12, 208)
        Me.matchngTextBox.Name = "matchngTextBox"
        Me.matchngTextBox.Size = New System.Drawing.Size(25, 20)
        Me.matchngTextBox.TabIndex = 164
        Me.matchngTextBox.Text = "0"
        Me.matchngTextBox.Visible = False
        '
        'montrTimer
        '
        Me.montrTimer.Interval = 1000
        '
        'montxt
        '
        Me.montxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.montxt.Location = New System.Drawing.Point(312, 50)
        Me.montxt.Name = "montxt"
        Me.montxt.Size = New System.Drawing.Size(25, 20)
        Me.montxt.TabIndex = 165
        Me.montxt.Text = "0"
        Me.montxt.Visible = False
        '
        'insntnotifyCheckBox
        '
        Me.insntnotifyCheckBox.AutoSize = True
        Me.insntnotifyCheckBox.Location = New System.Drawing.Point(860, 37)
        Me.insntnotifyCheckBox.Name = "insntnotifyCheckBox"
        Me.insntnotifyCheckBox.Size = New System.Drawing.Size(189, 17)
        Me.insntnotifyCheckBox.TabIndex = 167
        Me.insntnotifyCheckBox.Text = "Notify me if resume count changes"
        Me.insntnotifyCheckBox.UseVisualStyleBackColor = True
        Me.insntnotifyCheckBox.Visible = False
        '
        'freeqncyCheckBox
        '
        Me.freeqncyCheckBox.AutoSize = True
        Me.freeqncyCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.freeqncyCheckBox.Location = New System.Drawing.Point(792, 74)
        Me.freeqncyCheckBox.Name = "freeqncyCheckBox"
        Me.freeqncyCheckBox.Size = New System.Drawing.Size(257, 17)
        Me.freeqncyCheckBox.TabIndex = 170
        Me.freeqncyCheckBox.Text = "Notify me if resume count changes every"
        Me.freeqncyCheckBox.UseVisualStyleBackColor = True
        Me.freeqncyCheckBox.Visible = False
        '
        'crntresmeTextBox
        '
        Me.crntresmeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.crntresmeTextBox.Location = New System.Drawing.Point(958, 2)
        Me.crntresmeTextBox.Name = "crntresmeTextBox"
        Me.crntresmeTextBox.Size = New System.Drawing.Size(35, 20)
        Me.crntresmeTextBox.TabIndex = 171
        Me.crntresmeTextBox.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(857, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 172
        Me.Label1.Text = "Resumes Count"
        '
        'ptstp
        '
        Me.ptstp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ptstp.Location = New System.Drawing.Point(1051, 2)
        Me.ptstp.Name = "ptstp"
        Me.ptstp.Size = New System.Drawing.Size(58, 20)
        Me.ptstp.TabIndex = 173
        Me.ptstp.Text = "0"
        Me.ptstp.Visible = False
        '
        'hdnlstBox
        '
        Me.hdnlstBox.FormattingEnabled = True
        Me.hdnlstBox.Location = New System.Drawing.Point(442, 112)
        Me.hdnlstBox.Name = "hdnlstBox"
        Me.hdnlstBox.Size = New System.Drawing.Size(331, 95)
        Me.hdnlstBox.TabIndex = 174
        Me.hdnlstBox.Visible = False
        '
        'hidnListBox2
        '
        Me.hidnListBox2.FormattingEnabled = True
        Me.hidnListBox2.Location = New System.Drawing.Point(452, 323)
        Me.hidnListBox2.Name = "hidnListBox2"
        Me.hidnListBox2.Size = New System.Drawing.Size(331, 95)
        Me.hidnListBox2.TabIndex = 175
        Me.hidnListBox2.Visible = False
        '
        'incmngLabel
        '
        Me.incmngLabel.AutoSize = True
        Me.incmngLabel.BackColor = System.Drawing.Color.GreenYellow
        Me.incmngLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!)
        Me.incmngLabel.ForeColor = System.Drawing.Color.DarkGreen
        Me.incmngLabel.Location = New System.Drawing.Point(505, 281)
        Me.incmngLabel.Name = "incmngLabel"
        Me.incmngLabel.Size = New System.Drawing.Size(221, 17)
        Me.incmngLabel.TabIndex = 176
        Me.incmngLabel.Text = "You have received a new resume!"
        Me.incmngLabel.Visible = False
        '
        'freeqncyComboBox
        '
        Me.freeqncyComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.freeqncyComboBox.ForeColor = System.Drawing.SystemColors.InfoText
        Me.freeqncyComboBox.FormattingEnabled = True
        Me.freeqncyComboBox.Items.AddRange(New Object() {"Days", "Hours", "Minutes", "Seconds"})
        Me.freeqncyComboBox.Location = New System.Drawing.Point(86, 323)
        Me.freeqncyComboBox.Name = "freeqncyComboBox"
        Me.freeqncyComboBox.Size = New System.Drawing.Size(89, 21)
        Me.freeqncyComboBox.TabIndex = 177
        Me.freeqncyComboBox.Text = "Frequency"
        Me.freeqncyComboBox.Visible = False
        '
        'nmbrslctedComboBox
        '
        Me.nmbrslctedComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmbrslctedComboBox.ForeColor = System.Drawing.SystemColors.InfoText
        Me.nmbrslctedComboBox.FormattingEnabled = True
        Me.nmbrslctedComboBox.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60"})
        Me.nmbrslctedComboBox.Location = New System.Drawing.Point(207, 323)
        Me.nmbrslctedComboBox.Name = "nmbrslctedComboBox"
        Me.nmbrslctedComboBox.Size = New System.Drawing.Size(39, 21)
        Me.nmbrslctedComboBox.TabIndex = 178
        Me.nmbrslctedComboBox.Text = "0"
        Me.nmbrslctedComboBox.Visible = False
        '
        'datusedTextBox
        '
        Me.datusedTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.datusedTextBox.Location = New System.Drawing.Point(870, 352)
        Me.datusedTextBox.Name = "datusedTextBox"
        Me.datusedTextBox.Size = New System.Drawing.Size(123, 20)
        Me.datusedTextBox.TabIndex = 180
        Me.datusedTextBox.Visible = False
        '
        'dattdyTextBox
        '
        Me.dattdyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.dattdyTextBox.Location = New System.Drawing.Point(870, 323)
        Me.dattdyTextBox.Name = "dattdyTextBox"
        Me.dattdyTextBox.Size = New System.Drawing.Size(123, 20)
        Me.dattdyTextBox.TabIndex = 179
        Me.dattdyTextBox.Visible = False
        '
        'WebDateBrowser
        '
        Me.WebDateBrowser.IsWebBrowserContextMenuEnabled = False
        Me.WebDateBrowser.Location = New System.Drawing.Point(966, 100)
        Me.WebDateBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebDateBrowser.Name = "WebDateBrowser"
        Me.WebDateBrowser.Size = New System.Drawing.Size(184, 73)
        Me.WebDateBrowser.TabIndex = 181
        Me.WebDateBrowser.TabStop = False
        Me.WebDateBrowser.Url = New System.Uri("http://www.softwarevendor.example/dateonly.html", System.UriKind.Absolute)
        Me.WebDateBrowser.Visible = False
        Me.WebDateBrowser.WebBrowserShortcutsEnabled = False
        '
        'wnvrsn
        '
        Me.wnvrsn.Location = New System.Drawing.Point(273, 352)
        Me.wnvrsn.Name = "wnvrsn"
        Me.wnvrsn.Size = New System.Drawing.Size(38, 20)
        Me.wnvrsn.TabIndex = 188
        Me.wnvrsn.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1192, 547)
        Me.Controls.Add(Me.wnvrsn)
        Me.Controls.Add(Me.WebDateBrowser)
        Me.Controls.Add(Me.datusedTextBox)
        Me.Controls.Add(Me.dattdyTextBox)
        Me.Controls.Add(Me.nmbrslctedComboBox)
        Me.Controls.Add(Me.freeqncyComboBox)
        Me.Controls.Add(Me.incmngLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.hidnListBox2)
        Me.Controls.Add(Me.hdnlstBox)
        Me.Controls.Add(Me.ptstp)
        Me.Controls.Add(Me.crntresmeTextBox)
        Me.Controls.Add(Me.freeqncyCheckBox)
        Me.Controls.Add(Me.insntnotifyCheckBox)
        Me.Controls.Add(Me.montxt)
        Me.Controls.Add(Me.matchngTextBox)
        Me.Controls.Add(Me.examiningtxtBox)
        Me.Controls.Add(Me.cntfwndBox)
        Me.Controls.Add(Me.mnucntBox)
        Me.Controls.Add(Me.movlocBox)
        Me.Controls.Add(Me.lodetxt)
        Me.Controls.Add(Me.ipaddrssTextBox)
        Me.Controls.Add(Me.localregval)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.paidbox)
        Me.Controls.Add(Me.dafultfldrTextBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.RTBExtnded)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "NorreVan"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeywordFilterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeywordsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrstKeyMenuItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ClearKeywordsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChooseFolderMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartScanToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dafultfldrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RTBExtnded As rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx
    Friend WithEvents ResultsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearResultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewResumeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnlockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents loadinTimer As System.Windows.Forms.Timer
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents paidbox As System.Windows.Forms.CheckBox
    Friend WithEvents ipaddrssTextBox As System.Windows.Forms.TextBox
    Friend WithEvents localregval As System.Windows.Forms.TextBox
    Friend WithEvents PrintListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents lodetxt As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteSelectedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrntLstToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewSelectedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lstclearMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyListItemsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents movlocBox As System.Windows.Forms.TextBox
    Friend WithEvents ScanmultiplMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SavSrchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SrchHstoryMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnucntBox As System.Windows.Forms.TextBox
    Friend WithEvents cntfwndBox As System.Windows.Forms.TextBox
    Friend WithEvents examiningtxtBox As System.Windows.Forms.TextBox
    Friend WithEvents ScndKeyMenuItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ThrdToolStripMenuItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FrthToolStripMenuItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FthToolStripMenuItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents SxtMenuItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents matchngTextBox As System.Windows.Forms.TextBox
    Friend WithEvents montrTimer As System.Windows.Forms.Timer
    Friend WithEvents montxt As System.Windows.Forms.TextBox
    Friend WithEvents insntnotifyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents freeqncyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents crntresmeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ptstp As System.Windows.Forms.TextBox
    Friend WithEvents prefMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents hdnlstBox As System.Windows.Forms.ListBox
    Friend WithEvents hidnListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents incmngLabel As System.Windows.Forms.Label
    Friend WithEvents freeqncyComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents nmbrslctedComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents datusedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dattdyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebDateBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents wnvrsn As System.Windows.Forms.TextBox
End Class
