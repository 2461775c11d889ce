<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuCalculate = New System.Windows.Forms.MenuItem
        Me.mnuMenu = New System.Windows.Forms.MenuItem
        Me.mnuRegister = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.chkSymbols = New System.Windows.Forms.CheckBox
        Me.chkNumbers = New System.Windows.Forms.CheckBox
        Me.chkLowerCase = New System.Windows.Forms.CheckBox
        Me.chkUpperCase = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.nudLength = New System.Windows.Forms.NumericUpDown
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.mnuCalculate)
        Me.mainMenu1.MenuItems.Add(Me.mnuMenu)
        '
        'mnuCalculate
        '
        Me.mnuCalculate.Text = "Calculate"
        '
        'mnuMenu
        '
        Me.mnuMenu.MenuItems.Add(Me.mnuRegister)
        Me.mnuMenu.MenuItems.Add(Me.mnuAbout)
        Me.mnuMenu.Text = "Menu"
        '
        'mnuRegister
        '
        Me.mnuRegister.Text = "Register"
        '
        'mnuAbout
        '
        Me.mnuAbout.Text = "About"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkSymbols)
        Me.pnlMain.Controls.Add(Me.chkNumbers)
        Me.pnlMain.Controls.Add(Me.chkLowerCase)
        Me.pnlMain.Controls.Add(Me.chkUpperCase)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.nudLength)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(240, 159)
        '
        'chkSymbols
        '
        Me.chkSymbols.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkSymbols.Location = New System.Drawing.Point(3, 134)
        Me.chkSymbols.Name = "chkSymbols"
        Me.chkSymbols.Size = New System.Drawing.Size(234, 20)
        Me.chkSymbols.TabIndex = 8
        Me.chkSymbols.Text = "Use Symbols (!@#$%<>?/)"
        '
        'chkNumbers
        '
        Me.chkNumbers.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkNumbers.Location = New System.Drawing.Point(3, 108)
        Me.chkNumbers.Name = "chkNumbers"
        Me.chkNumbers.Size = New System.Drawing.Size(234, 20)
        Me.chkNumbers.TabIndex = 7
        Me.chkNumbers.Text = "Use Numbers"
        '
        'chkLowerCase
        '
        Me.chkLowerCase.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkLowerCase.Location = New System.Drawing.Point(3, 82)
        Me.chkLowerCase.Name = "chkLowerCase"
        Me.chkLowerCase.Size = New System.Drawing.Size(234, 20)
        Me.chkLowerCase.TabIndex = 6
        Me.chkLowerCase.Text = "Use Lower Case Characters"
        '
        'chkUpperCase
        '
        Me.chkUpperCase.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.chkUpperCase.Location = New System.Drawing.Point(3, 56)
        Me.chkUpperCase.Name = "chkUpperCase"
        Me.chkUpperCase.Size = New System.Drawing.Size(234, 20)
        Me.chkUpperCase.TabIndex = 5
        Me.chkUpperCase.Text = "Use Upper Case Characters"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(72, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 20)
        Me.Label1.Text = "Characters Long"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Menu
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(240, 20)
        Me.Label7.Text = "Password Properties"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'nudLength
        '
        Me.nudLength.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.nudLength.Location = New System.Drawing.Point(3, 30)
        Me.nudLength.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudLength.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudLength.Name = "nudLength"
        Me.nudLength.Size = New System.Drawing.Size(63, 20)
        Me.nudLength.TabIndex = 1
        Me.nudLength.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtPassword.Location = New System.Drawing.Point(4, 166)
        Me.txtPassword.Multiline = True
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.ReadOnly = True
        Me.txtPassword.Size = New System.Drawing.Size(233, 99)
        Me.txtPassword.TabIndex = 1
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.pnlMain)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmMain"
        Me.Text = "Password Generator"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents nudLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkUpperCase As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chkLowerCase As System.Windows.Forms.CheckBox
    Friend WithEvents chkSymbols As System.Windows.Forms.CheckBox
    Friend WithEvents chkNumbers As System.Windows.Forms.CheckBox
    Friend WithEvents mnuCalculate As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMenu As System.Windows.Forms.MenuItem
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents mnuRegister As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem

End Class
