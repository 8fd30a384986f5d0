<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGeneralSettings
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
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.txtLogoLocation = New System.Windows.Forms.TextBox
        Me.txtDepartmentFilters = New System.Windows.Forms.TextBox
        Me.txtDataLocation = New System.Windows.Forms.TextBox
        Me.chkEnforcePageSize = New System.Windows.Forms.CheckBox
        Me.chkForceOnlyOneQty = New System.Windows.Forms.CheckBox
        Me.lblLabelPrinterName = New System.Windows.Forms.Label
        Me.lblCompanyName = New System.Windows.Forms.Label
        Me.lblLogoLocation = New System.Windows.Forms.Label
        Me.lblDepartmentFilters = New System.Windows.Forms.Label
        Me.lblDataLocation = New System.Windows.Forms.Label
        Me.lblBarcodePadLength = New System.Windows.Forms.Label
        Me.nudBarcodePadLength = New System.Windows.Forms.NumericUpDown
        Me.lblCompanyNameHelp = New System.Windows.Forms.Label
        Me.cmdLogoLocationBrowse = New System.Windows.Forms.Button
        Me.cmdDataLocationBrowse = New System.Windows.Forms.Button
        Me.lblDepartmentFiltersHelp = New System.Windows.Forms.Label
        Me.cmbLabelPrinterName = New System.Windows.Forms.ComboBox
        Me.chkPrintALU = New System.Windows.Forms.CheckBox
        Me.cmdClearCache = New System.Windows.Forms.Button
        Me.lblWebsiteHelp = New System.Windows.Forms.Label
        Me.lblWebsite = New System.Windows.Forms.Label
        Me.txtWebsite = New System.Windows.Forms.TextBox
        Me.chkPreselectFromItemList = New System.Windows.Forms.CheckBox
        CType(Me.nudBarcodePadLength, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Location = New System.Drawing.Point(126, 74)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(134, 20)
        Me.txtCompanyName.TabIndex = 1
        '
        'txtLogoLocation
        '
        Me.txtLogoLocation.Location = New System.Drawing.Point(126, 293)
        Me.txtLogoLocation.Name = "txtLogoLocation"
        Me.txtLogoLocation.Size = New System.Drawing.Size(145, 20)
        Me.txtLogoLocation.TabIndex = 3
        '
        'txtDepartmentFilters
        '
        Me.txtDepartmentFilters.Location = New System.Drawing.Point(126, 126)
        Me.txtDepartmentFilters.Name = "txtDepartmentFilters"
        Me.txtDepartmentFilters.Size = New System.Drawing.Size(134, 20)
        Me.txtDepartmentFilters.TabIndex = 4
        '
        'txtDataLocation
        '
        Me.txtDataLocation.Location = New System.Drawing.Point(126, 319)
        Me.txtDataLocation.Name = "txtDataLocation"
        Me.txtDataLocation.Size = New System.Drawing.Size(145, 20)
        Me.txtDataLocation.TabIndex = 5
        '
        'chkEnforcePageSize
        '
        Me.chkEnforcePageSize.AutoSize = True
        Me.chkEnforcePageSize.Location = New System.Drawing.Point(126, 189)
        Me.chkEnforcePageSize.Name = "chkEnforcePageSize"
        Me.chkEnforcePageSize.Size = New System.Drawing.Size(259, 17)
        Me.chkEnforcePageSize.TabIndex = 6
        Me.chkEnforcePageSize.Text = "Enforce Label Size to Printer ( If alignment Issues)"
        Me.chkEnforcePageSize.UseVisualStyleBackColor = True
        '
        'chkForceOnlyOneQty
        '
        Me.chkForceOnlyOneQty.AutoSize = True
        Me.chkForceOnlyOneQty.Location = New System.Drawing.Point(126, 214)
        Me.chkForceOnlyOneQty.Name = "chkForceOnlyOneQty"
        Me.chkForceOnlyOneQty.Size = New System.Drawing.Size(208, 17)
        Me.chkForceOnlyOneQty.TabIndex = 7
        Me.chkForceOnlyOneQty.Text = "Only Print One Label Per Voucher Line"
        Me.chkForceOnlyOneQty.UseVisualStyleBackColor = True
        '
        'lblLabelPrinterName
        '
        Me.lblLabelPrinterName.AutoSize = True
        Me.lblLabelPrinterName.Location = New System.Drawing.Point(12, 51)
        Me.lblLabelPrinterName.Name = "lblLabelPrinterName"
        Me.lblLabelPrinterName.Size = New System.Drawing.Size(68, 13)
        Me.lblLabelPrinterName.TabIndex = 8
        Me.lblLabelPrinterName.Text = "Printer Name"
        '
        'lblCompanyName
        '
        Me.lblCompanyName.AutoSize = True
        Me.lblCompanyName.Location = New System.Drawing.Point(12, 77)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(82, 13)
        Me.lblCompanyName.TabIndex = 9
        Me.lblCompanyName.Text = "Company Name"
        '
        'lblLogoLocation
        '
        Me.lblLogoLocation.AutoSize = True
        Me.lblLogoLocation.Location = New System.Drawing.Point(12, 296)
        Me.lblLogoLocation.Name = "lblLogoLocation"
        Me.lblLogoLocation.Size = New System.Drawing.Size(75, 13)
        Me.lblLogoLocation.TabIndex = 10
        Me.lblLogoLocation.Text = "Logo Location"
        '
        'lblDepartmentFilters
        '
        Me.lblDepartmentFilters.AutoSize = True
        Me.lblDepartmentFilters.Location = New System.Drawing.Point(12, 129)
        Me.lblDepartmentFilters.Name = "lblDepartmentFilters"
        Me.lblDepartmentFilters.Size = New System.Drawing.Size(92, 13)
        Me.lblDepartmentFilters.TabIndex = 11
        Me.lblDepartmentFilters.Text = "Department Filters"
        '
        'lblDataLocation
        '
        Me.lblDataLocation.AutoSize = True
        Me.lblDataLocation.Location = New System.Drawing.Point(12, 322)
        Me.lblDataLocation.Name = "lblDataLocation"
        Me.lblDataLocation.Size = New System.Drawing.Size(108, 13)
        Me.lblDataLocation.TabIndex = 12
        Me.lblDataLocation.Text = "Cache Data Location"
        '
        'lblBarcodePadLength
        '
        Me.lblBarcodePadLength.AutoSize = True
        Me.lblBarcodePadLength.Location = New System.Drawing.Point(12, 154)
        Me.lblBarcodePadLength.Name = "lblBarcodePadLength"
        Me.lblBarcodePadLength.Size = New System.Drawing.Size(88, 13)
        Me.lblBarcodePadLength.TabIndex = 13
        Me.lblBarcodePadLength.Text = "Barcode padding"
        '
        'nudBarcodePadLength
        '
        Me.nudBarcodePadLength.Location = New System.Drawing.Point(126, 152)
        Me.nudBarcodePadLength.Name = "nudBarcodePadLength"
        Me.nudBarcodePadLength.Size = New System.Drawing.Size(53, 20)
        Me.nudBarcodePadLength.TabIndex = 14
        '
        'lblCompanyNameHelp
        '
        Me.lblCompanyNameHelp.AutoSize = True
        Me.lblCompanyNameHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyNameHelp.Location = New System.Drawing.Point(266, 81)
        Me.lblCompanyNameHelp.Name = "lblCompanyNameHelp"
        Me.lblCompanyNameHelp.Size = New System.Drawing.Size(103, 12)
        Me.lblCompanyNameHelp.TabIndex = 15
        Me.lblCompanyNameHelp.Text = "(Printed on some labels)"
        '
        'cmdLogoLocationBrowse
        '
        Me.cmdLogoLocationBrowse.Location = New System.Drawing.Point(278, 292)
        Me.cmdLogoLocationBrowse.Name = "cmdLogoLocationBrowse"
        Me.cmdLogoLocationBrowse.Size = New System.Drawing.Size(54, 20)
        Me.cmdLogoLocationBrowse.TabIndex = 16
        Me.cmdLogoLocationBrowse.Text = "Browse"
        Me.cmdLogoLocationBrowse.UseVisualStyleBackColor = True
        '
        'cmdDataLocationBrowse
        '
        Me.cmdDataLocationBrowse.Location = New System.Drawing.Point(278, 318)
        Me.cmdDataLocationBrowse.Name = "cmdDataLocationBrowse"
        Me.cmdDataLocationBrowse.Size = New System.Drawing.Size(54, 19)
        Me.cmdDataLocationBrowse.TabIndex = 17
        Me.cmdDataLocationBrowse.Text = "Browse"
        Me.cmdDataLocationBrowse.UseVisualStyleBackColor = True
        '
        'lblDepartmentFiltersHelp
        '
        Me.lblDepartmentFiltersHelp.AutoSize = True
        Me.lblDepartmentFiltersHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDepartmentFiltersHelp.Location = New System.Drawing.Point(267, 132)
        Me.lblDepartmentFiltersHelp.Name = "lblDepartmentFiltersHelp"
        Me.lblDepartmentFiltersHelp.Size = New System.Drawing.Size(115, 12)
        Me.lblDepartmentFiltersHelp.TabIndex = 18
        Me.lblDepartmentFiltersHelp.Text = "(Dept Code Separated by |)"
        '
        'cmbLabelPrinterName
        '
        Me.cmbLabelPrinterName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLabelPrinterName.FormattingEnabled = True
        Me.cmbLabelPrinterName.Location = New System.Drawing.Point(126, 48)
        Me.cmbLabelPrinterName.Name = "cmbLabelPrinterName"
        Me.cmbLabelPrinterName.Size = New System.Drawing.Size(187, 21)
        Me.cmbLabelPrinterName.TabIndex = 19
        '
        'chkPrintALU
        '
        Me.chkPrintALU.AutoSize = True
        Me.chkPrintALU.Location = New System.Drawing.Point(126, 239)
        Me.chkPrintALU.Name = "chkPrintALU"
        Me.chkPrintALU.Size = New System.Drawing.Size(184, 17)
        Me.chkPrintALU.TabIndex = 20
        Me.chkPrintALU.Text = "Print ALU Instead of Item Number"
        Me.chkPrintALU.UseVisualStyleBackColor = True
        '
        'cmdClearCache
        '
        Me.cmdClearCache.Location = New System.Drawing.Point(126, 345)
        Me.cmdClearCache.Name = "cmdClearCache"
        Me.cmdClearCache.Size = New System.Drawing.Size(85, 23)
        Me.cmdClearCache.TabIndex = 21
        Me.cmdClearCache.Text = "Clear Cache"
        Me.cmdClearCache.UseVisualStyleBackColor = True
        '
        'lblWebsiteHelp
        '
        Me.lblWebsiteHelp.AutoSize = True
        Me.lblWebsiteHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebsiteHelp.Location = New System.Drawing.Point(266, 107)
        Me.lblWebsiteHelp.Name = "lblWebsiteHelp"
        Me.lblWebsiteHelp.Size = New System.Drawing.Size(103, 12)
        Me.lblWebsiteHelp.TabIndex = 24
        Me.lblWebsiteHelp.Text = "(Printed on some labels)"
        '
        'lblWebsite
        '
        Me.lblWebsite.AutoSize = True
        Me.lblWebsite.Location = New System.Drawing.Point(12, 103)
        Me.lblWebsite.Name = "lblWebsite"
        Me.lblWebsite.Size = New System.Drawing.Size(46, 13)
        Me.lblWebsite.TabIndex = 23
        Me.lblWebsite.Text = "Website"
        '
        'txtWebsite
        '
        Me.txtWebsite.Location = New System.Drawing.Point(126, 100)
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.Size = New System.Drawing.Size(134, 20)
        Me.txtWebsite.TabIndex = 22
        '
        'chkPreselectFromItemList
        '
        Me.chkPreselectFromItemList.AutoSize = True
        Me.chkPreselectFromItemList.Checked = True
        Me.chkPreselectFromItemList.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPreselectFromItemList.Location = New System.Drawing.Point(126, 262)
        Me.chkPreselectFromItemList.Name = "chkPreselectFromItemList"
        Me.chkPreselectFromItemList.Size = New System.Drawing.Size(201, 17)
        Me.chkPreselectFromItemList.TabIndex = 25
        Me.chkPreselectFromItemList.Text = "Carry item selection over from item list"
        Me.chkPreselectFromItemList.UseVisualStyleBackColor = True
        '
        'frmGeneralSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(410, 408)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkPreselectFromItemList)
        Me.Controls.Add(Me.lblWebsiteHelp)
        Me.Controls.Add(Me.lblWebsite)
        Me.Controls.Add(Me.txtWebsite)
        Me.Controls.Add(Me.cmdClearCache)
        Me.Controls.Add(Me.chkPrintALU)
        Me.Controls.Add(Me.cmbLabelPrinterName)
        Me.Controls.Add(Me.lblDepartmentFiltersHelp)
        Me.Controls.Add(Me.cmdDataLocationBrowse)
        Me.Controls.Add(Me.cmdLogoLocationBrowse)
        Me.Controls.Add(Me.lblCompanyNameHelp)
        Me.Controls.Add(Me.nudBarcodePadLength)
        Me.Controls.Add(Me.lblBarcodePadLength)
        Me.Controls.Add(Me.lblDataLocation)
        Me.Controls.Add(Me.lblDepartmentFilters)
        Me.Controls.Add(Me.lblLogoLocation)
        Me.Controls.Add(Me.lblCompanyName)
        Me.Controls.Add(Me.lblLabelPrinterName)
        Me.Controls.Add(Me.chkForceOnlyOneQty)
        Me.Controls.Add(Me.chkEnforcePageSize)
        Me.Controls.Add(Me.txtDataLocation)
        Me.Controls.Add(Me.txtDepartmentFilters)
        Me.Controls.Add(Me.txtLogoLocation)
        Me.Controls.Add(Me.txtCompanyName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGeneralSettings"
        CType(Me.nudBarcodePadLength, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents txtLogoLocation As System.Windows.Forms.TextBox
    Friend WithEvents txtDepartmentFilters As System.Windows.Forms.TextBox
    Friend WithEvents txtDataLocation As System.Windows.Forms.TextBox
    Friend WithEvents chkEnforcePageSize As System.Windows.Forms.CheckBox
    Friend WithEvents chkForceOnlyOneQty As System.Windows.Forms.CheckBox
    Friend WithEvents lblLabelPrinterName As System.Windows.Forms.Label
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents lblLogoLocation As System.Windows.Forms.Label
    Friend WithEvents lblDepartmentFilters As System.Windows.Forms.Label
    Friend WithEvents lblDataLocation As System.Windows.Forms.Label
    Friend WithEvents lblBarcodePadLength As System.Windows.Forms.Label
    Friend WithEvents nudBarcodePadLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCompanyNameHelp As System.Windows.Forms.Label
    Friend WithEvents cmdLogoLocationBrowse As System.Windows.Forms.Button
    Friend WithEvents cmdDataLocationBrowse As System.Windows.Forms.Button
    Friend WithEvents lblDepartmentFiltersHelp As System.Windows.Forms.Label
    Friend WithEvents cmbLabelPrinterName As System.Windows.Forms.ComboBox
    Friend WithEvents chkPrintALU As System.Windows.Forms.CheckBox
    Friend WithEvents cmdClearCache As System.Windows.Forms.Button
    Friend WithEvents lblWebsiteHelp As System.Windows.Forms.Label
    Friend WithEvents lblWebsite As System.Windows.Forms.Label
    Friend WithEvents txtWebsite As System.Windows.Forms.TextBox
    Friend WithEvents chkPreselectFromItemList As System.Windows.Forms.CheckBox
End Class
