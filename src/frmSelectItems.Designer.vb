<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectItems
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
        Me.lblSearch = New System.Windows.Forms.Label
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.lstFoundItems = New System.Windows.Forms.ListBox
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.dgvItems = New System.Windows.Forms.DataGridView
        Me.colItemNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDesc1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSize = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAttribute = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colQty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblLabelStyle = New System.Windows.Forms.Label
        Me.cmbLabelStyle = New System.Windows.Forms.ComboBox
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        CType(Me.dgvItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSearch
        '
        Me.lblSearch.AutoSize = True
        Me.lblSearch.Location = New System.Drawing.Point(12, 15)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(50, 13)
        Me.lblSearch.TabIndex = 0
        Me.lblSearch.Text = "Find Item"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(80, 12)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(200, 20)
        Me.txtSearch.TabIndex = 1
        '
        'cmdSearch
        '
        Me.cmdSearch.Location = New System.Drawing.Point(290, 10)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(75, 23)
        Me.cmdSearch.TabIndex = 2
        Me.cmdSearch.Text = "Search"
        Me.cmdSearch.UseVisualStyleBackColor = True
        '
        'lstFoundItems
        '
        Me.lstFoundItems.FormattingEnabled = True
        Me.lstFoundItems.Location = New System.Drawing.Point(12, 40)
        Me.lstFoundItems.Name = "lstFoundItems"
        Me.lstFoundItems.Size = New System.Drawing.Size(353, 95)
        Me.lstFoundItems.TabIndex = 3
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(371, 40)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(75, 23)
        Me.cmdAdd.TabIndex = 4
        Me.cmdAdd.Text = "Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'dgvItems
        '
        Me.dgvItems.AllowUserToAddRows = False
        Me.dgvItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colItemNumber, Me.colDesc1, Me.colSize, Me.colAttribute, Me.colPrice, Me.colQty})
        Me.dgvItems.Location = New System.Drawing.Point(12, 145)
        Me.dgvItems.Name = "dgvItems"
        Me.dgvItems.Size = New System.Drawing.Size(560, 240)
        Me.dgvItems.TabIndex = 5
        '
        'colItemNumber
        '
        Me.colItemNumber.HeaderText = "Item #"
        Me.colItemNumber.Name = "colItemNumber"
        Me.colItemNumber.ReadOnly = True
        Me.colItemNumber.Width = 70
        '
        'colDesc1
        '
        Me.colDesc1.HeaderText = "Description"
        Me.colDesc1.Name = "colDesc1"
        Me.colDesc1.ReadOnly = True
        Me.colDesc1.Width = 180
        '
        'colSize
        '
        Me.colSize.HeaderText = "Size"
        Me.colSize.Name = "colSize"
        Me.colSize.ReadOnly = True
        Me.colSize.Width = 60
        '
        'colAttribute
        '
        Me.colAttribute.HeaderText = "Attribute"
        Me.colAttribute.Name = "colAttribute"
        Me.colAttribute.ReadOnly = True
        Me.colAttribute.Width = 70
        '
        'colPrice
        '
        Me.colPrice.HeaderText = "Price"
        Me.colPrice.Name = "colPrice"
        Me.colPrice.ReadOnly = True
        Me.colPrice.Width = 70
        '
        'colQty
        '
        Me.colQty.HeaderText = "Qty"
        Me.colQty.Name = "colQty"
        Me.colQty.Width = 50
        '
        'lblLabelStyle
        '
        Me.lblLabelStyle.AutoSize = True
        Me.lblLabelStyle.Location = New System.Drawing.Point(12, 400)
        Me.lblLabelStyle.Name = "lblLabelStyle"
        Me.lblLabelStyle.Size = New System.Drawing.Size(59, 13)
        Me.lblLabelStyle.TabIndex = 6
        Me.lblLabelStyle.Text = "Label Style"
        '
        'cmbLabelStyle
        '
        Me.cmbLabelStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLabelStyle.FormattingEnabled = True
        Me.cmbLabelStyle.Location = New System.Drawing.Point(80, 397)
        Me.cmbLabelStyle.Name = "cmbLabelStyle"
        Me.cmbLabelStyle.Size = New System.Drawing.Size(200, 21)
        Me.cmbLabelStyle.TabIndex = 7
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(416, 395)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(75, 23)
        Me.cmdPrint.TabIndex = 8
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(497, 395)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 23)
        Me.cmdClose.TabIndex = 9
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'frmSelectItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 430)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmbLabelStyle)
        Me.Controls.Add(Me.lblLabelStyle)
        Me.Controls.Add(Me.dgvItems)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.lstFoundItems)
        Me.Controls.Add(Me.cmdSearch)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.lblSearch)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectItems"
        Me.Text = "Print Custom Labels"
        CType(Me.dgvItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSearch As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents lstFoundItems As System.Windows.Forms.ListBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents dgvItems As System.Windows.Forms.DataGridView
    Friend WithEvents colItemNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDesc1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAttribute As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblLabelStyle As System.Windows.Forms.Label
    Friend WithEvents cmbLabelStyle As System.Windows.Forms.ComboBox
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
