<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Prt_Rec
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
        Me.CropInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DyeDb = New TieDye.DyeDb()
        Me.lab_printname = New System.Windows.Forms.Label()
        Me.btn_print = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.CropInfoTableAdapter = New TieDye.DyeDbTableAdapters.CropInfoTableAdapter()
        Me.RecPrtTitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RecPrtTitleTableAdapter = New TieDye.DyeDbTableAdapters.RecPrtTitleTableAdapter()
        Me.RecPrtDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RecPrtDetailTableAdapter = New TieDye.DyeDbTableAdapters.RecPrtDetailTableAdapter()
        CType(Me.CropInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecPrtTitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecPrtDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CropInfoBindingSource
        '
        Me.CropInfoBindingSource.DataMember = "CropInfo"
        Me.CropInfoBindingSource.DataSource = Me.DyeDb
        '
        'DyeDb
        '
        Me.DyeDb.DataSetName = "DyeDb"
        Me.DyeDb.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lab_printname
        '
        Me.lab_printname.AutoSize = True
        Me.lab_printname.Cursor = System.Windows.Forms.Cursors.Default
        Me.lab_printname.Location = New System.Drawing.Point(551, 10)
        Me.lab_printname.Name = "lab_printname"
        Me.lab_printname.Size = New System.Drawing.Size(83, 12)
        Me.lab_printname.TabIndex = 5
        Me.lab_printname.Text = "已指定打印机:"
        '
        'btn_print
        '
        Me.btn_print.Location = New System.Drawing.Point(470, 4)
        Me.btn_print.Name = "btn_print"
        Me.btn_print.Size = New System.Drawing.Size(75, 23)
        Me.btn_print.TabIndex = 4
        Me.btn_print.Text = "打印"
        Me.btn_print.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "ProcTitle"
        ReportDataSource1.Value = Nothing
        ReportDataSource2.Name = "ProcDetail"
        ReportDataSource2.Value = Nothing
        ReportDataSource3.Name = "CropInfo"
        ReportDataSource3.Value = Me.CropInfoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "TieDye.Report01.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(1, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.ShowExportButton = False
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.ShowPromptAreaButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(1149, 571)
        Me.ReportViewer1.TabIndex = 3
        '
        'CropInfoTableAdapter
        '
        Me.CropInfoTableAdapter.ClearBeforeFill = True
        '
        'RecPrtTitleBindingSource
        '
        Me.RecPrtTitleBindingSource.DataMember = "RecPrtTitle"
        Me.RecPrtTitleBindingSource.DataSource = Me.DyeDb
        '
        'RecPrtTitleTableAdapter
        '
        Me.RecPrtTitleTableAdapter.ClearBeforeFill = True
        '
        'RecPrtDetailBindingSource
        '
        Me.RecPrtDetailBindingSource.DataMember = "RecPrtDetail"
        Me.RecPrtDetailBindingSource.DataSource = Me.DyeDb
        '
        'RecPrtDetailTableAdapter
        '
        Me.RecPrtDetailTableAdapter.ClearBeforeFill = True
        '
        'Prt_Rec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1155, 620)
        Me.Controls.Add(Me.lab_printname)
        Me.Controls.Add(Me.btn_print)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Prt_Rec"
        Me.Text = "Prt_Rec"
        CType(Me.CropInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecPrtTitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecPrtDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lab_printname As Label
    Friend WithEvents btn_print As Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DyeDb As TieDye.DyeDb
    Friend WithEvents CropInfoBindingSource As BindingSource
    Friend WithEvents CropInfoTableAdapter As DyeDbTableAdapters.CropInfoTableAdapter
    Friend WithEvents RecPrtTitleBindingSource As BindingSource
    Friend WithEvents RecPrtTitleTableAdapter As DyeDbTableAdapters.RecPrtTitleTableAdapter
    Friend WithEvents RecPrtDetailBindingSource As BindingSource
    Friend WithEvents RecPrtDetailTableAdapter As DyeDbTableAdapters.RecPrtDetailTableAdapter
End Class
