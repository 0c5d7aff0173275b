' Stands in for the OnBarcode.Barcode library (Linear, DataMatrix, QRCode and their enums): only the
' members the program's files use. The drawing is handed on to ZXing.Net (ZXing.BarcodeWriter).
' X is taken as the module width in pixels and Y as the bar height in pixels. ProcessTilde and the
' data modes are kept but not acted on: ZXing picks the encodation itself.
Imports System.Drawing.Imaging
Imports ZXing

Namespace Global.OnBarcode.Barcode

    Public Enum BarcodeType
        CODE39
        CODE39EX
        CODE128
        CODE128B
        EAN13
        UPCA
    End Enum

    Public Enum Rotate
        Rotate0
        Rotate90
    End Enum

    Public Enum DataMatrixDataMode
        Auto
        ASCII
    End Enum

    Public Enum QRCodeDataMode
        Auto
    End Enum

    Friend Class ZXingDraw
        ' Draws data as format, modules x pixels wide, bars at least h pixels high, with margin
        ' (the quiet zone the readers need). font Nothing means no human-readable line.
        Shared Function Image(format As BarcodeFormat, data As String, x As Single, h As Integer, font As Font, margin As Integer, hints As EncodeHintType()) As Bitmap
            Dim w As New BarcodeWriter With {.Format = format}
            w.Options = New Common.EncodingOptions With {.Margin = margin, .PureBarcode = font Is Nothing}
            For Each k In hints
                w.Options.Hints(k) = True
            Next
            If font IsNot Nothing Then w.Renderer = New Rendering.BitmapRenderer With {.TextFont = font}
            Dim m = w.Encode(data)
            w.Options.Width = CInt(m.Width * x)
            w.Options.Height = Math.Max(CInt(m.Height * x), h + If(font Is Nothing, 0, font.Height))
            Return w.Write(data)
        End Function

        Shared Function Bytes(b As Bitmap, f As ImageFormat) As Byte()
            Using ms As New MemoryStream
                b.Save(ms, If(f, ImageFormat.Png))
                Return ms.ToArray()
            End Using
        End Function
    End Class

    Public Class Linear
        Public Type As BarcodeType
        Public Data As String
        Public X As Single = 1
        Public Y As Single = 50
        Public ShowText As Boolean = True
        Public Rotate As Rotate
        Public TextFont As Font = New Font("Arial", 10)
        Public AutoResize As Boolean
        Public Resolution As Integer = 72
        Public TextMargin As Integer
        Public Format As ImageFormat

        Public Function drawBarcode() As Bitmap
            Dim f() = {BarcodeFormat.CODE_39, BarcodeFormat.CODE_39, BarcodeFormat.CODE_128, BarcodeFormat.CODE_128, BarcodeFormat.EAN_13, BarcodeFormat.UPC_A}
            Dim hints = If(Type = BarcodeType.CODE128B, {EncodeHintType.CODE128_FORCE_CODESET_B}, {})
            Dim b = ZXingDraw.Image(f(Type), Data, X, CInt(Y), If(ShowText, TextFont, Nothing), 20, hints)
            ' Turned as a 32-bit copy: libgdiplus 6.1 crashes turning ZXing's 24-bit bitmaps.
            If Rotate = Rotate.Rotate90 Then b = New Bitmap(b) : b.RotateFlip(RotateFlipType.Rotate90FlipNone)
            b.SetResolution(Resolution, Resolution)
            Return b
        End Function

        Public Sub drawBarcode(path As String)
            File.WriteAllBytes(path, drawBarcodeAsBytes())
        End Sub

        Public Function drawBarcodeAsBytes() As Byte()
            Return ZXingDraw.Bytes(drawBarcode(), Format)
        End Function
    End Class

    Public Class DataMatrix
        Public Shared DefaultDataMode As DataMatrixDataMode = DataMatrixDataMode.Auto
        Public DataMode As DataMatrixDataMode = DefaultDataMode
        Public ProcessTilde As Boolean
        Public Data As String
        Public ImageFormat As ImageFormat

        Public Function drawBarcodeAsBytes() As Byte()
            Return ZXingDraw.Bytes(ZXingDraw.Image(BarcodeFormat.DATA_MATRIX, Data, 4, 0, Nothing, 2, {}), ImageFormat)
        End Function
    End Class

    Public Class QRCode
        Public Shared DefaultDataMode As QRCodeDataMode = QRCodeDataMode.Auto
        Public DataMode As QRCodeDataMode = DefaultDataMode
        Public ProcessTilde As Boolean
        Public Data As String
        Public X As Single = 4
        Public ImageFormat As ImageFormat

        Public Function drawBarcodeAsBytes() As Byte()
            Return ZXingDraw.Bytes(ZXingDraw.Image(BarcodeFormat.QR_CODE, Data, X, 0, Nothing, 2, {}), ImageFormat)
        End Function
    End Class

End Namespace
