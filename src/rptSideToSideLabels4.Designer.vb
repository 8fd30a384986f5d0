<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptSideToSideLabels4
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If LocImage IsNot Nothing Then LocImage.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptSideToSideLabels4))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.lblName = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblPrice = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode
        Me.Picture1 = New GrapeCity.ActiveReports.SectionReportModel.Picture
        DirectCast(Me.lblName, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.lblPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblName, Me.lblPrice, Me.Barcode1, Me.Picture1})
        Me.Detail1.Height = 0.85!
        Me.Detail1.Name = "Detail1"
        '
        'lblName
        '
        Me.lblName.DataField = "Desc1"
        Me.lblName.Height = 0.332!
        Me.lblName.HyperLink = Nothing
        Me.lblName.Left = 0.04!
        Me.lblName.Name = "lblName"
        Me.lblName.Style = "font-size: 15pt; white-space: nowrap"
        Me.lblName.Text = "Desc1"
        Me.lblName.Top = 0.012!
        Me.lblName.Width = 3.698!
        '
        'lblPrice
        '
        Me.lblPrice.DataField = "Price"
        Me.lblPrice.Height = 0.304!
        Me.lblPrice.HyperLink = Nothing
        Me.lblPrice.Left = 0.04!
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Style = "font-size: 18pt; font-weight: bold; white-space: nowrap"
        Me.lblPrice.Text = "Price"
        Me.lblPrice.Top = 0.436!
        Me.lblPrice.Width = 2.416!
        '
        'Barcode1
        '
        Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.354!
        Me.Barcode1.Left = 2.984!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.386!
        Me.Barcode1.Width = 1.677!
        '
        'Picture1
        '
        Me.Picture1.Height = 0.352!
        Me.Picture1.HyperLink = Nothing
        Me.Picture1.ImageData = Nothing
        Me.Picture1.Left = 3.848!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
        Me.Picture1.Top = 0.0!
        Me.Picture1.Width = 0.813!
        '
        'rptSideToSideLabels4
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 4.719!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrice As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
