' Draws one image-and-caption launcher button whose look and behaviour come from designer
' properties. On load, an optional permission column from the first users row decides whether it
' is enabled. That state then selects the image, cursors and enabled flags. A click on the picture
' or the caption opens the configured form.
Imports SZimg

Public Class icon
    ''' <summary>
    ''' The image fields are Object but only ever written through String properties.
    ''' </summary>
    Private _image1 As Object = ""
    Private _image2 As Object = ""
    Private _text As String = ""
    ''' <summary>
    ''' Kept as Integer while P_enabled is a String, so values convert on every get and set.
    ''' </summary>
    Private _enqbled As Integer = 0
    Private _frm As String = ""
    Private _yhqx As String = ""

    ''' <summary>
    ''' Name of a column in the users table; empty skips the permission check and keeps the designer
    ''' value of P_enabled.
    ''' </summary>
    <System.ComponentModel.Browsable(True)> _
   <System.ComponentModel.Category("自定义属性")> _
   <System.ComponentModel.Description("按钮权限对应的字段名")> _
   <System.ComponentModel.DefaultValue("")>
    Public Property P_yhqx As String
        Get
            Return _yhqx
        End Get
        Set(value As String)
            _yhqx = value
        End Set
    End Property
    <System.ComponentModel.Browsable(True)> _
   <System.ComponentModel.Category("自定义属性")> _
   <System.ComponentModel.Description("按钮有效时显示的图片")> _
   <System.ComponentModel.DefaultValue("")>
    Public Property P_image1 As String
        Get
            Return _image1
        End Get
        Set(value As String)
            _image1 = value
        End Set
    End Property
    <System.ComponentModel.Browsable(True)> _
   <System.ComponentModel.Category("自定义属性")> _
   <System.ComponentModel.Description("按钮无效时显示的图片")> _
   <System.ComponentModel.DefaultValue("")>
    Public Property P_image2 As String
        Get
            Return _image2
        End Get
        Set(value As String)
            _image2 = value
        End Set
    End Property

    <System.ComponentModel.Browsable(True)> _
   <System.ComponentModel.Category("自定义属性")> _
   <System.ComponentModel.Description("图标下面显示的内容")> _
   <System.ComponentModel.DefaultValue("")>
    Public Property P_text As String
        Get
            Return _text
        End Get
        Set(value As String)
            _text = value
        End Set
    End Property

    ''' <summary>
    ''' Only a value equal to 1 counts as enabled; anything else shows the disabled state.
    ''' </summary>
    <System.ComponentModel.Browsable(True)> _
   <System.ComponentModel.Category("自定义属性")> _
   <System.ComponentModel.Description("按钮是否有效，0=无效，1=有效")> _
   <System.ComponentModel.DefaultValue("")>
    Public Property P_enabled As String
        Get
            Return _enqbled
        End Get
        Set(value As String)
            _enqbled = value
        End Set
    End Property

    <System.ComponentModel.Browsable(True)> _
   <System.ComponentModel.Category("自定义属性")> _
   <System.ComponentModel.Description("点击时要运行的表单名称")> _
   <System.ComponentModel.DefaultValue("")>
    Public Property P_frm As String
        Get
            Return _frm
        End Get
        Set(value As String)
            _frm = value
        End Set
    End Property

    Private Sub icon_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If P_yhqx <> "" Then
            Try
                ' A true column value gives 1, otherwise 0. A missing table, row or column, or an
                ' unconvertible value, is swallowed, and the designer value stays in force.
                P_enabled = IIf(DBset.Tables("users").Rows(0)(P_yhqx), 1, 0)
            Catch ex As Exception
            End Try
        End If

        If P_enabled = 1 Then
            PictureBox1.Image = getimage(P_image1)
            PictureBox1.Cursor = Cursors.Hand
            Label1.Cursor = Cursors.Hand
            Label1.Enabled = True
            PictureBox1.Enabled = True
        Else
            ' Disabling both controls stops their Click events, so the form only opens when the
            ' button is enabled.
            PictureBox1.Image = getimage(P_image2)
            PictureBox1.Cursor = Cursors.Default
            Label1.Cursor = Cursors.Default
            Label1.Enabled = False
            PictureBox1.Enabled = False
        End If
        ' An empty caption keeps whatever text the label already has.
        If P_text <> "" Then
            Label1.Text = P_text
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        doform(P_frm)
    End Sub
    ''' <summary>
    ''' Forwards to the picture handler so the caption and the image open the same form.
    ''' </summary>
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label1.Click
        PictureBox1_Click(sender, e)
    End Sub
End Class
