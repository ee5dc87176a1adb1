<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Incoming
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Incoming))
        Me.hotestBox = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.lstclearMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrntLstToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyListItemsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.movlocBox = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'hotestBox
        '
        Me.hotestBox.ContextMenuStrip = Me.ContextMenuStrip1
        Me.hotestBox.FormattingEnabled = True
        Me.hotestBox.Location = New System.Drawing.Point(135, 82)
        Me.hotestBox.Name = "hotestBox"
        Me.hotestBox.ScrollAlwaysVisible = True
        Me.hotestBox.Size = New System.Drawing.Size(682, 303)
        Me.hotestBox.TabIndex = 175
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lstclearMenuItem, Me.CopyListItemsMenuItem, Me.DeleteSelectedToolStripMenuItem, Me.PrntLstToolStripMenuItem1, Me.ViewSelectedToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(156, 114)
        '
        'lstclearMenuItem
        '
        Me.lstclearMenuItem.Name = "lstclearMenuItem"
        Me.lstclearMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.lstclearMenuItem.Text = "Clear List"
        '
        'DeleteSelectedToolStripMenuItem
        '
        Me.DeleteSelectedToolStripMenuItem.Name = "DeleteSelectedToolStripMenuItem"
        Me.DeleteSelectedToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.DeleteSelectedToolStripMenuItem.Text = "Delete Selected"
        '
        'PrntLstToolStripMenuItem1
        '
        Me.PrntLstToolStripMenuItem1.Name = "PrntLstToolStripMenuItem1"
        Me.PrntLstToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.PrntLstToolStripMenuItem1.Text = "Print List"
        '
        'ViewSelectedToolStripMenuItem
        '
        Me.ViewSelectedToolStripMenuItem.Name = "ViewSelectedToolStripMenuItem"
        Me.ViewSelectedToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ViewSelectedToolStripMenuItem.Text = "View Selected"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.RichTextBox1.Location = New System.Drawing.Point(98, 300)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(815, 103)
        Me.RichTextBox1.TabIndex = 177
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(937, 24)
        Me.MenuStrip1.TabIndex = 178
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
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'CopyListItemsMenuItem
        '
        Me.CopyListItemsMenuItem.Name = "CopyListItemsMenuItem"
        Me.CopyListItemsMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.CopyListItemsMenuItem.Text = "Copy List Items"
        '
        'movlocBox
        '
        Me.movlocBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.movlocBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.movlocBox.Location = New System.Drawing.Point(302, 47)
        Me.movlocBox.Name = "movlocBox"
        Me.movlocBox.Size = New System.Drawing.Size(382, 20)
        Me.movlocBox.TabIndex = 180
        Me.movlocBox.Visible = False
        '
        'Incoming
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGreen
        Me.ClientSize = New System.Drawing.Size(937, 426)
        Me.Controls.Add(Me.movlocBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.hotestBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Incoming"
        Me.Text = "Incoming"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents hotestBox As System.Windows.Forms.ListBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents lstclearMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteSelectedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrntLstToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewSelectedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyListItemsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents movlocBox As System.Windows.Forms.TextBox
End Class
