'''<summary>
'''Summary description for rptPotLabels2.
'''</summary>
Partial Public Class rptPotLabels2
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If (disposing) Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptPotLabels2))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblTearOffName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCompanyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.lblTearOffName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompanyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTearOffName, Me.Barcode1, Me.Label1, Me.txtCompanyName})
        Me.Detail1.Height = 0.9!
        Me.Detail1.Name = "Detail1"
        '
        'lblTearOffName
        '
        Me.lblTearOffName.DataField = "Desc1"
        Me.lblTearOffName.Height = 0.3420001!
        Me.lblTearOffName.HyperLink = Nothing
        Me.lblTearOffName.Left = 1.869!
        Me.lblTearOffName.Name = "lblTearOffName"
        Me.lblTearOffName.Style = "font-size: 9pt; white-space: inherit"
        Me.lblTearOffName.Text = "TearOffName"
        Me.lblTearOffName.Top = 0.232!
        Me.lblTearOffName.Width = 1.656!
        '
        'Barcode1
        '
        Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.3030001!
        Me.Barcode1.Left = 2.088!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0.0!
        Me.Barcode1.QuietZoneLeft = 0.0!
        Me.Barcode1.QuietZoneRight = 0.0!
        Me.Barcode1.QuietZoneTop = 0.0!
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.574!
        Me.Barcode1.Width = 1.437001!
        '
        'Label1
        '
        Me.Label1.Angle = 2700
        Me.Label1.DataField = "Price"
        Me.Label1.Height = 0.825!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.609!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 12pt; vertical-align: middle; white-space: inherit; ddo-font-vertical" &
    ": none"
        Me.Label1.Text = "$100.00"
        Me.Label1.Top = 0.052!
        Me.Label1.Width = 0.2770004!
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Height = 0.2!
        Me.txtCompanyName.Left = 1.869!
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Style = "text-align: center; white-space: nowrap"
        Me.txtCompanyName.Text = "WebAddress"
        Me.txtCompanyName.Top = 0.012!
        Me.txtCompanyName.Width = 1.656!
        '
        'rptPotLabels2
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 3.91875!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; f" &
            "ont-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTearOffName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompanyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblTearOffName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCompanyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
