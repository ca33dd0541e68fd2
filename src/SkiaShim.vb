''' <summary>
''' The iTextSharp.LGPLv2.Core port's Barcode128.CreateDrawingImage returns a SkiaSharp.SKBitmap,
''' which has no Save. This gives it one that writes a PNG, so PrintReport.GenerateBarCode keeps
''' its line.
''' </summary>
Module SkiaShim
    <Runtime.CompilerServices.Extension> Public Sub Save(bmp As SkiaSharp.SKBitmap, path As String)
        Using fs = IO.File.Create(path)
            bmp.Encode(SkiaSharp.SKEncodedImageFormat.Png, 100).SaveTo(fs)
        End Using
    End Sub
End Module
