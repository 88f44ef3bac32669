<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Product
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
        Me.ProductTableAdapter = New TieDye.DyeDbTableAdapters.ProductTableAdapter()
        Me.ProductBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Text1 = New TClass.text()
        Me.Grid1 = New TClass.grid()
        Me.col_Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btn_select = New System.Windows.Forms.Button()
        Me.btn_Close = New System.Windows.Forms.Button()
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DyeDb
        '
        Me.DyeDb.DataSetName = "DyeDb"
        Me.DyeDb.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductTableAdapter
        '
        Me.ProductTableAdapter.ClearBeforeFill = True
        '
        'ProductBindingSource
        '
        Me.ProductBindingSource.DataMember = "Product"
        Me.ProductBindingSource.DataSource = Me.DyeDb
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "快速查找"
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(71, 13)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(172, 21)
        Me.Text1.TabIndex = 0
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
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_Code, Me.col_Name})
        Me.Grid1.DataSource = Me.ProductBindingSource
        Me.Grid1.Location = New System.Drawing.Point(12, 43)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.PassEnterToNextCol = False
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowTemplate.Height = 23
        Me.Grid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid1.Size = New System.Drawing.Size(460, 360)
        Me.Grid1.TabIndex = 1
        '
        'col_Code
        '
        Me.col_Code.DataPropertyName = "ProdCode"
        Me.col_Code.HeaderText = "成品编号"
        Me.col_Code.Name = "col_Code"
        Me.col_Code.ReadOnly = True
        Me.col_Code.Width = 120
        '
        'col_Name
        '
        Me.col_Name.DataPropertyName = "ProdName"
        Me.col_Name.HeaderText = "成品名称"
        Me.col_Name.Name = "col_Name"
        Me.col_Name.ReadOnly = True
        Me.col_Name.Width = 280
        '
        'Btn_select
        '
        Me.Btn_select.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_select.Location = New System.Drawing.Point(316, 413)
        Me.Btn_select.Name = "Btn_select"
        Me.Btn_select.Size = New System.Drawing.Size(75, 32)
        Me.Btn_select.TabIndex = 2
        Me.Btn_select.Text = "选择(&S)"
        Me.Btn_select.UseVisualStyleBackColor = True
        '
        'btn_Close
        '
        Me.btn_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Close.Location = New System.Drawing.Point(397, 413)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(75, 32)
        Me.btn_Close.TabIndex = 4
        Me.btn_Close.Text = "关闭(&Q)"
        Me.btn_Close.UseVisualStyleBackColor = True
        '
        'Product
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_Close
        Me.ClientSize = New System.Drawing.Size(484, 455)
        Me.Controls.Add(Me.btn_Close)
        Me.Controls.Add(Me.Btn_select)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Product"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "选择成品"
        CType(Me.DyeDb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DyeDb As DyeDb
    Friend WithEvents ProductTableAdapter As DyeDbTableAdapters.ProductTableAdapter
    Friend WithEvents ProductBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Text1 As TClass.text
    Friend WithEvents Grid1 As TClass.grid
    Friend WithEvents col_Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Btn_select As System.Windows.Forms.Button
    Friend WithEvents btn_Close As System.Windows.Forms.Button
End Class
