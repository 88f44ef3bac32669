Option Strict Off
Option Explicit On


Partial Public Class DyeDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProcStep12DataTable
        Inherits Global.System.Data.TypedTableBase(Of ProcStep12Row)
        
        Private columnProcDetailID As Global.System.Data.DataColumn
        
        Private columnProcId As Global.System.Data.DataColumn
        
        Private columnDyeID As Global.System.Data.DataColumn
        
        Private columnDyeCode As Global.System.Data.DataColumn
        
        Private columnDyeModel As Global.System.Data.DataColumn
        
        Private columnDyeName As Global.System.Data.DataColumn
        
        Private columnDyeUnits As Global.System.Data.DataColumn
        
        Private columnDyeCategory As Global.System.Data.DataColumn
        
        Private columnBasicQyt As Global.System.Data.DataColumn
        
        Private columnProportion As Global.System.Data.DataColumn
        
        Private columnStep As Global.System.Data.DataColumn
        
        Private columnRowNo As Global.System.Data.DataColumn
        
        Private columnPrtNo As Global.System.Data.DataColumn
        
        Private columnActualQyt As Global.System.Data.DataColumn
        
        Private columnstepName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnProcDetailID = MyBase.Columns("ProcDetailID")
            Me.columnProcId = MyBase.Columns("ProcId")
            Me.columnDyeID = MyBase.Columns("DyeID")
            Me.columnDyeCode = MyBase.Columns("DyeCode")
            Me.columnDyeModel = MyBase.Columns("DyeModel")
            Me.columnDyeName = MyBase.Columns("DyeName")
            Me.columnDyeUnits = MyBase.Columns("DyeUnits")
            Me.columnDyeCategory = MyBase.Columns("DyeCategory")
            Me.columnBasicQyt = MyBase.Columns("BasicQyt")
            Me.columnProportion = MyBase.Columns("Proportion")
            Me.columnStep = MyBase.Columns("Step")
            Me.columnRowNo = MyBase.Columns("RowNo")
            Me.columnPrtNo = MyBase.Columns("PrtNo")
            Me.columnActualQyt = MyBase.Columns("ActualQyt")
            Me.columnstepName = MyBase.Columns("stepName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnProcDetailID = New Global.System.Data.DataColumn("ProcDetailID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcDetailID)
            Me.columnProcId = New Global.System.Data.DataColumn("ProcId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcId)
            Me.columnDyeID = New Global.System.Data.DataColumn("DyeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDyeID)
            Me.columnDyeCode = New Global.System.Data.DataColumn("DyeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDyeCode)
            Me.columnDyeModel = New Global.System.Data.DataColumn("DyeModel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDyeModel)
            Me.columnDyeName = New Global.System.Data.DataColumn("DyeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDyeName)
            Me.columnDyeUnits = New Global.System.Data.DataColumn("DyeUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDyeUnits)
            Me.columnDyeCategory = New Global.System.Data.DataColumn("DyeCategory", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDyeCategory)
            Me.columnBasicQyt = New Global.System.Data.DataColumn("BasicQyt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasicQyt)
            Me.columnProportion = New Global.System.Data.DataColumn("Proportion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProportion)
            Me.columnStep = New Global.System.Data.DataColumn("Step", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnStep.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "StepColumn")
            Me.columnStep.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnStep")
            Me.columnStep.ExtendedProperties.Add("Generator_UserColumnName", "Step")
            MyBase.Columns.Add(Me.columnStep)
            Me.columnRowNo = New Global.System.Data.DataColumn("RowNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowNo)
            Me.columnPrtNo = New Global.System.Data.DataColumn("PrtNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrtNo)
            Me.columnActualQyt = New Global.System.Data.DataColumn("ActualQyt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualQyt)
            Me.columnstepName = New Global.System.Data.DataColumn("stepName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstepName)
            Me.columnProcDetailID.AutoIncrement = true
            Me.columnProcDetailID.AutoIncrementSeed = -1
            Me.columnProcDetailID.AutoIncrementStep = -1
            Me.columnProcDetailID.AllowDBNull = false
            Me.columnProcDetailID.ReadOnly = true
            Me.columnDyeCode.MaxLength = 30
            Me.columnDyeModel.MaxLength = 30
            Me.columnDyeName.MaxLength = 60
            Me.columnDyeUnits.MaxLength = 10
            Me.columnstepName.ReadOnly = true
            Me.columnstepName.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewProcStep12Row() As ProcStep12Row
            Return CType(Me.NewRow,ProcStep12Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProcStep12Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProcStep12Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProcStep12RowChangedEvent) Is Nothing) Then
                RaiseEvent ProcStep12RowChanged(Me, New ProcStep12RowChangeEvent(CType(e.Row,ProcStep12Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProcStep12RowChangingEvent) Is Nothing) Then
                RaiseEvent ProcStep12RowChanging(Me, New ProcStep12RowChangeEvent(CType(e.Row,ProcStep12Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProcStep12RowDeletedEvent) Is Nothing) Then
                RaiseEvent ProcStep12RowDeleted(Me, New ProcStep12RowChangeEvent(CType(e.Row,ProcStep12Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProcStep12RowDeletingEvent) Is Nothing) Then
                RaiseEvent ProcStep12RowDeleting(Me, New ProcStep12RowChangeEvent(CType(e.Row,ProcStep12Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveProcStep12Row(ByVal row As ProcStep12Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DyeDb = New DyeDb()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProcStep12DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ProcDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProcDetailRow)
        
        Private columnProcDetailID As Global.System.Data.DataColumn
        
        Private columnProcId As Global.System.Data.DataColumn
        
        Private columnDyeID As Global.System.Data.DataColumn
        
        Private columnDyeCode As Global.System.Data.DataColumn
        
        Private columnDyeModel As Global.System.Data.DataColumn
        
        Private columnDyeName As Global.System.Data.DataColumn
        
        Private columnDyeUnits As Global.System.Data.DataColumn
        
        Private columnDyeCategory As Global.System.Data.DataColumn
        
        Private columnBasicQyt As Global.System.Data.DataColumn
        
        Private columnProportion As Global.System.Data.DataColumn
        
        Private columnStep As Global.System.Data.DataColumn
        
        Private columnRowNo As Global.System.Data.DataColumn
        
        Private columnPrtNo As Global.System.Data.DataColumn
        
        Private columnActualQyt As Global.System.Data.DataColumn
        
        Private columnstepName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProcDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcDetailIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcDetailID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DyeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDyeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DyeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDyeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DyeModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDyeModel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DyeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDyeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DyeUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDyeUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DyeCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDyeCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BasicQytColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBasicQyt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProportionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProportion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrtNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrtNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActualQytColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualQyt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property stepNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstepName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProcDetailRow
            Get
                Return CType(Me.Rows(index),ProcDetailRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProcDetailRowChanging As ProcDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProcDetailRowChanged As ProcDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProcDetailRowDeleting As ProcDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProcDetailRowDeleted As ProcDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddProcDetailRow(ByVal row As ProcDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddProcDetailRow( _
                    ByVal ProcId As Integer,  _
                    ByVal DyeID As Integer,  _
                    ByVal DyeCode As String,  _
                    ByVal DyeModel As String,  _
                    ByVal DyeName As String,  _
                    ByVal DyeUnits As String,  _
                    ByVal DyeCategory As Integer,  _
                    ByVal BasicQyt As Decimal,  _
                    ByVal Proportion As Decimal,  _
                    ByVal _Step As Integer,  _
                    ByVal RowNo As Integer,  _
                    ByVal PrtNo As Decimal,  _
                    ByVal ActualQyt As Decimal,  _
                    ByVal stepName As String) As ProcDetailRow
            Dim rowProcDetailRow As ProcDetailRow = CType(Me.NewRow,ProcDetailRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ProcId, DyeID, DyeCode, DyeModel, DyeName, DyeUnits, DyeCategory, BasicQyt, Proportion, _Step, RowNo, PrtNo, ActualQyt, stepName}
            rowProcDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProcDetailRow)
            Return rowProcDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProcDetailDataTable = CType(MyBase.Clone,ProcDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProcDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnProcDetailID = MyBase.Columns("ProcDetailID")
            Me.columnProcId = MyBase.Columns("ProcId")
            Me.columnDyeID = MyBase.Columns("DyeID")
            Me.columnDyeCode = MyBase.Columns("DyeCode")
            Me.columnDyeModel = MyBase.Columns("DyeModel")
            Me.columnDyeName = MyBase.Columns("DyeName")
            Me.columnDyeUnits = MyBase.Columns("DyeUnits")
            Me.columnDyeCategory = MyBase.Columns("DyeCategory")
            Me.columnBasicQyt = MyBase.Columns("BasicQyt")
            Me.columnProportion = MyBase.Columns("Proportion")
            Me.columnStep = MyBase.Columns("Step")
            Me.columnRowNo = MyBase.Columns("RowNo")
            Me.columnPrtNo = MyBase.Columns("PrtNo")
            Me.columnActualQyt = MyBase.Columns("ActualQyt")
            Me.columnstepName = MyBase.Columns("stepName")
        End Sub
        
    End Class
    
End Class
