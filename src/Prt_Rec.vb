' Previews and prints one record's report. On load, the form fills title and detail tables for
' `recid`, plus the full crop info table, from the configured connection. It then points the
' report viewer at an rdlc file named by the first system-options row and builds page settings
' from that row's size, orientation and paper name. The print button picks a printer, prints with
' those page settings and closes the form. `recid` must be set before the form loads.
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Public Class Prt_Rec
    ''' <summary>
    ''' Record key used by both Fill calls in Load, so the caller has to assign it before showing
    ''' the form.
    ''' </summary>
    Public recid As Integer
    Private Sub Prt_Rec_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lab_printname.Text = "已指定打印机:" & My.Settings.PrintName
        RecPrtDetailTableAdapter.Connection.ConnectionString = getcnnstr()
        RecPrtTitleTableAdapter.Connection.ConnectionString = getcnnstr()
        Me.RecPrtDetailTableAdapter.FillByRecid(Me.DyeDb.RecPrtDetail, recid)
        Me.RecPrtTitleTableAdapter.FillbyRecid(Me.DyeDb.RecPrtTitle, recid)
        CropInfoTableAdapter.Connection.ConnectionString = getcnnstr()
        CropInfoTableAdapter.Fill(Me.DyeDb.CropInfo)
        ' Only row 0 of the options table is read; an empty report name leaves the viewer blank
        ' and just warns the user.
        If isnull(SysOptionTB.Rows(0)("reportname").ToString, "") = "" Then
            MsgBox("没有设置打印报表，请打开系统主窗口，左上角的'系统设置'菜单，设置打印选项")
        Else
            ' Relative path with a fixed prefix, e.g. a stored name "X" loads "rdlc\Rec_X".
            ReportViewer1.LocalReport.ReportPath = "rdlc\Rec_" & SysOptionTB.Rows(0)("ReportName").ToString
            ' Each source name must match a dataset name inside the rdlc; the viewer gets copies
            ' of the filled tables.
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("ProcTitle", Me.DyeDb.RecPrtTitle.Copy))
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("ProcDetail", Me.DyeDb.RecPrtDetail.Copy))
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("CropInfo", Me.DyeDb.CropInfo.Copy))
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100

            ' Stored sizes are treated as centimetres and turned into hundredths of an inch for
            ' PaperSize, e.g. the default 21.5 gives about 846 and 13.94 gives about 549.
            Dim width = isnull(SysOptionTB.Rows(0)("pagewidth"), 21.5) / 2.54 * 100
            Dim heght = isnull(SysOptionTB.Rows(0)("pageheight"), 13.94) / 2.54 * 100
            ' All four margins stay zero, so the report's own layout sets the printable area.
            Dim rpLeft As Integer = 0
            Dim rpRgiht As Integer = 0
            Dim rpTop As Integer = 0
            Dim rpBottom As Integer = 0

            Dim land = isnull(SysOptionTB.Rows(0)("Landscape"), False)
            Dim ps As New PageSettings()
            ps.Landscape = land
            ' A4 and A5 still take the stored width and height rather than standard sizes; any
            ' other name keeps the default paper of a new PageSettings.
            If SysOptionTB.Rows(0)("PageName").ToString = "Custom" Then
                Dim paper As PaperSize
                paper = New PaperSize("Custom", width, heght)
                paper.RawKind = PaperKind.Custom
                ps.PaperSize = paper
            ElseIf SysOptionTB.Rows(0)("PageName").ToString = "A4" Then
                Dim paper As PaperSize
                paper = New PaperSize("A4", width, heght)
                paper.RawKind = PaperKind.A4
                ps.PaperSize = paper
            ElseIf SysOptionTB.Rows(0)("PageName").ToString = "A5" Then
                Dim paper As PaperSize
                paper = New PaperSize("A5", width, heght)
                paper.RawKind = PaperKind.A5
                ps.PaperSize = paper
            End If
            ps.Margins = New Drawing.Printing.Margins(rpLeft, rpRgiht, rpTop, rpBottom)
            ' The print handler later reads these settings back through GetPageSettings.
            ReportViewer1.SetPageSettings(ps)
            '打印设置

            ReportViewer1.RefreshReport()
        End If

    End Sub
    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        Dim ptr As String = My.Settings.PrintName

        ' No saved printer means the system default is used without asking.
        If isnull(ptr, "") = "" Then
            ptr = GetDefaultPrinter()
        Else
            ' The saved name must exactly equal an installed printer name; otherwise the user
            ' chooses between the default printer and cancelling.
            If Not Array.Exists(GetPrintList.ToArray, Function(element) element = ptr) Then
                If MsgBox("找不到指定的打印机：" & ptr & vbCr & "可以点击系统左上角的：系统设置-系统设置-打印机设置 指定可用的打印机" & vbCr & vbCr & "是否用默认打印机打印？", vbYesNo + vbQuestion, "请确认") = MsgBoxResult.Yes Then
                    ptr = GetDefaultPrinter()
                Else
                    Exit Sub
                End If
            End If
        End If
        ReportViewer1.LocalReport.Print(ReportViewer1.GetPageSettings, ptr)
        Me.Close()
    End Sub
End Class
