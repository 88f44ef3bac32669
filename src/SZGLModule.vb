Imports System.Runtime.InteropServices
Imports System.Reflection
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Threading.Thread
Module SZGLModule
    ''' <summary>
    ''' A hotkey id must be unique for its window; registering a combination already held by another
    ''' registration returns False.
    ''' </summary>
    Public Declare Auto Function RegisterHotKey Lib "user32.dll" (ByVal hwnd As IntPtr, ByVal id As Int32, ByVal fsModifiers As Int32, ByVal vk As Int32) As Boolean
    Public Declare Auto Function UnRegisterHotKey Lib "user32.dll" Alias "UnregisterHotKey" (ByVal hwnd As IntPtr, ByVal id As Int32) As Boolean
    Public Const WM_HOTKEY = &H312 '窗口消息-热键
    ''' <summary>
    ''' Modifiers combine with Or, e.g. MOD_CONTROL Or MOD_SHIFT is 6.
    ''' </summary>
    Public Const MOD_ALT = 1
    Public Const MOD_CONTROL = 2
    Public Const MOD_SHIFT = 4
    Public Const GWL_WNDPROC = (-4)
    Public loginckid As Integer
    Public SCX = 1   '设置 0 为竖向打印 1为横向打印     
    Public loginYhmc As String = ""
    Public LoginUserName As String = ""
    Public SysOptionTB As New DataTable

    ''' <summary>
    ''' Evaluated once when the module is first used; a later address change is not picked up.
    ''' </summary>
    Public Nip As String = getNip()
    Public HostName As String = Dns.GetHostName

    Public ExcelErrMsg = "未检测到Excel或WPS 无法使用导出功能。" & vbCr _
    & vbCr & "如果您安装了WPS,但仍然看到此提示，请按以下方法检查" & vbCr _
    & vbCr & "依次点击【开始】--【所有程序】--【WPS OFFICE】文件夹 --【WPS OFFICE工具】--【配置工具】--【高级】--【兼容设置】" & vbCr _
    & "勾选【WPS Office兼容第三方系统和软件】--【与Microsoft Office2007兼容】"

    Function getSQLServername()
        Dim mystr As New SqlConnectionStringBuilder
        mystr.ConnectionString = My.Settings.cnnstring
        ' Returns the configured server name in upper case.
        getSQLServername = mystr.DataSource.ToUpper
    End Function
    '程序日志
    Public Sub PutLog(ByVal FormTitle As String, ByVal CmdName As String, ByVal LogText As String)
        Dim Conn As SqlConnection = New SqlConnection(cnnstr)
        Dim cmd As New SqlCommand("insert into s_log (yhmc,FormTitle,CmdName,LogText,HostName) values (@yhmc,@FormTitle,@CmdName,@LogText,@HostName)", Conn)
        cmd.Parameters.AddWithValue("@yhmc", loginYhmc)
        cmd.Parameters.AddWithValue("@FormTitle", FormTitle)
        cmd.Parameters.AddWithValue("@CmdName", CmdName)
        cmd.Parameters.AddWithValue("@LogText", LogText.Trim)
        cmd.Parameters.AddWithValue("@HostName", Environment.MachineName)
        Try
            Conn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        Finally
            Conn.Close()
            cmd.Dispose()
        End Try
    End Sub
    Function checkVer()
        Dim oAssembly As Assembly = System.Reflection.Assembly.GetExecutingAssembly
        Dim ver As Version = oAssembly.GetName().Version

        Dim newver As String = ""
        Using conn As New SqlConnection(getcnnstr)
            Dim cmd As New SqlCommand("select top 1 ver from s_upgrade", conn)
            Try
                conn.Open()
                ' A failed read, including a null result from an empty s_upgrade, is swallowed and
                ' leaves newver as last assigned.
                newver = cmd.ExecuteScalar
                newver = newver.Trim
            Catch ex As Exception

            End Try

        End Using
        Dim storedVer As Version = Nothing
        If Version.TryParse(newver, storedVer) AndAlso ver < storedVer Then
            Return True
        Else
            Return False
        End If
    End Function
    Function getSN()
        Dim mytimestr As String = DBset.Tables("users").Rows(0)("TimeStamp")
        ' Needs a TimeStamp of at least 10 characters. Example: if the middle part parses to 2 and
        ' the three characters from index 7 are 22, the product is 2 * 1400 = 2800, giving "TAF0".
        Dim cdkey As String = "T" & Hex(Long.Parse(mytimestr.Substring(4, mytimestr.Length - 4 - 1)) * Long.Parse(CDbl(mytimestr.Substring(7, 3)) + 1378))
        getSN = cdkey.ToUpper
    End Function
    Function isReged()
        ' A missing options row or a blank o19 counts as unregistered before any key check.
        If SysOptionTB.Rows.Count = 0 Then Return False
        If isnull(SysOptionTB.Rows(0)("o19"), "") = "" Then
            Return False
        End If
        If checkCDKEY(encrypt(SysOptionTB.Rows(0)("o19"), False)) Then
            Return True
        Else
            Return False
        End If
    End Function
    Function checkCDKEY(ByVal cdkeystr As String)
        Dim cdkey As String = cdkeystr.Replace("-", "")
        Try
            ' Drops the first two characters and the last one, then reads hex pairs; a trailing
            ' odd character is never read. Any exception, such as a short key, bad hex or more
            ' than nine pairs running past b, returns False.
            cdkey = cdkey.Substring(2, cdkey.Length - 1 - 2)
            Dim newstr As String = ""
            Dim o As Integer = 0
            Dim b() As Integer = {6, -8, 3, 12, 7, -9, 2, -1, 10}
            For i = 0 To cdkey.Length - 2 Step 2
                ' Each pair is shifted by the offset at its position, e.g. "4E" is 78, plus 6
                ' gives 84, which is "T".
                newstr &= Chr(Convert.ToInt32(cdkey(i) & cdkey(i + 1), 16) + b(o))
                o += 1
            Next
            If getSN() = newstr Then
                Return True
            Else
                Return False
            End If
        Catch
            Return False
        End Try
    End Function
    Sub addlog(ByVal FormTitle As String, ByVal CmdName As String, ByVal LogText As String)
        ' Connect Timeout=1 caps the wait for an unreachable server at one second; every failure
        ' is swallowed so logging never interrupts the caller.
        Using Conn As New SqlConnection(getcnnstr & ";Connect Timeout=1")
            Using cmd As New SqlCommand("insert into dyelog (hostname,Nip,username,FormTitle,CmdName,LogText) values (@hostname,@Nip,@username,@FormTitle,@CmdName,@LogText)", Conn)
                cmd.Parameters.AddWithValue("@hostname", HostName)
                cmd.Parameters.AddWithValue("@Nip", Nip)
                cmd.Parameters.AddWithValue("@username", LoginUserName)
                cmd.Parameters.AddWithValue("@FormTitle", FormTitle)
                cmd.Parameters.AddWithValue("@CmdName", CmdName)
                cmd.Parameters.AddWithValue("@LogText", LogText)
                Try
                    Conn.Open()
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                Finally

                End Try
            End Using
        End Using
    End Sub
    Async Sub dellog()
        Dim mystr As New SqlConnectionStringBuilder
        mystr.ConnectionString = My.Settings.cnnstring
        ' The purge only runs when the configured data source is exactly "*".
        If mystr.DataSource = "*" Then
            Using Conn As New SqlConnection(getcnnstr)
                ' In SQL Server, getdate()-30 is thirty days before now, so rows at least thirty
                ' days old are removed.
                Using cmd As New SqlCommand("  delete dyelog where createdatetime<=getdate()-30 ", Conn)
                    Try
                        Conn.Open()
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception

                    End Try
                End Using
            End Using
        End If
    End Sub
End Module
Public Module LocalReportExtensions

    ''' <summary> Prints the <paramref name="report"/> without any print dialog. Uses <paramref name="printerName"/> as default local printer.</summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub Print(ByVal report As Microsoft.Reporting.WinForms.LocalReport, ByVal printerName As String)
        Dim pageSettings As New System.Drawing.Printing.PageSettings
        ' Copies paper size, orientation and margins from the report's own defaults, then prints
        ' without a dialog.
        pageSettings.PaperSize = report.GetDefaultPageSettings().PaperSize
        pageSettings.Landscape = report.GetDefaultPageSettings().IsLandscape
        pageSettings.Margins = report.GetDefaultPageSettings().Margins
        report.Print(pageSettings, printerName)
    End Sub

    ''' <summary> Prints the <paramref name="report"/> without any print dialog. Uses <paramref name="pageSettings"/> to lead the printer. Sends to <paramref name="printerName"/> as local printer.</summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub Print(ByVal report As Microsoft.Reporting.WinForms.LocalReport, ByVal pageSettings As System.Drawing.Printing.PageSettings, ByVal printerName As String)
        ' First we will create a temporal memory stream where will be stored the
        ' serialized report printed, but, as we have no access to then source, we have to serialize
        ' the report for print into a temporal memory Stream (the same way directly serialize
        ' the report but in this case into the provided memory stream)
        Dim deviceInfo As String = String.Format("<DeviceInfo>
                <OutputFormat>EMF</OutputFormat>
                <PageWidth>{0}in</PageWidth>
                <PageHeight>{1}in</PageHeight>
                <MarginTop>{2}in</MarginTop>
                <MarginLeft>{3}in</MarginLeft>
                <MarginRight>{4}in</MarginRight>
                <MarginBottom>{5}in</MarginBottom>
            </DeviceInfo>", {pageSettings.PaperSize.Width / 100,
             pageSettings.PaperSize.Height / 100,
             pageSettings.Margins.Top / 100,
             pageSettings.Margins.Left / 100,
             pageSettings.Margins.Right / 100,
             pageSettings.Margins.Bottom / 100})
        Dim warning As Microsoft.Reporting.WinForms.Warning() = Nothing
        Dim m_streams As List(Of System.IO.Stream)
        ' Captured by the PrintPage handler and advanced once per page, so it must start at 0 for
        ' each call.
        Dim m_currentPageIndex As Integer
        m_streams = New List(Of System.IO.Stream)
        m_currentPageIndex = 0

        ' For EMF output the callback runs once per rendered page, so m_streams holds one stream
        ' per page, in page order.
        report.Render("Image", deviceInfo,
            Function(name As String, fileNameExtension As String, encoding As System.Text.Encoding, mimeType As String, willSeek As Boolean) As System.IO.Stream
                Dim stream As New System.IO.MemoryStream()
                m_streams.Add(stream)
                Return stream
            End Function, warning)
        For Each stream As System.IO.Stream In m_streams
            ' Rendering leaves each stream positioned at its end; rewinding lets Metafile read
            ' each page from the start.
            stream.Position = 0
        Next

        ' at this point we have the memory Stream (m_streams) with the serialized report
        ' ready for print, so ...
        ' Check we have a stream
        If (m_streams Is Nothing OrElse m_streams.Count = 0) Then
            ' A render that produced no pages leaves the list empty; stop here rather than fail
            ' inside PrintPage.
            Throw New Exception("Error: no stream to print.")
        End If
        Dim printDoc = New System.Drawing.Printing.PrintDocument
        printDoc.DefaultPageSettings = pageSettings

        ' A null or empty name leaves the system default printer selected.
        If isnull(printerName, "") <> "" Then
            printDoc.PrinterSettings.PrinterName = printerName
        End If

        ' IsValid is False when the named printer is not installed.
        If Not printDoc.PrinterSettings.IsValid Then
            Throw New Exception("Error: cannot find the default printer.")
        End If

        ' Handler for PrintPageEvents
        ' This method is called by the .Net runtime for each page to print
        AddHandler printDoc.PrintPage,
            Sub(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
                ' Load a memory metafile, from the current PageStream indicated by
                ' the value of m_currentPageIndex
                Using pageImage As New System.Drawing.Imaging.Metafile(m_streams(m_currentPageIndex))
                    ' set a Rectangle for pageImage size
                    Dim adjustedRect As New Rectangle(e.PageBounds.Left - CInt(e.PageSettings.HardMarginX),
                                                    e.PageBounds.Top - CInt(e.PageSettings.HardMarginY),
                                                    e.PageBounds.Width,
                                                    e.PageBounds.Height)

                    ' clean the background
                    e.Graphics.FillRectangle(Brushes.White, adjustedRect)

                    ' DRAW the image on the page (scaling it to fit the adjustedRect)
                    e.Graphics.DrawImage(pageImage, adjustedRect)
                End Using

                ' move to the next page
                m_currentPageIndex += 1

                ' detect the end of the print
                ' and set the e.HasMorePages value to true and the print continue
                ' if set to false, the print is ended
                e.HasMorePages = (m_currentPageIndex < m_streams.Count)
            End Sub

        ' Clean/Dispose any stream pending
        AddHandler printDoc.EndPrint,
            Sub(Sender As Object, e As System.Drawing.Printing.PrintEventArgs)
                If (m_streams IsNot Nothing) Then
                    For Each stream As System.IO.Stream In m_streams
                        stream.Close()
                    Next
                    ' Clearing the list makes a repeated EndPrint skip closing the streams again.
                    m_streams = Nothing
                End If
            End Sub

        ' start print
        ' the runtime will call PrintPage for each page
        ' after each call to PrintPage, e.HasMorePages value is checked to
        ' detect the end of the print
        ' When m_currentPageIndex is equal to m_streams.Count value, then
        ' you have reached the end of the print.
        printDoc.Print()
    End Sub
End Module
