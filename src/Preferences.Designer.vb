<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Preferences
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Preferences))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.bckcolorchoicebox = New System.Windows.Forms.TextBox()
        Me.forecolorchoicebox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.devltBox = New System.Windows.Forms.TextBox()
        Me.brwseButton = New System.Windows.Forms.Button()
        Me.saveButton = New System.Windows.Forms.Button()
        Me.StrtButton = New System.Windows.Forms.Button()
        Me.freeqncyComboBox = New System.Windows.Forms.ComboBox()
        Me.freeqncyCheckBox = New System.Windows.Forms.CheckBox()
        Me.nmbrslctedComboBox = New System.Windows.Forms.ComboBox()
        Me.insntnotifyCheckBox = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(122, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "List Background Color"
        '
        'ColorDialog1
        '
        Me.ColorDialog1.FullOpen = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(155, 220)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 22)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Choose Color"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(441, 220)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 22)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Choose Color"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(415, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "List Text Forecolor"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(100, 85)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(202, 134)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(388, 85)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(202, 134)
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(109, 248)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(173, 17)
        Me.CheckBox1.TabIndex = 6
        Me.CheckBox1.Text = "Save Color Chioce (Check first)"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(402, 248)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(173, 17)
        Me.CheckBox2.TabIndex = 7
        Me.CheckBox2.Text = "Save Color Chioce (Check first)"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'bckcolorchoicebox
        '
        Me.bckcolorchoicebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bckcolorchoicebox.ForeColor = System.Drawing.Color.SteelBlue
        Me.bckcolorchoicebox.Location = New System.Drawing.Point(100, 43)
        Me.bckcolorchoicebox.Name = "bckcolorchoicebox"
        Me.bckcolorchoicebox.Size = New System.Drawing.Size(202, 20)
        Me.bckcolorchoicebox.TabIndex = 8
        Me.bckcolorchoicebox.Visible = False
        '
        'forecolorchoicebox
        '
        Me.forecolorchoicebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.forecolorchoicebox.ForeColor = System.Drawing.Color.SteelBlue
        Me.forecolorchoicebox.Location = New System.Drawing.Point(388, 43)
        Me.forecolorchoicebox.Name = "forecolorchoicebox"
        Me.forecolorchoicebox.Size = New System.Drawing.Size(202, 20)
        Me.forecolorchoicebox.TabIndex = 9
        Me.forecolorchoicebox.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Control
        Me.Label3.Location = New System.Drawing.Point(679, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(175, 16)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Resumes Default Folder"
        '
        'devltBox
        '
        Me.devltBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.devltBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.devltBox.Location = New System.Drawing.Point(682, 85)
        Me.devltBox.Name = "devltBox"
        Me.devltBox.Size = New System.Drawing.Size(311, 20)
        Me.devltBox.TabIndex = 11
        '
        'brwseButton
        '
        Me.brwseButton.Location = New System.Drawing.Point(682, 111)
        Me.brwseButton.Name = "brwseButton"
        Me.brwseButton.Size = New System.Drawing.Size(66, 22)
        Me.brwseButton.TabIndex = 12
        Me.brwseButton.Text = "Browse"
        Me.brwseButton.UseVisualStyleBackColor = True
        '
        'saveButton
        '
        Me.saveButton.Location = New System.Drawing.Point(893, 111)
        Me.saveButton.Name = "saveButton"
        Me.saveButton.Size = New System.Drawing.Size(100, 22)
        Me.saveButton.TabIndex = 13
        Me.saveButton.Text = "Save As Default"
        Me.saveButton.UseVisualStyleBackColor = True
        '
        'StrtButton
        '
        Me.StrtButton.Enabled = False
        Me.StrtButton.Location = New System.Drawing.Point(810, 203)
        Me.StrtButton.Name = "StrtButton"
        Me.StrtButton.Size = New System.Drawing.Size(72, 22)
        Me.StrtButton.TabIndex = 24
        Me.StrtButton.Text = "Start"
        Me.StrtButton.UseVisualStyleBackColor = True
        '
        'freeqncyComboBox
        '
        Me.freeqncyComboBox.Enabled = False
        Me.freeqncyComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.freeqncyComboBox.ForeColor = System.Drawing.SystemColors.InfoText
        Me.freeqncyComboBox.FormattingEnabled = True
        Me.freeqncyComboBox.Items.AddRange(New Object() {"Days", "Hours", "Minutes", "Seconds"})
        Me.freeqncyComboBox.Location = New System.Drawing.Point(692, 203)
        Me.freeqncyComboBox.Name = "freeqncyComboBox"
        Me.freeqncyComboBox.Size = New System.Drawing.Size(89, 21)
        Me.freeqncyComboBox.TabIndex = 23
        Me.freeqncyComboBox.Text = "Frequency"
        '
        'freeqncyCheckBox
        '
        Me.freeqncyCheckBox.AutoSize = True
        Me.freeqncyCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.freeqncyCheckBox.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.freeqncyCheckBox.Location = New System.Drawing.Point(692, 180)
        Me.freeqncyCheckBox.Name = "freeqncyCheckBox"
        Me.freeqncyCheckBox.Size = New System.Drawing.Size(257, 17)
        Me.freeqncyCheckBox.TabIndex = 22
        Me.freeqncyCheckBox.Text = "Notify me if resume count changes every"
        Me.freeqncyCheckBox.UseVisualStyleBackColor = True
        '
        'nmbrslctedComboBox
        '
        Me.nmbrslctedComboBox.Enabled = False
        Me.nmbrslctedComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmbrslctedComboBox.ForeColor = System.Drawing.SystemColors.InfoText
        Me.nmbrslctedComboBox.FormattingEnabled = True
        Me.nmbrslctedComboBox.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60"})
        Me.nmbrslctedComboBox.Location = New System.Drawing.Point(954, 178)
        Me.nmbrslctedComboBox.Name = "nmbrslctedComboBox"
        Me.nmbrslctedComboBox.Size = New System.Drawing.Size(39, 21)
        Me.nmbrslctedComboBox.TabIndex = 21
        Me.nmbrslctedComboBox.Text = "0"
        '
        'insntnotifyCheckBox
        '
        Me.insntnotifyCheckBox.AutoSize = True
        Me.insntnotifyCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.insntnotifyCheckBox.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.insntnotifyCheckBox.Location = New System.Drawing.Point(692, 157)
        Me.insntnotifyCheckBox.Name = "insntnotifyCheckBox"
        Me.insntnotifyCheckBox.Size = New System.Drawing.Size(291, 17)
        Me.insntnotifyCheckBox.TabIndex = 20
        Me.insntnotifyCheckBox.Text = "Notify me if resume count changes immediately"
        Me.insntnotifyCheckBox.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1081, 24)
        Me.MenuStrip1.TabIndex = 25
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem1})
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'Preferences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(1081, 580)
        Me.Controls.Add(Me.StrtButton)
        Me.Controls.Add(Me.freeqncyComboBox)
        Me.Controls.Add(Me.freeqncyCheckBox)
        Me.Controls.Add(Me.nmbrslctedComboBox)
        Me.Controls.Add(Me.insntnotifyCheckBox)
        Me.Controls.Add(Me.saveButton)
        Me.Controls.Add(Me.brwseButton)
        Me.Controls.Add(Me.devltBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.forecolorchoicebox)
        Me.Controls.Add(Me.bckcolorchoicebox)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Preferences"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Preferences"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents bckcolorchoicebox As System.Windows.Forms.TextBox
    Friend WithEvents forecolorchoicebox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents devltBox As System.Windows.Forms.TextBox
    Friend WithEvents brwseButton As System.Windows.Forms.Button
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents StrtButton As System.Windows.Forms.Button
    Friend WithEvents freeqncyComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents freeqncyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents nmbrslctedComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents insntnotifyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
