Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography
Imports System.IO
Imports System.Reflection
Imports SZimg
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Configuration
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Imaging
Imports System.Management
Imports System.Net.NetworkInformation
Imports System.Net
Imports System.Net.Sockets
Imports System.Globalization

''' <summary>
''' Shared helpers for a WinForms MDI application. They build the SQL Server connection string from
''' settings and a reversibly encoded password kept in the exe config, and open forms by class name
''' as maximized MDI children mirrored by tabs on MainFrm. They print LocalReport reports page by
''' page through EMF streams, and wrap printers, file dialogs, QR images, WMI hardware serials and
''' small string and number conversions. getcnnstr depends on encrypt and MD5, and DoForm hooks each
''' new form through SetForms so closing and entering it keep the tab strip in step. PrintRDLC must
''' run Export first, which fills m_streams through CreateStream, before PrintPage walks those
''' streams with m_currentPageIndex.
''' </summary>
Module ZaldaTro
    ''' <summary>
    ''' Holds the last connection string built by getcnnstr.
    ''' </summary>
    Public cnnstr = ""
    ''' <summary>
    ''' Set by writetext to the last line it appended.
    ''' </summary>
    Public DialogMSG As String = ""
    Public DBset As New DataSet
    ''' <summary>
    ''' 单据全局操作状态
    ''' </summary>
    ''' <remarks></remarks>
    Public public_jd = 0
    ''' <summary>
    ''' Copied from the wait window's ThreadCancel when ShowWaitWindow's dialog closes with Cancel.
    ''' </summary>
    Public ThreadCancel = False
    Public waitfrm_exit As Boolean = True
    ''' <summary>
    ''' With l_jm True, encodes l_dm into a 100-digit string: 5 random digits, then two digits per
    ''' character for 45 characters, then 5 random digits. With l_jm False, reverses that and
    ''' returns the text before the first "_". It returns "" when the input is not 100 characters or
    ''' holds no "_".
    ''' </summary>
    Public Function encrypt(ByVal l_dm As String, ByVal l_jm As Boolean) As String
        Dim m_ac As Integer = 0
        Dim m_re As String = ""
        If l_jm = True Then
            Dim l_sc As String = ""
            ' Salt of 48 hex characters (16 from MD5 code 16 plus 32 from code 32), hashed from
            ' the last four digits of the current time, so the same input encodes differently each
            ' time.
            l_sc = MD5(Right(Format(Now, "yyMMddHmmssffff"), 4), 16).ToUpper + MD5(Right(Format(Now, "yyMMddHmmssffff"), 4), 32).ToUpper
            ' Cutting to 45 keeps the "_" separator only while l_dm is at most 44 characters; a
            ' longer l_dm loses it, and decoding then returns "".
            l_sc = (l_dm + "_" + l_sc).Substring(0, 45)
            m_re = rand(10000, 99999).ToString
            Dim l_code As String = ""
            For l_i As Integer = 0 To 44
                ' Each character is stored as 127 minus its code, keeping the last two digits of a
                ' zero-padded value; for example "A" (65) gives 62. Only codes 28 to 127 fit in
                ' two digits and decode back unchanged.
                m_ac = Asc(l_sc.Substring(l_i, 1))
                l_code = "0" & (127 - m_ac).ToString()
                m_re = m_re & l_code.Substring(l_code.Length - 2, 2)
            Next
            m_re = m_re + rand(10000, 99999).ToString()
        Else
            ' Only a 100-character string from the encoding branch is accepted.
            If l_dm.Trim().Length <> 100 Then Return ""
            l_dm = l_dm.Substring(5, l_dm.Length - 5)
            ' Dropping the 5-digit prefix leaves 95 digits and the loop reads 47 pairs, so the
            ' last two pairs come from the trailing random digits; they fall after the "_" and are
            ' cut away below.
            For l_i As Integer = 0 To l_dm.Length - 3 Step 2
                m_ac = CInt(l_dm.Substring(l_i, 2))
                m_re = m_re & Chr(127 - m_ac)
            Next
            ' With no "_" Substring gets a length of -1 and throws, which the Catch turns into "".
            Try
                If m_re.IndexOf("_") <> 0 Then
                    m_re = m_re.Substring(0, m_re.IndexOf("_"))
                End If
            Catch ex As Exception
                m_re = ""
            End Try
        End If
        Return m_re.ToString()
    End Function

    ''' <summary>
    ''' Hashes the ASCII bytes of strSource (non-ASCII characters become "?") and returns lowercase
    ''' hex. Code 16 takes bytes 4 to 11 for 16 characters; any other Code takes all 16 bytes for 32
    ''' characters.
    ''' </summary>
    Public Function MD5(ByVal strSource As String, ByVal Code As Short) As String
        Dim buffer As Byte()
        Dim i As Integer
        Dim strHash As String
        buffer = New ASCIIEncoding().GetBytes(strSource)
        buffer = CType(CryptoConfig.CreateFromName("MD5"), HashAlgorithm).ComputeHash(buffer)
        strHash = ""
        Select Case Code
            Case 16
                For i = 4 To 11
                    ' Hex drops leading zeros, so a byte of 10 gives "A", padded and lowered to
                    ' "0a".
                    strHash &= Hex(buffer(i)).PadLeft(2, "0"c).ToLower
                Next
            Case 32
                For i = 0 To 15
                    strHash &= Hex(buffer(i)).PadLeft(2, "0"c).ToLower
                Next
            Case Else
                For i = 0 To 15
                    strHash &= Hex(buffer(i)).PadLeft(2, "0"c).ToLower
                Next
        End Select
        Return strHash
    End Function
    Public Function rand(ByVal begin_dec As Integer, ByVal end_dec As Integer) As Integer
        '生成随机数字，大于或等于begin_dec,小于end_dec
        Dim l_rd As New Random
        rand = l_rd.Next(begin_dec, end_dec)
    End Function

    ''' <summary>
    ''' Shows an open dialog starting in the application folder and returns the chosen path.
    ''' Pathtype 1 returns only the file name, 2 only the extension and 3 only the folder;
    ''' cancelling gives "" in every mode.
    ''' </summary>
    Public Function Gfile(ByVal exname As String, ByVal pathtype As Integer) As String
        Gfile = ""
        Dim opd As New OpenFileDialog()
        opd.InitialDirectory = AppDomain.CurrentDomain.BaseDirectory
        If exname = "" Then
        Else
            ' For exname "xls" the filter reads "xls(*.xls)|*.xls"; an empty exname sets no
            ' filter.
            opd.Filter = exname + "(*." + exname + ")|*." + exname
        End If
        opd.FilterIndex = 0
        opd.RestoreDirectory = True
        opd.Title = "选择文件"
        If opd.ShowDialog() = DialogResult.OK Then
            Gfile = opd.FileName
        End If
        If pathtype = 1 Then
            Gfile = Path.GetFileName(Gfile)
        ElseIf pathtype = 2 Then
            Gfile = Path.GetExtension(Gfile)
        ElseIf pathtype = 3 AndAlso Gfile <> "" Then
            Gfile = Path.GetDirectoryName(Gfile)
        Else
        End If
    End Function
    ''' <summary>
    ''' Hooks closing and entering of a form so MainFrm's tabs follow it; always returns 1.
    ''' </summary>
    Public Function SetForms(ByVal formname As Form) As Integer
        '设置标签页关闭
        AddHandler formname.FormClosing, AddressOf RemoveTabPage
        AddHandler formname.Enter, AddressOf EnterTabPage
        Return 1
    End Function
    ''' <summary>
    ''' Removes the MainFrm tab whose key equals the closing form's class name. DoForm keys tabs by
    ''' form Name, so the two match only when a form's Name equals its class name.
    ''' </summary>
    Public Sub RemoveTabPage(ByVal sender As Object, ByVal e As FormClosingEventArgs)
        For i = 0 To MainFrm.TabControl1.TabCount - 1
            If MainFrm.TabControl1.TabPages(i).Name = sender.GetType().Name Then
                ' Exit For is needed here: the loop bound was fixed before the removal, so
                ' continuing would index past the shortened collection.
                MainFrm.TabControl1.TabPages.RemoveAt(i)
                MainFrm.TabControl1.Refresh()
                Try
                    ' Selects the tab to the left; when the first tab was removed, SelectTab(-1)
                    ' throws and is ignored.
                    MainFrm.TabControl1.SelectTab(i - 1)
                Catch ex As Exception

                End Try

                Exit For
            End If
        Next
    End Sub
    Public Sub EnterTabPage(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' IndexOfKey returns -1 for a form without a tab, and the resulting exception is
            ' ignored.
            MainFrm.TabControl1.SelectTab(MainFrm.TabControl1.TabPages.IndexOfKey(sender.GetType().Name))
        Catch ex As Exception

        End Try
    End Sub
    Public Function round(ByVal x_dec As Decimal, ByVal x_long As Integer) As Decimal
        ' The literal is a Double, so the sum and Math.Round run on Double with round-to-even. The
        ' nudge pushes exact midpoints upward: round(2.5, 0) becomes 2.500000001 and gives 3
        ' instead of 2, while -2.5 gives -2.
        round = Math.Round(isnull(x_dec, 0) + 0.000000001, x_long)
    End Function
    ''' <summary>
    ''' Returns value(1) when value(0) is DBNull, Nothing or converts to "", else value(0); the
    ''' fallback branch needs two arguments.
    ''' </summary>
    Public Function isnull(ByVal ParamArray value() As Object) As Object
        If IsDBNull(value(0)) Then Return value(1)
        If CStr(value(0)) = "" Then Return value(1)
        Return value(0)
    End Function


    ''' <summary>
    ''' True only for text that Int32.TryParse accepts, so digits beyond the Int32 range give False.
    ''' </summary>
    Public Function IsInt(ByVal str As String) As Boolean
        Dim num As Integer = 0
        If Int32.TryParse(str, num) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Nothing and "" give 0; any other non-numeric text makes Convert.ToInt32 throw.
    ''' </summary>
    Public Function StrtoInt(ByVal str As String) As Integer
        If IsDBNull(str) Then Return 0
        If str = "" Then Return 0
        Return Convert.ToInt32(str)
    End Function

    ' Puts each wildcard or bracket of a typed search text in brackets, so a LIKE filter matches it
    ' as itself.
    Public Function EscapeLikeValue(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                ' For example "50%" becomes "50[%]" and "a*b" becomes "a[*]b".
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("[").Append(c).Append("]")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function


    ''' <summary>
    ''' Brings an open form forward by its Name. Otherwise it creates the first Form subclass in
    ''' this assembly whose class name equals sFromName; an unknown name does nothing.
    ''' </summary>
    Public Sub DoForm(ByVal sFromName As String)
        If sFromName = "" Then Exit Sub
        If Application.OpenForms(sFromName) IsNot Nothing Then '已打开该窗体
            Application.OpenForms(sFromName).Activate()
            MainFrm.TabControl1.SelectTab(MainFrm.TabControl1.TabPages.IndexOfKey(Application.OpenForms(sFromName).Name))
        Else
            Dim assem As System.Reflection.Assembly = Assembly.GetExecutingAssembly()
            Dim types As Type() = assem.GetTypes()
            For Each tt As Type In types
                If tt.IsSubclassOf(GetType(Form)) Then
                    If tt.Name = sFromName Then
                        ' Activator.CreateInstance needs a parameterless constructor on the form
                        ' class.
                        Dim frm As Form = DirectCast(Activator.CreateInstance(tt), Form)
                        ' Handlers are attached and MdiParent is set before Show, so the form
                        ' opens inside MainFrm and its first activation already reaches
                        ' EnterTabPage.
                        SetForms(frm)
                        frm.WindowState = FormWindowState.Maximized
                        frm.MdiParent = MainFrm
                        frm.Show()
                        ' The tab key is frm.Name and its caption frm.Text; the lookups above and
                        ' in EnterTabPage rely on this key.
                        MainFrm.TabControl1.TabPages.Add(frm.Name, frm.Text)
                        MainFrm.TabControl1.SelectTab(MainFrm.TabControl1.TabPages.IndexOfKey(frm.Name))
                        frm.Activate()
                        Exit For
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Appends textstring as a line, creating the file if needed, and records it in DialogMSG.
    ''' </summary>
    Private Sub writetext(ByVal filepath As String, ByVal textstring As String)
        '文档存在追加内容
        Dim objWriter As New System.IO.StreamWriter(filepath, True)
        objWriter.WriteLine(textstring)
        DialogMSG = textstring

        objWriter.Close()
    End Sub
    ''' <summary>
    ''' Creates an empty file when missing, then returns each line followed by a carriage return
    ''' (vbCr only), so an empty file gives "".
    ''' </summary>
    Public Function readtext(ByVal filepath As String)
        Dim sw As String
        If Not File.Exists(filepath) Then File.Create(filepath).Dispose()
        Dim sr As New StreamReader(filepath)
        sw = ""
        Dim str As String
        ' Peek is -1 at end of file; a NUL character also ends the loop.
        Do While sr.Peek > 0
            str = sr.ReadLine
            sw += str + vbCr
        Loop
        sr.Close()
        Return sw
    End Function
    Private Sub RichScroll(ByVal rich As RichTextBox)
        '滚动条移至最下面
        rich.Focus()
        rich.Select(rich.TextLength, 0)
        rich.ScrollToCaret()
    End Sub
    Public Function randFN(Optional ByVal fn As String = "")
        '随机生成文件名
        Return fn.Trim + Format(Now, "yyMMddHmmssffff") + "_" + rand(10000, 10000000).ToString()
    End Function


    ''' <summary>
    ''' Win32 SetDefaultPrinter from winspool.drv; it returns False on failure, and the error code
    ''' is kept for Marshal.GetLastWin32Error.
    ''' </summary>
    <DllImport("winspool.drv",
    EntryPoint:="SetDefaultPrinter",
    CharSet:=CharSet.Auto, SetLastError:=True)>
    Public Function SetDefaultPrinter(
    <MarshalAs(UnmanagedType.LPTStr)> ByVal pName As String) As Boolean
    End Function
    Public Function SetDefaultPrinterName(ByVal printerName As String) As Boolean
        ' Expands %VAR% references in the name before passing it on.
        printerName = Environment.ExpandEnvironmentVariables(printerName)
        Return SetDefaultPrinter(printerName)
    End Function
    ''' <summary>
    ''' Names of installed printers, or Nothing if enumeration fails, so callers must check for
    ''' Nothing.
    ''' </summary>
    Public Function GetPrintList() As ArrayList
        Dim item As String
        Try
            Dim temp As New ArrayList
            For Each item In PrinterSettings.InstalledPrinters
                temp.Add(item)
            Next
            Return temp
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Function GetDefaultPrinter() As String
        Try
            ' A new PrintDocument's settings point at the default printer; any failure gives
            ' Nothing.
            Using pd As New System.Drawing.Printing.PrintDocument
                Return pd.PrinterSettings.PrinterName.ToString
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Function GetPrinterPort(ByVal printerName As String) As String
        ' Reads the Port value of the printer's key under HKLM and throws when no such key exists.
        Using regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(String.Concat("SYSTEM\CurrentControlSet\Control\Print\Printers\", printerName))
            If regKey IsNot Nothing Then
                Return regKey.GetValue("Port").ToString()
            End If
            Throw New Exception("打印机未找到或访问出错。")
        End Using
    End Function

    Public Sub DoubleBuff(ByVal dgv As DataGridView, ByVal setting As Boolean)
        Dim dgvType As Type = dgv.[GetType]()
        ' DoubleBuffered is a protected property, so it is set through reflection with NonPublic.
        Dim pi As System.Reflection.PropertyInfo = dgvType.[GetProperty]("DoubleBuffered", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)
        pi.SetValue(dgv, setting, Nothing)
    End Sub

    ''' <summary>
    ''' Writes sQRstr as a QR JPEG into a temp folder under the startup folder and returns the
    ''' file's full path.
    ''' </summary>
    Public Function CreateQR(ByVal sQRstr As String)
        Try
            ' Errors creating the folder are ignored, and an existing folder raises none.
            System.IO.Directory.CreateDirectory(Application.StartupPath + "\temp")
        Catch ex As Exception

        End Try
        Dim DNB As New DotNetBarcode
        ' Auto version, error correction level H, Shift_JIS text and a quiet zone of 1.
        DNB.QRSetVersion = DotNetBarcode.QRVersions.Auto
        DNB.QRSetECCRate = DotNetBarcode.QRECCRates.H
        DNB.Type = DotNetBarcode.Types.QR
        DNB.SaveFileType = DotNetBarcode.SaveFileTypes.JPG
        DNB.QRSetTextType = DotNetBarcode.QRTextTypes.Shift_JIS
        DNB.QRQuitZone = 1
        ' randFN gives each image a time-stamped, randomised name.
        Dim sfile = Application.StartupPath + "\temp\" + randFN("QR_") + ".jpg"
        DNB.QRSave(sQRstr, sfile, DotNetBarcode.SaveFileTypes.JPG)
        Return sfile
    End Function

    ''' <summary>
    ''' For example Base2any("FF", 16, 2) parses 255 and returns "11111111"; both bases must be 2,
    ''' 8, 10 or 16.
    ''' </summary>
    Public Function Base2any(ByVal value As String, ByVal fromBase As Integer, ByVal toBase As Integer)
        'fromBase代表被转换的进制,toBase代表需要转换到的进制数  
        '首先把字符串解析为原来进制的整数，再转换成其他进制  
        Dim intValue As Integer = Convert.ToInt32(value, fromBase)
        Return Convert.ToString(intValue, toBase)
    End Function

    ''' <summary>
    ''' Blocks on the modal waitfrm until it closes; any exception while showing it is reported in a
    ''' message box.
    ''' </summary>
    Public Sub showprogressbar(Optional waitmsg As String = "正在处理数据，请稍候", Optional CancelVisible As Boolean = False)
        Try
            Dim waitfrm As New waitfrm
            waitfrm.P_labeltext = waitmsg
            waitfrm.lab_cancel.Visible = CancelVisible
            Dim result As DialogResult
            result = waitfrm.ShowDialog()
            If result = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        Catch tsEx As System.Threading.ThreadStartException
            MsgBox("启动进程发生错误" + Chr(13) + tsEx.ToString())
        Catch tEx As Threading.ThreadAbortException
            MsgBox("结束进程发生错误" + Chr(13) + tEx.ToString())
        Catch ex As Exception
            MsgBox("启动窗口发生错误" + Chr(13) + ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Page index and EMF page streams shared by PrintRDLC, Export, CreateStream and PrintPage.
    ''' </summary>
    Public m_currentPageIndex As Integer
    Public m_streams As IList(Of Stream)

    Public Sub ShowWaitWindow(ByVal Obj As Object)
        ' DirectCast is outside the Try, so an Obj that is not Create2Parameters throws
        ' InvalidCastException to the caller; the Object parameter fits ParameterizedThreadStart.
        Dim ObjV As Create2Parameters = DirectCast(Obj, Create2Parameters)
        Try
            Dim waitfrm As New WaitWindow(ObjV.Para1, ObjV.Para2)
            Dim result As DialogResult
            result = waitfrm.ShowDialog()
            If result = Windows.Forms.DialogResult.Cancel Then
                ' ThreadCancel changes only on Cancel; other results leave it as it was.
                ThreadCancel = waitfrm.ThreadCancel
            End If
        Catch tsex As System.Threading.ThreadStartException
            MsgBox("启动进程发生错误" + Chr(13) + tsex.ToString())
        Catch tabEx As Threading.ThreadAbortException
            MsgBox("结束进程发生错误" + Chr(13) + tabEx.ToString())
        Catch ex As Exception
            MsgBox("启动窗口发生错误" + Chr(13) + ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Renders the report to in-memory EMF pages, prints them on the default printer and closes the
    ''' streams. An empty render or an invalid printer prints nothing.
    ''' </summary>
    Public Sub PrintRDLC(ByVal report As LocalReport)
        ' Отчет Export
        Export(report)
        ' Reset after Export so PrintPage starts at the first page.
        m_currentPageIndex = 0
        If m_streams Is Nothing OrElse m_streams.Count = 0 Then
            Return
        End If
        Dim printDoc As New PrintDocument
        If Not printDoc.PrinterSettings.IsValid Then
            System.Windows.Forms.MessageBox.Show("Can't find printer")
            Return
        End If
        AddHandler printDoc.PrintPage, AddressOf PrintPage
        ' Print raises PrintPage once per page until HasMorePages is False; the streams are closed
        ' only after it returns.
        printDoc.Print()
        printDoc.Dispose()
        For Each pageStream As Stream In m_streams
            pageStream.Close()
        Next
    End Sub
    ' Routine, вызываемый локальной печати отчета .
    Private Function CreateStream(name As String, fileNameExtension As String, streamEncoding As Encoding, mimeType As String, willSeek As Boolean) As Stream
        Dim memStream As Stream = New MemoryStream()
        m_streams.Add(memStream)
        Return memStream
    End Function
    ' Экспорт в изображение
    Private Sub Export(ByVal report As LocalReport)
        ' EMF output on an 8.5 by 11 inch page with 0.25-inch margins.
        Dim deviceInfo As String = "<DeviceInfo>  <OutputFormat>EMF</OutputFormat>  " + "<PageWidth>8.5in</PageWidth>  <PageHeight>11in</PageHeight>  " + "<MarginTop>0.25in</MarginTop>  <MarginLeft>0.25in</MarginLeft>  " + "<MarginRight>0.25in</MarginRight>  <MarginBottom>0.25in</MarginBottom></DeviceInfo>"
        Dim warnings As Warning() = Nothing
        ' A new list each time, so streams from an earlier print are dropped.
        m_streams = New List(Of Stream)()
        report.Render("Image", deviceInfo, AddressOf CreateStream, warnings)
        ' Writing leaves each stream at its end; rewinding lets Metafile read the page from the
        ' start.
        For Each pageStream As Stream In m_streams
            pageStream.Position = 0
        Next
    End Sub


    ' Обработчик события печать , найденный в PrintDocument.PrintPage.
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        ' Draws the current page over the full PageBounds.
        Using pageImage As New Metafile(m_streams(m_currentPageIndex))
            ev.Graphics.DrawImage(pageImage, ev.PageBounds)
        End Using
        m_currentPageIndex += 1
        ' With 3 pages, the third call raises the index to 3, and 3 < 3 ends printing.
        ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
    End Sub
    ''' <summary>
    ''' Builds the connection string from My.Settings.cnnstring, replacing a "*" server, catalog or
    ''' user with a fixed default. The password always comes from the sqlpwd app setting, and the
    ''' result is also stored in cnnstr.
    ''' </summary>
    Function getcnnstr() As String
        Dim conf As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        Dim cnnpwd As String = ""
        ' A missing sqlpwd key is added with a default value, saved, and the section refreshed so
        ' later reads see it.
        If Not conf.AppSettings.Settings.AllKeys.Contains("sqlpwd") Then
            conf.AppSettings.Settings.Add("sqlpwd", "<sql-password>")
            conf.Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection(conf.AppSettings.SectionInformation.Name)
            cnnpwd = "<sql-password>"
        Else
            ' The stored value must be the 100-digit form from encrypt; anything else decodes to
            ' "".
            cnnpwd = encrypt(conf.AppSettings.Settings.Item("sqlpwd").Value, False)
        End If
        Dim strcnn As New SqlConnectionStringBuilder
        strcnn.ConnectionString = My.Settings.cnnstring()
        ' For example "Data Source=*;Initial Catalog=Sales" keeps Sales and uses the default
        ' server and user.
        cnnstr = "Data Source=" + IIf(strcnn.DataSource = "*", "sqlserver.example", strcnn.DataSource) + ";Initial Catalog=" + IIf(strcnn.InitialCatalog = "*", "productiondb", strcnn.InitialCatalog) + ";User ID=" + IIf(strcnn.UserID = "*", "productiondb", strcnn.UserID) + ";Password=" & cnnpwd
        Return cnnstr
    End Function
    Function getnum(ByVal input As String) As String
        '正则获取总成品数字
        Dim reg As New Regex("[\d]+")
        ' All digit runs are joined in order: "A12-B3" gives "123", and text without digits gives
        ' "".
        Dim ss = reg.Matches(input).Cast(Of Match)()
        Dim result As String() = ss.Select(Function(mt) mt.Value).ToArray()
        Dim num As String = ""
        For Each s As String In result
            num += s
        Next
        Return num
    End Function
    Function Day2Week(ByVal sourcedate As Date) As String
        ' DayOfWeek runs from 0 for Sunday to 6 for Saturday, each mapped to its Chinese weekday
        ' name.
        Dim dayIndex As Integer = sourcedate.DayOfWeek
        Dim WeekName As String = ""
        Select Case dayIndex
            Case 0
                WeekName = "星期日"
            Case 1
                WeekName = "星期一"
            Case 2
                WeekName = "星期二"
            Case 3
                WeekName = "星期三"
            Case 4
                WeekName = "星期四"
            Case 5
                WeekName = "星期五"
            Case 6
                WeekName = "星期六"
        End Select
        Return WeekName
    End Function
    Function RemoveZero(ByVal str As String)
        Dim str02 As String = str
        ' "12.500" gives "12.5" and "12.000" gives "12"; the dot check keeps "100" from losing its
        ' zeros.
        If str02.Contains(".") Then
            str02 = str02.ToString().TrimEnd("0"c)
            If str02 = "" Then Return "0"
            Return IIf(str02.Substring(str02.Length - 1, 1) = ".", str02.Substring(0, str02.Length - 1), str02)
        Else
            Return str02
        End If
    End Function

    Function getCPUserialNo()
        Dim serialNumber As String = String.Empty
        Dim processor As ManagementObject, strId As String
        Try
            ' Any WMI error leaves the result as "".
            processor = New ManagementObject("win32_processor=@")
            strId = processor("ProcessorId").ToString
            serialNumber = strId.ToUpper
        Catch ex As Exception
        End Try
        Return serialNumber.Trim
    End Function

    Function getMainBoardserialNo()
        Dim serialNumber As String = String.Empty
        Const strclass As String = "Win32_BaseBoard"
        Dim Obj1 As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM " + strclass)
        ' Only the first board is read; no board gives "".
        For Each Obj As ManagementObject In Obj1.Get()
            serialNumber = Obj("SerialNumber").ToString()
            Exit For
        Next
        Return serialNumber.Trim.ToUpper
    End Function

    Function getHddserialNo()
        Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive")
        Dim serialNumber As String = String.Empty
        ' Only the first disk drive is read; no drive gives "".
        For Each wmi_HD As ManagementObject In searcher.Get()
            serialNumber = wmi_HD("SerialNumber").ToString()
            Exit For
        Next
        Return serialNumber.Trim.ToUpper
    End Function

    ''' <summary>
    ''' True when the configured server names this machine. The server is upper-cased, "\SQLEXPRESS"
    ''' is removed, and it is compared exactly with local aliases, the host name and each local IPv4
    ''' address that answers a 1-second ping.
    ''' </summary>
    Function isHost()
        Dim strcnn As New SqlConnectionStringBuilder
        strcnn.ConnectionString = My.Settings.cnnstring()
        Dim ServerStr As String = strcnn.DataSource.ToUpper.Replace("\SQLEXPRESS", "")
        Dim LocalHostIP() As String = {".", "(LOCAL)", "127.0.0.1", "*", "LOCALHOST", Dns.GetHostName().ToUpper}
        Dim objArray() As IPAddress = Dns.GetHostAddresses(Dns.GetHostName())
        Dim pinger As New Ping()
        For Each ipa As IPAddress In objArray
            If ipa.AddressFamily = AddressFamily.InterNetwork Then '只要IPv4
                Dim reply As PingReply = pinger.Send(ipa.ToString(), 1000)
                Dim bln = ipa.Equals(IPAddress.Loopback) Or ipa.Equals(IPAddress.IPv6Loopback)
                If reply.Status = IPStatus.Success Then '当前IP可用
                    ' Grows the array by one slot to append the address.
                    ReDim Preserve LocalHostIP(LocalHostIP.Length)
                    LocalHostIP(LocalHostIP.Length - 1) = ipa.ToString
                End If
            End If
        Next
        pinger.Dispose()
        If LocalHostIP.Contains(ServerStr) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns the response body of the public checkip.amazonaws.com service, or "" on any error.
    ''' </summary>
    Function getNip()
        Try
            Dim request As WebRequest
            request = System.Net.WebRequest.Create("http://checkip.amazonaws.com")
            Dim response As WebResponse
            response = request.GetResponse()
            Dim sr As System.IO.StreamReader = New System.IO.StreamReader(response.GetResponseStream())
            Dim newExternalIP As String = sr.ReadToEnd()
            sr.Close()
            response.Close()
            Return newExternalIP
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Returns the current culture's pattern for PatternNo 1 to 4; otherwise it returns the Integer
    ''' -1, so callers get a String or -1.
    ''' </summary>
    Function GetDateFormat(ByVal PatternNo As Short)
        '获取系统日期默认格式
        Dim objCul As CultureInfo = CultureInfo.CurrentCulture
        Dim objDTI As DateTimeFormatInfo = objCul.DateTimeFormat
        Select Case PatternNo
            Case 1 : Return objDTI.ShortDatePattern
            Case 2 : Return objDTI.LongDatePattern : '完整日期格式
            Case 3 : Return objDTI.ShortTimePattern : '短时间格式
            Case 4 : Return objDTI.LongTimePattern : '完整时间格式
            Case Else
                Return -1
        End Select
    End Function

End Module
