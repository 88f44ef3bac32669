''' <summary>
''' Finds the paper ID that a printer reports for paper named A5 and shows it in a message box when
''' the form loads. GetA5PaperId gets the port, then asks the Windows DeviceCapabilities call in
''' winspool.drv for the paper name list and the paper ID list separately. The code pairs the two
''' lists by position, so entry i of one belongs to entry i of the other. Each list is fetched in
''' two calls: the first passes null buffers to get the entry count, and the second fills an
''' unmanaged buffer that is copied into a managed array and then freed.
''' </summary>
Public Class Form2

    ' 导入 Windows API
    Private Declare Ansi Function DeviceCapabilities Lib "winspool.drv" Alias "DeviceCapabilitiesA" (ByVal lpDeviceName As String, ByVal lpPort As String, ByVal iIndex As Integer, ByVal lpOutput As IntPtr, ByVal lpDevMode As IntPtr) As Integer

    ' 常量定义
    Const DC_PAPERS As Integer = 2
    Const DC_PAPERNAMES As Integer = 16

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The result is an Integer? that is Nothing when no A5 entry is found.
        MsgBox(GetA5PaperId("Lenovo M1520W-00000"))
    End Sub

    ' 函数：通过名称查找A5纸的PaperID
    Public Function GetA5PaperId(printerName As String) As Integer?
        Dim portName As String = GetPrinterPort(printerName)
        Dim paperNames As String() = GetPrinterPaperNames(printerName, portName)
        Dim paperIds As Integer() = GetPrinterPaperIds(printerName, portName)

        ' 遍历纸张名称数组，查找 A5 纸
        For i As Integer = 0 To paperNames.Length - 1
            ' Trimming and upper-casing make " a5 " match, but "A5 Extra" does not.
            If paperNames(i).Trim().ToUpper() = "A5" Then
                Return paperIds(i) ' 返回对应的 PaperID
            End If
        Next

        ' 如果未找到 A5 纸，返回 Nothing
        Return Nothing
    End Function

    ' 函数：获取打印机的纸张名称列表
    Private Function GetPrinterPaperNames(printerName As String, portName As String) As String()
        ' 获取所需缓冲区大小
        Dim paperCount As Integer = DeviceCapabilities(printerName, portName, DC_PAPERNAMES, IntPtr.Zero, IntPtr.Zero)
        ' A count of zero or less gives an empty array, so the search loop never runs and
        ' GetA5PaperId returns Nothing.
        If paperCount <= 0 Then
            Return New String() {}
        End If

        ' 分配缓冲区
        Dim buffer As IntPtr = Runtime.InteropServices.Marshal.AllocHGlobal(64 * paperCount)
        ' Each name fills a fixed 64-byte slot, so three papers need a 192-byte buffer.
        DeviceCapabilities(printerName, portName, DC_PAPERNAMES, buffer, IntPtr.Zero)

        ' 将缓冲区转换为字符串数组
        Dim paperNames As String() = MarshalToStringArray(buffer, paperCount, 64)

        ' 释放缓冲区
        Runtime.InteropServices.Marshal.FreeHGlobal(buffer)

        Return paperNames
    End Function

    ' 函数：获取打印机的纸张 PaperID 列表
    Private Function GetPrinterPaperIds(printerName As String, portName As String) As Integer()
        ' 获取所需缓冲区大小
        Dim paperCount As Integer = DeviceCapabilities(printerName, portName, DC_PAPERS, IntPtr.Zero, IntPtr.Zero)
        If paperCount <= 0 Then
            Return New Integer() {}
        End If

        ' 分配缓冲区
        Dim buffer As IntPtr = Runtime.InteropServices.Marshal.AllocHGlobal(2 * paperCount)
        ' Paper IDs are 16-bit values, so five papers need 10 bytes.
        DeviceCapabilities(printerName, portName, DC_PAPERS, buffer, IntPtr.Zero)

        ' 将缓冲区转换为整数数组
        Dim paperIds As Integer() = MarshalToIntArray(buffer, paperCount)

        ' 释放缓冲区
        Runtime.InteropServices.Marshal.FreeHGlobal(buffer)

        Return paperIds
    End Function

    ' 辅助函数：将缓冲区转换为字符串数组
    Private Function MarshalToStringArray(ptr As IntPtr, count As Integer, charsPerItem As Integer) As String()
        Dim result(count - 1) As String
        For i As Integer = 0 To count - 1
            ' Name i starts at byte i*64, so the third name starts at byte 128. PtrToStringAnsi
            ' stops at the first null byte.
            result(i) = Runtime.InteropServices.Marshal.PtrToStringAnsi(ptr + i * charsPerItem).Trim()
        Next
        Return result
    End Function

    ' 辅助函数：将缓冲区转换为整数数组
    Private Function MarshalToIntArray(ptr As IntPtr, count As Integer) As Integer()
        Dim result(count - 1) As Integer
        For i As Integer = 0 To count - 1
            ' 每个 PaperID 占用 2 字节
            result(i) = Runtime.InteropServices.Marshal.ReadInt16(ptr, i * 2)
        Next
        Return result
    End Function


End Class
