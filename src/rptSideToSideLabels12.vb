Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports

''' <summary>
''' Report for price labels printed side by side. ReportStart sets up the page and loads the logo,
''' Detail1_Format fills the computed fields for each record, and Dispose frees the logo.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptSideToSideLabels12
    Inherits GrapeCity.ActiveReports.SectionReport
    ''' <summary>
    ''' Five columns across the 4.95-inch PrintWidth gives 0.99-inch columns. NewColumn.After moves
    ''' to the next column after each record, so each record fills one 9.85-inch-tall label.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Loaded once in ReportStart and reused on every record. It stays Nothing if loading fails,
    ''' and it is freed in Dispose.
    ''' </summary>
    Dim LocImage As Image

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' The bitmap is released only on an explicit dispose. Picture1 may still reference it,
            ' so free it only after rendering is finished.
            If LocImage IsNot Nothing Then LocImage.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptSideToSideLabels12))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblPrice1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode2 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPrice2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblItemNumber = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblItemName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPrice1Data = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPrice2Data = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblItemNumberData = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Picture1 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.lblPriceHidden = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblYear = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblPrice1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice1Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice2Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemNumberData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPriceHidden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnCount = 5
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblPrice1, Me.Barcode2, Me.Label1, Me.lblPrice2, Me.lblItemNumber, Me.lblItemName, Me.lblPrice1Data, Me.lblPrice2Data, Me.lblItemNumberData, Me.Picture1, Me.lblPriceHidden, Me.lblYear})
        Me.Detail1.Height = 9.85!
        Me.Detail1.Name = "Detail1"
        Me.Detail1.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.After
        '
        'lblPrice1
        '
        Me.lblPrice1.Angle = 2700
        Me.lblPrice1.Height = 1.063!
        Me.lblPrice1.HyperLink = Nothing
        Me.lblPrice1.Left = 0.482!
        Me.lblPrice1.Name = "lblPrice1"
        Me.lblPrice1.Style = "font-size: 12pt; font-weight: bold; white-space: nowrap"
        Me.lblPrice1.Text = "WARRANTY"
        Me.lblPrice1.Top = 5.812!
        Me.lblPrice1.Width = 0.22!
        '
        'Barcode2
        '
        Me.Barcode2.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode2.CheckSumEnabled = False
        Me.Barcode2.DataField = "ItemNumber"
        Me.Barcode2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barcode2.Height = 1.348!
        Me.Barcode2.Left = 0.125!
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.QuietZoneBottom = 0!
        Me.Barcode2.QuietZoneLeft = 0!
        Me.Barcode2.QuietZoneRight = 0!
        Me.Barcode2.QuietZoneTop = 0!
        Me.Barcode2.Rotation = GrapeCity.ActiveReports.SectionReportModel.Rotation.Rotate90Degrees
        Me.Barcode2.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode2.Text = "Barcode1"
        Me.Barcode2.Top = 8.312!
        Me.Barcode2.Width = 0.469!
        '
        'Label1
        '
        Me.Label1.Angle = 2700
        Me.Label1.DataField = "Desc1"
        Me.Label1.Height = 1.625!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.687!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; text-justify: auto; whit" & _
            "e-space: nowrap; ddo-font-vertical: none"
        Me.Label1.Text = "Name"
        Me.Label1.Top = 8.187!
        Me.Label1.Width = 0.199!
        '
        'lblPrice2
        '
        Me.lblPrice2.Angle = 2700
        Me.lblPrice2.Height = 1.348!
        Me.lblPrice2.HyperLink = Nothing
        Me.lblPrice2.Left = 0.262!
        Me.lblPrice2.Name = "lblPrice2"
        Me.lblPrice2.Style = "font-size: 12pt; font-weight: bold; white-space: nowrap"
        Me.lblPrice2.Text = "NO WARRANTY"
        Me.lblPrice2.Top = 5.812!
        Me.lblPrice2.Width = 0.22!
        '
        'lblItemNumber
        '
        Me.lblItemNumber.Angle = 2700
        Me.lblItemNumber.Height = 0.598!
        Me.lblItemNumber.HyperLink = Nothing
        Me.lblItemNumber.Left = 0.062!
        Me.lblItemNumber.Name = "lblItemNumber"
        Me.lblItemNumber.Style = "font-size: 9.75pt; font-weight: bold; white-space: nowrap"
        Me.lblItemNumber.Text = "ITEM #"
        Me.lblItemNumber.Top = 5.812!
        Me.lblItemNumber.Width = 0.2!
        '
        'lblItemName
        '
        Me.lblItemName.Angle = 2700
        Me.lblItemName.DataField = "Desc1"
        Me.lblItemName.Height = 2.125!
        Me.lblItemName.HyperLink = Nothing
        Me.lblItemName.Left = 0.702!
        Me.lblItemName.Name = "lblItemName"
        Me.lblItemName.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; white-space: nowrap"
        Me.lblItemName.Text = "Name"
        Me.lblItemName.Top = 5.812!
        Me.lblItemName.Width = 0.2!
        '
        'lblPrice1Data
        '
        Me.lblPrice1Data.Angle = 2700
        Me.lblPrice1Data.DataField = "Price"
        Me.lblPrice1Data.Height = 0.7499996!
        Me.lblPrice1Data.HyperLink = Nothing
        Me.lblPrice1Data.Left = 0.482!
        Me.lblPrice1Data.Name = "lblPrice1Data"
        Me.lblPrice1Data.Style = "font-size: 12pt; font-weight: bold; white-space: nowrap"
        Me.lblPrice1Data.Text = "Price"
        Me.lblPrice1Data.Top = 7.187!
        Me.lblPrice1Data.Width = 0.22!
        '
        'lblPrice2Data
        '
        Me.lblPrice2Data.Angle = 2700
        Me.lblPrice2Data.DataField = "Price4"
        Me.lblPrice2Data.Height = 0.7499996!
        Me.lblPrice2Data.HyperLink = Nothing
        Me.lblPrice2Data.Left = 0.262!
        Me.lblPrice2Data.Name = "lblPrice2Data"
        Me.lblPrice2Data.Style = "font-size: 12pt; font-weight: bold; white-space: nowrap"
        Me.lblPrice2Data.Text = "Price2"
        Me.lblPrice2Data.Top = 7.187!
        Me.lblPrice2Data.Width = 0.22!
        '
        'lblItemNumberData
        '
        Me.lblItemNumberData.Angle = 2700
        Me.lblItemNumberData.DataField = "ItemNumber"
        Me.lblItemNumberData.Height = 1.438001!
        Me.lblItemNumberData.HyperLink = Nothing
        Me.lblItemNumberData.Left = 0.062!
        Me.lblItemNumberData.Name = "lblItemNumberData"
        Me.lblItemNumberData.Style = "font-size: 9.75pt; font-weight: bold; white-space: nowrap"
        Me.lblItemNumberData.Text = "ItemNumber"
        Me.lblItemNumberData.Top = 6.499!
        Me.lblItemNumberData.Width = 0.2!
        '
        'Picture1
        '
        Me.Picture1.Height = 0.625!
        Me.Picture1.HyperLink = Nothing
        Me.Picture1.ImageData = Nothing
        Me.Picture1.Left = 0.062!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
        Me.Picture1.Top = 4.75!
        Me.Picture1.Width = 0.879!
        '
        'lblPriceHidden
        '
        Me.lblPriceHidden.Height = 0.1877079!
        Me.lblPriceHidden.HyperLink = Nothing
        Me.lblPriceHidden.Left = 0.062!
        Me.lblPriceHidden.Name = "lblPriceHidden"
        Me.lblPriceHidden.Style = "font-size: 9.75pt; font-weight: bold; text-align: center; white-space: nowrap"
        Me.lblPriceHidden.Text = "215"
        Me.lblPriceHidden.Top = 5.562!
        Me.lblPriceHidden.Width = 0.879!
        '
        'lblYear
        '
        Me.lblYear.Height = 0.1877079!
        Me.lblYear.HyperLink = Nothing
        Me.lblYear.Left = 0.062!
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Style = "font-size: 9.75pt; font-weight: bold; text-align: center; white-space: nowrap"
        Me.lblYear.Text = "2020BZ"
        Me.lblYear.Top = 5.375!
        Me.lblYear.Width = 0.879!
        '
        'rptSideToSideLabels12
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 4.95!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblPrice1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice1Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice2Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemNumberData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPriceHidden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblPrice1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode2 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrice2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblItemNumber As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblItemName As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Sits in the same column (Left 0.482) as the WARRANTY caption and binds "Price".
    ''' lblPrice2Data, in the NO WARRANTY column, binds "Price4".
    ''' </summary>
    Private WithEvents lblPrice1Data As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrice2Data As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblItemNumberData As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents lblPriceHidden As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblYear As GrapeCity.ActiveReports.SectionReportModel.Label

    Private Sub rptSideToSideLabels12_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Zero margins let the 4.95-inch print width fill the custom paper.
        Me.PageSettings.Margins.Left = 0
        Me.PageSettings.Margins.Right = 0
        Me.PageSettings.Margins.Top = 0
        Me.PageSettings.Margins.Bottom = 0
        If CBool(APP_Config.getAppSetting("EnforcePageSize")) = True Then
            PageSettings.PaperKind = PaperKind.Custom
            ' 4.95 by 9.85 matches PrintWidth and the detail height, so each page holds exactly
            ' one row of five labels.
            PageSettings.PaperWidth = 4.95
            PageSettings.PaperHeight = 9.85
        End If
        If CBool(APP_Config.getAppSetting("PrintALU")) = True Then
            ' Only the barcode switches to ALU. The printed item number text still shows
            ' ItemNumber.
            Barcode2.DataField = "ALU"
        End If
        ' If the logo file is missing or unreadable, LocImage stays Nothing and labels print
        ' without a logo.
        Try
            LocImage = New Bitmap(APP_Config.getAppSetting("LogoLocation"))
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        If LocImage IsNot Nothing Then
            ' With no logo loaded, Picture1 keeps its empty ImageData.
            Me.Picture1.Image = LocImage
        End If
        ' Replaces the designer placeholder with the current year at print time, so 2024 prints
        ' "2024BZ".
        lblYear.Text = String.Format("{0}BZ", Now.Year)
        ' Price3 with two decimals and the point removed: 21.50 prints "2150" and 20 prints "2000". A
        ' null Price3 prints nothing.
        lblPriceHidden.Text = String.Format(Globalization.CultureInfo.InvariantCulture, "{0:0.00}", Me.DataLayer().Fields("Price3").Value).Replace(".", String.Empty)


    End Sub
End Class
