''' <summary>
''' Shows the assembly's version on the about box when it loads, and closes the box from its OK menu
''' item.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblVersion.Text = "Version " & GetType(frmAbout).Assembly.GetName().Version.ToString()
    End Sub

    Private Sub mnuOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOK.Click
        Me.Close()
    End Sub
End Class
