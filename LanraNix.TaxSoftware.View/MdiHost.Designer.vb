<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MdiHost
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuEfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEfileAccount = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuElectronicFiling = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEfileProgress = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEfiledStatus = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEfileSite = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEfileSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuForms = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu1099Ltc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu1099Q = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu1099Oid = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu3922 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu1095B = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuForms, Me.mnuEfile})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'mnuEfile
        '
        Me.mnuEfile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEfileAccount, Me.mnuElectronicFiling, Me.mnuEfileProgress, Me.mnuEfiledStatus, Me.mnuEfileSite, Me.mnuEfileSettings})
        Me.mnuEfile.Name = "mnuEfile"
        Me.mnuEfile.Text = "E-file"
        '
        'mnuEfileAccount
        '
        Me.mnuEfileAccount.Name = "mnuEfileAccount"
        Me.mnuEfileAccount.Text = "Create E-file Account"
        '
        'mnuElectronicFiling
        '
        Me.mnuElectronicFiling.Name = "mnuElectronicFiling"
        Me.mnuElectronicFiling.Text = "Electronic Filing"
        '
        'mnuEfileProgress
        '
        Me.mnuEfileProgress.Name = "mnuEfileProgress"
        Me.mnuEfileProgress.Text = "E-file Progress"
        '
        'mnuEfiledStatus
        '
        Me.mnuEfiledStatus.Name = "mnuEfiledStatus"
        Me.mnuEfiledStatus.Text = "E-filed Status"
        '
        'mnuEfileSite
        '
        Me.mnuEfileSite.Name = "mnuEfileSite"
        Me.mnuEfileSite.Text = "E-file Site"
        '
        'mnuEfileSettings
        '
        Me.mnuEfileSettings.Name = "mnuEfileSettings"
        Me.mnuEfileSettings.Text = "E-file Settings"
        '
        'mnuForms
        '
        Me.mnuForms.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu1099Ltc, Me.mnu1099Q, Me.mnu1099Oid, Me.mnu3922, Me.mnu1095B})
        Me.mnuForms.Name = "mnuForms"
        Me.mnuForms.Text = "Forms"
        '
        'mnu1099Ltc
        '
        Me.mnu1099Ltc.Name = "mnu1099Ltc"
        Me.mnu1099Ltc.Tag = LanraNix.TaxSoftware.Enums.IrsFormTypeEnum.F1099Ltc
        Me.mnu1099Ltc.Text = "1099-LTC"
        '
        'mnu1099Q
        '
        Me.mnu1099Q.Name = "mnu1099Q"
        Me.mnu1099Q.Tag = LanraNix.TaxSoftware.Enums.IrsFormTypeEnum.F1099Q
        Me.mnu1099Q.Text = "1099-Q"
        '
        'mnu1099Oid
        '
        Me.mnu1099Oid.Name = "mnu1099Oid"
        Me.mnu1099Oid.Tag = LanraNix.TaxSoftware.Enums.IrsFormTypeEnum.F1099Oid
        Me.mnu1099Oid.Text = "1099-OID"
        '
        'mnu3922
        '
        Me.mnu3922.Name = "mnu3922"
        Me.mnu3922.Tag = LanraNix.TaxSoftware.Enums.IrsFormTypeEnum.F3922
        Me.mnu3922.Text = "3922"
        '
        'mnu1095B
        '
        Me.mnu1095B.Name = "mnu1095B"
        Me.mnu1095B.Tag = LanraNix.TaxSoftware.Enums.IrsFormTypeEnum.F1095B
        Me.mnu1095B.Text = "1095-B"
        '
        'MdiHost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MdiHost"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LanraNix Tax Software"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuEfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEfileAccount As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuElectronicFiling As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEfileProgress As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEfiledStatus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEfileSite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEfileSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuForms As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu1099Ltc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu1099Q As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu1099Oid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu3922 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu1095B As System.Windows.Forms.ToolStripMenuItem
End Class
