''' <summary>
''' Main window of a password generator: the Calculate menu builds a character pool from the checked
''' boxes, then draws each password character with cryptographic random bytes. The security routine
''' runs at load and again every time the form is activated, and the other two menu items open their
''' dialogs modally.
''' </summary>
Public Class frmMain

    Private Sub mnuCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCalculate.Click
        On Error GoTo ErrorHandler
        txtPassword.Text = ""
        ' With no box checked the pool stays empty, so the index is always 1 and Mid yields "",
        ' giving an empty password.
        Dim strCharacters As String = ""


        Dim intRand As Integer
        Dim intCounter As Integer
        Dim rngCrypto As New System.Security.Cryptography.RNGCryptoServiceProvider()
        Dim bytRandom(3) As Byte


        If chkUpperCase.Checked Then
            strCharacters = strCharacters & "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        End If
        If chkLowerCase.Checked Then
            strCharacters = strCharacters & "abcdefghijklmnopqrstuvwxyz"
        End If

        If chkNumbers.Checked Then
            strCharacters = strCharacters & "0123456789"
        End If

        If chkSymbols.Checked Then
            strCharacters = strCharacters & "!@#$%^&*()?/<>\|{}[]=+-"
        End If

        For intCounter = 1 To CInt(nudLength.Value)
            rngCrypto.GetBytes(bytRandom)
            ' Dividing the 32-bit value by 2^32 gives [0,1); scaling and flooring picks a 0-based
            ' slot, and +1 makes it 1-based for Mid. Example: value 2147483648 with 26 letters
            ' gives 13, then 14, "N".
            intRand = CInt(Int(BitConverter.ToUInt32(bytRandom, 0) / 4294967296.0 * strCharacters.Length())) + 1

            txtPassword.Text = txtPassword.Text & (Mid(strCharacters, intRand, 1))
        Next
        rngCrypto.Dispose()
        Exit Sub

ErrorHandler:
        ' Any runtime error in the routine lands here and is shown with its description.
        MsgBox("Error:" & ControlChars.Lf & Err.Description)

    End Sub

    Private Sub frmMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        modSecurity.subInitSecurity()
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        modSecurity.subInitSecurity()

    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        frmAbout.ShowDialog()
    End Sub

    Private Sub mnuRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRegister.Click
        frmRegistration.ShowDialog()
    End Sub
End Class
