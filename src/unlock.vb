Imports Microsoft.Win32

Public Class unlock

    Private Sub UnlockButton_Click(sender As Object, e As EventArgs) Handles UnlockButton.Click
        If UserTextBox.Text = "" Then
            MsgBox("Please enter your registered user name.")
            Exit Sub
        End If
        'STORES THE USER NAME WHERE FORM1.CHECKFORUSER READS IT, THEN LOOKS IT UP
        Dim userkey As RegistryKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\\NorreVan\\User Name")
        userkey.SetValue("user", UserTextBox.Text.ToString)
        userkey.Close()
        Form1.checkforuser()
        Me.Close()
    End Sub
End Class
