<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainFrm
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Icon1 = New TieDye.icon()
        Me.Icon2 = New TieDye.icon()
        Me.Icon3 = New TieDye.icon()
        Me.Icon4 = New TieDye.icon()
        Me.Icon5 = New TieDye.icon()
        Me.Icon6 = New TieDye.icon()
        Me.Icon7 = New TieDye.icon()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(1008, 22)
        Me.TabControl1.TabIndex = 0
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(100, 700)
        Me.FlowLayoutPanel1.TabIndex = 1
        Me.FlowLayoutPanel1.Controls.Add(Me.Icon1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Icon2)
        Me.FlowLayoutPanel1.Controls.Add(Me.Icon3)
        Me.FlowLayoutPanel1.Controls.Add(Me.Icon4)
        Me.FlowLayoutPanel1.Controls.Add(Me.Icon5)
        Me.FlowLayoutPanel1.Controls.Add(Me.Icon6)
        Me.FlowLayoutPanel1.Controls.Add(Me.Icon7)
        '
        'Icon1
        '
        Me.Icon1.Name = "Icon1"
        Me.Icon1.P_enabled = "1"
        Me.Icon1.P_frm = "Recipe"
        Me.Icon1.P_image1 = "report01"
        Me.Icon1.P_image2 = "report01"
        Me.Icon1.P_text = "配方管理"
        Me.Icon1.Size = New System.Drawing.Size(91, 93)
        Me.Icon1.TabIndex = 1
        '
        'Icon2
        '
        Me.Icon2.Name = "Icon2"
        Me.Icon2.P_enabled = "1"
        Me.Icon2.P_frm = "ProcessFrm"
        Me.Icon2.P_image1 = "report02"
        Me.Icon2.P_image2 = "report02"
        Me.Icon2.P_text = "工艺单管理"
        Me.Icon2.Size = New System.Drawing.Size(91, 93)
        Me.Icon2.TabIndex = 2
        '
        'Icon3
        '
        Me.Icon3.Name = "Icon3"
        Me.Icon3.P_enabled = "1"
        Me.Icon3.P_frm = "DyeStuff2"
        Me.Icon3.P_image1 = "report03"
        Me.Icon3.P_image2 = "report03"
        Me.Icon3.P_text = "染料和助剂"
        Me.Icon3.Size = New System.Drawing.Size(91, 93)
        Me.Icon3.TabIndex = 3
        '
        'Icon4
        '
        Me.Icon4.Name = "Icon4"
        Me.Icon4.P_enabled = "1"
        Me.Icon4.P_frm = "DyeUsageCount"
        Me.Icon4.P_image1 = "report04"
        Me.Icon4.P_image2 = "report04"
        Me.Icon4.P_text = "材料使用统计"
        Me.Icon4.Size = New System.Drawing.Size(91, 93)
        Me.Icon4.TabIndex = 4
        '
        'Icon5
        '
        Me.Icon5.Name = "Icon5"
        Me.Icon5.P_enabled = "1"
        Me.Icon5.P_frm = "DyeUsageList"
        Me.Icon5.P_image1 = "report05"
        Me.Icon5.P_image2 = "report05"
        Me.Icon5.P_text = "使用明细表"
        Me.Icon5.Size = New System.Drawing.Size(91, 93)
        Me.Icon5.TabIndex = 5
        '
        'Icon6
        '
        Me.Icon6.Name = "Icon6"
        Me.Icon6.P_enabled = "1"
        Me.Icon6.P_frm = "pricesFrm"
        Me.Icon6.P_image1 = "report06"
        Me.Icon6.P_image2 = "report06"
        Me.Icon6.P_text = "单价表"
        Me.Icon6.Size = New System.Drawing.Size(91, 93)
        Me.Icon6.TabIndex = 6
        '
        'Icon7
        '
        Me.Icon7.Name = "Icon7"
        Me.Icon7.P_enabled = "1"
        Me.Icon7.P_frm = "About"
        Me.Icon7.P_image1 = "report07"
        Me.Icon7.P_image2 = "report07"
        Me.Icon7.P_text = "关于"
        Me.Icon7.Size = New System.Drawing.Size(91, 93)
        Me.Icon7.TabIndex = 7
        '
        'MainFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.IsMdiContainer = True
        Me.Name = "MainFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TieDye"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Icon1 As TieDye.icon
    Friend WithEvents Icon2 As TieDye.icon
    Friend WithEvents Icon3 As TieDye.icon
    Friend WithEvents Icon4 As TieDye.icon
    Friend WithEvents Icon5 As TieDye.icon
    Friend WithEvents Icon6 As TieDye.icon
    Friend WithEvents Icon7 As TieDye.icon
End Class
