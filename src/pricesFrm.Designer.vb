<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pricesFrm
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.btn_search = New System.Windows.Forms.Button()
        Me.Grid1 = New TClass.grid()
        Me.PricesDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeUnitsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_prices = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreateuserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricesTbvBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DyeDb = New TieDye.DyeDb()
        Me.PricesTb_vTableAdapter = New TieDye.DyeDbTableAdapters.pricesTb_vTableAdapter()
        Me.btn_add = New System.Windows.Forms.Button()
        Me.btn_modify = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PricesTbvBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "日期"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(56, 17)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(126, 21)
        Me.DateTimePicker1.TabIndex = 1
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(188, 17)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(126, 21)
        Me.DateTimePicker2.TabIndex = 2
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(340, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton1.TabIndex = 3
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "染料"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(400, 19)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton2.TabIndex = 4
        Me.RadioButton2.Text = "助剂"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(470, 19)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.Text = "最新单价"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'btn_search
        '
        Me.btn_search.Location = New System.Drawing.Point(570, 11)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(75, 32)
        Me.btn_search.TabIndex = 6
        Me.btn_search.Text = "查询(&S)"
        Me.btn_search.UseVisualStyleBackColor = True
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
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PricesDateDataGridViewTextBoxColumn, Me.FormNoDataGridViewTextBoxColumn, Me.DyeCodeDataGridViewTextBoxColumn, Me.DyeModelDataGridViewTextBoxColumn, Me.DyeNameDataGridViewTextBoxColumn, Me.DyeUnitsDataGridViewTextBoxColumn, Me.col_prices, Me.CreateuserDataGridViewTextBoxColumn})
        Me.Grid1.DataSource = Me.PricesTbvBindingSource
        Me.Grid1.Location = New System.Drawing.Point(12, 51)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.P_columncount = 8
        Me.Grid1.p_displayrownum = True
        Me.Grid1.p_RemoveZeros = True
        Me.Grid1.p_rowcount = 0
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersWidth = 61
        Me.Grid1.RowTemplate.Height = 23
        Me.Grid1.Size = New System.Drawing.Size(1240, 560)
        Me.Grid1.TabIndex = 7
        '
        'PricesDateDataGridViewTextBoxColumn
        '
        Me.PricesDateDataGridViewTextBoxColumn.DataPropertyName = "pricesDate"
        Me.PricesDateDataGridViewTextBoxColumn.HeaderText = "生效日期"
        Me.PricesDateDataGridViewTextBoxColumn.Name = "PricesDateDataGridViewTextBoxColumn"
        Me.PricesDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FormNoDataGridViewTextBoxColumn
        '
        Me.FormNoDataGridViewTextBoxColumn.DataPropertyName = "FormNo"
        Me.FormNoDataGridViewTextBoxColumn.HeaderText = "价格单号"
        Me.FormNoDataGridViewTextBoxColumn.Name = "FormNoDataGridViewTextBoxColumn"
        Me.FormNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DyeCodeDataGridViewTextBoxColumn
        '
        Me.DyeCodeDataGridViewTextBoxColumn.DataPropertyName = "DyeCode"
        Me.DyeCodeDataGridViewTextBoxColumn.HeaderText = "编号"
        Me.DyeCodeDataGridViewTextBoxColumn.Name = "DyeCodeDataGridViewTextBoxColumn"
        Me.DyeCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DyeModelDataGridViewTextBoxColumn
        '
        Me.DyeModelDataGridViewTextBoxColumn.DataPropertyName = "DyeModel"
        Me.DyeModelDataGridViewTextBoxColumn.HeaderText = "型号"
        Me.DyeModelDataGridViewTextBoxColumn.Name = "DyeModelDataGridViewTextBoxColumn"
        Me.DyeModelDataGridViewTextBoxColumn.ReadOnly = True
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
        Me.DyeUnitsDataGridViewTextBoxColumn.Width = 60
        '
        'col_prices
        '
        Me.col_prices.DataPropertyName = "prices"
        DataGridViewCellStyle1.Format = "N4"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.col_prices.DefaultCellStyle = DataGridViewCellStyle1
        Me.col_prices.HeaderText = "单价"
        Me.col_prices.Name = "col_prices"
        Me.col_prices.ReadOnly = True
        '
        'CreateuserDataGridViewTextBoxColumn
        '
        Me.CreateuserDataGridViewTextBoxColumn.DataPropertyName = "createuser"
        Me.CreateuserDataGridViewTextBoxColumn.HeaderText = "制单人"
        Me.CreateuserDataGridViewTextBoxColumn.Name = "CreateuserDataGridViewTextBoxColumn"
        Me.CreateuserDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PricesTbvBindingSource
        '
        Me.PricesTbvBindingSource.DataMember = "pricesTb_v"
        Me.PricesTbvBindingSource.DataSource = Me.DyeDb
        '
        'DyeDb
        '
        Me.DyeDb.DataSetName = "DyeDb"
        Me.DyeDb.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PricesTb_vTableAdapter
        '
        Me.PricesTb_vTableAdapter.ClearBeforeFill = True
        '
        'btn_add
        '
        Me.btn_add.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_add.Location = New System.Drawing.Point(1015, 619)
        Me.btn_add.Name = "btn_add"
        Me.btn_add.Size = New System.Drawing.Size(75, 32)
        Me.btn_add.TabIndex = 8
        Me.btn_add.Text = "新增(&A)"
        Me.btn_add.UseVisualStyleBackColor = True
        '
        'btn_modify
        '
        Me.btn_modify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_modify.Location = New System.Drawing.Point(1096, 619)
        Me.btn_modify.Name = "btn_modify"
        Me.btn_modify.Size = New System.Drawing.Size(75, 32)
        Me.btn_modify.TabIndex = 9
        Me.btn_modify.Text = "修改(&M)"
        Me.btn_modify.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Location = New System.Drawing.Point(1177, 619)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 32)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "关闭(&Q)"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'pricesFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 661)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.btn_modify)
        Me.Controls.Add(Me.btn_add)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.btn_search)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label2)
        Me.Name = "pricesFrm"
        Me.Text = "单价表"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PricesTbvBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents btn_search As System.Windows.Forms.Button
    Friend WithEvents Grid1 As TClass.grid
    Friend WithEvents PricesDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FormNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeUnitsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_prices As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreateuserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PricesTbvBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DyeDb As TieDye.DyeDb
    Friend WithEvents PricesTb_vTableAdapter As TieDye.DyeDbTableAdapters.pricesTb_vTableAdapter
    Friend WithEvents btn_add As System.Windows.Forms.Button
    Friend WithEvents btn_modify As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
