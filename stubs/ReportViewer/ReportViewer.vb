' Stand-in for Microsoft.Reporting.WinForms.ReportViewer (Microsoft Report Viewer): a control that shows
' the filled pages of its LocalReport in print layout at ZoomPercent, or the error that stopped it.
Imports System.Drawing.Printing

Public Enum DisplayMode
    Normal
    PrintLayout
End Enum

Public Enum ZoomMode
    Percent = 2
End Enum

Public Class ServerReport
    Public Property BearerToken As String
End Class

Public Class ReportViewer
    Inherits ScrollableControl

    Public ReadOnly Property LocalReport As New LocalReport
    Public ReadOnly Property ServerReport As New ServerReport
    Public Property ShowDocumentMapButton As Boolean = True
    Public Property ShowExportButton As Boolean = True
    Public Property ShowFindControls As Boolean = True
    Public Property ShowPrintButton As Boolean = True
    Public Property ShowPromptAreaButton As Boolean = True
    Public Property ZoomMode As ZoomMode = ZoomMode.Percent
    Public Property ZoomPercent As Integer = 100
    Private Boxes As List(Of Box), Message As String
    ' Height left free at the top, where the real viewer has its toolbar (forms put buttons there).
    Const Bar = 32

    Public Sub New()
        AutoScroll = True
        DoubleBuffered = True
        BackColor = Color.DarkGray
    End Sub

    ' Pages are always shown in print layout.
    Public Sub SetDisplayMode(mode As DisplayMode)
    End Sub

    ' They also set the page that the report is laid out and rendered on.
    Public Sub SetPageSettings(pageSettings As PageSettings)
        LocalReport.PageSet = pageSettings
    End Sub

    ' The settings last set, else the report's own page, its paper size as laid out and not turned
    ' (a new PageSettings under Mono may start out landscape).
    Public Function GetPageSettings() As PageSettings
        If LocalReport.PageSet IsNot Nothing Then Return LocalReport.PageSet
        Dim d = LocalReport.GetDefaultPageSettings()
        Return New PageSettings With {.PaperSize = d.PaperSize, .Landscape = False, .Margins = d.Margins}
    End Function

    Public Sub RefreshReport()
        Message = Nothing
        Try
            Boxes = LocalReport.Process()
            AutoScrollMinSize = New Size(LocalReport.PageW * ZoomPercent * 0.96 + 20, LocalReport.PageCount * (LocalReport.PageH * ZoomPercent * 0.96 + 10) + 10 + Bar)
        Catch ex As Exception
            Boxes = Nothing
            While ex IsNot Nothing
                Message &= ex.Message & vbCrLf
                ex = ex.InnerException
            End While
        End Try
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        If Message IsNot Nothing Then
            e.Graphics.FillRectangle(Brushes.White, ClientRectangle)
            e.Graphics.DrawString(Message, Font, Brushes.Black, New RectangleF(10, 10 + Bar, Width - 20, Height - 20 - Bar))
        End If
        If Boxes Is Nothing Then Return
        Dim dpi = ZoomPercent * 0.96F
        For p = 0 To LocalReport.PageCount - 1
            LocalReport.DrawPage(e.Graphics, Boxes, p, dpi, AutoScrollPosition.X + 10, AutoScrollPosition.Y + 10 + Bar + p * (LocalReport.PageH * dpi + 10))
        Next
    End Sub
End Class
