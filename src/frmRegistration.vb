''' <summary>
''' Checks an entered registration code and keeps the dialog open with a message when the code is
''' empty or invalid; otherwise it stores the code and closes.
''' </summary>
Public Class frmRegistration

    Private Sub mnuOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOK.Click
        If txtCode.Text = "" Then
            MsgBox("Please enter your registration code.")
        ElseIf Not modSecurity.fncIsValidCode(txtCode.Text) Then
            MsgBox("The registration code is not valid.")
        Else
            ' Only a code that passed the check reaches the registry.
            Microsoft.Win32.Registry.SetValue(modSecurity.strRegistryKey, modSecurity.strRegistryValue, txtCode.Text)
            MsgBox("Thank you for registering.")
            Me.Close()
        End If
    End Sub

    Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        Me.Close()
    End Sub
End Class
