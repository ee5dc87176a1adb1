' The VB6 check box constants that Form1 compares CheckState with.
Module CheckStateConstants
    Public Const vbChecked As CheckState = CheckState.Checked
    Public Const vbUnchecked As CheckState = CheckState.Unchecked
End Module
