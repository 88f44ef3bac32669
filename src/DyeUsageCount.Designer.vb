<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DyeUsageCount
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.btn_search = New System.Windows.Forms.Button
        Me.Grid1 = New TClass.grid
        Me.LineX1 = New TClass.lineX
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.txt_searchstr = New TClass.text
        Me.Label4 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Txt_qyt = New TClass.text
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_amount = New TClass.text
        Me.Label5 = New System.Windows.Forms.Label
        Me.DyeUsageCountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DyeDb = New TieDye.DyeDb
        Me.DyeUsageCountTableAdapter = New TieDye.DyeDbTableAdapters.DyeUsageCountTableAdapter
        Me.DyeCN = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DyeCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DyeModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DyeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_Dyeunits = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_Qyt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_prices = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.DyeUsageCountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(722, 69)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton3.TabIndex = 125
        Me.RadioButton3.Text = "全部"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(1178, 62)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 32)
        Me.Button2.TabIndex = 124
        Me.Button2.Text = "关闭(&C)"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(1096, 62)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 32)
        Me.Button1.TabIndex = 123
        Me.Button1.Text = "导出Excel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btn_search
        '
        Me.btn_search.Location = New System.Drawing.Point(831, 61)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(75, 32)
        Me.btn_search.TabIndex = 122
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
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DyeCN, Me.DyeCodeDataGridViewTextBoxColumn, Me.DyeModelDataGridViewTextBoxColumn, Me.DyeNameDataGridViewTextBoxColumn, Me.col_Dyeunits, Me.col_Qyt, Me.col_prices, Me.col_amount})
        Me.Grid1.DataSource = Me.DyeUsageCountBindingSource
        Me.Grid1.Location = New System.Drawing.Point(13, 102)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.P_columncount = 8
        Me.Grid1.p_displayrownum = True
        Me.Grid1.p_RemoveZeros = True
        Me.Grid1.p_rowcount = 0
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersWidth = 61
        Me.Grid1.RowTemplate.Height = 23
        Me.Grid1.Size = New System.Drawing.Size(1240, 529)
        Me.Grid1.TabIndex = 121
        '
        'LineX1
        '
        Me.LineX1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineX1.Location = New System.Drawing.Point(5, 54)
        Me.LineX1.Name = "LineX1"
        Me.LineX1.Size = New System.Drawing.Size(1254, 3)
        Me.LineX1.TabIndex = 120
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
        Me.Label9.Text = "材料使用统计"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel12.Controls.Add(Me.Label20)
        Me.Panel12.Controls.Add(Me.Label1)
        Me.Panel12.Controls.Add(Me.Label9)
        Me.Panel12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel12.Location = New System.Drawing.Point(264, 1)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(741, 53)
        Me.Panel12.TabIndex = 119
        '
        'txt_searchstr
        '
        Me.txt_searchstr.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_searchstr.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_searchstr.Location = New System.Drawing.Point(402, 67)
        Me.txt_searchstr.Name = "txt_searchstr"
        Me.txt_searchstr.p_AutoTab = True
        Me.txt_searchstr.p_decimal = 3
        Me.txt_searchstr.p_oldtext = ""
        Me.txt_searchstr.p_RemoveZeros = True
        Me.txt_searchstr.P_ValueType = ""
        Me.txt_searchstr.Size = New System.Drawing.Size(148, 22)
        Me.txt_searchstr.TabIndex = 118
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(341, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 117
        Me.Label4.Text = "查询内容"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(189, 68)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(126, 21)
        Me.DateTimePicker2.TabIndex = 116
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(57, 68)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(126, 21)
        Me.DateTimePicker1.TabIndex = 115
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 114
        Me.Label2.Text = "日期"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(651, 69)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton2.TabIndex = 113
        Me.RadioButton2.Text = "助剂"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(585, 69)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton1.TabIndex = 112
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "染料"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Txt_qyt
        '
        Me.Txt_qyt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Txt_qyt.DisabledForeColor = System.Drawing.Color.Gray
        Me.Txt_qyt.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Txt_qyt.Location = New System.Drawing.Point(74, 635)
        Me.Txt_qyt.Name = "Txt_qyt"
        Me.Txt_qyt.p_AutoTab = True
        Me.Txt_qyt.p_decimal = 3
        Me.Txt_qyt.p_oldtext = ""
        Me.Txt_qyt.p_RemoveZeros = True
        Me.Txt_qyt.P_ValueType = ""
        Me.Txt_qyt.ReadOnly = True
        Me.Txt_qyt.Size = New System.Drawing.Size(148, 22)
        Me.Txt_qyt.TabIndex = 127
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 640)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 126
        Me.Label3.Text = "数量合计"
        '
        'txt_amount
        '
        Me.txt_amount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt_amount.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_amount.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_amount.Location = New System.Drawing.Point(343, 635)
        Me.txt_amount.Name = "txt_amount"
        Me.txt_amount.p_AutoTab = True
        Me.txt_amount.p_decimal = 3
        Me.txt_amount.p_oldtext = ""
        Me.txt_amount.p_RemoveZeros = True
        Me.txt_amount.P_ValueType = ""
        Me.txt_amount.ReadOnly = True
        Me.txt_amount.Size = New System.Drawing.Size(148, 22)
        Me.txt_amount.TabIndex = 129
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(282, 640)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 128
        Me.Label5.Text = "金额合计"
        '
        'DyeUsageCountBindingSource
        '
        Me.DyeUsageCountBindingSource.DataMember = "DyeUsageCount"
        Me.DyeUsageCountBindingSource.DataSource = Me.DyeDb
        '
        'DyeDb
        '
        Me.DyeDb.DataSetName = "DyeDb"
        Me.DyeDb.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DyeUsageCountTableAdapter
        '
        Me.DyeUsageCountTableAdapter.ClearBeforeFill = True
        '
        'DyeCN
        '
        Me.DyeCN.DataPropertyName = "DyeType"
        Me.DyeCN.HeaderText = "类别"
        Me.DyeCN.Name = "DyeCN"
        Me.DyeCN.ReadOnly = True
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
        Me.DyeNameDataGridViewTextBoxColumn.Width = 250
        '
        'col_Dyeunits
        '
        Me.col_Dyeunits.DataPropertyName = "Dyeunits"
        Me.col_Dyeunits.HeaderText = "单位"
        Me.col_Dyeunits.Name = "col_Dyeunits"
        Me.col_Dyeunits.ReadOnly = True
        '
        'col_Qyt
        '
        Me.col_Qyt.DataPropertyName = "Qty"
        DataGridViewCellStyle4.Format = "N3"
        Me.col_Qyt.DefaultCellStyle = DataGridViewCellStyle4
        Me.col_Qyt.HeaderText = "数量"
        Me.col_Qyt.Name = "col_Qyt"
        Me.col_Qyt.ReadOnly = True
        '
        'col_prices
        '
        Me.col_prices.DataPropertyName = "prices"
        DataGridViewCellStyle5.Format = "N4"
        Me.col_prices.DefaultCellStyle = DataGridViewCellStyle5
        Me.col_prices.HeaderText = "单价"
        Me.col_prices.Name = "col_prices"
        Me.col_prices.ReadOnly = True
        '
        'col_amount
        '
        Me.col_amount.DataPropertyName = "amount"
        DataGridViewCellStyle6.Format = "N2"
        Me.col_amount.DefaultCellStyle = DataGridViewCellStyle6
        Me.col_amount.HeaderText = "金额"
        Me.col_amount.Name = "col_amount"
        Me.col_amount.ReadOnly = True
        '
        'DyeUsageCount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 661)
        Me.Controls.Add(Me.txt_amount)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Txt_qyt)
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
        Me.Name = "DyeUsageCount"
        Me.Text = "材料使用统计"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        CType(Me.DyeUsageCountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btn_search As System.Windows.Forms.Button
    Friend WithEvents Grid1 As TClass.grid
    Friend WithEvents LineX1 As TClass.lineX
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents txt_searchstr As TClass.text
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents DyeuntsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeUsageCountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DyeDb As TieDye.DyeDb
    Friend WithEvents DyeUsageCountTableAdapter As TieDye.DyeDbTableAdapters.DyeUsageCountTableAdapter
    Friend WithEvents Txt_qyt As TClass.text
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_amount As TClass.text
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DyeCN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Dyeunits As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Qyt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_prices As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_amount As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
