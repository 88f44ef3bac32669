<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DyeStuff2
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
        Me.DyeDb = New TieDye.DyeDb()
        Me.DyestuffTableAdapter = New TieDye.DyeDbTableAdapters.DyestuffTableAdapter()
        Me.DyestuffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btn_add = New System.Windows.Forms.Button()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.Btn_select = New System.Windows.Forms.Button()
        Me.Grid1 = New TClass.grid()
        Me.col_Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_DyeModel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Units = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.col_CategoryName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DyeRemarksDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Text1 = New TClass.text()
        Me.btn_del = New System.Windows.Forms.Button()
        Me.btn_edit = New System.Windows.Forms.Button()
        Me.shape1 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        CType(Me.DyeDb,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DyestuffBindingSource,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Grid1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel12.SuspendLayout
        Me.SuspendLayout
        '
        'DyeDb
        '
        Me.DyeDb.DataSetName = "DyeDb"
        Me.DyeDb.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DyestuffTableAdapter
        '
        Me.DyestuffTableAdapter.ClearBeforeFill = true
        '
        'DyestuffBindingSource
        '
        Me.DyestuffBindingSource.DataMember = "Dyestuff"
        Me.DyestuffBindingSource.DataSource = Me.DyeDb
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
        Me.Label9.Font = New System.Drawing.Font("楷体", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label9.Location = New System.Drawing.Point(242, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(265, 37)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "选择染料和助剂"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_add
        '
        Me.btn_add.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btn_add.Location = New System.Drawing.Point(920, 619)
        Me.btn_add.Name = "btn_add"
        Me.btn_add.Size = New System.Drawing.Size(75, 32)
        Me.btn_add.TabIndex = 40
        Me.btn_add.Text = "新增(&N)"
        Me.btn_add.UseVisualStyleBackColor = true
        '
        'btn_Close
        '
        Me.btn_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btn_Close.Location = New System.Drawing.Point(1163, 619)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(75, 32)
        Me.btn_Close.TabIndex = 36
        Me.btn_Close.Text = "关闭(&Q)"
        Me.btn_Close.UseVisualStyleBackColor = true
        '
        'Btn_select
        '
        Me.Btn_select.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Btn_select.Location = New System.Drawing.Point(10, 623)
        Me.Btn_select.Name = "Btn_select"
        Me.Btn_select.Size = New System.Drawing.Size(75, 32)
        Me.Btn_select.TabIndex = 29
        Me.Btn_select.Text = "选择(&S)"
        Me.Btn_select.UseVisualStyleBackColor = true
        Me.Btn_select.Visible = false
        '
        'Grid1
        '
        Me.Grid1.AllowUserToAddRows = false
        Me.Grid1.AllowUserToDeleteRows = false
        Me.Grid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Grid1.AutoGenerateColumns = false
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_Code, Me.col_DyeModel, Me.DyeNameDataGridViewTextBoxColumn, Me.col_Units, Me.col_CategoryName, Me.DyeRemarksDataGridViewTextBoxColumn})
        Me.Grid1.DataSource = Me.DyestuffBindingSource
        Me.Grid1.Location = New System.Drawing.Point(10, 103)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.NextColNotReadonly = false
        Me.Grid1.P_columncount = 6
        Me.Grid1.p_displayrownum = true
        Me.Grid1.p_rowcount = 1
        Me.Grid1.ReadOnly = true
        Me.Grid1.RowHeadersWidth = 65
        Me.Grid1.RowTemplate.Height = 23
        Me.Grid1.Size = New System.Drawing.Size(1242, 506)
        Me.Grid1.TabIndex = 28
        '
        'col_Code
        '
        Me.col_Code.DataPropertyName = "DyeCode"
        Me.col_Code.HeaderText = "编号"
        Me.col_Code.Name = "col_Code"
        Me.col_Code.ReadOnly = true
        '
        'col_DyeModel
        '
        Me.col_DyeModel.DataPropertyName = "DyeModel"
        Me.col_DyeModel.HeaderText = "型号"
        Me.col_DyeModel.Name = "col_DyeModel"
        Me.col_DyeModel.ReadOnly = true
        Me.col_DyeModel.Width = 150
        '
        'DyeNameDataGridViewTextBoxColumn
        '
        Me.DyeNameDataGridViewTextBoxColumn.DataPropertyName = "DyeName"
        Me.DyeNameDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.DyeNameDataGridViewTextBoxColumn.Name = "DyeNameDataGridViewTextBoxColumn"
        Me.DyeNameDataGridViewTextBoxColumn.ReadOnly = true
        Me.DyeNameDataGridViewTextBoxColumn.Width = 200
        '
        'col_Units
        '
        Me.col_Units.DataPropertyName = "DyeUnits"
        Me.col_Units.HeaderText = "单位"
        Me.col_Units.Items.AddRange(New Object() {"g", "Kg", "Pcs"})
        Me.col_Units.Name = "col_Units"
        Me.col_Units.ReadOnly = true
        Me.col_Units.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_Units.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.col_Units.Width = 80
        '
        'col_CategoryName
        '
        Me.col_CategoryName.DataPropertyName = "CategoryName"
        Me.col_CategoryName.HeaderText = "类别"
        Me.col_CategoryName.Name = "col_CategoryName"
        Me.col_CategoryName.ReadOnly = true
        '
        'DyeRemarksDataGridViewTextBoxColumn
        '
        Me.DyeRemarksDataGridViewTextBoxColumn.DataPropertyName = "DyeRemarks"
        Me.DyeRemarksDataGridViewTextBoxColumn.HeaderText = "备注"
        Me.DyeRemarksDataGridViewTextBoxColumn.Name = "DyeRemarksDataGridViewTextBoxColumn"
        Me.DyeRemarksDataGridViewTextBoxColumn.ReadOnly = true
        Me.DyeRemarksDataGridViewTextBoxColumn.Width = 260
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(22, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "快速查找"
        '
        'Text1
        '
        Me.Text1.DisabledForeColor = System.Drawing.Color.Gray
        Me.Text1.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.Text1.Location = New System.Drawing.Point(85, 68)
        Me.Text1.Name = "Text1"
        Me.Text1.p_AutoTab = true
        Me.Text1.p_decimal = 3
        Me.Text1.p_oldtext = ""
        Me.Text1.p_RemoveZeros = true
        Me.Text1.P_ValueType = ""
        Me.Text1.Size = New System.Drawing.Size(172, 22)
        Me.Text1.TabIndex = 27
        '
        'btn_del
        '
        Me.btn_del.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btn_del.Location = New System.Drawing.Point(1082, 619)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(75, 32)
        Me.btn_del.TabIndex = 31
        Me.btn_del.Text = "删除(&D)"
        Me.btn_del.UseVisualStyleBackColor = true
        '
        'btn_edit
        '
        Me.btn_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btn_edit.Location = New System.Drawing.Point(1001, 619)
        Me.btn_edit.Name = "btn_edit"
        Me.btn_edit.Size = New System.Drawing.Size(75, 32)
        Me.btn_edit.TabIndex = 30
        Me.btn_edit.Text = "修改(&E)"
        Me.btn_edit.UseVisualStyleBackColor = true
        '
        'shape1
        '
        Me.shape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.shape1.BackColor = System.Drawing.Color.DodgerBlue
        Me.shape1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.shape1.Location = New System.Drawing.Point(5, 54)
        Me.shape1.Name = "shape1"
        Me.shape1.Size = New System.Drawing.Size(1254, 1)
        Me.shape1.TabIndex = 38
        '
        'Panel12
        '
        Me.Panel12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel12.Controls.Add(Me.Label20)
        Me.Panel12.Controls.Add(Me.Label1)
        Me.Panel12.Controls.Add(Me.Label9)
        Me.Panel12.Location = New System.Drawing.Point(243, 1)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(741, 53)
        Me.Panel12.TabIndex = 37
        '
        'DyeStuff2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 661)
        Me.Controls.Add(Me.btn_add)
        Me.Controls.Add(Me.btn_Close)
        Me.Controls.Add(Me.Btn_select)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.btn_del)
        Me.Controls.Add(Me.btn_edit)
        Me.Controls.Add(Me.shape1)
        Me.Controls.Add(Me.Panel12)
        Me.Name = "DyeStuff2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "选择染料和助剂"
        CType(Me.DyeDb,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DyestuffBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Grid1,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel12.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents DyeDb As DyeDb
    Friend WithEvents DyestuffTableAdapter As DyeDbTableAdapters.DyestuffTableAdapter
    Friend WithEvents DyestuffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btn_add As System.Windows.Forms.Button
    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents Btn_select As System.Windows.Forms.Button
    Friend WithEvents Grid1 As TClass.grid
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Text1 As TClass.text
    Friend WithEvents btn_del As System.Windows.Forms.Button
    Friend WithEvents btn_edit As System.Windows.Forms.Button
    Friend WithEvents shape1 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents col_Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_DyeModel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Units As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_CategoryName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DyeRemarksDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
