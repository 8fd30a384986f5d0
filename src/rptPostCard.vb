' Prints one card per detail record, each with three prices, a barcode, an optional logo and an
' optional per-record photo. ReportStart reads the settings once and loads the logo into LocImage,
' which every detail reuses and Dispose releases. Detail1_Format looks up each record's SID in
' ImageCollection, which the collection constructor supplies. It decodes the matching base64
' string into Picture2.
Imports GrapeCity.ActiveReports

Public Class rptPostCard
    Private LocImage As Drawing.Image
#Region " Active Reports Designer generated code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If LocImage IsNot Nothing Then LocImage.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region
    Private ImageCollection As Collection
    Private Sub rptPostCard_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Try
            ' When EnforcePageSize is on, the page becomes a custom 6 by 4 portrait card;
            ' otherwise the designer's page settings stand.
            If APP_Config.getAppSetting("EnforcePageSize") Then
                Me.PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
                Me.PageSettings.PaperWidth = 6
                Me.PageSettings.PaperHeight = 4
                Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
            End If


            ' PrintALU switches the barcode's bound field to ALU.
            If APP_Config.getAppSetting("PrintALU") Then
                Barcode1.DataField = "ALU"
            End If

            Try
                ' A missing or unreadable logo file is ignored, leaving LocImage Nothing so no
                ' logo prints.
                LocImage = New Drawing.Bitmap(APP_Config.getAppSetting("LogoLocation"))
            Catch ex As Exception

            End Try

        Catch ex As Exception
            ' Any other setup failure is only logged, and the report still runs.
            WriteLog(" ---rptPostCard.ReportStart() --- " & ex.Message, POSLoggerSeverity.Info)
        End Try
    End Sub

    Private Sub Detail1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail1.Format
        Try

            If LocImage IsNot Nothing Then
                Picture1.Image = LocImage
            End If

            txtPrice1.Text = Me.DataLayer.Fields.Item("Price").Value
            txtPrice2.Text = Me.DataLayer.Fields.Item("Price2").Value
            txtPrice3.Text = Me.DataLayer.Fields.Item("Price3").Value

            Dim SID As String = DataLayer.Fields.Item("SID").Value
            ' The previous card's photo is released so it doesn't print on this one.
            If Picture2.Image IsNot Nothing Then Picture2.Image.Dispose() : Picture2.Image = Nothing
            ' Records with no entry for their SID print without a photo.
            If ImageCollection.Contains(SID) Then
                Dim Photoimage As System.Drawing.Image = stringToImage(ImageCollection.Item(SID))
                If Photoimage IsNot Nothing Then
                    Picture2.Image = Photoimage
                End If
            End If
        Catch ex As Exception
            WriteLog(" ---rptPostCard.Detail1_Format() --- " & ex.Message, POSLoggerSeverity.Info)
        End Try
    End Sub
    ''' <summary>
    ''' Returns Nothing for bad base64 or image data instead of throwing, so a bad entry just leaves
    ''' that card's photo blank.
    ''' </summary>
    Function stringToImage(ByVal inputString As String) As System.Drawing.Image
        Dim image As System.Drawing.Image = Nothing
        Try
            '2 - Convert that base64 string into a byte array (System.Byte())
            Dim resultBytes As Byte() = System.Convert.FromBase64String(inputString)
            '3 - Create a stream from that byte array
            Dim resultStream As New System.IO.MemoryStream
            ' The stream stays open because an image made by Image.FromStream needs its stream for
            ' as long as the image lives.
            resultStream.Write(resultBytes, 0, resultBytes.Length)
            '4 - Invoke the FromStream method of Image to create an Image based on that stream.
            image = Drawing.Image.FromStream(resultStream)
        Catch
        End Try
        Return image
    End Function

    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ByRef inImageCollection As Collection)
        InitializeComponent()
        ' The report keeps a reference to the caller's collection of base64 photo strings keyed by
        ' SID.
        ImageCollection = inImageCollection
    End Sub
End Class
