<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProcessFrm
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LineX1 = New TClass.lineX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_cus = New TClass.text()
        Me.txt_searchstr = New TClass.text()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btn_search = New System.Windows.Forms.Button()
        Me.Grid1 = New TClass.grid()
        Me.ProcessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DyeDb = New TieDye.DyeDb()
        Me.btn_close = New System.Windows.Forms.Button()
        Me.btn_prt = New System.Windows.Forms.Button()
        Me.btn_del = New System.Windows.Forms.Button()
        Me.btn_modify = New System.Windows.Forms.Button()
        Me.btn_add1 = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.ProcessTableAdapter = New TieDye.DyeDbTableAdapters.ProcessTableAdapter()
        Me.btn_add2 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txt_row = New TClass.text()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_pieces = New TClass.text()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_weight = New TClass.text()
        Me.ProcDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColorNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CusNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PiecesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WeightDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_WaterRatio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_WaterQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdColorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MachineNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShiftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_FormName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RemarksDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_ProcFormNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_isNotTotal = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.col_FormCategory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel12.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel12
        '
        Me.Panel12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel12.Controls.Add(Me.Label20)
        Me.Panel12.Controls.Add(Me.Label1)
        Me.Panel12.Controls.Add(Me.Label9)
        Me.Panel12.Location = New System.Drawing.Point(306, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(741, 53)
        Me.Panel12.TabIndex = 26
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
        Me.Label9.Text = "工艺单管理"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LineX1
        '
        Me.LineX1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineX1.Location = New System.Drawing.Point(4, 53)
        Me.LineX1.Name = "LineX1"
        Me.LineX1.Size = New System.Drawing.Size(1340, 3)
        Me.LineX1.TabIndex = 90
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "日期"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(58, 67)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(126, 21)
        Me.DateTimePicker1.TabIndex = 92
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(190, 67)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(126, 21)
        Me.DateTimePicker2.TabIndex = 93
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(350, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "客户"
        '
        'txt_cus
        '
        Me.txt_cus.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_cus.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_cus.Location = New System.Drawing.Point(385, 68)
        Me.txt_cus.Name = "txt_cus"
        Me.txt_cus.p_AutoTab = True
        Me.txt_cus.p_decimal = 3
        Me.txt_cus.p_oldtext = ""
        Me.txt_cus.p_RemoveZeros = True
        Me.txt_cus.P_ValueType = ""
        Me.txt_cus.Size = New System.Drawing.Size(142, 22)
        Me.txt_cus.TabIndex = 95
        '
        'txt_searchstr
        '
        Me.txt_searchstr.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_searchstr.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_searchstr.Location = New System.Drawing.Point(655, 69)
        Me.txt_searchstr.Name = "txt_searchstr"
        Me.txt_searchstr.p_AutoTab = True
        Me.txt_searchstr.p_decimal = 3
        Me.txt_searchstr.p_oldtext = ""
        Me.txt_searchstr.p_RemoveZeros = True
        Me.txt_searchstr.P_ValueType = ""
        Me.txt_searchstr.Size = New System.Drawing.Size(148, 22)
        Me.txt_searchstr.TabIndex = 97
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(594, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "查询内容"
        '
        'btn_search
        '
        Me.btn_search.Enabled = False
        Me.btn_search.Location = New System.Drawing.Point(1083, 63)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(75, 32)
        Me.btn_search.TabIndex = 98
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
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProcDateDataGridViewTextBoxColumn, Me.FormNoDataGridViewTextBoxColumn, Me.ColorNoDataGridViewTextBoxColumn, Me.CusNameDataGridViewTextBoxColumn, Me.PiecesDataGridViewTextBoxColumn, Me.WeightDataGridViewTextBoxColumn, Me.col_WaterRatio, Me.col_WaterQty, Me.ProdNameDataGridViewTextBoxColumn, Me.MatCodeDataGridViewTextBoxColumn, Me.MatNameDataGridViewTextBoxColumn, Me.ProdColorDataGridViewTextBoxColumn, Me.MachineNoDataGridViewTextBoxColumn, Me.ShiftDataGridViewTextBoxColumn, Me.col_FormName, Me.RemarksDataGridViewTextBoxColumn, Me.col_ProcFormNo, Me.col_isNotTotal, Me.col_FormCategory})
        Me.Grid1.DataSource = Me.ProcessBindingSource
        Me.Grid1.Location = New System.Drawing.Point(12, 104)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.P_columncount = 18
        Me.Grid1.p_displayrownum = True
        Me.Grid1.p_rowcount = 0
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersWidth = 61
        Me.Grid1.RowTemplate.Height = 23
        Me.Grid1.Size = New System.Drawing.Size(1326, 501)
        Me.Grid1.TabIndex = 99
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
        'btn_close
        '
        Me.btn_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_close.Location = New System.Drawing.Point(1263, 617)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(75, 32)
        Me.btn_close.TabIndex = 104
        Me.btn_close.Text = "关闭(&Q)"
        Me.btn_close.UseVisualStyleBackColor = True
        '
        'btn_prt
        '
        Me.btn_prt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_prt.Enabled = False
        Me.btn_prt.Location = New System.Drawing.Point(1184, 617)
        Me.btn_prt.Name = "btn_prt"
        Me.btn_prt.Size = New System.Drawing.Size(75, 32)
        Me.btn_prt.TabIndex = 103
        Me.btn_prt.Text = "打印(&P)"
        Me.btn_prt.UseVisualStyleBackColor = True
        '
        'btn_del
        '
        Me.btn_del.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_del.Enabled = False
        Me.btn_del.Location = New System.Drawing.Point(1103, 617)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(75, 32)
        Me.btn_del.TabIndex = 102
        Me.btn_del.Text = "删除(&D)"
        Me.btn_del.UseVisualStyleBackColor = True
        '
        'btn_modify
        '
        Me.btn_modify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_modify.Enabled = False
        Me.btn_modify.Location = New System.Drawing.Point(1022, 617)
        Me.btn_modify.Name = "btn_modify"
        Me.btn_modify.Size = New System.Drawing.Size(75, 32)
        Me.btn_modify.TabIndex = 101
        Me.btn_modify.Text = "修改(&M)"
        Me.btn_modify.UseVisualStyleBackColor = True
        '
        'btn_add1
        '
        Me.btn_add1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_add1.Enabled = False
        Me.btn_add1.Location = New System.Drawing.Point(792, 617)
        Me.btn_add1.Name = "btn_add1"
        Me.btn_add1.Size = New System.Drawing.Size(110, 32)
        Me.btn_add1.TabIndex = 100
        Me.btn_add1.Text = "新工艺单(&A)"
        Me.btn_add1.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.Location = New System.Drawing.Point(843, 71)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton1.TabIndex = 105
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "工艺单"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Location = New System.Drawing.Point(914, 71)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton2.TabIndex = 106
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "加修单"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.Location = New System.Drawing.Point(985, 71)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton3.TabIndex = 107
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "全部"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'ProcessTableAdapter
        '
        Me.ProcessTableAdapter.ClearBeforeFill = True
        '
        'btn_add2
        '
        Me.btn_add2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_add2.Enabled = False
        Me.btn_add2.Location = New System.Drawing.Point(906, 617)
        Me.btn_add2.Name = "btn_add2"
        Me.btn_add2.Size = New System.Drawing.Size(110, 32)
        Me.btn_add2.TabIndex = 108
        Me.btn_add2.Text = "新加修单(&B)"
        Me.btn_add2.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        '
        'txt_row
        '
        Me.txt_row.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt_row.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_row.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_row.Location = New System.Drawing.Point(127, 626)
        Me.txt_row.Name = "txt_row"
        Me.txt_row.p_AutoTab = True
        Me.txt_row.p_decimal = 3
        Me.txt_row.p_oldtext = ""
        Me.txt_row.p_RemoveZeros = True
        Me.txt_row.P_ValueType = ""
        Me.txt_row.ReadOnly = True
        Me.txt_row.Size = New System.Drawing.Size(68, 22)
        Me.txt_row.TabIndex = 110
        Me.txt_row.TabStop = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 631)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 109
        Me.Label5.Text = "合计："
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(80, 631)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 111
        Me.Label6.Text = "总行数"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(228, 631)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.TabIndex = 113
        Me.Label7.Text = "总件数"
        '
        'txt_pieces
        '
        Me.txt_pieces.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt_pieces.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_pieces.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_pieces.Location = New System.Drawing.Point(275, 626)
        Me.txt_pieces.Name = "txt_pieces"
        Me.txt_pieces.p_AutoTab = True
        Me.txt_pieces.p_decimal = 3
        Me.txt_pieces.p_oldtext = ""
        Me.txt_pieces.p_RemoveZeros = True
        Me.txt_pieces.P_ValueType = ""
        Me.txt_pieces.ReadOnly = True
        Me.txt_pieces.Size = New System.Drawing.Size(93, 22)
        Me.txt_pieces.TabIndex = 112
        Me.txt_pieces.TabStop = False
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(387, 631)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.TabIndex = 115
        Me.Label8.Text = "总重量"
        '
        'txt_weight
        '
        Me.txt_weight.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt_weight.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_weight.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_weight.Location = New System.Drawing.Point(434, 626)
        Me.txt_weight.Name = "txt_weight"
        Me.txt_weight.p_AutoTab = True
        Me.txt_weight.p_decimal = 3
        Me.txt_weight.p_oldtext = ""
        Me.txt_weight.p_RemoveZeros = True
        Me.txt_weight.P_ValueType = ""
        Me.txt_weight.ReadOnly = True
        Me.txt_weight.Size = New System.Drawing.Size(93, 22)
        Me.txt_weight.TabIndex = 114
        Me.txt_weight.TabStop = False
        '
        'ProcDateDataGridViewTextBoxColumn
        '
        Me.ProcDateDataGridViewTextBoxColumn.DataPropertyName = "ProcDate"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.ProcDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.ProcDateDataGridViewTextBoxColumn.HeaderText = "日期"
        Me.ProcDateDataGridViewTextBoxColumn.Name = "ProcDateDataGridViewTextBoxColumn"
        Me.ProcDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProcDateDataGridViewTextBoxColumn.Width = 80
        '
        'FormNoDataGridViewTextBoxColumn
        '
        Me.FormNoDataGridViewTextBoxColumn.DataPropertyName = "FormNo"
        Me.FormNoDataGridViewTextBoxColumn.HeaderText = "单号"
        Me.FormNoDataGridViewTextBoxColumn.Name = "FormNoDataGridViewTextBoxColumn"
        Me.FormNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.FormNoDataGridViewTextBoxColumn.Width = 80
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
        Me.CusNameDataGridViewTextBoxColumn.HeaderText = "客户名称"
        Me.CusNameDataGridViewTextBoxColumn.Name = "CusNameDataGridViewTextBoxColumn"
        Me.CusNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PiecesDataGridViewTextBoxColumn
        '
        Me.PiecesDataGridViewTextBoxColumn.DataPropertyName = "Pieces"
        Me.PiecesDataGridViewTextBoxColumn.HeaderText = "件数"
        Me.PiecesDataGridViewTextBoxColumn.Name = "PiecesDataGridViewTextBoxColumn"
        Me.PiecesDataGridViewTextBoxColumn.ReadOnly = True
        Me.PiecesDataGridViewTextBoxColumn.Width = 60
        '
        'WeightDataGridViewTextBoxColumn
        '
        Me.WeightDataGridViewTextBoxColumn.DataPropertyName = "weight"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.WeightDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.WeightDataGridViewTextBoxColumn.HeaderText = "重量"
        Me.WeightDataGridViewTextBoxColumn.Name = "WeightDataGridViewTextBoxColumn"
        Me.WeightDataGridViewTextBoxColumn.ReadOnly = True
        Me.WeightDataGridViewTextBoxColumn.Width = 80
        '
        'col_WaterRatio
        '
        Me.col_WaterRatio.DataPropertyName = "WaterRatio"
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.col_WaterRatio.DefaultCellStyle = DataGridViewCellStyle6
        Me.col_WaterRatio.HeaderText = "水比"
        Me.col_WaterRatio.Name = "col_WaterRatio"
        Me.col_WaterRatio.ReadOnly = True
        Me.col_WaterRatio.Width = 80
        '
        'col_WaterQty
        '
        Me.col_WaterQty.DataPropertyName = "WaterQty"
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.col_WaterQty.DefaultCellStyle = DataGridViewCellStyle7
        Me.col_WaterQty.HeaderText = "水量"
        Me.col_WaterQty.Name = "col_WaterQty"
        Me.col_WaterQty.ReadOnly = True
        Me.col_WaterQty.Width = 80
        '
        'ProdNameDataGridViewTextBoxColumn
        '
        Me.ProdNameDataGridViewTextBoxColumn.DataPropertyName = "ProdName"
        Me.ProdNameDataGridViewTextBoxColumn.HeaderText = "产品名称"
        Me.ProdNameDataGridViewTextBoxColumn.Name = "ProdNameDataGridViewTextBoxColumn"
        Me.ProdNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MatCodeDataGridViewTextBoxColumn
        '
        Me.MatCodeDataGridViewTextBoxColumn.DataPropertyName = "MatCode"
        Me.MatCodeDataGridViewTextBoxColumn.HeaderText = "原材料编号"
        Me.MatCodeDataGridViewTextBoxColumn.Name = "MatCodeDataGridViewTextBoxColumn"
        Me.MatCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.MatCodeDataGridViewTextBoxColumn.Width = 90
        '
        'MatNameDataGridViewTextBoxColumn
        '
        Me.MatNameDataGridViewTextBoxColumn.DataPropertyName = "MatName"
        Me.MatNameDataGridViewTextBoxColumn.HeaderText = "原材料名称"
        Me.MatNameDataGridViewTextBoxColumn.Name = "MatNameDataGridViewTextBoxColumn"
        Me.MatNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.MatNameDataGridViewTextBoxColumn.Width = 180
        '
        'ProdColorDataGridViewTextBoxColumn
        '
        Me.ProdColorDataGridViewTextBoxColumn.DataPropertyName = "ProdColor"
        Me.ProdColorDataGridViewTextBoxColumn.HeaderText = "成品颜色"
        Me.ProdColorDataGridViewTextBoxColumn.Name = "ProdColorDataGridViewTextBoxColumn"
        Me.ProdColorDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MachineNoDataGridViewTextBoxColumn
        '
        Me.MachineNoDataGridViewTextBoxColumn.DataPropertyName = "MachineNo"
        Me.MachineNoDataGridViewTextBoxColumn.HeaderText = "机号"
        Me.MachineNoDataGridViewTextBoxColumn.Name = "MachineNoDataGridViewTextBoxColumn"
        Me.MachineNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.MachineNoDataGridViewTextBoxColumn.Width = 60
        '
        'ShiftDataGridViewTextBoxColumn
        '
        Me.ShiftDataGridViewTextBoxColumn.DataPropertyName = "Shift"
        Me.ShiftDataGridViewTextBoxColumn.HeaderText = "班次"
        Me.ShiftDataGridViewTextBoxColumn.Name = "ShiftDataGridViewTextBoxColumn"
        Me.ShiftDataGridViewTextBoxColumn.ReadOnly = True
        Me.ShiftDataGridViewTextBoxColumn.Width = 60
        '
        'col_FormName
        '
        Me.col_FormName.DataPropertyName = "FormName"
        Me.col_FormName.HeaderText = "单据类别"
        Me.col_FormName.Name = "col_FormName"
        Me.col_FormName.ReadOnly = True
        '
        'RemarksDataGridViewTextBoxColumn
        '
        Me.RemarksDataGridViewTextBoxColumn.DataPropertyName = "Remarks"
        Me.RemarksDataGridViewTextBoxColumn.HeaderText = "备注"
        Me.RemarksDataGridViewTextBoxColumn.Name = "RemarksDataGridViewTextBoxColumn"
        Me.RemarksDataGridViewTextBoxColumn.ReadOnly = True
        Me.RemarksDataGridViewTextBoxColumn.Width = 200
        '
        'col_ProcFormNo
        '
        Me.col_ProcFormNo.DataPropertyName = "ProcFormNo"
        Me.col_ProcFormNo.HeaderText = "原工艺单号"
        Me.col_ProcFormNo.Name = "col_ProcFormNo"
        Me.col_ProcFormNo.ReadOnly = True
        '
        'col_isNotTotal
        '
        Me.col_isNotTotal.DataPropertyName = "isNotTotal"
        Me.col_isNotTotal.HeaderText = "不计入产量"
        Me.col_isNotTotal.Name = "col_isNotTotal"
        Me.col_isNotTotal.ReadOnly = True
        '
        'col_FormCategory
        '
        Me.col_FormCategory.DataPropertyName = "FormCategory"
        Me.col_FormCategory.HeaderText = "FormCategory"
        Me.col_FormCategory.Name = "col_FormCategory"
        Me.col_FormCategory.ReadOnly = True
        Me.col_FormCategory.Visible = False
        '
        'ProcessFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 661)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txt_weight)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_pieces)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt_row)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btn_add2)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.btn_close)
        Me.Controls.Add(Me.btn_prt)
        Me.Controls.Add(Me.btn_del)
        Me.Controls.Add(Me.btn_modify)
        Me.Controls.Add(Me.btn_add1)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.btn_search)
        Me.Controls.Add(Me.txt_searchstr)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_cus)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LineX1)
        Me.Controls.Add(Me.Panel12)
        Me.Name = "ProcessFrm"
        Me.Text = "工艺单管理"
        Me.Panel12.ResumeLayout(False)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LineX1 As TClass.lineX
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_cus As TClass.text
    Friend WithEvents txt_searchstr As TClass.text
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btn_search As System.Windows.Forms.Button
    Friend WithEvents Grid1 As TClass.grid
    Friend WithEvents btn_close As System.Windows.Forms.Button
    Friend WithEvents btn_prt As System.Windows.Forms.Button
    Friend WithEvents btn_del As System.Windows.Forms.Button
    Friend WithEvents btn_modify As System.Windows.Forms.Button
    Friend WithEvents btn_add1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents ProcessBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DyeDb As TieDye.DyeDb
    Friend WithEvents ProcessTableAdapter As TieDye.DyeDbTableAdapters.ProcessTableAdapter
    Friend WithEvents DyeLotNODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_add2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txt_row As TClass.text
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_pieces As TClass.text
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_weight As TClass.text
    Friend WithEvents ProcDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FormNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColorNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CusNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PiecesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeightDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_WaterRatio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_WaterQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdColorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MachineNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShiftDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_FormName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RemarksDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_ProcFormNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_isNotTotal As DataGridViewCheckBoxColumn
    Friend WithEvents col_FormCategory As DataGridViewTextBoxColumn
End Class
