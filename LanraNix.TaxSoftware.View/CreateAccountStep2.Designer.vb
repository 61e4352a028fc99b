<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateAccountStep2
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
        Me.txtName1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtName2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(18, 8)
        Me.Label1.Size = New System.Drawing.Size(330, 20)
        Me.Label1.Text = "Account Information"
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(18, 34)
        Me.Label2.Size = New System.Drawing.Size(330, 16)
        Me.Label2.Text = "E-mail"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(18, 50)
        Me.txtEmail.Size = New System.Drawing.Size(330, 20)
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(18, 74)
        Me.Label3.Size = New System.Drawing.Size(330, 16)
        Me.Label3.Text = "First Name"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 3
        '
        'txtName1
        '
        Me.txtName1.Location = New System.Drawing.Point(18, 90)
        Me.txtName1.Size = New System.Drawing.Size(330, 20)
        Me.txtName1.Name = "txtName1"
        Me.txtName1.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(18, 114)
        Me.Label4.Size = New System.Drawing.Size(330, 16)
        Me.Label4.Text = "Last Name"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 5
        '
        'txtName2
        '
        Me.txtName2.Location = New System.Drawing.Point(18, 130)
        Me.txtName2.Size = New System.Drawing.Size(330, 20)
        Me.txtName2.Name = "txtName2"
        Me.txtName2.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(18, 154)
        Me.Label5.Size = New System.Drawing.Size(330, 16)
        Me.Label5.Text = "Company (optional)"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 7
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(18, 170)
        Me.txtCompany.Size = New System.Drawing.Size(330, 20)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.TabIndex = 8
        '
        'CreateAccountStep2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Size = New System.Drawing.Size(369, 330)
        Me.Controls.Add(Me.txtCompany)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtName2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtName1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "CreateAccountStep2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtName1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtName2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
End Class
