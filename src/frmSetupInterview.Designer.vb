<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupInterview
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
        Me.GeneralSettings = New frmGeneralSettings
        Me.lblLabelStyle = New System.Windows.Forms.Label
        Me.cmbLabelStyle = New System.Windows.Forms.ComboBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'GeneralSettings
        '
        Me.GeneralSettings.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.GeneralSettings.Location = New System.Drawing.Point(0, 0)
        Me.GeneralSettings.Name = "GeneralSettings"
        Me.GeneralSettings.TopLevel = False
        Me.GeneralSettings.Visible = True
        '
        'lblLabelStyle
        '
        Me.lblLabelStyle.AutoSize = True
        Me.lblLabelStyle.Location = New System.Drawing.Point(12, 15)
        Me.lblLabelStyle.Name = "lblLabelStyle"
        Me.lblLabelStyle.Size = New System.Drawing.Size(98, 13)
        Me.lblLabelStyle.TabIndex = 1
        Me.lblLabelStyle.Text = "Default Label Style"
        '
        'cmbLabelStyle
        '
        Me.cmbLabelStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLabelStyle.FormattingEnabled = True
        Me.cmbLabelStyle.Location = New System.Drawing.Point(126, 12)
        Me.cmbLabelStyle.Name = "cmbLabelStyle"
        Me.cmbLabelStyle.Size = New System.Drawing.Size(187, 21)
        Me.cmbLabelStyle.TabIndex = 2
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(242, 410)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdSave.TabIndex = 3
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(323, 410)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 4
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'frmSetupInterview
        '
        Me.AcceptButton = Me.cmdSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(410, 445)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmbLabelStyle)
        Me.Controls.Add(Me.lblLabelStyle)
        Me.Controls.Add(Me.GeneralSettings)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetupInterview"
        Me.Text = "GalviBex Setup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GeneralSettings As frmGeneralSettings
    Friend WithEvents lblLabelStyle As System.Windows.Forms.Label
    Friend WithEvents cmbLabelStyle As System.Windows.Forms.ComboBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
