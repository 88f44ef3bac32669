<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Prt_Proc
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ProcessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DyeDb = New TieDye.DyeDb()
        Me.ProcDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CropInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.btn_print = New System.Windows.Forms.Button()
        Me.ProcessTableAdapter = New TieDye.DyeDbTableAdapters.ProcessTableAdapter()
        Me.ProcDetailTableAdapter = New TieDye.DyeDbTableAdapters.ProcDetailTableAdapter()
        Me.CropInfoTableAdapter = New TieDye.DyeDbTableAdapters.CropInfoTableAdapter()
        Me.lab_printname = New System.Windows.Forms.Label()
        CType(Me.ProcessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CropInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProcessBindingSource
        '
        Me.ProcessBindingSource.DataMember = "Process"
        Me.ProcessBindingSource.DataSource = Me.DyeDb
        '
        'DyeDb
        '
        Me.DyeDb.DataSetName = "DyeDb"
        Me.DyeDb.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProcDetailBindingSource
        '
        Me.ProcDetailBindingSource.DataMember = "ProcDetail"
        Me.ProcDetailBindingSource.DataSource = Me.DyeDb
        '
        'CropInfoBindingSource
        '
        Me.CropInfoBindingSource.DataMember = "CropInfo"
        Me.CropInfoBindingSource.DataSource = Me.DyeDb
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "ProcTitle"
        ReportDataSource1.Value = Me.ProcessBindingSource
        ReportDataSource2.Name = "ProcDetail"
        ReportDataSource2.Value = Me.ProcDetailBindingSource
        ReportDataSource3.Name = "CropInfo"
        ReportDataSource3.Value = Me.CropInfoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "TieDye.Report01.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(-4, 12)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.ShowExportButton = False
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.ShowPrintButton = False
        Me.ReportViewer1.ShowPromptAreaButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(1075, 648)
        Me.ReportViewer1.TabIndex = 0
        '
        'btn_print
        '
        Me.btn_print.Location = New System.Drawing.Point(465, 13)
        Me.btn_print.Name = "btn_print"
        Me.btn_print.Size = New System.Drawing.Size(75, 23)
        Me.btn_print.TabIndex = 1
        Me.btn_print.Text = "打印"
        Me.btn_print.UseVisualStyleBackColor = True
        '
        'ProcessTableAdapter
        '
        Me.ProcessTableAdapter.ClearBeforeFill = True
        '
        'ProcDetailTableAdapter
        '
        Me.ProcDetailTableAdapter.ClearBeforeFill = True
        '
        'CropInfoTableAdapter
        '
        Me.CropInfoTableAdapter.ClearBeforeFill = True
        '
        'lab_printname
        '
        Me.lab_printname.AutoSize = True
        Me.lab_printname.Cursor = System.Windows.Forms.Cursors.Default
        Me.lab_printname.Location = New System.Drawing.Point(546, 19)
        Me.lab_printname.Name = "lab_printname"
        Me.lab_printname.Size = New System.Drawing.Size(83, 12)
        Me.lab_printname.TabIndex = 2
        Me.lab_printname.Text = "已指定打印机:"
        '
        'Prt_Proc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1078, 679)
        Me.Controls.Add(Me.lab_printname)
        Me.Controls.Add(Me.btn_print)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Prt_Proc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "打印"
        CType(Me.ProcessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CropInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DyeDb As TieDye.DyeDb
    Friend WithEvents ProcessBindingSource As BindingSource
    Friend WithEvents ProcessTableAdapter As DyeDbTableAdapters.ProcessTableAdapter
    Friend WithEvents ProcDetailBindingSource As BindingSource
    Friend WithEvents ProcDetailTableAdapter As DyeDbTableAdapters.ProcDetailTableAdapter
    Friend WithEvents CropInfoBindingSource As BindingSource
    Friend WithEvents CropInfoTableAdapter As DyeDbTableAdapters.CropInfoTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btn_print As Button
    Friend WithEvents lab_printname As Label
End Class
