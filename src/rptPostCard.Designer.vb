<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptPostCard
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptPostCard))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtItemName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtItemNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDepartment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.lblMembership = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSpanishMembership = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Picture1 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblPrice2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPrice3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPrice1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrice1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrice2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrice3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Picture2 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        CType(Me.txtItemName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDepartment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMembership, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSpanishMembership, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrice1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrice2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrice3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtItemName, Me.txtItemNumber, Me.txtDepartment, Me.Shape1, Me.Barcode1, Me.lblMembership, Me.lblSpanishMembership, Me.Picture1, Me.Line1, Me.Line2, Me.Line3, Me.lblPrice2, Me.lblPrice3, Me.lblPrice1, Me.txtPrice1, Me.txtPrice2, Me.txtPrice3, Me.Picture2})
        Me.Detail1.Height = 3.9!
        Me.Detail1.Name = "Detail1"
        '
        'txtItemName
        '
        Me.txtItemName.DataField = "Desc1"
        Me.txtItemName.Height = 0.335!
        Me.txtItemName.Left = 1.555!
        Me.txtItemName.Name = "txtItemName"
        Me.txtItemName.Style = "font-family: Calibri; font-size: 18pt; font-weight: bold; text-align: center"
        Me.txtItemName.Text = "txtItemName"
        Me.txtItemName.Top = 0.9630001!
        Me.txtItemName.Width = 2.875!
        '
        'txtItemNumber
        '
        Me.txtItemNumber.DataField = "ItemNumber"
        Me.txtItemNumber.Height = 0.439!
        Me.txtItemNumber.Left = 3.165!
        Me.txtItemNumber.Name = "txtItemNumber"
        Me.txtItemNumber.Style = "font-family: Calibri; font-size: 26.25pt; text-align: right"
        Me.txtItemNumber.Text = "txtItemNumber"
        Me.txtItemNumber.Top = 0.06!
        Me.txtItemNumber.Width = 2.615!
        '
        'txtDepartment
        '
        Me.txtDepartment.DataField = "DepartmentName"
        Me.txtDepartment.Height = 0.44!
        Me.txtDepartment.Left = 1.606!
        Me.txtDepartment.Name = "txtDepartment"
        Me.txtDepartment.Style = "font-family: Calibri; font-size: 26.25pt; font-weight: bold; text-align: center; " &
    "ddo-char-set: 0"
        Me.txtDepartment.Text = "txtDepartment"
        Me.txtDepartment.Top = 0.508!
        Me.txtDepartment.Width = 2.74!
        '
        'Shape1
        '
        Me.Shape1.Height = 1.489!
        Me.Shape1.Left = 0.656!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
        Me.Shape1.Top = 1.336!
        Me.Shape1.Width = 4.25!
        '
        'Barcode1
        '
        Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.5!
        Me.Barcode1.Left = 0.115!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Top = 3.219!
        Me.Barcode1.Width = 1.5!
        '
        'lblMembership
        '
        Me.lblMembership.Height = 0.2!
        Me.lblMembership.HyperLink = Nothing
        Me.lblMembership.Left = 2.135!
        Me.lblMembership.Name = "lblMembership"
        Me.lblMembership.Style = "color: Red; font-family: Calibri; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: center"
        Me.lblMembership.Text = "*Free Membership*"
        Me.lblMembership.Top = 3.019!
        Me.lblMembership.Width = 1.375!
        '
        'lblSpanishMembership
        '
        Me.lblSpanishMembership.Height = 0.2!
        Me.lblSpanishMembership.HyperLink = Nothing
        Me.lblSpanishMembership.Left = 2.135!
        Me.lblSpanishMembership.Name = "lblSpanishMembership"
        Me.lblSpanishMembership.Style = "color: Red; font-family: Calibri; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: center"
        Me.lblSpanishMembership.Text = "*Membresía gratis*"
        Me.lblSpanishMembership.Top = 3.394!
        Me.lblSpanishMembership.Width = 1.375!
        '
        'Picture1
        '
        Me.Picture1.Height = 1.0!
        Me.Picture1.ImageData = Nothing
        Me.Picture1.Left = 0.115!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Top = 0.07300001!
        Me.Picture1.Width = 1.0!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.656!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 2.075!
        Me.Line1.Width = 4.25025!
        Me.Line1.X1 = 0.656!
        Me.Line1.X2 = 4.90625!
        Me.Line1.Y1 = 2.075!
        Me.Line1.Y2 = 2.075!
        '
        'Line2
        '
        Me.Line2.Height = 1.49025!
        Me.Line2.Left = 2.077917!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.336!
        Me.Line2.Width = 8.296967E-05!
        Me.Line2.X1 = 2.078!
        Me.Line2.X2 = 2.077917!
        Me.Line2.Y1 = 1.336!
        Me.Line2.Y2 = 2.82625!
        '
        'Line3
        '
        Me.Line3.Height = 1.49025!
        Me.Line3.Left = 3.49!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.336!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 3.49!
        Me.Line3.X2 = 3.49!
        Me.Line3.Y1 = 1.336!
        Me.Line3.Y2 = 2.82625!
        '
        'lblPrice2
        '
        Me.lblPrice2.Height = 0.534!
        Me.lblPrice2.HyperLink = Nothing
        Me.lblPrice2.Left = 0.68!
        Me.lblPrice2.Name = "lblPrice2"
        Me.lblPrice2.Style = "font-size: 18pt; font-weight: bold; text-align: center"
        Me.lblPrice2.Text = "6+ PRICE"
        Me.lblPrice2.Top = 1.441!
        Me.lblPrice2.Width = 1.375!
        '
        'lblPrice3
        '
        Me.lblPrice3.Height = 0.534!
        Me.lblPrice3.HyperLink = Nothing
        Me.lblPrice3.Left = 2.095!
        Me.lblPrice3.Name = "lblPrice3"
        Me.lblPrice3.Style = "color: Red; font-size: 14.25pt; font-weight: bold; text-align: center"
        Me.lblPrice3.Text = "Member Price"
        Me.lblPrice3.Top = 1.441!
        Me.lblPrice3.Width = 1.375!
        '
        'lblPrice1
        '
        Me.lblPrice1.Height = 0.534!
        Me.lblPrice1.HyperLink = Nothing
        Me.lblPrice1.Left = 3.51!
        Me.lblPrice1.Name = "lblPrice1"
        Me.lblPrice1.Style = "color: Black; font-size: 14.25pt; font-weight: bold; text-align: center"
        Me.lblPrice1.Text = "Regular Price"
        Me.lblPrice1.Top = 1.441!
        Me.lblPrice1.Width = 1.375!
        '
        'txtPrice1
        '
        Me.txtPrice1.Height = 0.4919998!
        Me.txtPrice1.Left = 3.514!
        Me.txtPrice1.Name = "txtPrice1"
        Me.txtPrice1.Style = "font-size: 26.25pt; font-weight: bold; text-align: center"
        Me.txtPrice1.Text = Nothing
        Me.txtPrice1.Top = 2.212!
        Me.txtPrice1.Width = 1.375!
        '
        'txtPrice2
        '
        Me.txtPrice2.Height = 0.4919998!
        Me.txtPrice2.Left = 2.095!
        Me.txtPrice2.Name = "txtPrice2"
        Me.txtPrice2.Style = "color: Red; font-size: 26.25pt; font-weight: bold; text-align: center"
        Me.txtPrice2.Text = Nothing
        Me.txtPrice2.Top = 2.212!
        Me.txtPrice2.Width = 1.375!
        '
        'txtPrice3
        '
        Me.txtPrice3.Height = 0.4919998!
        Me.txtPrice3.Left = 0.68!
        Me.txtPrice3.Name = "txtPrice3"
        Me.txtPrice3.Style = "font-size: 26.25pt; font-weight: bold; text-align: center"
        Me.txtPrice3.Text = Nothing
        Me.txtPrice3.Top = 2.212!
        Me.txtPrice3.Width = 1.375!
        '
        'Picture2
        '
        Me.Picture2.Height = 1.0!
        Me.Picture2.HyperLink = Nothing
        Me.Picture2.ImageData = Nothing
        Me.Picture2.Left = 4.78!
        Me.Picture2.Name = "Picture2"
        Me.Picture2.Top = 2.88!
        Me.Picture2.Width = 1.0!
        '
        'rptPostCard
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 4.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperName = "ARCustomForm"
        Me.PageSettings.PaperWidth = 6.0!
        Me.PrintWidth = 5.8!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtItemName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMembership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSpanishMembership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrice1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrice2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrice3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtItemName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtItemNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDepartment As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents lblMembership As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSpanishMembership As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblPrice2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrice3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrice1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPrice1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrice2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrice3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Picture2 As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
