Namespace DyeDbTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class DyeUsageCountTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DyeUsageCount"
            tableMapping.ColumnMappings.Add("DyeCode", "DyeCode")
            tableMapping.ColumnMappings.Add("DyeModel", "DyeModel")
            tableMapping.ColumnMappings.Add("DyeName", "DyeName")
            tableMapping.ColumnMappings.Add("DyeCategory", "DyeCategory")
            tableMapping.ColumnMappings.Add("Dyeunits", "Dyeunits")
            tableMapping.ColumnMappings.Add("prices", "prices")
            tableMapping.ColumnMappings.Add("amount", "amount")
            tableMapping.ColumnMappings.Add("DyeType", "DyeType")
            tableMapping.ColumnMappings.Add("Qty", "Qty")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.TieDye.My.MySettings.Default.cnnstring
        End Sub
        
        Private Sub InitCommandCollection()
            Dim sql As String = "SELECT   DyeCode, DyeModel, DyeName, DyeCategory, MAX(DyeUnits) AS Dyeunits, prices, SUM(ROUND(qty * prices, 2)) AS amount, DyeType, SUM(qty) AS Qty"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM      DyeUsageList_v"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE   (ProcDate BETWEEN @procdate1 AND @procdate2) AND (FormNo + ISNULL(DyeLotNo, '') + DyeCode + DyeName + ISNULL(DyeModel, '') LIKE '%' + @searchStr + '%')"
            Dim grp As String = Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY DyeCode, DyeModel, DyeName, DyeCategory, prices, DyeType"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY DyeCategory, DyeCode"
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = sql & grp
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@procdate1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ProcDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@procdate2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ProcDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@searchStr", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = sql & " AND (DyeCategory = @DyeCategory)" & grp
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@procdate1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ProcDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@procdate2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ProcDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@searchStr", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DyeCategory", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DyeCategory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        Public Overloads Overridable Function FillByDateStr(ByVal dataTable As DyeDb.DyeUsageCountDataTable, ByVal procdate1 As Global.System.Nullable(Of Date), ByVal procdate2 As Global.System.Nullable(Of Date), ByVal searchStr As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Return Me.FillWith(dataTable, procdate1, procdate2, searchStr)
        End Function
        
        Public Overloads Overridable Function FillByDateStrDyeCategory(ByVal dataTable As DyeDb.DyeUsageCountDataTable, ByVal procdate1 As Global.System.Nullable(Of Date), ByVal procdate2 As Global.System.Nullable(Of Date), ByVal searchStr As String, ByVal DyeCategory As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (DyeCategory.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(DyeCategory.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Return Me.FillWith(dataTable, procdate1, procdate2, searchStr)
        End Function
        
        Private Function FillWith(ByVal dataTable As DyeDb.DyeUsageCountDataTable, ByVal procdate1 As Global.System.Nullable(Of Date), ByVal procdate2 As Global.System.Nullable(Of Date), ByVal searchStr As String) As Integer
            If (procdate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(procdate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (procdate2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(procdate2.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (searchStr Is Nothing) Then
                Throw New Global.System.ArgumentNullException("searchStr")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(searchStr,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
