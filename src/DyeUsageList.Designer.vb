<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DyeUsageList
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
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.txt_searchstr = New TClass.text()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LineX1 = New TClass.lineX()
        Me.Grid1 = New TClass.grid()
        Me.btn_search = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.txt_qyt = New TClass.text()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DyeUsageListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DyeDb = New TieDye.DyeDb()
        Me.DyeUsageListTableAdapter = New TieDye.DyeDbTableAdapters.DyeUsageListTableAdapter()
        Me.ProcDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeLotNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeUnitsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_prices = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt_amount = New TClass.text()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel12.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DyeUsageListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(584, 68)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "染料"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(650, 68)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "助剂"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'txt_searchstr
        '
        Me.txt_searchstr.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_searchstr.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_searchstr.Location = New System.Drawing.Point(401, 66)
        Me.txt_searchstr.Name = "txt_searchstr"
        Me.txt_searchstr.p_AutoTab = True
        Me.txt_searchstr.p_decimal = 3
        Me.txt_searchstr.p_oldtext = ""
        Me.txt_searchstr.p_RemoveZeros = True
        Me.txt_searchstr.P_ValueType = ""
        Me.txt_searchstr.Size = New System.Drawing.Size(148, 22)
        Me.txt_searchstr.TabIndex = 104
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(340, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "查询内容"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(188, 67)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(126, 21)
        Me.DateTimePicker2.TabIndex = 100
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(56, 67)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(126, 21)
        Me.DateTimePicker1.TabIndex = 99
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "日期"
        '
        'Panel12
        '
        Me.Panel12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel12.Controls.Add(Me.Label20)
        Me.Panel12.Controls.Add(Me.Label1)
        Me.Panel12.Controls.Add(Me.Label9)
        Me.Panel12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel12.Location = New System.Drawing.Point(263, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(741, 53)
        Me.Panel12.TabIndex = 105
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label20.Location = New System.Drawing.Point(478, 26)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(260, 2)
        Me.Label20.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label1.Location = New System.Drawing.Point(5, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 2)
        Me.Label1.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("楷体", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label9.Location = New System.Drawing.Point(242, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(265, 37)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "材料使用明细"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LineX1
        '
        Me.LineX1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineX1.Location = New System.Drawing.Point(4, 53)
        Me.LineX1.Name = "LineX1"
        Me.LineX1.Size = New System.Drawing.Size(1254, 3)
        Me.LineX1.TabIndex = 106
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
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProcDateDataGridViewTextBoxColumn, Me.FormNoDataGridViewTextBoxColumn, Me.DyeLotNoDataGridViewTextBoxColumn, Me.FormNameDataGridViewTextBoxColumn, Me.DyeCodeDataGridViewTextBoxColumn, Me.DyeModelDataGridViewTextBoxColumn, Me.DyeNameDataGridViewTextBoxColumn, Me.DyeUnitsDataGridViewTextBoxColumn, Me.col_qty, Me.col_prices, Me.col_amount})
        Me.Grid1.DataSource = Me.DyeUsageListBindingSource
        Me.Grid1.Location = New System.Drawing.Point(12, 101)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.P_columncount = 11
        Me.Grid1.p_displayrownum = True
        Me.Grid1.p_RemoveZeros = True
        Me.Grid1.p_rowcount = 0
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersWidth = 61
        Me.Grid1.RowTemplate.Height = 23
        Me.Grid1.Size = New System.Drawing.Size(1240, 530)
        Me.Grid1.TabIndex = 107
        '
        'btn_search
        '
        Me.btn_search.Location = New System.Drawing.Point(830, 60)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(75, 32)
        Me.btn_search.TabIndex = 108
        Me.btn_search.Text = "查询(&S)"
        Me.btn_search.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(1095, 61)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 32)
        Me.Button1.TabIndex = 109
        Me.Button1.Text = "导出Excel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(1177, 61)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 32)
        Me.Button2.TabIndex = 110
        Me.Button2.Text = "关闭(&C)"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(721, 68)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton3.TabIndex = 111
        Me.RadioButton3.Text = "全部"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'txt_qyt
        '
        Me.txt_qyt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt_qyt.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_qyt.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_qyt.Location = New System.Drawing.Point(76, 635)
        Me.txt_qyt.Name = "txt_qyt"
        Me.txt_qyt.p_AutoTab = True
        Me.txt_qyt.p_decimal = 3
        Me.txt_qyt.p_oldtext = ""
        Me.txt_qyt.p_RemoveZeros = True
        Me.txt_qyt.P_ValueType = ""
        Me.txt_qyt.ReadOnly = True
        Me.txt_qyt.Size = New System.Drawing.Size(131, 22)
        Me.txt_qyt.TabIndex = 113
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 640)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 112
        Me.Label3.Text = "用量合计"
        '
        'DyeUsageListBindingSource
        '
        Me.DyeUsageListBindingSource.DataMember = "DyeUsageList"
        Me.DyeUsageListBindingSource.DataSource = Me.DyeDb
        '
        'DyeDb
        '
        Me.DyeDb.DataSetName = "DyeDb"
        Me.DyeDb.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DyeUsageListTableAdapter
        '
        Me.DyeUsageListTableAdapter.ClearBeforeFill = True
        '
        'ProcDateDataGridViewTextBoxColumn
        '
        Me.ProcDateDataGridViewTextBoxColumn.DataPropertyName = "ProcDate"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.ProcDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.ProcDateDataGridViewTextBoxColumn.HeaderText = "开单日期"
        Me.ProcDateDataGridViewTextBoxColumn.Name = "ProcDateDataGridViewTextBoxColumn"
        Me.ProcDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FormNoDataGridViewTextBoxColumn
        '
        Me.FormNoDataGridViewTextBoxColumn.DataPropertyName = "FormNo"
        Me.FormNoDataGridViewTextBoxColumn.HeaderText = "单号"
        Me.FormNoDataGridViewTextBoxColumn.Name = "FormNoDataGridViewTextBoxColumn"
        Me.FormNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DyeLotNoDataGridViewTextBoxColumn
        '
        Me.DyeLotNoDataGridViewTextBoxColumn.DataPropertyName = "DyeLotNo"
        Me.DyeLotNoDataGridViewTextBoxColumn.HeaderText = "缸号"
        Me.DyeLotNoDataGridViewTextBoxColumn.Name = "DyeLotNoDataGridViewTextBoxColumn"
        Me.DyeLotNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FormNameDataGridViewTextBoxColumn
        '
        Me.FormNameDataGridViewTextBoxColumn.DataPropertyName = "FormName"
        Me.FormNameDataGridViewTextBoxColumn.HeaderText = "单据类别"
        Me.FormNameDataGridViewTextBoxColumn.Name = "FormNameDataGridViewTextBoxColumn"
        Me.FormNameDataGridViewTextBoxColumn.ReadOnly = True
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
        Me.DyeNameDataGridViewTextBoxColumn.Width = 180
        '
        'DyeUnitsDataGridViewTextBoxColumn
        '
        Me.DyeUnitsDataGridViewTextBoxColumn.DataPropertyName = "DyeUnits"
        Me.DyeUnitsDataGridViewTextBoxColumn.HeaderText = "单位"
        Me.DyeUnitsDataGridViewTextBoxColumn.Name = "DyeUnitsDataGridViewTextBoxColumn"
        Me.DyeUnitsDataGridViewTextBoxColumn.ReadOnly = True
        Me.DyeUnitsDataGridViewTextBoxColumn.Width = 60
        '
        'col_qty
        '
        Me.col_qty.DataPropertyName = "qty"
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.col_qty.DefaultCellStyle = DataGridViewCellStyle2
        Me.col_qty.HeaderText = "数量"
        Me.col_qty.Name = "col_qty"
        Me.col_qty.ReadOnly = True
        '
        'col_prices
        '
        Me.col_prices.DataPropertyName = "prices"
        Me.col_prices.HeaderText = "单价"
        Me.col_prices.Name = "col_prices"
        Me.col_prices.ReadOnly = True
        '
        'col_amount
        '
        Me.col_amount.DataPropertyName = "amount"
        DataGridViewCellStyle3.Format = "N3"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.col_amount.DefaultCellStyle = DataGridViewCellStyle3
        Me.col_amount.HeaderText = "金额"
        Me.col_amount.Name = "col_amount"
        Me.col_amount.ReadOnly = True
        '
        'txt_amount
        '
        Me.txt_amount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt_amount.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_amount.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_amount.Location = New System.Drawing.Point(310, 637)
        Me.txt_amount.Name = "txt_amount"
        Me.txt_amount.p_AutoTab = True
        Me.txt_amount.p_decimal = 3
        Me.txt_amount.p_oldtext = ""
        Me.txt_amount.p_RemoveZeros = True
        Me.txt_amount.P_ValueType = ""
        Me.txt_amount.ReadOnly = True
        Me.txt_amount.Size = New System.Drawing.Size(131, 22)
        Me.txt_amount.TabIndex = 115
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(249, 642)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 114
        Me.Label5.Text = "金额合计"
        '
        'DyeUsageList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 661)
        Me.Controls.Add(Me.txt_amount)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_qyt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btn_search)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.LineX1)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.txt_searchstr)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Name = "DyeUsageList"
        Me.Text = "染料和助剂使用明细表"
        Me.Panel12.ResumeLayout(False)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DyeUsageListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents txt_searchstr As TClass.text
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LineX1 As TClass.lineX
    Friend WithEvents Grid1 As TClass.grid
    Friend WithEvents btn_search As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DyeCategory1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeUsageListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DyeDb As TieDye.DyeDb
    Friend WithEvents DyeUsageListTableAdapter As TieDye.DyeDbTableAdapters.DyeUsageListTableAdapter
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents txt_qyt As TClass.text
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ProcDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FormNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeLotNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FormNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeUnitsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_prices As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt_amount As TClass.text
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
