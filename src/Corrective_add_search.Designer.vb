<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Corrective_add_search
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Grid2 = New TClass.grid()
        Me.ProcDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColorNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeLotNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CusNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_WaterRatio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_WaterQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RemarksDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DyeDb = New TieDye.DyeDb()
        Me.btn_search = New System.Windows.Forms.Button()
        Me.Text1 = New TClass.text()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Text2 = New TClass.text()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Text3 = New TClass.text()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btn_select = New System.Windows.Forms.Button()
        Me.ProcessTableAdapter = New TieDye.DyeDbTableAdapters.ProcessTableAdapter()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grid2
        '
        Me.Grid2.AllowUserToAddRows = False
        Me.Grid2.AllowUserToDeleteRows = False
        Me.Grid2.AutoGenerateColumns = False
        Me.Grid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProcDateDataGridViewTextBoxColumn, Me.FormNoDataGridViewTextBoxColumn, Me.ColorNoDataGridViewTextBoxColumn, Me.DyeLotNoDataGridViewTextBoxColumn, Me.ProdNameDataGridViewTextBoxColumn, Me.CusNameDataGridViewTextBoxColumn, Me.col_WaterRatio, Me.col_WaterQty, Me.RemarksDataGridViewTextBoxColumn})
        Me.Grid2.DataSource = Me.ProcessBindingSource
        Me.Grid2.Location = New System.Drawing.Point(9, 55)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.NextColNotReadonly = False
        Me.Grid2.P_columncount = 9
        Me.Grid2.p_rowcount = 0
        Me.Grid2.PassEnterToNextCol = False
        Me.Grid2.ReadOnly = True
        Me.Grid2.RowTemplate.Height = 23
        Me.Grid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid2.Size = New System.Drawing.Size(853, 375)
        Me.Grid2.TabIndex = 2
        '
        'ProcDateDataGridViewTextBoxColumn
        '
        Me.ProcDateDataGridViewTextBoxColumn.DataPropertyName = "ProcDate"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.ProcDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.ProcDateDataGridViewTextBoxColumn.HeaderText = "开单日期"
        Me.ProcDateDataGridViewTextBoxColumn.Name = "ProcDateDataGridViewTextBoxColumn"
        Me.ProcDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FormNoDataGridViewTextBoxColumn
        '
        Me.FormNoDataGridViewTextBoxColumn.DataPropertyName = "FormNo"
        Me.FormNoDataGridViewTextBoxColumn.HeaderText = "工艺单号"
        Me.FormNoDataGridViewTextBoxColumn.Name = "FormNoDataGridViewTextBoxColumn"
        Me.FormNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ColorNoDataGridViewTextBoxColumn
        '
        Me.ColorNoDataGridViewTextBoxColumn.DataPropertyName = "ColorNo"
        Me.ColorNoDataGridViewTextBoxColumn.HeaderText = "色号"
        Me.ColorNoDataGridViewTextBoxColumn.Name = "ColorNoDataGridViewTextBoxColumn"
        Me.ColorNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.ColorNoDataGridViewTextBoxColumn.Width = 80
        '
        'DyeLotNoDataGridViewTextBoxColumn
        '
        Me.DyeLotNoDataGridViewTextBoxColumn.DataPropertyName = "DyeLotNo"
        Me.DyeLotNoDataGridViewTextBoxColumn.HeaderText = "缸号"
        Me.DyeLotNoDataGridViewTextBoxColumn.Name = "DyeLotNoDataGridViewTextBoxColumn"
        Me.DyeLotNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProdNameDataGridViewTextBoxColumn
        '
        Me.ProdNameDataGridViewTextBoxColumn.DataPropertyName = "ProdName"
        Me.ProdNameDataGridViewTextBoxColumn.HeaderText = "成品名称"
        Me.ProdNameDataGridViewTextBoxColumn.Name = "ProdNameDataGridViewTextBoxColumn"
        Me.ProdNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CusNameDataGridViewTextBoxColumn
        '
        Me.CusNameDataGridViewTextBoxColumn.DataPropertyName = "CusName"
        Me.CusNameDataGridViewTextBoxColumn.HeaderText = "客户名称"
        Me.CusNameDataGridViewTextBoxColumn.Name = "CusNameDataGridViewTextBoxColumn"
        Me.CusNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'col_WaterRatio
        '
        Me.col_WaterRatio.DataPropertyName = "WaterRatio"
        DataGridViewCellStyle2.Format = "N2"
        Me.col_WaterRatio.DefaultCellStyle = DataGridViewCellStyle2
        Me.col_WaterRatio.HeaderText = "水比"
        Me.col_WaterRatio.Name = "col_WaterRatio"
        Me.col_WaterRatio.ReadOnly = True
        Me.col_WaterRatio.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_WaterRatio.Width = 45
        '
        'col_WaterQty
        '
        Me.col_WaterQty.DataPropertyName = "WaterQty"
        DataGridViewCellStyle3.Format = "N2"
        Me.col_WaterQty.DefaultCellStyle = DataGridViewCellStyle3
        Me.col_WaterQty.HeaderText = "水量"
        Me.col_WaterQty.Name = "col_WaterQty"
        Me.col_WaterQty.ReadOnly = True
        Me.col_WaterQty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_WaterQty.Width = 60
        '
        'RemarksDataGridViewTextBoxColumn
        '
        Me.RemarksDataGridViewTextBoxColumn.DataPropertyName = "Remarks"
        Me.RemarksDataGridViewTextBoxColumn.HeaderText = "备注"
        Me.RemarksDataGridViewTextBoxColumn.Name = "RemarksDataGridViewTextBoxColumn"
        Me.RemarksDataGridViewTextBoxColumn.ReadOnly = True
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
        'btn_search
        '
        Me.btn_search.Location = New System.Drawing.Point(577, 13)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(75, 32)
        Me.btn_search.TabIndex = 7
        Me.btn_search.Text = "查询"
        Me.btn_search.UseVisualStyleBackColor = True
        '
        'Text1
        '
        Me.Text1.DisabledForeColor = System.Drawing.Color.Gray
        Me.Text1.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Text1.Location = New System.Drawing.Point(56, 19)
        Me.Text1.Name = "Text1"
        Me.Text1.p_AutoTab = True
        Me.Text1.p_decimal = 3
        Me.Text1.p_oldtext = ""
        Me.Text1.p_RemoveZeros = True
        Me.Text1.P_ValueType = ""
        Me.Text1.Size = New System.Drawing.Size(103, 22)
        Me.Text1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "色号"
        '
        'Text2
        '
        Me.Text2.DisabledForeColor = System.Drawing.Color.Gray
        Me.Text2.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Text2.Location = New System.Drawing.Point(242, 19)
        Me.Text2.Name = "Text2"
        Me.Text2.p_AutoTab = True
        Me.Text2.p_decimal = 3
        Me.Text2.p_oldtext = ""
        Me.Text2.p_RemoveZeros = True
        Me.Text2.P_ValueType = ""
        Me.Text2.Size = New System.Drawing.Size(103, 22)
        Me.Text2.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(207, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "缸号"
        '
        'Text3
        '
        Me.Text3.DisabledForeColor = System.Drawing.Color.Gray
        Me.Text3.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Text3.Location = New System.Drawing.Point(452, 19)
        Me.Text3.Name = "Text3"
        Me.Text3.p_AutoTab = True
        Me.Text3.p_decimal = 3
        Me.Text3.p_oldtext = ""
        Me.Text3.p_RemoveZeros = True
        Me.Text3.P_ValueType = ""
        Me.Text3.Size = New System.Drawing.Size(103, 22)
        Me.Text3.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(394, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "工艺单号"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(787, 438)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 32)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "取消"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btn_select
        '
        Me.btn_select.Location = New System.Drawing.Point(697, 438)
        Me.btn_select.Name = "btn_select"
        Me.btn_select.Size = New System.Drawing.Size(75, 32)
        Me.btn_select.TabIndex = 13
        Me.btn_select.Text = "确定"
        Me.btn_select.UseVisualStyleBackColor = True
        '
        'ProcessTableAdapter
        '
        Me.ProcessTableAdapter.ClearBeforeFill = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(504, 447)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(156, 16)
        Me.CheckBox1.TabIndex = 15
        Me.CheckBox1.Text = "确定后自动带出原单内容"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Corrective_add_search
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(871, 480)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btn_select)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn_search)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Grid2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Corrective_add_search"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "查找工艺单"
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Grid2 As TClass.grid
    Friend WithEvents btn_search As Button
    Friend WithEvents Text1 As TClass.text
    Friend WithEvents Label1 As Label
    Friend WithEvents Text2 As TClass.text
    Friend WithEvents Label2 As Label
    Friend WithEvents Text3 As TClass.text
    Friend WithEvents Label3 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents btn_select As Button
    Friend WithEvents ProcessBindingSource As BindingSource
    Friend WithEvents DyeDb As DyeDb
    Friend WithEvents ProcessTableAdapter As DyeDbTableAdapters.ProcessTableAdapter
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents ProcDateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FormNoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ColorNoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DyeLotNoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ProdNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CusNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents col_WaterRatio As DataGridViewTextBoxColumn
    Friend WithEvents col_WaterQty As DataGridViewTextBoxColumn
    Friend WithEvents RemarksDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
