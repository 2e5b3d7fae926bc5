<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uninstall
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
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.btnUninstall = New System.Windows.Forms.Button()
        Me.pnlMessages = New System.Windows.Forms.Panel()
        Me.txtMessages = New System.Windows.Forms.TextBox()
        Me.pnlMessages.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.BackColor = System.Drawing.Color.Transparent
        Me.lblEmail.Location = New System.Drawing.Point(20, 23)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(39, 13)
        Me.lblEmail.TabIndex = 0
        Me.lblEmail.Text = "E-mail:"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(100, 20)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(320, 20)
        Me.txtEmail.TabIndex = 1
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.BackColor = System.Drawing.Color.Transparent
        Me.lblPassword.Location = New System.Drawing.Point(20, 53)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(56, 13)
        Me.lblPassword.TabIndex = 2
        Me.lblPassword.Text = "Password:"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(100, 50)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(320, 20)
        Me.txtPassword.TabIndex = 3
        '
        'btnUninstall
        '
        Me.btnUninstall.Location = New System.Drawing.Point(300, 82)
        Me.btnUninstall.Name = "btnUninstall"
        Me.btnUninstall.Size = New System.Drawing.Size(120, 25)
        Me.btnUninstall.TabIndex = 4
        Me.btnUninstall.Text = "Sign in and uninstall"
        Me.btnUninstall.UseVisualStyleBackColor = True
        '
        'pnlMessages
        '
        Me.pnlMessages.BackgroundImage = Global.MelsaVio.My.Resources.Resources.DialogFrame
        Me.pnlMessages.Controls.Add(Me.txtMessages)
        Me.pnlMessages.Location = New System.Drawing.Point(20, 120)
        Me.pnlMessages.Name = "pnlMessages"
        Me.pnlMessages.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlMessages.Size = New System.Drawing.Size(400, 200)
        Me.pnlMessages.TabIndex = 5
        '
        'txtMessages
        '
        Me.txtMessages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMessages.Multiline = True
        Me.txtMessages.Name = "txtMessages"
        Me.txtMessages.ReadOnly = True
        Me.txtMessages.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMessages.TabIndex = 0
        '
        'Uninstall
        '
        Me.AcceptButton = Me.btnUninstall
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.MelsaVio.My.Resources.Resources.ibrownie_Frame
        Me.ClientSize = New System.Drawing.Size(440, 340)
        Me.Controls.Add(Me.pnlMessages)
        Me.Controls.Add(Me.btnUninstall)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.lblEmail)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Global.MelsaVio.My.Resources.Resources.wyan12
        Me.MaximizeBox = False
        Me.Name = "Uninstall"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uninstall"
        Me.pnlMessages.ResumeLayout(False)
        Me.pnlMessages.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnUninstall As System.Windows.Forms.Button
    Friend WithEvents pnlMessages As System.Windows.Forms.Panel
    Friend WithEvents txtMessages As System.Windows.Forms.TextBox

End Class
