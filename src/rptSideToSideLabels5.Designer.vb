<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptSideToSideLabels5
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents lblTearOffName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTearOffPrice As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDesc As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrice As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Barcode2 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode3 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Barcode4 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode5 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Barcode6 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode7 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Barcode8 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode9 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Barcode10 As GrapeCity.ActiveReports.SectionReportModel.Barcode

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptSideToSideLabels5))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblTearOffName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTearOffPrice = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDesc = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPrice = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Barcode2 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Barcode10 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Barcode9 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode8 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Barcode7 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode6 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Barcode5 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode4 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Barcode3 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblTearOffName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTearOffPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTearOffName, Me.lblTearOffPrice, Me.lblName, Me.lblDesc, Me.lblPrice, Me.Barcode1, Me.Barcode2, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Barcode3, Me.Barcode4, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Barcode5, Me.Barcode6, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Barcode7, Me.Barcode8, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Barcode9, Me.Barcode10})
        Me.Detail1.Height = 4.5!
        Me.Detail1.Name = "Detail1"
        '
        'lblTearOffName
        '
        Me.lblTearOffName.DataField = "Desc1"
        Me.lblTearOffName.Height = 0.2!
        Me.lblTearOffName.HyperLink = Nothing
        Me.lblTearOffName.Left = 0.04400005!
        Me.lblTearOffName.Name = "lblTearOffName"
        Me.lblTearOffName.Style = "white-space: nowrap"
        Me.lblTearOffName.Text = "TearOffName"
        Me.lblTearOffName.Top = 0.053!
        Me.lblTearOffName.Width = 1.374!
        '
        'lblTearOffPrice
        '
        Me.lblTearOffPrice.DataField = "Price"
        Me.lblTearOffPrice.Height = 0.2!
        Me.lblTearOffPrice.HyperLink = Nothing
        Me.lblTearOffPrice.Left = 0.04400005!
        Me.lblTearOffPrice.Name = "lblTearOffPrice"
        Me.lblTearOffPrice.Style = "white-space: nowrap"
        Me.lblTearOffPrice.Text = "TearOffPrice"
        Me.lblTearOffPrice.Top = 0.568!
        Me.lblTearOffPrice.Width = 1.374!
        '
        'lblName
        '
        Me.lblName.DataField = "Desc1"
        Me.lblName.Height = 0.2!
        Me.lblName.HyperLink = Nothing
        Me.lblName.Left = 1.749!
        Me.lblName.Name = "lblName"
        Me.lblName.Style = "font-size: 12pt; white-space: nowrap"
        Me.lblName.Text = "Name"
        Me.lblName.Top = 0.163!
        Me.lblName.Width = 2.198!
        '
        'lblDesc
        '
        Me.lblDesc.DataField = "Desc2"
        Me.lblDesc.Height = 0.2!
        Me.lblDesc.HyperLink = Nothing
        Me.lblDesc.Left = 1.749!
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Style = "font-size: 11.25pt; white-space: nowrap"
        Me.lblDesc.Text = "Desc"
        Me.lblDesc.Top = 0.523!
        Me.lblDesc.Width = 1.687!
        '
        'lblPrice
        '
        Me.lblPrice.DataField = "Price"
        Me.lblPrice.Height = 0.2!
        Me.lblPrice.HyperLink = Nothing
        Me.lblPrice.Left = 3.989999!
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Style = "font-size: 11.25pt; text-align: right; white-space: nowrap"
        Me.lblPrice.Text = "Price"
        Me.lblPrice.Top = 0.163!
        Me.lblPrice.Width = 0.747!
        '
        'Barcode1
        '
        Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.2819999!
        Me.Barcode1.Left = 3.497!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.441!
        Me.Barcode1.Width = 1.239!
        '
        'Barcode2
        '
        Me.Barcode2.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode2.CheckSumEnabled = False
        Me.Barcode2.DataField = "ItemNumber"
        Me.Barcode2.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode2.Height = 0.3!
        Me.Barcode2.Left = 0.04400005!
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode2.Text = "Barcode1"
        Me.Barcode2.Top = 0.263!
        Me.Barcode2.Width = 1.374!
        '
        'Barcode10
        '
        Me.Barcode10.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode10.CheckSumEnabled = False
        Me.Barcode10.DataField = "ItemNumber"
        Me.Barcode10.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode10.Height = 0.3!
        Me.Barcode10.Left = 0.04600007!
        Me.Barcode10.Name = "Barcode10"
        Me.Barcode10.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode10.Text = "Barcode1"
        Me.Barcode10.Top = 3.8165!
        Me.Barcode10.Width = 1.374!
        '
        'Barcode9
        '
        Me.Barcode9.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode9.CheckSumEnabled = False
        Me.Barcode9.DataField = "ItemNumber"
        Me.Barcode9.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode9.Height = 0.2819999!
        Me.Barcode9.Left = 3.499!
        Me.Barcode9.Name = "Barcode9"
        Me.Barcode9.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode9.Text = "Barcode1"
        Me.Barcode9.Top = 3.994498!
        Me.Barcode9.Width = 1.239!
        '
        'Label20
        '
        Me.Label20.DataField = "Price"
        Me.Label20.Height = 0.2!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.992!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 11.25pt; text-align: right; white-space: nowrap"
        Me.Label20.Text = "Price"
        Me.Label20.Top = 3.7165!
        Me.Label20.Width = 0.747!
        '
        'Label19
        '
        Me.Label19.DataField = "Desc2"
        Me.Label19.Height = 0.2!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 1.751!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 11.25pt; white-space: nowrap"
        Me.Label19.Text = "Desc"
        Me.Label19.Top = 4.076498!
        Me.Label19.Width = 1.687!
        '
        'Label18
        '
        Me.Label18.DataField = "Desc1"
        Me.Label18.Height = 0.2!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.751!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 12pt; white-space: nowrap"
        Me.Label18.Text = "Name"
        Me.Label18.Top = 3.7165!
        Me.Label18.Width = 2.198!
        '
        'Label17
        '
        Me.Label17.DataField = "Price"
        Me.Label17.Height = 0.2!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.04600007!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "white-space: nowrap"
        Me.Label17.Text = "TearOffPrice"
        Me.Label17.Top = 4.121499!
        Me.Label17.Width = 1.374!
        '
        'Label16
        '
        Me.Label16.DataField = "Desc1"
        Me.Label16.Height = 0.2!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.04600007!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "white-space: nowrap"
        Me.Label16.Text = "TearOffName"
        Me.Label16.Top = 3.6065!
        Me.Label16.Width = 1.374!
        '
        'Barcode8
        '
        Me.Barcode8.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode8.CheckSumEnabled = False
        Me.Barcode8.DataField = "ItemNumber"
        Me.Barcode8.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode8.Height = 0.3!
        Me.Barcode8.Left = 0.04299996!
        Me.Barcode8.Name = "Barcode8"
        Me.Barcode8.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode8.Text = "Barcode1"
        Me.Barcode8.Top = 2.9055!
        Me.Barcode8.Width = 1.374!
        '
        'Barcode7
        '
        Me.Barcode7.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode7.CheckSumEnabled = False
        Me.Barcode7.DataField = "ItemNumber"
        Me.Barcode7.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode7.Height = 0.2819999!
        Me.Barcode7.Left = 3.496!
        Me.Barcode7.Name = "Barcode7"
        Me.Barcode7.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode7.Text = "Barcode1"
        Me.Barcode7.Top = 3.0835!
        Me.Barcode7.Width = 1.239!
        '
        'Label15
        '
        Me.Label15.DataField = "Price"
        Me.Label15.Height = 0.2!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.989!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 11.25pt; text-align: right; white-space: nowrap"
        Me.Label15.Text = "Price"
        Me.Label15.Top = 2.8055!
        Me.Label15.Width = 0.747!
        '
        'Label14
        '
        Me.Label14.DataField = "Desc2"
        Me.Label14.Height = 0.2!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 1.748!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 11.25pt; white-space: nowrap"
        Me.Label14.Text = "Desc"
        Me.Label14.Top = 3.1655!
        Me.Label14.Width = 1.687!
        '
        'Label13
        '
        Me.Label13.DataField = "Desc1"
        Me.Label13.Height = 0.2!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.748!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 12pt; white-space: nowrap"
        Me.Label13.Text = "Name"
        Me.Label13.Top = 2.8055!
        Me.Label13.Width = 2.198!
        '
        'Label12
        '
        Me.Label12.DataField = "Price"
        Me.Label12.Height = 0.2!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.04299996!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "white-space: nowrap"
        Me.Label12.Text = "TearOffPrice"
        Me.Label12.Top = 3.2105!
        Me.Label12.Width = 1.374!
        '
        'Label11
        '
        Me.Label11.DataField = "Desc1"
        Me.Label11.Height = 0.2!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.04299996!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "white-space: nowrap"
        Me.Label11.Text = "TearOffName"
        Me.Label11.Top = 2.6955!
        Me.Label11.Width = 1.374!
        '
        'Barcode6
        '
        Me.Barcode6.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode6.CheckSumEnabled = False
        Me.Barcode6.DataField = "ItemNumber"
        Me.Barcode6.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode6.Height = 0.3!
        Me.Barcode6.Left = 0.049!
        Me.Barcode6.Name = "Barcode6"
        Me.Barcode6.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode6.Text = "Barcode1"
        Me.Barcode6.Top = 2.0!
        Me.Barcode6.Width = 1.374!
        '
        'Barcode5
        '
        Me.Barcode5.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode5.CheckSumEnabled = False
        Me.Barcode5.DataField = "ItemNumber"
        Me.Barcode5.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode5.Height = 0.2819999!
        Me.Barcode5.Left = 3.502001!
        Me.Barcode5.Name = "Barcode5"
        Me.Barcode5.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode5.Text = "Barcode1"
        Me.Barcode5.Top = 2.178!
        Me.Barcode5.Width = 1.239!
        '
        'Label10
        '
        Me.Label10.DataField = "Price"
        Me.Label10.Height = 0.2!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 3.995!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 11.25pt; text-align: right; white-space: nowrap"
        Me.Label10.Text = "Price"
        Me.Label10.Top = 1.9!
        Me.Label10.Width = 0.747!
        '
        'Label9
        '
        Me.Label9.DataField = "Desc2"
        Me.Label9.Height = 0.2!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.754!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 11.25pt; white-space: nowrap"
        Me.Label9.Text = "Desc"
        Me.Label9.Top = 2.26!
        Me.Label9.Width = 1.687!
        '
        'Label8
        '
        Me.Label8.DataField = "Desc1"
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.754!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 12pt; white-space: nowrap"
        Me.Label8.Text = "Name"
        Me.Label8.Top = 1.9!
        Me.Label8.Width = 2.198!
        '
        'Label7
        '
        Me.Label7.DataField = "Price"
        Me.Label7.Height = 0.2!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.049!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "white-space: nowrap"
        Me.Label7.Text = "TearOffPrice"
        Me.Label7.Top = 2.305!
        Me.Label7.Width = 1.374!
        '
        'Label6
        '
        Me.Label6.DataField = "Desc1"
        Me.Label6.Height = 0.2!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.049!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "white-space: nowrap"
        Me.Label6.Text = "TearOffName"
        Me.Label6.Top = 1.79!
        Me.Label6.Width = 1.374!
        '
        'Barcode4
        '
        Me.Barcode4.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode4.CheckSumEnabled = False
        Me.Barcode4.DataField = "ItemNumber"
        Me.Barcode4.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode4.Height = 0.3!
        Me.Barcode4.Left = 0.047!
        Me.Barcode4.Name = "Barcode4"
        Me.Barcode4.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode4.Text = "Barcode1"
        Me.Barcode4.Top = 1.134!
        Me.Barcode4.Width = 1.374!
        '
        'Barcode3
        '
        Me.Barcode3.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode3.CheckSumEnabled = False
        Me.Barcode3.DataField = "ItemNumber"
        Me.Barcode3.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode3.Height = 0.2819999!
        Me.Barcode3.Left = 3.5!
        Me.Barcode3.Name = "Barcode3"
        Me.Barcode3.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode3.Text = "Barcode1"
        Me.Barcode3.Top = 1.312!
        Me.Barcode3.Width = 1.239!
        '
        'Label5
        '
        Me.Label5.DataField = "Price"
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.993!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 11.25pt; text-align: right; white-space: nowrap"
        Me.Label5.Text = "Price"
        Me.Label5.Top = 1.034!
        Me.Label5.Width = 0.747!
        '
        'Label4
        '
        Me.Label4.DataField = "Desc2"
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.752!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 11.25pt; white-space: nowrap"
        Me.Label4.Text = "Desc"
        Me.Label4.Top = 1.394!
        Me.Label4.Width = 1.687!
        '
        'Label3
        '
        Me.Label3.DataField = "Desc1"
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.752!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 12pt; white-space: nowrap"
        Me.Label3.Text = "Name"
        Me.Label3.Top = 1.034!
        Me.Label3.Width = 2.198!
        '
        'Label2
        '
        Me.Label2.DataField = "Price"
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.047!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "white-space: nowrap"
        Me.Label2.Text = "TearOffPrice"
        Me.Label2.Top = 1.439!
        Me.Label2.Width = 1.374!
        '
        'Label1
        '
        Me.Label1.DataField = "Desc1"
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.047!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "white-space: nowrap"
        Me.Label1.Text = "TearOffName"
        Me.Label1.Top = 0.924!
        Me.Label1.Width = 1.374!
        '
        'rptSideToSideLabels5
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.0!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTearOffName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTearOffPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
