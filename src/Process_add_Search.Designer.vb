<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Process_add_Search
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
        Me.btn_select = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Grid1 = New TClass.grid()
        Me.ColorNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CusNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdColorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecRemarksDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DyeDb = New TieDye.DyeDb()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Grid2 = New TClass.grid()
        Me.ProcDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColorNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CusNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdColorDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RemarksDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Text1 = New TClass.text()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btn_search = New System.Windows.Forms.Button()
        Me.ProcessTableAdapter = New TieDye.DyeDbTableAdapters.ProcessTableAdapter()
        Me.RecListTableAdapter = New TieDye.DyeDbTableAdapters.RecListTableAdapter()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_select
        '
        Me.btn_select.Location = New System.Drawing.Point(565, 438)
        Me.btn_select.Name = "btn_select"
        Me.btn_select.Size = New System.Drawing.Size(75, 32)
        Me.btn_select.TabIndex = 2
        Me.btn_select.Text = "确定"
        Me.btn_select.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(655, 438)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 32)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "取消"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(3, 42)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(761, 386)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Grid1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(753, 360)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "配方"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Grid1
        '
        Me.Grid1.AllowUserToAddRows = False
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.AutoGenerateColumns = False
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColorNoDataGridViewTextBoxColumn, Me.CusNameDataGridViewTextBoxColumn, Me.MatCodeDataGridViewTextBoxColumn, Me.MatNameDataGridViewTextBoxColumn, Me.ProdColorDataGridViewTextBoxColumn, Me.RecRemarksDataGridViewTextBoxColumn})
        Me.Grid1.DataSource = Me.RecListBindingSource
        Me.Grid1.Location = New System.Drawing.Point(1, 2)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.NextColNotReadonly = False
        Me.Grid1.P_columncount = 6
        Me.Grid1.p_rowcount = 0
        Me.Grid1.PassEnterToNextCol = False
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowTemplate.Height = 23
        Me.Grid1.Size = New System.Drawing.Size(750, 356)
        Me.Grid1.TabIndex = 0
        '
        'ColorNoDataGridViewTextBoxColumn
        '
        Me.ColorNoDataGridViewTextBoxColumn.DataPropertyName = "ColorNo"
        Me.ColorNoDataGridViewTextBoxColumn.HeaderText = "色号"
        Me.ColorNoDataGridViewTextBoxColumn.Name = "ColorNoDataGridViewTextBoxColumn"
        Me.ColorNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CusNameDataGridViewTextBoxColumn
        '
        Me.CusNameDataGridViewTextBoxColumn.DataPropertyName = "CusName"
        Me.CusNameDataGridViewTextBoxColumn.HeaderText = "客户"
        Me.CusNameDataGridViewTextBoxColumn.Name = "CusNameDataGridViewTextBoxColumn"
        Me.CusNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MatCodeDataGridViewTextBoxColumn
        '
        Me.MatCodeDataGridViewTextBoxColumn.DataPropertyName = "MatCode"
        Me.MatCodeDataGridViewTextBoxColumn.HeaderText = "原材料编号"
        Me.MatCodeDataGridViewTextBoxColumn.Name = "MatCodeDataGridViewTextBoxColumn"
        Me.MatCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MatNameDataGridViewTextBoxColumn
        '
        Me.MatNameDataGridViewTextBoxColumn.DataPropertyName = "MatName"
        Me.MatNameDataGridViewTextBoxColumn.HeaderText = "原材料名"
        Me.MatNameDataGridViewTextBoxColumn.Name = "MatNameDataGridViewTextBoxColumn"
        Me.MatNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.MatNameDataGridViewTextBoxColumn.Width = 150
        '
        'ProdColorDataGridViewTextBoxColumn
        '
        Me.ProdColorDataGridViewTextBoxColumn.DataPropertyName = "ProdColor"
        Me.ProdColorDataGridViewTextBoxColumn.HeaderText = "成品颜色"
        Me.ProdColorDataGridViewTextBoxColumn.Name = "ProdColorDataGridViewTextBoxColumn"
        Me.ProdColorDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RecRemarksDataGridViewTextBoxColumn
        '
        Me.RecRemarksDataGridViewTextBoxColumn.DataPropertyName = "RecRemarks"
        Me.RecRemarksDataGridViewTextBoxColumn.HeaderText = "备注"
        Me.RecRemarksDataGridViewTextBoxColumn.Name = "RecRemarksDataGridViewTextBoxColumn"
        Me.RecRemarksDataGridViewTextBoxColumn.ReadOnly = True
        Me.RecRemarksDataGridViewTextBoxColumn.Width = 150
        '
        'RecListBindingSource
        '
        Me.RecListBindingSource.DataMember = "RecList"
        Me.RecListBindingSource.DataSource = Me.DyeDb
        '
        'DyeDb
        '
        Me.DyeDb.DataSetName = "DyeDb"
        Me.DyeDb.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Grid2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(753, 360)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "最近的工艺单"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Grid2
        '
        Me.Grid2.AllowUserToAddRows = False
        Me.Grid2.AllowUserToDeleteRows = False
        Me.Grid2.AutoGenerateColumns = False
        Me.Grid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProcDateDataGridViewTextBoxColumn, Me.ColorNoDataGridViewTextBoxColumn1, Me.CusNameDataGridViewTextBoxColumn1, Me.MatNameDataGridViewTextBoxColumn1, Me.ProdColorDataGridViewTextBoxColumn1, Me.RemarksDataGridViewTextBoxColumn})
        Me.Grid2.DataSource = Me.ProcessBindingSource
        Me.Grid2.Location = New System.Drawing.Point(1, 2)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.NextColNotReadonly = False
        Me.Grid2.P_columncount = 6
        Me.Grid2.p_rowcount = 0
        Me.Grid2.PassEnterToNextCol = False
        Me.Grid2.ReadOnly = True
        Me.Grid2.RowTemplate.Height = 23
        Me.Grid2.Size = New System.Drawing.Size(750, 356)
        Me.Grid2.TabIndex = 1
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
        'ColorNoDataGridViewTextBoxColumn1
        '
        Me.ColorNoDataGridViewTextBoxColumn1.DataPropertyName = "ColorNo"
        Me.ColorNoDataGridViewTextBoxColumn1.HeaderText = "色号"
        Me.ColorNoDataGridViewTextBoxColumn1.Name = "ColorNoDataGridViewTextBoxColumn1"
        Me.ColorNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CusNameDataGridViewTextBoxColumn1
        '
        Me.CusNameDataGridViewTextBoxColumn1.DataPropertyName = "CusName"
        Me.CusNameDataGridViewTextBoxColumn1.HeaderText = "客户名"
        Me.CusNameDataGridViewTextBoxColumn1.Name = "CusNameDataGridViewTextBoxColumn1"
        Me.CusNameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'MatNameDataGridViewTextBoxColumn1
        '
        Me.MatNameDataGridViewTextBoxColumn1.DataPropertyName = "MatName"
        Me.MatNameDataGridViewTextBoxColumn1.HeaderText = "原材料名"
        Me.MatNameDataGridViewTextBoxColumn1.Name = "MatNameDataGridViewTextBoxColumn1"
        Me.MatNameDataGridViewTextBoxColumn1.ReadOnly = True
        Me.MatNameDataGridViewTextBoxColumn1.Width = 150
        '
        'ProdColorDataGridViewTextBoxColumn1
        '
        Me.ProdColorDataGridViewTextBoxColumn1.DataPropertyName = "ProdColor"
        Me.ProdColorDataGridViewTextBoxColumn1.HeaderText = "成品颜色"
        Me.ProdColorDataGridViewTextBoxColumn1.Name = "ProdColorDataGridViewTextBoxColumn1"
        Me.ProdColorDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'RemarksDataGridViewTextBoxColumn
        '
        Me.RemarksDataGridViewTextBoxColumn.DataPropertyName = "Remarks"
        Me.RemarksDataGridViewTextBoxColumn.HeaderText = "备注"
        Me.RemarksDataGridViewTextBoxColumn.Name = "RemarksDataGridViewTextBoxColumn"
        Me.RemarksDataGridViewTextBoxColumn.ReadOnly = True
        Me.RemarksDataGridViewTextBoxColumn.Width = 150
        '
        'ProcessBindingSource
        '
        Me.ProcessBindingSource.DataMember = "Process"
        Me.ProcessBindingSource.DataSource = Me.DyeDb
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "色号"
        '
        'Text1
        '
        Me.Text1.DisabledForeColor = System.Drawing.Color.Gray
        Me.Text1.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Text1.Location = New System.Drawing.Point(57, 12)
        Me.Text1.Name = "Text1"
        Me.Text1.p_AutoTab = True
        Me.Text1.p_decimal = CType(3, Short)
        Me.Text1.p_oldtext = ""
        Me.Text1.p_RemoveZeros = True
        Me.Text1.P_ValueType = ""
        Me.Text1.Size = New System.Drawing.Size(103, 22)
        Me.Text1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkRed
        Me.Label2.Location = New System.Drawing.Point(511, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(217, 14)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "请选择从配方或最近的工艺单创建"
        '
        'btn_search
        '
        Me.btn_search.Location = New System.Drawing.Point(165, 7)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(75, 32)
        Me.btn_search.TabIndex = 1
        Me.btn_search.Text = "查询"
        Me.btn_search.UseVisualStyleBackColor = True
        '
        'ProcessTableAdapter
        '
        Me.ProcessTableAdapter.ClearBeforeFill = True
        '
        'RecListTableAdapter
        '
        Me.RecListTableAdapter.ClearBeforeFill = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkRed
        Me.Label3.Location = New System.Drawing.Point(10, 431)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 14)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "注意："
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(55, 433)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(488, 12)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "选择从旧的工艺单创建时，系统先从配方内读取最新的染色配方，然后从指定的工艺单内"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(54, 455)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(488, 12)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "读取前处理/后处理和其它助剂。"
        '
        'Process_add_Search
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(766, 480)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btn_search)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btn_select)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Process_add_Search"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "选择新工艺单来源"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_select As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Grid1 As TClass.grid
    Friend WithEvents Grid2 As TClass.grid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Text1 As TClass.text
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btn_search As System.Windows.Forms.Button
    Friend WithEvents DyeDb As TieDye.DyeDb
    Friend WithEvents RecListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RecListTableAdapter As TieDye.DyeDbTableAdapters.RecListTableAdapter
    Friend WithEvents ColorNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CusNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdColorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecRemarksDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProcessBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProcessTableAdapter As TieDye.DyeDbTableAdapters.ProcessTableAdapter
    Friend WithEvents ProcDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColorNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CusNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdColorDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RemarksDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
