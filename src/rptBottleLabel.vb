' Lays out a narrow bottle label report. At report start it zeroes the margins, can force a custom
' portrait page, and can switch the barcode to the ALU field. For each detail record it fills in
' the price as currency. It then shrinks the item name and attribute fonts from fixed starting
' sizes until the measured text is narrower than each control's height. The shrinking uses the
' current page's font as its working state.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section

Public Class rptBottleLabel

    'http://www.gs1us.org/resources/barcodes-101

    Private Sub rptBottleLabel_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Try
            Me.PageSettings.Margins.Left = 0
            Me.PageSettings.Margins.Right = 0
            Me.PageSettings.Margins.Top = 0
            Me.PageSettings.Margins.Bottom = 0

            'SET PAPER SIZE 
            If getAppSetting("EnforcePageSize") Then ''allow default when not set in config
                PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
                PageSettings.PaperWidth = 1.1  ''inches
                PageSettings.PaperHeight = 3.5
                ''changing from portrait to landscape will rotate label by 90 degreees 
                PageSettings.Orientation = PageOrientation.Portrait
            End If

            If getAppSetting("PrintALU") Then
                Barcode1.DataField = "ALU"
            End If
        Catch ex As Exception
            ' Any error here is only logged, and the report still runs with whatever settings were
            ' applied before it.
            APP_Common.WriteLog(" ---rptBottleLabel.ReportStart() --- " & ex.Message, APP_Common.POSLoggerSeverity.Info)
        End Try
    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

        ' A value of -1 takes the regional default for decimal places, and TriState.True keeps a
        ' leading zero for amounts under one.
        lblPriceValue1.Text = FormatCurrency(DataLayer.Fields("Price").Value, -1, TriState.True)


        ' The starting size is reset for each record, since the previous record may have shrunk
        ' this font.
        lblItemName.Font = New Drawing.Font(lblItemName.Font.FontFamily.Name, 44.25, lblItemName.Font.Style, lblItemName.Font.Unit, lblItemName.Font.GdiCharSet, lblItemName.Font.GdiVerticalFont)
        lblItemName.Font = CalcMaxFontSize(lblItemName.Font, lblItemName.Size.Height, lblItemName.Text)

        lblAttribute.Font = New Drawing.Font(lblAttribute.Font.FontFamily.Name, 15.75, lblAttribute.Font.Style, lblAttribute.Font.Unit, lblAttribute.Font.GdiCharSet, lblAttribute.Font.GdiVerticalFont)
        lblAttribute.Font = CalcMaxFontSize(lblAttribute.Font, lblAttribute.Size.Height, lblAttribute.Text)

    End Sub

    Private Function CalcMaxFontSize(ControlFont As Drawing.Font, TextBoxWidth As Single, ControlText As String) As Drawing.Font

        ' MeasureText measures with the page font, so the candidate font is assigned there first.
        ' The returned font is that same page font object.
        Me.CurrentPage.Font = ControlFont

        While True
            Dim sf As Drawing.SizeF = Me.CurrentPage.MeasureText(ControlText)
            Dim stringWidth As Single = sf.Width

            If stringWidth >= TextBoxWidth Then
                ' Drop one point per pass, e.g. 44.25, 43.25, 42.25, until the measured text is
                ' narrower than the limit. The larger font is released once replaced.
                Dim LargerFont As Drawing.Font = Me.CurrentPage.Font
                Me.CurrentPage.Font = New Drawing.Font(Me.CurrentPage.Font.FontFamily.Name, Me.CurrentPage.Font.Size - 1, Me.CurrentPage.Font.Style, Me.CurrentPage.Font.Unit, Me.CurrentPage.Font.GdiCharSet, Me.CurrentPage.Font.GdiVerticalFont)
                LargerFont.Dispose()
            Else
                Exit While
            End If
        End While

        Return Me.CurrentPage.Font

    End Function

End Class
