<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptSideToSideLabels11
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptSideToSideLabels11))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode2 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.lblCompanyName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnCount = 4
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblName, Me.Barcode2, Me.Barcode1, Me.lblCompanyName, Me.Label1})
        Me.Detail1.Height = 8.029584!
        Me.Detail1.Name = "Detail1"
        Me.Detail1.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.After
        '
        'lblName
        '
        Me.lblName.Angle = 2700
        Me.lblName.DataField = "Desc1"
        Me.lblName.Height = 3.097!
        Me.lblName.HyperLink = Nothing
        Me.lblName.Left = 0.228!
        Me.lblName.Name = "lblName"
        Me.lblName.Style = "font-size: 12pt; white-space: nowrap"
        Me.lblName.Text = "Name"
        Me.lblName.Top = 4.693!
        Me.lblName.Width = 0.261!
        '
        'Barcode2
        '
        Me.Barcode2.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode2.CheckSumEnabled = False
        Me.Barcode2.DataField = "ItemNumber"
        Me.Barcode2.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode2.Height = 1.775!
        Me.Barcode2.Left = 0.104!
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.QuietZoneBottom = 0!
        Me.Barcode2.QuietZoneLeft = 0!
        Me.Barcode2.QuietZoneRight = 0!
        Me.Barcode2.QuietZoneTop = 0!
        Me.Barcode2.Rotation = GrapeCity.ActiveReports.SectionReportModel.Rotation.Rotate180Degrees
        Me.Barcode2.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code_128_B
        Me.Barcode2.Text = "Barcode1"
        Me.Barcode2.Top = 0.674!
        Me.Barcode2.Width = 0.469!
        '
        'Barcode1
        '
        Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 1.775!
        Me.Barcode1.Left = 0.145!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0!
        Me.Barcode1.QuietZoneLeft = 0!
        Me.Barcode1.QuietZoneRight = 0!
        Me.Barcode1.QuietZoneTop = 0!
        Me.Barcode1.Rotation = GrapeCity.ActiveReports.SectionReportModel.Rotation.Rotate180Degrees
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code_128_B
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 2.828!
        Me.Barcode1.Width = 0.646!
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Angle = 2700
        Me.lblCompanyName.Height = 2.939001!
        Me.lblCompanyName.HyperLink = Nothing
        Me.lblCompanyName.Left = 0.533!
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Style = "font-size: 9.75pt; white-space: nowrap"
        Me.lblCompanyName.Text = "Name"
        Me.lblCompanyName.Top = 4.851!
        Me.lblCompanyName.Width = 0.2610001!
        '
        'Label1
        '
        Me.Label1.Angle = 2700
        Me.Label1.DataField = "Desc1"
        Me.Label1.Height = 1.757!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.622!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 9pt; white-space: nowrap"
        Me.Label1.Text = "Name"
        Me.Label1.Top = 0.68!
        Me.Label1.Width = 0.261!
        '
        'rptSideToSideLabels11
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 3.9!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode2 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents lblCompanyName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
