' Shows a processing sheet in a ReportViewer and can print it. Before the form loads, the caller
' either sets procid or leaves it at 0 and supplies the ProcTitle and ProcDetail tables. Load
' fills the DyeDb tables, binds copies of them to the RDLC report named in SysOptionTB, and sizes
' the page from the same settings row. The print button chooses a printer, sends the report with
' the viewer's page settings, and then closes the form.
Imports Microsoft.Reporting.WinForms
Imports System
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

Public Class Prt_Proc
    ''' <summary>
    ''' When procid is 0, these rows are copied into DyeDb.Process, so the table must be set before
    ''' the form loads.
    ''' </summary>
    Public ProcTitle As DataTable
    Public ProcDetail As DataTable
    Public CropInfo As DataTable
    ''' <summary>
    ''' A value of 0 marks an unsaved preview, and Load then appends the rows from ProcTitle and
    ''' ProcDetail after the database fills.
    ''' </summary>
    Public procid As Integer = 0

    Private Sub Prt_Proc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lab_printname.Text = "已指定打印机:" & My.Settings.PrintName

        ProcDetailTableAdapter.Connection.ConnectionString = getcnnstr()
        '可能抛出异常“必须在 DB 表上进行显式名称或模式引用，才能对其进行复制。有关异常详细信息的列表，请单击 http://go.microsoft.com/fwlink/?linkid=614254。”
        '出现异常的原因是该表已自动生成过对应的表适用器的Insert语句，在“添加查询”对话框中断开“生成Insert、Update、Delete语句”按钮，重新 生成查询就可以了。
        ProcessTableAdapter.Connection.ConnectionString = cnnstr
        '可能抛出异常“必须在 DB 表上进行显式名称或模式引用，才能对其进行复制。有关异常详细信息的列表，请单击 http://go.microsoft.com/fwlink/?linkid=614254。”

        ProcessTableAdapter.FillByProcID(DyeDb.Process, procid)

        '可能抛出异常“必须在 DB 表上进行显式名称或模式引用，才能对其进行复制。有关异常详细信息的列表，请单击 http://go.microsoft.com/fwlink/?linkid=614254。”
        ProcDetailTableAdapter.FillbyProcID(DyeDb.ProcDetail, procid)

        If procid = 0 Then    '代表手动换批保存后，打印此处理单。把预览的临时数据加载到DybDb里的数据表中
            For Each Rw As DataRow In ProcTitle.Rows
                ' ItemArray matches values by column position, so each source table needs the same
                ' column order as its DyeDb table.
                DyeDb.Process.Rows.Add(Rw.ItemArray)
            Next
            For Each Rw As DataRow In ProcDetail.Rows
                DyeDb.ProcDetail.Rows.Add(Rw.ItemArray)
            Next
            ' With procid 0 the sheet can only be previewed, not printed from this form.
            btn_print.Visible = False
            Me.Text = "打印预览"
        End If

        CropInfoTableAdapter.Connection.ConnectionString = getcnnstr()
        CropInfoTableAdapter.Fill(DyeDb.CropInfo)

        'start report viewer

        If isnull(SysOptionTB.Rows(0).Item("reportname").ToString, "") = "" Then
            MsgBox("没有设置打印报表，请打开系统主窗口，左上角的'系统设置'菜单，设置打印选项")
            ' Leaving here means no report path or data sources are set, so the viewer stays
            ' empty.
            Exit Sub
        End If

        ReportViewer1.LocalReport.ReportPath = "rdlc\" & SysOptionTB.Rows(0).Item("ReportName").ToString

        ' These data source names must match the dataset names used inside the RDLC file.
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("ProcTitle", DyeDb.Process.Copy))
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("ProcDetail", DyeDb.ProcDetail.Copy))
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("CropInfo", DyeDb.CropInfo.Copy))
        ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)

        ReportViewer1.ZoomMode = ZoomMode.Percent

        ReportViewer1.ZoomPercent = 100
        ' The settings are in centimetres, and dividing by 2.54 then multiplying by 100 gives
        ' hundredths of an inch, so the default 21.5 becomes about 846 and 13.94 about 549.
        Dim PageWidth = isnull(SysOptionTB.Rows(0).Item("pagewidth"), 21.5) / 2.54 * 100
        Dim PageHeight = isnull(SysOptionTB.Rows(0).Item("pageheight"), 13.94) / 2.54 * 100
        Dim MgTop As Integer = 0
        Dim MgLeft As Integer = 0
        Dim MgRight As Integer = 0
        Dim MgBottom As Integer = 0
        Dim Landscape As Object = isnull(SysOptionTB.Rows(0).Item("Landscape"), False)
        Dim pgs As System.Drawing.Printing.PageSettings = _
        New System.Drawing.Printing.PageSettings
        pgs.Landscape = CBool(Landscape)
        If SysOptionTB.Rows(0).Item("PageName").ToString = "Custom" Or
            SysOptionTB.Rows(0).Item("PageName").ToString = "A5" Then
            '此处设置省的打印机的纸张规格，如果大小不适合，省的打印机会自动纠正，最适合的是设置成A4纸张大小
            '实际打印的内容大小会按报表设置的大小打印。
            Dim pz As PaperSize = New PaperSize("Custom", PageWidth, PageHeight)
            pz.RawKind = 256
            pgs.PaperSize = pz
            pgs.Margins = New Margins(MgTop, MgLeft, MgRight, MgBottom)
            ' Page settings are applied only for Custom and A5, while A4 and any other name keep
            ' the viewer's defaults.
            ReportViewer1.SetPageSettings(pgs)
        ElseIf SysOptionTB.Rows(0).Item("PageName").ToString = "A4" Then

        End If


        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        Dim printername As String
        printername = My.Settings.PrintName

        If isnull(printername, "") = "" Then
            printername = GetDefaultPrinter()
        Else
            ' The saved name is checked against the installed printer list, and answering No to
            ' the prompt returns without printing.
            If Not Array.Exists(Of Object)(GetPrintList().ToArray(), Function(element) element = printername) Then
                If MsgBox("找不到指定的打印机：" & printername & Chr(13) & "可以点击系统左上角的：系统设置-系统设置-打印机设置 指定可用的打印机" & vbCr & vbCr & "是否用默认打印机打印？", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "请确认") = MsgBoxResult.Yes Then
                    printername = GetDefaultPrinter()
                Else
                    Exit Sub
                End If
            End If
        End If
        ' This prints with whatever page settings the viewer holds, including any that Load
        ' applied.
        ReportViewer1.LocalReport.Print(ReportViewer1.GetPageSettings, printername)

        Close()
    End Sub

End Class
