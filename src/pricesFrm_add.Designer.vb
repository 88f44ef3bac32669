<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pricesFrm_add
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Grid1 = New TClass.grid()
        Me.DyeCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeUnitsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyestuffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DyeDb = New TieDye.DyeDb()
        Me.Grid2 = New TClass.grid()
        Me.DyetypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeModelDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeUnitsDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Prices = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_dyeid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricesTbvBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_FormNo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DatePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DyestuffTableAdapter = New TieDye.DyeDbTableAdapters.DyestuffTableAdapter()
        Me.PricesTb_vTableAdapter = New TieDye.DyeDbTableAdapters.pricesTb_vTableAdapter()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DyestuffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PricesTbvBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Grid1
        '
        Me.Grid1.AllowUserToAddRows = False
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid1.AutoGenerateColumns = False
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DyeCodeDataGridViewTextBoxColumn, Me.DyeModelDataGridViewTextBoxColumn, Me.DyeNameDataGridViewTextBoxColumn, Me.DyeUnitsDataGridViewTextBoxColumn, Me.CategoryNameDataGridViewTextBoxColumn})
        Me.Grid1.DataSource = Me.DyestuffBindingSource
        Me.Grid1.Location = New System.Drawing.Point(7, 56)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.P_columncount = 5
        Me.Grid1.p_rowcount = 0
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowTemplate.Height = 23
        Me.Grid1.Size = New System.Drawing.Size(512, 503)
        Me.Grid1.TabIndex = 1
        '
        'DyeCodeDataGridViewTextBoxColumn
        '
        Me.DyeCodeDataGridViewTextBoxColumn.DataPropertyName = "DyeCode"
        Me.DyeCodeDataGridViewTextBoxColumn.HeaderText = "编号"
        Me.DyeCodeDataGridViewTextBoxColumn.Name = "DyeCodeDataGridViewTextBoxColumn"
        Me.DyeCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.DyeCodeDataGridViewTextBoxColumn.Width = 60
        '
        'DyeModelDataGridViewTextBoxColumn
        '
        Me.DyeModelDataGridViewTextBoxColumn.DataPropertyName = "DyeModel"
        Me.DyeModelDataGridViewTextBoxColumn.HeaderText = "型号"
        Me.DyeModelDataGridViewTextBoxColumn.Name = "DyeModelDataGridViewTextBoxColumn"
        Me.DyeModelDataGridViewTextBoxColumn.ReadOnly = True
        Me.DyeModelDataGridViewTextBoxColumn.Width = 70
        '
        'DyeNameDataGridViewTextBoxColumn
        '
        Me.DyeNameDataGridViewTextBoxColumn.DataPropertyName = "DyeName"
        Me.DyeNameDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.DyeNameDataGridViewTextBoxColumn.Name = "DyeNameDataGridViewTextBoxColumn"
        Me.DyeNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.DyeNameDataGridViewTextBoxColumn.Width = 200
        '
        'DyeUnitsDataGridViewTextBoxColumn
        '
        Me.DyeUnitsDataGridViewTextBoxColumn.DataPropertyName = "DyeUnits"
        Me.DyeUnitsDataGridViewTextBoxColumn.HeaderText = "单位"
        Me.DyeUnitsDataGridViewTextBoxColumn.Name = "DyeUnitsDataGridViewTextBoxColumn"
        Me.DyeUnitsDataGridViewTextBoxColumn.ReadOnly = True
        Me.DyeUnitsDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DyeUnitsDataGridViewTextBoxColumn.Width = 45
        '
        'CategoryNameDataGridViewTextBoxColumn
        '
        Me.CategoryNameDataGridViewTextBoxColumn.DataPropertyName = "CategoryName"
        Me.CategoryNameDataGridViewTextBoxColumn.HeaderText = "类别"
        Me.CategoryNameDataGridViewTextBoxColumn.Name = "CategoryNameDataGridViewTextBoxColumn"
        Me.CategoryNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.CategoryNameDataGridViewTextBoxColumn.Width = 60
        '
        'DyestuffBindingSource
        '
        Me.DyestuffBindingSource.DataMember = "Dyestuff"
        Me.DyestuffBindingSource.DataSource = Me.DyeDb
        '
        'DyeDb
        '
        Me.DyeDb.DataSetName = "DyeDb"
        Me.DyeDb.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Grid2
        '
        Me.Grid2.AllowUserToAddRows = False
        Me.Grid2.AllowUserToDeleteRows = False
        Me.Grid2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid2.AutoGenerateColumns = False
        Me.Grid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DyetypeDataGridViewTextBoxColumn, Me.DyeCodeDataGridViewTextBoxColumn1, Me.DyeModelDataGridViewTextBoxColumn1, Me.DyeNameDataGridViewTextBoxColumn1, Me.DyeUnitsDataGridViewTextBoxColumn1, Me.col_Prices, Me.col_dyeid})
        Me.Grid2.DataSource = Me.PricesTbvBindingSource
        Me.Grid2.Location = New System.Drawing.Point(7, 56)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.NextColNotReadonly = False
        Me.Grid2.P_columncount = 6
        Me.Grid2.p_displayrownum = True
        Me.Grid2.p_NotSortable = True
        Me.Grid2.p_RemoveZeros = True
        Me.Grid2.p_rowcount = 0
        Me.Grid2.PassEnterToNextCol = False
        Me.Grid2.RowTemplate.Height = 23
        Me.Grid2.Size = New System.Drawing.Size(739, 503)
        Me.Grid2.TabIndex = 2
        '
        'DyetypeDataGridViewTextBoxColumn
        '
        Me.DyetypeDataGridViewTextBoxColumn.DataPropertyName = "dyetype"
        Me.DyetypeDataGridViewTextBoxColumn.HeaderText = "类别"
        Me.DyetypeDataGridViewTextBoxColumn.Name = "DyetypeDataGridViewTextBoxColumn"
        Me.DyetypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.DyetypeDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DyetypeDataGridViewTextBoxColumn.Width = 50
        '
        'DyeCodeDataGridViewTextBoxColumn1
        '
        Me.DyeCodeDataGridViewTextBoxColumn1.DataPropertyName = "DyeCode"
        Me.DyeCodeDataGridViewTextBoxColumn1.HeaderText = "编号"
        Me.DyeCodeDataGridViewTextBoxColumn1.Name = "DyeCodeDataGridViewTextBoxColumn1"
        Me.DyeCodeDataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DyeCodeDataGridViewTextBoxColumn1.Width = 60
        '
        'DyeModelDataGridViewTextBoxColumn1
        '
        Me.DyeModelDataGridViewTextBoxColumn1.DataPropertyName = "DyeModel"
        Me.DyeModelDataGridViewTextBoxColumn1.HeaderText = "型号"
        Me.DyeModelDataGridViewTextBoxColumn1.Name = "DyeModelDataGridViewTextBoxColumn1"
        Me.DyeModelDataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DyeNameDataGridViewTextBoxColumn1
        '
        Me.DyeNameDataGridViewTextBoxColumn1.DataPropertyName = "DyeName"
        Me.DyeNameDataGridViewTextBoxColumn1.HeaderText = "名称"
        Me.DyeNameDataGridViewTextBoxColumn1.Name = "DyeNameDataGridViewTextBoxColumn1"
        Me.DyeNameDataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DyeNameDataGridViewTextBoxColumn1.Width = 260
        '
        'DyeUnitsDataGridViewTextBoxColumn1
        '
        Me.DyeUnitsDataGridViewTextBoxColumn1.DataPropertyName = "DyeUnits"
        Me.DyeUnitsDataGridViewTextBoxColumn1.HeaderText = "单位"
        Me.DyeUnitsDataGridViewTextBoxColumn1.Name = "DyeUnitsDataGridViewTextBoxColumn1"
        Me.DyeUnitsDataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DyeUnitsDataGridViewTextBoxColumn1.Width = 45
        '
        'col_Prices
        '
        Me.col_Prices.DataPropertyName = "prices"
        DataGridViewCellStyle2.Format = "N4"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.col_Prices.DefaultCellStyle = DataGridViewCellStyle2
        Me.col_Prices.HeaderText = "单价"
        Me.col_Prices.Name = "col_Prices"
        Me.col_Prices.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'col_dyeid
        '
        Me.col_dyeid.DataPropertyName = "dyeid"
        Me.col_dyeid.HeaderText = "col_dyeid"
        Me.col_dyeid.Name = "col_dyeid"
        Me.col_dyeid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_dyeid.Visible = False
        '
        'PricesTbvBindingSource
        '
        Me.PricesTbvBindingSource.DataMember = "pricesTb_v"
        Me.PricesTbvBindingSource.DataSource = Me.DyeDb
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(85, 19)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(175, 21)
        Me.TextBox1.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "快速查找"
        '
        'txt_FormNo
        '
        Me.txt_FormNo.Enabled = False
        Me.txt_FormNo.Location = New System.Drawing.Point(337, 19)
        Me.txt_FormNo.Name = "txt_FormNo"
        Me.txt_FormNo.Size = New System.Drawing.Size(175, 21)
        Me.txt_FormNo.TabIndex = 12
        Me.txt_FormNo.Text = "新单"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(278, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "价格单号"
        '
        'DatePicker1
        '
        Me.DatePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePicker1.Location = New System.Drawing.Point(98, 18)
        Me.DatePicker1.Name = "DatePicker1"
        Me.DatePicker1.Size = New System.Drawing.Size(129, 21)
        Me.DatePicker1.TabIndex = 16
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(39, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "生效日期"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Location = New System.Drawing.Point(5, 8)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Grid1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DatePicker1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Grid2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txt_FormNo)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label12)
        Me.SplitContainer1.Size = New System.Drawing.Size(1276, 562)
        Me.SplitContainer1.SplitterDistance = 522
        Me.SplitContainer1.TabIndex = 17
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1029, 574)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 32)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "提交"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1116, 574)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 32)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "删行"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1202, 574)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 32)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "关闭"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DyestuffTableAdapter
        '
        Me.DyestuffTableAdapter.ClearBeforeFill = True
        '
        'PricesTb_vTableAdapter
        '
        Me.PricesTb_vTableAdapter.ClearBeforeFill = True
        '
        'pricesFrm_add
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1284, 611)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "pricesFrm_add"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "新单价"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DyestuffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PricesTbvBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Grid1 As TClass.grid
    Friend WithEvents DyeCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeUnitsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyestuffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DyeDb As TieDye.DyeDb
    Friend WithEvents Grid2 As TClass.grid
    Friend WithEvents DyestuffTableAdapter As TieDye.DyeDbTableAdapters.DyestuffTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_FormNo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DatePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PricesTbvBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PricesTb_vTableAdapter As TieDye.DyeDbTableAdapters.pricesTb_vTableAdapter
    Friend WithEvents DyetypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeCodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeModelDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeUnitsDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Prices As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_dyeid As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
