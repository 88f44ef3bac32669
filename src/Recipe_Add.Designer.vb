<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Recipe_Add
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.LineX1 = New TClass.lineX
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Text2 = New TClass.text
        Me.RecipeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DyeDb = New TieDye.DyeDb
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_cuscode = New TClass.text
        Me.txt_cusname = New TClass.text
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt_matcode = New TClass.text
        Me.txt_matname = New TClass.text
        Me.Label6 = New System.Windows.Forms.Label
        Me.txt_prodcolor = New TClass.text
        Me.Label7 = New System.Windows.Forms.Label
        Me.txt_remarks = New TClass.text
        Me.btn_refresh = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.btn_Cancel = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Grid1 = New TClass.grid
        Me.RecStep1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.RecStep1TableAdapter = New TieDye.DyeDbTableAdapters.RecStep1TableAdapter
        Me.RecipeTableAdapter = New TieDye.DyeDbTableAdapters.RecipeTableAdapter
        Me.col_code1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_model1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_Name1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_Units1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_ActualQyt1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_RowNo1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col_DyeCategory1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel12.SuspendLayout()
        CType(Me.RecipeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecStep1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LineX1
        '
        Me.LineX1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineX1.Location = New System.Drawing.Point(4, 55)
        Me.LineX1.Name = "LineX1"
        Me.LineX1.Size = New System.Drawing.Size(997, 3)
        Me.LineX1.TabIndex = 91
        '
        'Panel12
        '
        Me.Panel12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel12.Controls.Add(Me.Label20)
        Me.Panel12.Controls.Add(Me.Label1)
        Me.Panel12.Controls.Add(Me.Label9)
        Me.Panel12.Location = New System.Drawing.Point(113, 2)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(741, 53)
        Me.Panel12.TabIndex = 90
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
        Me.Label9.Text = "新增配方"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(28, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 93
        Me.Label3.Text = "色号"
        '
        'Text2
        '
        Me.Text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipeBindingSource, "ColorNo", True))
        Me.Text2.DisabledForeColor = System.Drawing.Color.Gray
        Me.Text2.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Text2.Location = New System.Drawing.Point(62, 72)
        Me.Text2.Name = "Text2"
        Me.Text2.p_AutoTab = True
        Me.Text2.p_decimal = 3
        Me.Text2.p_oldtext = ""
        Me.Text2.p_RemoveZeros = True
        Me.Text2.P_ValueType = ""
        Me.Text2.Size = New System.Drawing.Size(99, 22)
        Me.Text2.TabIndex = 94
        '
        'RecipeBindingSource
        '
        Me.RecipeBindingSource.DataMember = "Recipe"
        Me.RecipeBindingSource.DataSource = Me.DyeDb
        '
        'DyeDb
        '
        Me.DyeDb.DataSetName = "DyeDb"
        Me.DyeDb.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(210, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "客户"
        '
        'txt_cuscode
        '
        Me.txt_cuscode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipeBindingSource, "CusCode", True))
        Me.txt_cuscode.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_cuscode.Enabled = False
        Me.txt_cuscode.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_cuscode.Location = New System.Drawing.Point(241, 72)
        Me.txt_cuscode.Name = "txt_cuscode"
        Me.txt_cuscode.p_AutoTab = True
        Me.txt_cuscode.p_decimal = 3
        Me.txt_cuscode.p_oldtext = ""
        Me.txt_cuscode.p_RemoveZeros = True
        Me.txt_cuscode.P_ValueType = ""
        Me.txt_cuscode.Size = New System.Drawing.Size(68, 22)
        Me.txt_cuscode.TabIndex = 96
        '
        'txt_cusname
        '
        Me.txt_cusname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipeBindingSource, "CusName", True))
        Me.txt_cusname.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_cusname.Enabled = False
        Me.txt_cusname.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_cusname.Location = New System.Drawing.Point(309, 72)
        Me.txt_cusname.Name = "txt_cusname"
        Me.txt_cusname.p_AutoTab = True
        Me.txt_cusname.p_decimal = 3
        Me.txt_cusname.p_oldtext = ""
        Me.txt_cusname.p_RemoveZeros = True
        Me.txt_cusname.P_ValueType = ""
        Me.txt_cusname.Size = New System.Drawing.Size(162, 22)
        Me.txt_cusname.TabIndex = 97
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(524, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "原材料"
        '
        'txt_matcode
        '
        Me.txt_matcode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipeBindingSource, "MatCode", True))
        Me.txt_matcode.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_matcode.Enabled = False
        Me.txt_matcode.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_matcode.Location = New System.Drawing.Point(568, 72)
        Me.txt_matcode.Name = "txt_matcode"
        Me.txt_matcode.p_AutoTab = True
        Me.txt_matcode.p_decimal = 3
        Me.txt_matcode.p_oldtext = ""
        Me.txt_matcode.p_RemoveZeros = True
        Me.txt_matcode.P_ValueType = ""
        Me.txt_matcode.Size = New System.Drawing.Size(68, 22)
        Me.txt_matcode.TabIndex = 99
        '
        'txt_matname
        '
        Me.txt_matname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipeBindingSource, "MatName", True))
        Me.txt_matname.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_matname.Enabled = False
        Me.txt_matname.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_matname.Location = New System.Drawing.Point(636, 72)
        Me.txt_matname.Name = "txt_matname"
        Me.txt_matname.p_AutoTab = True
        Me.txt_matname.p_decimal = 3
        Me.txt_matname.p_oldtext = ""
        Me.txt_matname.p_RemoveZeros = True
        Me.txt_matname.P_ValueType = ""
        Me.txt_matname.Size = New System.Drawing.Size(179, 22)
        Me.txt_matname.TabIndex = 100
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 109)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 101
        Me.Label6.Text = "成品颜色"
        '
        'txt_prodcolor
        '
        Me.txt_prodcolor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipeBindingSource, "ProdColor", True))
        Me.txt_prodcolor.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_prodcolor.Enabled = False
        Me.txt_prodcolor.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_prodcolor.Location = New System.Drawing.Point(62, 104)
        Me.txt_prodcolor.Name = "txt_prodcolor"
        Me.txt_prodcolor.p_AutoTab = True
        Me.txt_prodcolor.p_decimal = 3
        Me.txt_prodcolor.p_oldtext = ""
        Me.txt_prodcolor.p_RemoveZeros = True
        Me.txt_prodcolor.P_ValueType = ""
        Me.txt_prodcolor.Size = New System.Drawing.Size(99, 22)
        Me.txt_prodcolor.TabIndex = 102
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(208, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 103
        Me.Label7.Text = "备注"
        '
        'txt_remarks
        '
        Me.txt_remarks.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipeBindingSource, "RecRemarks", True))
        Me.txt_remarks.DisabledForeColor = System.Drawing.Color.Gray
        Me.txt_remarks.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt_remarks.Location = New System.Drawing.Point(242, 105)
        Me.txt_remarks.Name = "txt_remarks"
        Me.txt_remarks.p_AutoTab = True
        Me.txt_remarks.p_decimal = 3
        Me.txt_remarks.p_oldtext = ""
        Me.txt_remarks.p_RemoveZeros = True
        Me.txt_remarks.P_ValueType = ""
        Me.txt_remarks.Size = New System.Drawing.Size(288, 22)
        Me.txt_remarks.TabIndex = 104
        '
        'btn_refresh
        '
        Me.btn_refresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_refresh.Location = New System.Drawing.Point(794, 617)
        Me.btn_refresh.Name = "btn_refresh"
        Me.btn_refresh.Size = New System.Drawing.Size(75, 32)
        Me.btn_refresh.TabIndex = 125
        Me.btn_refresh.Text = "取消(&C)"
        Me.btn_refresh.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Location = New System.Drawing.Point(876, 617)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 32)
        Me.Button5.TabIndex = 124
        Me.Button5.Text = "关闭(&Q)"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'btn_Cancel
        '
        Me.btn_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Cancel.Location = New System.Drawing.Point(711, 617)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(75, 32)
        Me.btn_Cancel.TabIndex = 123
        Me.btn_Cancel.Text = "提交(&T)"
        Me.btn_Cancel.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(8, 617)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(62, 32)
        Me.Button6.TabIndex = 141
        Me.Button6.TabStop = False
        Me.Button6.Text = "新增行"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(76, 617)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(88, 32)
        Me.Button9.TabIndex = 136
        Me.Button9.TabStop = False
        Me.Button9.Text = "删除一行"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Grid1
        '
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid1.AutoGenerateColumns = False
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_code1, Me.col_model1, Me.col_Name1, Me.col_Units1, Me.col_ActualQyt1, Me.col_RowNo1, Me.col_DyeCategory1})
        Me.Grid1.DataSource = Me.RecStep1BindingSource
        Me.Grid1.Location = New System.Drawing.Point(4, 141)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.P_columncount = 5
        Me.Grid1.p_displayrownum = True
        Me.Grid1.p_RemoveZeros = True
        Me.Grid1.p_rowcount = 1
        Me.Grid1.RowHeadersWidth = 60
        Me.Grid1.RowTemplate.Height = 23
        Me.Grid1.Size = New System.Drawing.Size(947, 470)
        Me.Grid1.TabIndex = 128
        '
        'RecStep1BindingSource
        '
        Me.RecStep1BindingSource.DataMember = "RecStep1"
        Me.RecStep1BindingSource.DataSource = Me.DyeDb
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(957, 343)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(39, 32)
        Me.Button2.TabIndex = 135
        Me.Button2.TabStop = False
        Me.Button2.Text = "↓"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(956, 288)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(39, 32)
        Me.Button1.TabIndex = 134
        Me.Button1.TabStop = False
        Me.Button1.Text = "↑"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(471, 71)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(31, 25)
        Me.Button4.TabIndex = 128
        Me.Button4.Text = "..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(815, 71)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(31, 25)
        Me.Button8.TabIndex = 135
        Me.Button8.Text = "..."
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(161, 103)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(31, 25)
        Me.Button11.TabIndex = 136
        Me.Button11.Text = "..."
        Me.Button11.UseVisualStyleBackColor = True
        '
        'RecStep1TableAdapter
        '
        Me.RecStep1TableAdapter.ClearBeforeFill = True
        '
        'RecipeTableAdapter
        '
        Me.RecipeTableAdapter.ClearBeforeFill = True
        '
        'col_code1
        '
        Me.col_code1.DataPropertyName = "DyeCode"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightCyan
        Me.col_code1.DefaultCellStyle = DataGridViewCellStyle1
        Me.col_code1.HeaderText = "染料编号"
        Me.col_code1.Name = "col_code1"
        Me.col_code1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_code1.Width = 75
        '
        'col_model1
        '
        Me.col_model1.DataPropertyName = "DyeModel"
        Me.col_model1.HeaderText = "型号"
        Me.col_model1.Name = "col_model1"
        Me.col_model1.ReadOnly = True
        Me.col_model1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'col_Name1
        '
        Me.col_Name1.DataPropertyName = "DyeName"
        Me.col_Name1.HeaderText = "名称"
        Me.col_Name1.Name = "col_Name1"
        Me.col_Name1.ReadOnly = True
        Me.col_Name1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_Name1.Width = 230
        '
        'col_Units1
        '
        Me.col_Units1.DataPropertyName = "DyeUnits"
        Me.col_Units1.HeaderText = "单位"
        Me.col_Units1.Name = "col_Units1"
        Me.col_Units1.ReadOnly = True
        Me.col_Units1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_Units1.Width = 40
        '
        'col_ActualQyt1
        '
        Me.col_ActualQyt1.DataPropertyName = "ActualQyt"
        DataGridViewCellStyle2.Format = "N6"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.col_ActualQyt1.DefaultCellStyle = DataGridViewCellStyle2
        Me.col_ActualQyt1.HeaderText = "配方用量"
        Me.col_ActualQyt1.Name = "col_ActualQyt1"
        '
        'col_RowNo1
        '
        Me.col_RowNo1.DataPropertyName = "RowNo"
        Me.col_RowNo1.HeaderText = "RowNo"
        Me.col_RowNo1.Name = "col_RowNo1"
        Me.col_RowNo1.Visible = False
        '
        'col_DyeCategory1
        '
        Me.col_DyeCategory1.DataPropertyName = "DyeCategory"
        Me.col_DyeCategory1.HeaderText = "DyeCategory"
        Me.col_DyeCategory1.Name = "col_DyeCategory1"
        Me.col_DyeCategory1.Visible = False
        '
        'Recipe_Add
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1007, 661)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.btn_refresh)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.btn_Cancel)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_cuscode)
        Me.Controls.Add(Me.txt_cusname)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_matcode)
        Me.Controls.Add(Me.txt_matname)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt_prodcolor)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_remarks)
        Me.Controls.Add(Me.LineX1)
        Me.Controls.Add(Me.Panel12)
        Me.Name = "Recipe_Add"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "新增配方"
        Me.Panel12.ResumeLayout(False)
        CType(Me.RecipeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecStep1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LineX1 As TClass.lineX
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Text2 As TClass.text
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_cuscode As TClass.text
    Friend WithEvents txt_cusname As TClass.text
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_matcode As TClass.text
    Friend WithEvents txt_matname As TClass.text
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_prodcolor As TClass.text
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_remarks As TClass.text
    Friend WithEvents btn_refresh As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents RecStep1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DyeDb As TieDye.DyeDb
    Friend WithEvents RecStep1TableAdapter As TieDye.DyeDbTableAdapters.RecStep1TableAdapter
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Grid1 As TClass.grid
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RecipeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RecipeTableAdapter As TieDye.DyeDbTableAdapters.RecipeTableAdapter
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents col_BasicQyt1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_model1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Name1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Units1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_ActualQyt1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_RowNo1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_DyeCategory1 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
