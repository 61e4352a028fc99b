<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateAccountStep1
    Inherits System.Windows.Forms.UserControl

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtConfirmPass = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(18, 14)
        Me.Label1.Size = New System.Drawing.Size(330, 20)
        Me.Label1.Text = "Create your E-file Account"
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(18, 60)
        Me.Label2.Size = New System.Drawing.Size(330, 20)
        Me.Label2.Text = "E-mail"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(18, 80)
        Me.txtEmail.Size = New System.Drawing.Size(330, 20)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(18, 115)
        Me.Label3.Size = New System.Drawing.Size(330, 20)
        Me.Label3.Text = "Password"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 3
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(18, 135)
        Me.txtPassword.Size = New System.Drawing.Size(330, 20)
        Me.txtPassword.UseSystemPasswordChar = True
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(18, 170)
        Me.Label4.Size = New System.Drawing.Size(330, 20)
        Me.Label4.Text = "Confirm Password"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 5
        '
        'txtConfirmPass
        '
        Me.txtConfirmPass.Location = New System.Drawing.Point(18, 190)
        Me.txtConfirmPass.Size = New System.Drawing.Size(330, 20)
        Me.txtConfirmPass.UseSystemPasswordChar = True
        Me.txtConfirmPass.Name = "txtConfirmPass"
        Me.txtConfirmPass.TabIndex = 6
        '
        'CreateAccountStep1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Size = New System.Drawing.Size(369, 330)
        Me.Controls.Add(Me.txtConfirmPass)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "CreateAccountStep1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtConfirmPass As System.Windows.Forms.TextBox
End Class
