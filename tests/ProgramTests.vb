' Runs the program as a user starts it and drives its window from its own message loop.
Public Class ProgramTests

    ''' <summary>
    ''' Holds the first exception from any delayed action, so errors caused by the forced closing
    ''' can't hide it; subRunProgram rethrows it after the message loop ends.
    ''' </summary>
    Private excFailure As Exception
    ''' <summary>
    ''' Counts the windows closed by subCloseMsgBox; the registration test expects one for each
    ''' refused code.
    ''' </summary>
    Private intBoxesClosed As Integer

    ' Runs an action once the message loop that is running then gets to it. A failure is kept for the
    ' test and closes every window, so that no dialog is left waiting.
    Private Function fncLater(ByVal subAction As Action, Optional ByVal intDelay As Integer = 300) As Timer
        ' A Windows Forms timer ticks on whichever message loop is pumping on this thread, so the
        ' action runs on the UI thread, even inside a modal dialog's loop.
        Dim tmrLater As New Timer With {.Interval = intDelay}
        AddHandler tmrLater.Tick, Sub()
                                      ' The timer is stopped before the action so that it fires
                                      ' only once, even while the action sits in a nested loop
                                      ' that keeps pumping ticks.
                                      tmrLater.Stop()
                                      Try
                                          subAction()
                                      Catch ex As Exception
                                          If excFailure Is Nothing Then excFailure = ex
                                          ' The list is copied because closing changes OpenForms,
                                          ' and it is reversed so that the newest windows, such as
                                          ' dialogs, close before the forms that opened them.
                                          For Each frmOpen As Form In Application.OpenForms.Cast(Of Form).Reverse().ToArray()
                                              frmOpen.Close()
                                          Next
                                      End Try
                                  End Sub
        tmrLater.Start()
        Return tmrLater
    End Function

    ' Starts the program, runs the job on its main window, then closes the window.
    Private Sub subRunProgram(ByVal subJob As Action(Of frmMain))
        ' The job is queued before Run because Run does not return until the main window closes.
        Dim appProgram As New Global.PasswordGenerator.My.MyApplication()
        fncLater(Sub()
                     Dim frmRunning As frmMain = CType(appProgram.ApplicationContext.MainForm, frmMain)
                     Try
                         subJob(frmRunning)
                     Finally
                         ' Closing in Finally ends Run even when the job throws.
                         frmRunning.Close()
                     End Try
                 End Sub)
        ' After 20 seconds, the thrown exception goes through fncLater's catch, which closes every
        ' window and lets Run return.
        Dim tmrWatchdog As Timer = fncLater(Sub() Throw New TimeoutException("A window was left open."), 20000)
        appProgram.Run(New String() {})
        ' The watchdog is disposed so that it cannot fire during a later test.
        tmrWatchdog.Dispose()
        ' Rethrowing on the test's own thread lets the test runner see the failure.
        If excFailure IsNot Nothing Then Throw excFailure
    End Sub

    ' Closes the message box that the next click opens.
    Private Sub subCloseMsgBox()
        ' This is queued before the click that opens the box, so it runs once that click is being
        ' handled; the main and registration windows are left open.
        fncLater(Sub()
                     For Each frmOpen As Form In Application.OpenForms.Cast(Of Form).ToArray()
                         If Not TypeOf frmOpen Is frmMain AndAlso Not TypeOf frmOpen Is frmRegistration Then
                             frmOpen.Close()
                             intBoxesClosed += 1
                         End If
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub Calculate_FillsPasswordFromChosenSets()
        subRunProgram(Sub(frmRunning)
                          frmRunning.nudLength.Value = 200
                          frmRunning.chkUpperCase.Checked = True
                          frmRunning.chkNumbers.Checked = True
                          frmRunning.mnuCalculate.PerformClick()
                          ' The anchors require exactly 200 characters, each an uppercase letter
                          ' or a digit.
                          Assert.Matches("^[A-Z0-9]{200}$", frmRunning.txtPassword.Text)

                          frmRunning.chkUpperCase.Checked = False
                          frmRunning.chkNumbers.Checked = False
                          frmRunning.mnuCalculate.PerformClick()
                          ' With no character set chosen, the result is an empty password.
                          Assert.Equal("", frmRunning.txtPassword.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub Start_ShowsUnregisteredStateOnMyFormsWindow()
        subRunProgram(Sub(frmRunning)
                          ' subInitSecurity writes through the default frmMain, so the running
                          ' window must be that same instance.
                          Assert.Same(Global.PasswordGenerator.My.MyProject.Forms.frmMain, frmRunning)
                          ' This holds only while no valid code is stored for the current user.
                          Assert.Equal("Password Generator (Unregistered)", frmRunning.Text)
                          Assert.True(frmRunning.mnuRegister.Enabled)
                      End Sub)
    End Sub

    <Fact>
    Public Sub Register_RefusesEmptyAndWrongCodeAndStoresNothing()
        subRunProgram(Sub(frmRunning)
                          ' Queued ahead of the click on mnuRegister, because it acts on the
                          ' dialog that the click opens.
                          fncLater(Sub()
                                       Dim frmDialog As frmRegistration = Global.PasswordGenerator.My.MyProject.Forms.frmRegistration
                                       ' The empty code fails the empty check; the second code has
                                       ' the right 16-hex-digit shape but is expected not to match
                                       ' this user's hash.
                                       For Each strCode As String In {"", "0123456789ABCDEF"}
                                           frmDialog.txtCode.Text = strCode
                                           subCloseMsgBox()
                                           frmDialog.mnuOK.PerformClick()
                                           ' A refused code must leave the dialog open.
                                           Assert.True(frmDialog.Visible)
                                       Next
                                       frmDialog.mnuCancel.PerformClick()
                                   End Sub)
                          frmRunning.mnuRegister.PerformClick()
                      End Sub)
        ' One closed box for each of the two refused codes.
        Assert.Equal(2, intBoxesClosed)
        ' Passing Nothing as the default separates a missing value from a stored one, showing that
        ' the write was never reached.
        Assert.Null(Microsoft.Win32.Registry.GetValue(modSecurity.strRegistryKey, modSecurity.strRegistryValue, Nothing))
    End Sub

    <Fact>
    Public Sub About_ShowsNameAndVersion()
        subRunProgram(Sub(frmRunning)
                          fncLater(Sub()
                                       Dim frmDialog As frmAbout = Global.PasswordGenerator.My.MyProject.Forms.frmAbout
                                       Assert.Equal("Password Generator", frmDialog.lblName.Text)
                                       ' Contains is used because the label puts "Version " before
                                       ' the number.
                                       Assert.Contains(GetType(frmMain).Assembly.GetName().Version.ToString(), frmDialog.lblVersion.Text)
                                       frmDialog.mnuOK.PerformClick()
                                   End Sub)
                          frmRunning.mnuAbout.PerformClick()
                      End Sub)
    End Sub
End Class
