<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateAccountStep3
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblAccountMsg = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbEmail = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbName1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbName2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbCompany = New System.Windows.Forms.Label()
        Me.lbCreateAcct = New System.Windows.Forms.Label()
        Me.lblEfileCost = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(18, 4)
        Me.Label6.Size = New System.Drawing.Size(330, 20)
        Me.Label6.Text = "Create Account"
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 0
        '
        'lblAccountMsg
        '
        Me.lblAccountMsg.Location = New System.Drawing.Point(18, 26)
        Me.lblAccountMsg.Size = New System.Drawing.Size(345, 28)
        Me.lblAccountMsg.Text = "Please check your information and click Create Account."
        Me.lblAccountMsg.Name = "lblAccountMsg"
        Me.lblAccountMsg.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(18, 56)
        Me.Label1.Size = New System.Drawing.Size(100, 18)
        Me.Label1.Text = "E-mail"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 2
        '
        'lbEmail
        '
        Me.lbEmail.Location = New System.Drawing.Point(120, 56)
        Me.lbEmail.Size = New System.Drawing.Size(230, 18)
        Me.lbEmail.Text = ""
        Me.lbEmail.Name = "lbEmail"
        Me.lbEmail.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(18, 74)
        Me.Label2.Size = New System.Drawing.Size(100, 18)
        Me.Label2.Text = "First Name"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        '
        'lbName1
        '
        Me.lbName1.Location = New System.Drawing.Point(120, 74)
        Me.lbName1.Size = New System.Drawing.Size(230, 18)
        Me.lbName1.Text = ""
        Me.lbName1.Name = "lbName1"
        Me.lbName1.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(18, 92)
        Me.Label3.Size = New System.Drawing.Size(100, 18)
        Me.Label3.Text = "Last Name"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 6
        '
        'lbName2
        '
        Me.lbName2.Location = New System.Drawing.Point(120, 92)
        Me.lbName2.Size = New System.Drawing.Size(230, 18)
        Me.lbName2.Text = ""
        Me.lbName2.Name = "lbName2"
        Me.lbName2.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(18, 110)
        Me.Label4.Size = New System.Drawing.Size(100, 18)
        Me.Label4.Text = "Company"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 8
        '
        'lbCompany
        '
        Me.lbCompany.Location = New System.Drawing.Point(120, 110)
        Me.lbCompany.Size = New System.Drawing.Size(230, 18)
        Me.lbCompany.Text = ""
        Me.lbCompany.Name = "lbCompany"
        Me.lbCompany.TabIndex = 9
        '
        'lbCreateAcct
        '
        Me.lbCreateAcct.Location = New System.Drawing.Point(18, 130)
        Me.lbCreateAcct.Size = New System.Drawing.Size(345, 28)
        Me.lbCreateAcct.Text = "Your e-file account will be created at the e-file site."
        Me.lbCreateAcct.Name = "lbCreateAcct"
        Me.lbCreateAcct.TabIndex = 10
        '
        'lblEfileCost
        '
        Me.lblEfileCost.Location = New System.Drawing.Point(18, 158)
        Me.lblEfileCost.Size = New System.Drawing.Size(345, 28)
        Me.lblEfileCost.Text = "Note:  First {0} filings are free."
        Me.lblEfileCost.Visible = False
        Me.lblEfileCost.Name = "lblEfileCost"
        Me.lblEfileCost.TabIndex = 11
        '
        'CreateAccountStep3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Size = New System.Drawing.Size(369, 330)
        Me.Controls.Add(Me.lblEfileCost)
        Me.Controls.Add(Me.lbCreateAcct)
        Me.Controls.Add(Me.lbCompany)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbName2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbName1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbEmail)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblAccountMsg)
        Me.Controls.Add(Me.Label6)
        Me.Name = "CreateAccountStep3"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblAccountMsg As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbEmail As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbName1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbName2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbCompany As System.Windows.Forms.Label
    Friend WithEvents lbCreateAcct As System.Windows.Forms.Label
    Friend WithEvents lblEfileCost As System.Windows.Forms.Label
End Class
