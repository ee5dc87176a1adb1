' Stand-in for the outside rtb_hyperlinks library's RichTextBoxEx control, which can't be had.
' Form1 uses it as RTBExtnded and calls only members that RichTextBox already has.
Namespace Global.rtb_hyperlinks.RichTextBoxLinks
    Public Class RichTextBoxEx
        Inherits System.Windows.Forms.RichTextBox
    End Class
End Namespace
