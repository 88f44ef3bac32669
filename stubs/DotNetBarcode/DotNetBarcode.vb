' Stand-in for DotNetBarcode (QR code part only, as ZaldaTro.CreateQR uses it). QRCoder builds the code.
Public Class DotNetBarcode
    Public Enum QRVersions
        Auto
    End Enum
    Public Enum QRECCRates
        H
    End Enum
    Public Enum Types
        QR
    End Enum
    Public Enum SaveFileTypes
        JPG
    End Enum
    Public Enum QRTextTypes
        Shift_JIS
    End Enum

    Public Property QRSetVersion As QRVersions = QRVersions.Auto
    Public Property QRSetECCRate As QRECCRates = QRECCRates.H
    Public Property Type As Types = Types.QR
    Public Property SaveFileType As SaveFileTypes = SaveFileTypes.JPG
    Public Property QRSetTextType As QRTextTypes = QRTextTypes.Shift_JIS
    ''' <summary>Width of the white border, in modules (0 to 4).</summary>
    Public Property QRQuitZone As Integer = 4

    ''' <summary>Saves the QR code of text to file as a JPEG, 4 pixels a module.</summary>
    Public Sub QRSave(ByVal text As String, ByVal file As String, ByVal fileType As SaveFileTypes)
        Const px As Integer = 4
        Dim ecc As QRCoder.QRCodeGenerator.ECCLevel = [Enum].Parse(GetType(QRCoder.QRCodeGenerator.ECCLevel), QRSetECCRate.ToString)
        ' Text goes in as UTF-8 with its ECI mark (QRSetTextType is not used), so readers show Chinese right.
        Dim m = QRCoder.QRCodeGenerator.GenerateQrCode(text, ecc, True, False, QRCoder.QRCodeGenerator.EciMode.Utf8, -1).ModuleMatrix ' with a 4-module border
        Dim cut As Integer = 4 - Math.Max(0, Math.Min(4, QRQuitZone))
        Dim n As Integer = m.Count - 2 * cut
        Using bmp As New Bitmap(n * px, n * px), g As Graphics = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            For y As Integer = 0 To n - 1
                For x As Integer = 0 To n - 1
                    If m(y + cut)(x + cut) Then g.FillRectangle(Brushes.Black, x * px, y * px, px, px)
                Next
            Next
            Using fs As New IO.FileStream(file, IO.FileMode.Create) ' a stream, so Mono's MONO_IOMAP maps the caller's \ path
                bmp.Save(fs, Imaging.ImageFormat.Jpeg)
            End Using
        End Using
    End Sub
End Class
