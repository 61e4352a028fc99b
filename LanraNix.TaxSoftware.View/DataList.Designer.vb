<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataList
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
        Me.lblNotReady = New System.Windows.Forms.Label()
        Me.dgvRecipFormsNotReadyForFiling = New System.Windows.Forms.DataGridView()
        Me.lblReady = New System.Windows.Forms.Label()
        Me.dgvRecipFormsReadyForFiling = New System.Windows.Forms.DataGridView()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.lblHint = New System.Windows.Forms.Label()
        Me.pnlForm = New System.Windows.Forms.Panel()
        Me.pnlForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblNotReady
        '
        Me.lblNotReady.Location = New System.Drawing.Point(8, 8)
        Me.lblNotReady.Size = New System.Drawing.Size(240, 16)
        Me.lblNotReady.Text = "Recipients without this form"
        Me.lblNotReady.TabIndex = 0
        Me.lblNotReady.Name = "lblNotReady"
        '
        'dgvRecipFormsNotReadyForFiling
        '
        Me.dgvRecipFormsNotReadyForFiling.Location = New System.Drawing.Point(8, 26)
        Me.dgvRecipFormsNotReadyForFiling.Size = New System.Drawing.Size(240, 220)
        Me.dgvRecipFormsNotReadyForFiling.AllowUserToAddRows = False
        Me.dgvRecipFormsNotReadyForFiling.AllowUserToDeleteRows = False
        Me.dgvRecipFormsNotReadyForFiling.ReadOnly = True
        Me.dgvRecipFormsNotReadyForFiling.MultiSelect = False
        Me.dgvRecipFormsNotReadyForFiling.RowHeadersVisible = False
        Me.dgvRecipFormsNotReadyForFiling.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRecipFormsNotReadyForFiling.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvRecipFormsNotReadyForFiling.TabIndex = 1
        Me.dgvRecipFormsNotReadyForFiling.Name = "dgvRecipFormsNotReadyForFiling"
        '
        'lblReady
        '
        Me.lblReady.Location = New System.Drawing.Point(8, 254)
        Me.lblReady.Size = New System.Drawing.Size(240, 16)
        Me.lblReady.Text = "Saved forms, ready for filing"
        Me.lblReady.TabIndex = 2
        Me.lblReady.Name = "lblReady"
        '
        'dgvRecipFormsReadyForFiling
        '
        Me.dgvRecipFormsReadyForFiling.Location = New System.Drawing.Point(8, 272)
        Me.dgvRecipFormsReadyForFiling.Size = New System.Drawing.Size(240, 220)
        Me.dgvRecipFormsReadyForFiling.AllowUserToAddRows = False
        Me.dgvRecipFormsReadyForFiling.AllowUserToDeleteRows = False
        Me.dgvRecipFormsReadyForFiling.ReadOnly = True
        Me.dgvRecipFormsReadyForFiling.MultiSelect = False
        Me.dgvRecipFormsReadyForFiling.RowHeadersVisible = False
        Me.dgvRecipFormsReadyForFiling.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRecipFormsReadyForFiling.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvRecipFormsReadyForFiling.TabIndex = 3
        Me.dgvRecipFormsReadyForFiling.Name = "dgvRecipFormsReadyForFiling"
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(8, 500)
        Me.btnNew.Size = New System.Drawing.Size(76, 27)
        Me.btnNew.Text = "New"
        Me.btnNew.TabIndex = 4
        Me.btnNew.Name = "btnNew"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(90, 500)
        Me.btnSave.Size = New System.Drawing.Size(76, 27)
        Me.btnSave.Text = "Save"
        Me.btnSave.TabIndex = 5
        Me.btnSave.Name = "btnSave"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(172, 500)
        Me.btnDelete.Size = New System.Drawing.Size(76, 27)
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Name = "btnDelete"
        '
        'lblHint
        '
        Me.lblHint.Location = New System.Drawing.Point(8, 532)
        Me.lblHint.Size = New System.Drawing.Size(240, 30)
        Me.lblHint.Text = "New clears the form: click its recipient boxes to add a recipient."
        Me.lblHint.TabIndex = 7
        Me.lblHint.Name = "lblHint"
        '
        'pnlForm
        '
        Me.pnlForm.Location = New System.Drawing.Point(256, 8)
        Me.pnlForm.Size = New System.Drawing.Size(764, 556)
        Me.pnlForm.AutoScroll = True
        Me.pnlForm.TabIndex = 8
        Me.pnlForm.Name = "pnlForm"
        '
        'DataList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 568)
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Text = "Forms"
        Me.Controls.Add(Me.pnlForm)
        Me.Controls.Add(Me.lblHint)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.dgvRecipFormsReadyForFiling)
        Me.Controls.Add(Me.lblReady)
        Me.Controls.Add(Me.dgvRecipFormsNotReadyForFiling)
        Me.Controls.Add(Me.lblNotReady)
        Me.Name = "DataList"
        Me.pnlForm.ResumeLayout(False)
        Me.pnlForm.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblNotReady As System.Windows.Forms.Label
    Friend WithEvents dgvRecipFormsNotReadyForFiling As System.Windows.Forms.DataGridView
    Friend WithEvents lblReady As System.Windows.Forms.Label
    Friend WithEvents dgvRecipFormsReadyForFiling As System.Windows.Forms.DataGridView
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents lblHint As System.Windows.Forms.Label
    Friend WithEvents pnlForm As System.Windows.Forms.Panel
End Class
