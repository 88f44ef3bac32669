<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.LabelProductName = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.LabelCopyright = New System.Windows.Forms.Label()
        Me.LabelCompanyName = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LineY1 = New TClass.lineY()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LineX1 = New TClass.lineX()
        Me.lab_sn = New System.Windows.Forms.Label()
        Me.Text1 = New TClass.text()
        Me.Text2 = New TClass.text()
        Me.lab_cdkey = New System.Windows.Forms.Label()
        Me.LineX2 = New TClass.lineX()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lab_reged = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelProductName
        '
        Me.LabelProductName.AutoSize = True
        Me.LabelProductName.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelProductName.Location = New System.Drawing.Point(229, 30)
        Me.LabelProductName.Name = "LabelProductName"
        Me.LabelProductName.Size = New System.Drawing.Size(93, 20)
        Me.LabelProductName.TabIndex = 0
        Me.LabelProductName.Text = "系统名称"
        '
        'LabelVersion
        '
        Me.LabelVersion.AutoSize = True
        Me.LabelVersion.Location = New System.Drawing.Point(238, 65)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(41, 12)
        Me.LabelVersion.TabIndex = 1
        Me.LabelVersion.Text = "版本号"
        '
        'LabelCopyright
        '
        Me.LabelCopyright.AutoSize = True
        Me.LabelCopyright.Location = New System.Drawing.Point(238, 93)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(29, 12)
        Me.LabelCopyright.TabIndex = 2
        Me.LabelCopyright.Text = "版权"
        '
        'LabelCompanyName
        '
        Me.LabelCompanyName.AutoSize = True
        Me.LabelCompanyName.Location = New System.Drawing.Point(238, 122)
        Me.LabelCompanyName.Name = "LabelCompanyName"
        Me.LabelCompanyName.Size = New System.Drawing.Size(29, 12)
        Me.LabelCompanyName.TabIndex = 3
        Me.LabelCompanyName.Text = "署名"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.TieDye.My.Resources.Resources.ico
        Me.PictureBox1.Location = New System.Drawing.Point(45, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(118, 97)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'LineY1
        '
        Me.LineY1.Location = New System.Drawing.Point(213, 24)
        Me.LineY1.Name = "LineY1"
        Me.LineY1.Size = New System.Drawing.Size(10, 298)
        Me.LineY1.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(238, 150)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Email: author@mail.example"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(238, 172)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 12)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "QQ: 10000001"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(45, 233)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(102, 89)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        '
        'LineX1
        '
        Me.LineX1.Location = New System.Drawing.Point(219, 228)
        Me.LineX1.Name = "LineX1"
        Me.LineX1.Size = New System.Drawing.Size(326, 3)
        Me.LineX1.TabIndex = 9
        '
        'lab_sn
        '
        Me.lab_sn.AutoSize = True
        Me.lab_sn.Location = New System.Drawing.Point(236, 251)
        Me.lab_sn.Name = "lab_sn"
        Me.lab_sn.Size = New System.Drawing.Size(41, 12)
        Me.lab_sn.TabIndex = 10
        Me.lab_sn.Text = "序列号"
        Me.lab_sn.Visible = False
        '
        'Text1
        '
        Me.Text1.DisabledForeColor = System.Drawing.Color.Gray
        Me.Text1.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Text1.Location = New System.Drawing.Point(283, 247)
        Me.Text1.Name = "Text1"
        Me.Text1.p_AutoTab = True
        Me.Text1.p_decimal = 3
        Me.Text1.p_oldtext = ""
        Me.Text1.p_RemoveZeros = True
        Me.Text1.P_ValueType = ""
        Me.Text1.ReadOnly = True
        Me.Text1.Size = New System.Drawing.Size(239, 22)
        Me.Text1.TabIndex = 11
        Me.Text1.Visible = False
        '
        'Text2
        '
        Me.Text2.DisabledForeColor = System.Drawing.Color.Gray
        Me.Text2.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Text2.Location = New System.Drawing.Point(283, 286)
        Me.Text2.Name = "Text2"
        Me.Text2.p_AutoTab = True
        Me.Text2.p_decimal = 3
        Me.Text2.p_oldtext = ""
        Me.Text2.p_RemoveZeros = True
        Me.Text2.P_ValueType = ""
        Me.Text2.Size = New System.Drawing.Size(239, 22)
        Me.Text2.TabIndex = 13
        Me.Text2.Visible = False
        '
        'lab_cdkey
        '
        Me.lab_cdkey.AutoSize = True
        Me.lab_cdkey.Location = New System.Drawing.Point(236, 290)
        Me.lab_cdkey.Name = "lab_cdkey"
        Me.lab_cdkey.Size = New System.Drawing.Size(41, 12)
        Me.lab_cdkey.TabIndex = 12
        Me.lab_cdkey.Text = "注册码"
        Me.lab_cdkey.Visible = False
        '
        'LineX2
        '
        Me.LineX2.Location = New System.Drawing.Point(12, 328)
        Me.LineX2.Name = "LineX2"
        Me.LineX2.Size = New System.Drawing.Size(533, 4)
        Me.LineX2.TabIndex = 14
        '
        'btn_OK
        '
        Me.btn_OK.Location = New System.Drawing.Point(347, 338)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(75, 32)
        Me.btn_OK.TabIndex = 15
        Me.btn_OK.Text = "确定"
        Me.btn_OK.UseVisualStyleBackColor = True
        Me.btn_OK.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(447, 338)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 32)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "关闭"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lab_reged
        '
        Me.lab_reged.AutoSize = True
        Me.lab_reged.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lab_reged.Location = New System.Drawing.Point(339, 269)
        Me.lab_reged.Name = "lab_reged"
        Me.lab_reged.Size = New System.Drawing.Size(114, 20)
        Me.lab_reged.TabIndex = 17
        Me.lab_reged.Text = "系统已注册"
        Me.lab_reged.Visible = False
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 375)
        Me.Controls.Add(Me.lab_reged)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btn_OK)
        Me.Controls.Add(Me.LineX2)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.lab_cdkey)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.lab_sn)
        Me.Controls.Add(Me.LineX1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LineY1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabelCompanyName)
        Me.Controls.Add(Me.LabelCopyright)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.LabelProductName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelProductName As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Friend WithEvents LabelCompanyName As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LineY1 As TClass.lineY
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents LineX1 As TClass.lineX
    Friend WithEvents lab_sn As Label
    Friend WithEvents Text1 As TClass.text
    Friend WithEvents Text2 As TClass.text
    Friend WithEvents lab_cdkey As Label
    Friend WithEvents LineX2 As TClass.lineX
    Friend WithEvents btn_OK As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents lab_reged As Label
End Class
