' Stand-in for Microsoft.Reporting.WinForms.LocalReport and the types it uses (Microsoft Report Viewer).
' It reads the RDLC file named by ReportPath: the body's textboxes and tables (Tablix, static rows and
' one Details row), with expressions of "text", Fields!X.Value, First(Fields!X.Value, "DataSet") and
' Format(..., "fmt") joined by &. It fills them from DataSources (DataTables; of two sources with one
' name the last added counts). Render("Image") hands one stream per page holding a placeable WMF whose
' single STRETCHDIB record is the page bitmap: libgdiplus plays no EMF text or bitmaps (nor records
' EMF), and this is the plainest metafile that Mono's System.Drawing.Imaging.Metafile loads and draws.
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions

Public Delegate Function CreateStreamCallback(name As String, extension As String, encoding As System.Text.Encoding, mimeType As String, willSeek As Boolean) As IO.Stream

Public Class Warning
End Class

Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
    Public Sub New()
    End Sub
    Public Sub New(name As String, dataSourceValue As Object)
        Me.Name = name
        Value = dataSourceValue
    End Sub
End Class

Public Class ReportPageSettings
    Public Property PaperSize As PaperSize
    Public Property IsLandscape As Boolean
    Public Property Margins As Margins
End Class

' One filled textbox: its page, its place in inches from the top-left of the page's printable area, its text and look.
Friend Class Box
    Public Page As Integer, R As RectangleF, Text As String, Size As Single, Bold As Boolean, Align As String, VAlign As String, Border As Boolean
End Class

Public Class LocalReport
    Public ReadOnly Property DataSources As New ObjectModel.Collection(Of ReportDataSource)
    Public Property ReportPath As String
    ' Set by the designers and replaced by ReportPath; no report is embedded, so it is only named in errors.
    Public Property ReportEmbeddedResource As String
    Friend PageW, PageH, ML, MT As Single, PageCount As Integer, PageSet As PageSettings
    Private Def As XElement, Ns As XNamespace, Tables As Dictionary(Of String, DataTable)

    Private Sub Load()
        Try
            Def = XElement.Parse(IO.File.ReadAllText(ReportPath))
        Catch ex As Exception
            Throw New Exception("An error occurred during local report processing.", New Exception("The report definition for report '" & If(String.IsNullOrEmpty(ReportPath), ReportEmbeddedResource, ReportPath) & "' has not been specified", ex))
        End Try
        Ns = Def.Name.Namespace
    End Sub

    ' "2.5cm", "10mm", "10pt" or "1in" in inches.
    Private Shared Function Inch(s As String) As Single
        Select Case Right(s, 2)
            Case "cm" : Return Val(s) / 2.54
            Case "mm" : Return Val(s) / 25.4
            Case "pt" : Return Val(s) / 72
        End Select
        Return Val(s)
    End Function

    Private Function Prop(e As XElement, name As String) As String
        Return e.Descendants(Ns + name).FirstOrDefault()?.Value
    End Function

    Private Function PageSize(name As String, dflt As String) As Single
        Return Inch(If(Prop(Def, name), dflt))
    End Function

    ' The report's page as laid out; IsLandscape tells that it is wider than high.
    Public Function GetDefaultPageSettings() As ReportPageSettings
        Load()
        Dim w = PageSize("PageWidth", "8.5in"), h = PageSize("PageHeight", "11in")
        Return New ReportPageSettings With {.PaperSize = New PaperSize("Custom", w * 100, h * 100), .IsLandscape = w > h,
            .Margins = New Margins(PageSize("LeftMargin", "0") * 100, PageSize("RightMargin", "0") * 100, PageSize("TopMargin", "0") * 100, PageSize("BottomMargin", "0") * 100)}
    End Function

    Private Function Eval(expr As String, row As DataRow) As Object
        If Not expr.StartsWith("=") Then Return expr
        Dim parts = Regex.Split(expr.Substring(1), "&(?=(?:[^""]*""[^""]*"")*[^""]*$)")
        If parts.Length = 1 Then Return Term(parts(0).Trim, row)
        Return String.Concat(parts.Select(Function(p) Convert.ToString(Term(p.Trim, row))))
    End Function

    Private Function Term(t As String, row As DataRow) As Object
        Dim m = Regex.Match(t, "^""(.*)""$")
        If m.Success Then Return m.Groups(1).Value.Replace("""""", """")
        m = Regex.Match(t, "^Format\((.+),\s*""([^""]*)""\)$")
        If m.Success Then
            Dim v = Term(m.Groups(1).Value.Trim, row)
            Return If(TypeOf v Is IFormattable, CType(v, IFormattable).ToString(m.Groups(2).Value, Nothing), v)
        End If
        m = Regex.Match(t, "^First\(Fields!(\w+)\.Value\s*,\s*""(\w+)""\)$")
        If m.Success Then
            Dim tb = Tables(m.Groups(2).Value)
            row = If(tb Is Nothing OrElse tb.Rows.Count = 0, Nothing, tb.Rows(0))
        Else
            m = Regex.Match(t, "^Fields!(\w+)\.Value$")
            If Not m.Success Then Return "#Error"
        End If
        If row Is Nothing OrElse Not row.Table.Columns.Contains(m.Groups(1).Value) Then Return Nothing
        Return row(m.Groups(1).Value)
    End Function

    Private Function MakeBox(tb As XElement, x As Single, y As Single, w As Single, h As Single, row As DataRow) As Box
        Return New Box With {.R = New RectangleF(x, y, w, h),
            .Text = String.Concat(tb.Descendants(Ns + "Value").Select(Function(v) Convert.ToString(Eval(v.Value, row)))),
            .Size = Inch(If(Prop(tb, "FontSize"), "10pt")) * 72, .Bold = Prop(tb, "FontWeight") = "Bold",
            .Align = Prop(tb, "TextAlign"), .VAlign = Prop(tb, "VerticalAlign"), .Border = Prop(tb, "Border") = "Solid"}
    End Function

    ' Fills the report and returns its textboxes placed on pages of the viewer's page settings, else of
    ' the report's page (also when Mono, with no printer installed, gives no PaperSize). Items below a
    ' table move down as far as the table grows; an item that would cross the foot of a page starts the
    ' next page.
    Friend Function Process() As List(Of Box)
        Load()
        PageW = PageSize("PageWidth", "8.5in") : PageH = PageSize("PageHeight", "11in")
        ML = PageSize("LeftMargin", "0") : MT = PageSize("TopMargin", "0")
        Dim mb = PageSize("BottomMargin", "0")
        Try
            If PageSet IsNot Nothing Then
                Dim z = PageSet.PaperSize, m = PageSet.Margins
                PageW = If(PageSet.Landscape, z.Height, z.Width) / 100 : PageH = If(PageSet.Landscape, z.Width, z.Height) / 100
                ML = m.Left / 100 : MT = m.Top / 100 : mb = m.Bottom / 100
            End If
        Catch ex As Exception
        End Try
        Dim avail = PageH - MT - mb
        Tables = New Dictionary(Of String, DataTable)
        For Each ds In Def.Descendants(Ns + "DataSet")
            Dim src = DataSources.LastOrDefault(Function(d) d.Name = ds.@Name)
            If src Is Nothing Then Throw New Exception("An error occurred during local report processing.", New Exception("A data source instance has not been supplied for the data source '" & ds.@Name & "'."))
            Tables(ds.@Name) = TryCast(src.Value, DataTable)
        Next
        Dim boxes As New List(Of Box), grown As New List(Of PointF)
        For Each it In Def.Descendants(Ns + "Body").First().Element(Ns + "ReportItems").Elements().OrderBy(Function(e) Inch(e.Element(Ns + "Top")?.Value))
            Dim top = Inch(it.Element(Ns + "Top")?.Value), left = Inch(it.Element(Ns + "Left")?.Value), h = Inch(it.Element(Ns + "Height")?.Value)
            Dim y = top + grown.Where(Function(g) g.X <= top + 0.001).Sum(Function(g) g.Y)
            If it.Name.LocalName = "Textbox" Then
                boxes.Add(MakeBox(it, left, y, Inch(it.Element(Ns + "Width").Value), h, Nothing))
            ElseIf it.Name.LocalName = "Tablix" Then
                Dim cols = it.Descendants(Ns + "TablixColumn").Select(Function(c) Inch(c.Element(Ns + "Width").Value)).ToList()
                Dim members = it.Element(Ns + "TablixRowHierarchy").Element(Ns + "TablixMembers").Elements(Ns + "TablixMember").ToList()
                Dim data = Tables(it.Element(Ns + "DataSetName").Value), yy = y
                Dim i = 0
                For Each tr In it.Descendants(Ns + "TablixRow")
                    Dim rows As IEnumerable(Of DataRow) = {Nothing}
                    If members(i).Element(Ns + "Group") IsNot Nothing Then rows = If(data Is Nothing, {}, data.Rows.Cast(Of DataRow)())
                    Dim rh = Inch(tr.Element(Ns + "Height").Value)
                    For Each dr In rows
                        Dim xx = left, j = 0
                        For Each cell In tr.Descendants(Ns + "TablixCell")
                            boxes.Add(MakeBox(cell.Descendants(Ns + "Textbox").First(), xx, yy, cols(j), rh, dr))
                            xx += cols(j) : j += 1
                        Next
                        yy += rh
                    Next
                    i += 1
                Next
                grown.Add(New PointF(top + h, yy - y - h))
            End If
        Next
        Dim off As Single
        For Each b In boxes.OrderBy(Function(x) x.R.Y)
            Dim y = b.R.Y + off, p = Math.Floor(y / avail)
            If y + b.R.Height > (p + 1) * avail + 0.001 AndAlso b.R.Height <= avail Then
                off += (p + 1) * avail - y : y = (p + 1) * avail : p += 1
            End If
            b.Page = p : b.R.Y = y - p * avail
        Next
        PageCount = boxes.Select(Function(b) b.Page).DefaultIfEmpty().Max() + 1
        Return boxes
    End Function

    ' Draws one page at dpi pixels an inch with its top-left corner at (x, y).
    Friend Sub DrawPage(g As Graphics, boxes As List(Of Box), page As Integer, dpi As Single, x As Single, y As Single)
        g.FillRectangle(Brushes.White, x, y, PageW * dpi, PageH * dpi)
        Using pen As New Pen(Color.Black, dpi / 96), sf As New StringFormat
            For Each b In boxes.Where(Function(i) i.Page = page)
                Dim r As New RectangleF(x + (ML + b.R.X) * dpi, y + (MT + b.R.Y) * dpi, b.R.Width * dpi, b.R.Height * dpi)
                If b.Border Then g.DrawRectangle(pen, r.X, r.Y, r.Width, r.Height)
                sf.Alignment = If(b.Align = "Center", StringAlignment.Center, If(b.Align = "Right", StringAlignment.Far, StringAlignment.Near))
                sf.LineAlignment = If(b.VAlign = "Middle", StringAlignment.Center, If(b.VAlign = "Bottom", StringAlignment.Far, StringAlignment.Near))
                r.Inflate(-dpi / 36, 0)
                Using f As New Font("Arial", b.Size * dpi / 72, If(b.Bold, FontStyle.Bold, FontStyle.Regular), GraphicsUnit.Pixel)
                    g.DrawString(b.Text, f, Brushes.Black, r, sf)
                End Using
            Next
        End Using
    End Sub

    ' Renders every page (format "Image"; deviceInfo is not read) as a WMF stream from createStream.
    Public Sub Render(format As String, deviceInfo As String, createStream As CreateStreamCallback, ByRef warnings As Warning())
        Const Dpi = 200
        Dim boxes = Process()
        For p = 0 To PageCount - 1
            Using bmp As New Bitmap(CInt(PageW * Dpi), CInt(PageH * Dpi), Imaging.PixelFormat.Format24bppRgb), g = Graphics.FromImage(bmp)
                DrawPage(g, boxes, p, Dpi, 0, 0)
                WriteWmf(createStream("Page" & (p + 1), "wmf", Nothing, "image/x-wmf", False), bmp, Dpi)
            End Using
        Next
        warnings = New Warning() {}
    End Sub

    ' A placeable WMF: headers, MM_TEXT mapping (one unit a bitmap pixel), one STRETCHDIB record with the
    ' bitmap and the end record. The DIB is 8-bit grey, RLE8 compressed, with a biSizeImage that counts
    ' header and palette too: libgdiplus reads a DIB there only as far as biSizeImage (for BI_RGB the
    ' size of the pixels, which cuts it short by the header).
    Private Shared Sub WriteWmf(s As IO.Stream, bmp As Bitmap, dpi As Integer)
        Dim w = bmp.Width, h = bmp.Height
        Dim d = bmp.LockBits(New Rectangle(0, 0, w, h), Imaging.ImageLockMode.ReadOnly, Imaging.PixelFormat.Format24bppRgb)
        Dim px(d.Stride * h - 1) As Byte
        System.Runtime.InteropServices.Marshal.Copy(d.Scan0, px, 0, px.Length)
        bmp.UnlockBits(d)
        Dim ms As New IO.MemoryStream
        ms.Write(New Byte(40 + 1024 - 1) {}, 0, 1064)
        For y As Integer = h - 1 To 0 Step -1
            Dim x As Integer = 0, row(w - 1) As Byte
            For i As Integer = 0 To w - 1
                Dim p As Integer = y * d.Stride + i * 3
                row(i) = (px(p) * 11 + px(p + 1) * 59 + px(p + 2) * 30) \ 100
            Next
            While x < w
                Dim n As Integer = 1
                While x + n < w AndAlso n < 255 AndAlso row(x + n) = row(x)
                    n += 1
                End While
                ms.WriteByte(n) : ms.WriteByte(row(x))
                x += n
            End While
            ms.WriteByte(0) : ms.WriteByte(0)
        Next
        ms.WriteByte(0) : ms.WriteByte(1)
        If ms.Length Mod 2 = 1 Then ms.WriteByte(0)
        Dim dib = ms.ToArray()
        Dim hd As Integer() = {40, w, h, &H80001, 1, dib.Length, 0, 0, 256, 0}
        Buffer.BlockCopy(hd, 0, dib, 0, 40)
        For i = 0 To 255
            dib(40 + i * 4) = i : dib(41 + i * 4) = i : dib(42 + i * 4) = i
        Next
        Dim rec = 14 + dib.Length \ 2
        Dim o As New IO.BinaryWriter(s), sum = 0
        For Each v In {&HCDD7, &H9AC6, 0, 0, 0, w, h, dpi, 0, 0}
            o.Write(CUShort(v)) : sum = sum Xor v
        Next
        o.Write(CUShort(sum))
        o.Write(CUShort(1)) : o.Write(CUShort(9)) : o.Write(CUShort(&H300)) : o.Write(9 + 4 + rec + 3) : o.Write(CUShort(0)) : o.Write(rec) : o.Write(CUShort(0))
        o.Write(4) : o.Write(CUShort(&H103)) : o.Write(CUShort(1))
        o.Write(rec) : o.Write(CUShort(&HF43)) : o.Write(&HCC0020)
        For Each v In {0, h, w, 0, 0, h, w, 0, 0}
            o.Write(CUShort(v))
        Next
        o.Write(dib)
        o.Write(3) : o.Write(CUShort(0))
        o.Flush()
    End Sub
End Class
