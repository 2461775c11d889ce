''' <summary>
''' Decides whether the program counts as registered and shows that on the main window, accepting
''' only a code that equals a hash of the current user name.
''' </summary>
Module modSecurity

    Public Const strRegistryKey As String = "HKEY_CURRENT_USER\Software\PasswordGenerator"
    Public Const strRegistryValue As String = "RegistrationCode"

    Public Sub subInitSecurity()
        Dim blnRegistered As Boolean = fncIsValidCode(CStr(Microsoft.Win32.Registry.GetValue(strRegistryKey, strRegistryValue, "")))

        If blnRegistered Then
            frmMain.Text = "Password Generator"
        Else
            frmMain.Text = "Password Generator (Unregistered)"
        End If
        frmMain.mnuRegister.Enabled = Not blnRegistered
    End Sub

    ' A code is valid when it matches the one derived from the user's name by SHA-256.
    Public Function fncIsValidCode(ByVal strCode As String) As Boolean
        Dim shaHash As New System.Security.Cryptography.SHA256Managed()
        Dim bytHash() As Byte = shaHash.ComputeHash(System.Text.Encoding.UTF8.GetBytes(Environment.UserName))
        shaHash.Dispose()

        ' The first 8 hash bytes format as something like "1A-2B-…" (23 characters), which becomes
        ' 16 hex digits once the dashes are removed; the input is trimmed and uppercased first, so
        ' case and outer spaces don't matter.
        Return UCase(Trim(strCode)) = BitConverter.ToString(bytHash, 0, 8).Replace("-", "")
    End Function
End Module
