''' <summary>
''' Lays out a 4 by 6 inch card report for each item record, with a logo, item fields, prices, a
''' barcode and an optional per-item picture. ReportStart runs first: it applies page settings and
''' the barcode field from app configuration, then loads and rotates the logo once into LocImage.
''' Detail1_Format then fills each record's labels and reuses that logo. It looks up the record's
''' SID in the collection given to the second constructor and decodes the matching base64 text
''' through stringToImage. Errors in either handler are logged and the report keeps going.
''' </summary>
Public Class rptPostCard90

  'this reports will go from 4 to 6 inches. set accordingly in printer properties.
  'privates

  Private LocImage As Image
  ''' <summary>
  ''' Keyed by SID, holding base64 image text that stringToImage decodes.
  ''' </summary>
  Private ImageCollection As Collection

  'new constructor
  Public Sub New()
    Me.InitializeComponent()
  End Sub

  Public Sub New(ByRef inImageCollection As Collection)

    Me.InitializeComponent()
    ImageCollection = inImageCollection

  End Sub

  Private Sub rptPostCard90_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
    Try

      'take action if configured.
      If CBool(APP_Config.getAppSetting("EnforcePageSize")) Then
        ' Paper kind and orientation come from configuration as integers, while width and height
        ' are always set to 4 and 6.
        Me.PageSettings.PaperKind = CInt(APP_Config.getAppSetting("PaperKind"))
        Me.PageSettings.PaperWidth = 4
        Me.PageSettings.PaperHeight = 6
        Me.PageSettings.Orientation = CInt(APP_Config.getAppSetting("PageOrientation"))
      End If

      'take action if configured.
      If CBool(APP_Config.getAppSetting("PrintALU")) Then
        ' The barcode then binds to the ALU column of each record.
        Me.Barcode1.DataField = "ALU"
      End If

      ' A missing or unreadable logo file only leaves LocImage as Nothing, so Detail1_Format
      ' leaves Picture1 unchanged.
      Try
        Dim tmpImage As Bitmap

        tmpImage = New Bitmap(APP_Config.getAppSetting("LogoLocation"))

        ' Turned 270 degrees, the same turn stringToImage gives item images.
        tmpImage.RotateFlip(RotateFlipType.Rotate270FlipNone)

        LocImage = tmpImage

      Catch ex As Exception
        'nopers
      End Try

    Catch ex As Exception
      WriteLog(" ---rptPostCard.ReportStart() --- " & ex.Message, POSLoggerSeverity.Info)
    End Try

  End Sub

  Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
    Try

      lblItemNumber.Text = DataLayer.Fields("ItemNumber").Value
      lblBarcodeCaption.Text = DataLayer.Fields("ItemNumber").Value

      lblItemName.Text = DataLayer.Fields("Desc1").Value

      If LocImage IsNot Nothing Then
        Me.Picture1.Image = LocImage
      End If

      lblDepartment.Text = DataLayer.Fields("DepartmentName").Value

      lblPriceValue1.Text = DataLayer.Fields("Price").Value
      lblPriceValue2.Text = DataLayer.Fields("Price2").Value
      lblPriceValue3.Text = DataLayer.Fields("Price3").Value

      ' Picture2 is cleared for a null or unknown SID, so an earlier record's picture does not
      ' stay on this card.
      If DataLayer.Fields("SID").Value Is DBNull.Value Then
        Picture2.Image = Nothing
      Else
        Dim SID As String

        SID = DataLayer.Fields("SID").Value

        If ImageCollection.Contains(SID) Then
          Picture2.Image = Me.stringToImage(ImageCollection.Item(SID))
        Else
          Picture2.Image = Nothing
        End If

      End If

    Catch ex As Exception
      WriteLog(" ---rptPostCard.Detail1_Format() --- " & ex.Message, POSLoggerSeverity.Info)
    End Try


  End Sub

  Public Function stringToImage(ByVal inputString As String) As Image
    Dim tmpImage As Image = Nothing

    Try
      Dim bytes As Byte()
      ' Invalid base64 throws here, and the catch returns Nothing, so no picture is shown.
      bytes = Convert.FromBase64String(inputString)

      ' The stream is not closed, since Image.FromStream needs it open for as long as the image is
      ' used.
      Dim ms As New IO.MemoryStream()

      ms.Write(bytes, 0, bytes.Length)

      tmpImage = Image.FromStream(ms)

      tmpImage.RotateFlip(RotateFlipType.Rotate270FlipNone)

    Catch ex As Exception
      WriteLog(" ---rptPostCard.stringToImage() --- " & ex.Message, POSLoggerSeverity.Info)
    End Try

    Return tmpImage
  End Function

  Private Shared Function ResizeImage(image As Image, width As Integer, height As Integer, Optional preserveAspectRatio As Boolean = False) As System.Drawing.Bitmap
    Dim newWidth, newHeight As Integer

    If preserveAspectRatio Then
      Dim originalWidth As Integer = image.Width
      Dim originalHeight As Integer = image.Height
      ' The smaller ratio wins so the image fits both limits; a 400 by 400 image in 200 by 100
      ' gives ratios 0.5 and 0.25, and so 100 by 100.
      Dim percentWidth As Single = CSng(width) / CSng(originalWidth)
      Dim percentHeight As Single = CSng(height) / CSng(originalHeight)
      Dim percent As Single = If(percentHeight < percentWidth, percentHeight, percentWidth)
      newWidth = CInt(originalWidth * percent)
      newHeight = CInt(originalHeight * percent)
    Else
      newWidth = width
      newHeight = height
    End If

    Dim destRect As New Rectangle(0, 0, newWidth, newHeight)
    Dim newImage As New Bitmap(newWidth, newHeight)

    ' If drawing fails, the blank bitmap of the computed size is still returned.
    Try
      newImage.SetResolution(image.HorizontalResolution, image.VerticalResolution)

      Using graphics As Graphics = Graphics.FromImage(newImage)

        graphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        graphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
        graphics.CompositingMode = Drawing2D.CompositingMode.SourceCopy
        graphics.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
        graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

        Using attributes As New Imaging.ImageAttributes()
          ' Flipped tiling keeps bicubic sampling at the edges from mixing in pixels from outside
          ' the source.
          attributes.SetWrapMode(Drawing2D.WrapMode.TileFlipXY)
          graphics.DrawImage(image, destRect, 0, 0, image.Width, image.Height, GraphicsUnit.Pixel, attributes)
        End Using
      End Using
    Catch ex As Exception
      WriteLog(" ---rptPostCard.ResizeImage() --- " & ex.Message, POSLoggerSeverity.Info)
    End Try

    Return newImage

  End Function

End Class
