Option Strict Off
Option Explicit On

Partial Public Class DyeDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CropInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of CropInfoRow)

        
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
            attribute2.FixedValue = "CropInfoDataTable"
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
    Partial Public Class SysConfigDataTable
        Inherits Global.System.Data.TypedTableBase(Of SysConfigRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnReportName As Global.System.Data.DataColumn

        Private columnMustProdColor As Global.System.Data.DataColumn

        Private columnMustProdName As Global.System.Data.DataColumn

        Private columnCreateBlankCorrFrm As Global.System.Data.DataColumn

        Private columno1 As Global.System.Data.DataColumn

        Private columno2 As Global.System.Data.DataColumn

        Private columno3 As Global.System.Data.DataColumn

        Private columno4 As Global.System.Data.DataColumn

        Private columno5 As Global.System.Data.DataColumn

        Private columno6 As Global.System.Data.DataColumn

        Private columno7 As Global.System.Data.DataColumn

        Private columno8 As Global.System.Data.DataColumn

        Private columno9 As Global.System.Data.DataColumn

        Private columno10 As Global.System.Data.DataColumn

        Private columno11 As Global.System.Data.DataColumn

        Private columno12 As Global.System.Data.DataColumn

        Private columno13 As Global.System.Data.DataColumn

        Private columno14 As Global.System.Data.DataColumn

        Private columno15 As Global.System.Data.DataColumn

        Private columno16 As Global.System.Data.DataColumn

        Private columno17 As Global.System.Data.DataColumn

        Private columno18 As Global.System.Data.DataColumn

        Private columno19 As Global.System.Data.DataColumn

        Private columno20 As Global.System.Data.DataColumn

        Private columnAutoPrint As Global.System.Data.DataColumn

        Private columnCreateFromProcFrm As Global.System.Data.DataColumn

        Private columnPageName As Global.System.Data.DataColumn

        Private columnPageWidth As Global.System.Data.DataColumn

        Private columnPageHeight As Global.System.Data.DataColumn

        Private columnLandscape As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SysConfig"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReportNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MustProdColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMustProdColor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MustProdNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMustProdName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateBlankCorrFrmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBlankCorrFrm
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno16
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno17
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno18
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno19
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property o20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno20
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutoPrintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoPrint
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateFromProcFrmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateFromProcFrm
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PageNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PageWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageWidth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PageHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageHeight
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LandscapeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandscape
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As SysConfigRow
            Get
                Return CType(Me.Rows(index),SysConfigRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SysConfigRowChanging As SysConfigRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SysConfigRowChanged As SysConfigRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SysConfigRowDeleting As SysConfigRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SysConfigRowDeleted As SysConfigRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSysConfigRow(ByVal row As SysConfigRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSysConfigRow( _
                    ByVal ReportName As String,  _
                    ByVal MustProdColor As Boolean,  _
                    ByVal MustProdName As Boolean,  _
                    ByVal CreateBlankCorrFrm As Boolean,  _
                    ByVal o1 As Boolean,  _
                    ByVal o2 As Boolean,  _
                    ByVal o3 As Boolean,  _
                    ByVal o4 As Boolean,  _
                    ByVal o5 As Boolean,  _
                    ByVal o6 As Boolean,  _
                    ByVal o7 As Boolean,  _
                    ByVal o8 As Boolean,  _
                    ByVal o9 As Boolean,  _
                    ByVal o10 As Boolean,  _
                    ByVal o11 As String,  _
                    ByVal o12 As String,  _
                    ByVal o13 As String,  _
                    ByVal o14 As String,  _
                    ByVal o15 As String,  _
                    ByVal o16 As String,  _
                    ByVal o17 As String,  _
                    ByVal o18 As String,  _
                    ByVal o19 As String,  _
                    ByVal o20 As String,  _
                    ByVal AutoPrint As Boolean,  _
                    ByVal CreateFromProcFrm As Integer,  _
                    ByVal PageName As String,  _
                    ByVal PageWidth As Decimal,  _
                    ByVal PageHeight As Decimal,  _
                    ByVal Landscape As Boolean) As SysConfigRow
            Dim rowSysConfigRow As SysConfigRow = CType(Me.NewRow,SysConfigRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ReportName, MustProdColor, MustProdName, CreateBlankCorrFrm, o1, o2, o3, o4, o5, o6, o7, o8, o9, o10, o11, o12, o13, o14, o15, o16, o17, o18, o19, o20, AutoPrint, CreateFromProcFrm, PageName, PageWidth, PageHeight, Landscape}
            rowSysConfigRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSysConfigRow)
            Return rowSysConfigRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SysConfigDataTable = CType(MyBase.Clone,SysConfigDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SysConfigDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnReportName = MyBase.Columns("ReportName")
            Me.columnMustProdColor = MyBase.Columns("MustProdColor")
            Me.columnMustProdName = MyBase.Columns("MustProdName")
            Me.columnCreateBlankCorrFrm = MyBase.Columns("CreateBlankCorrFrm")
            Me.columno1 = MyBase.Columns("o1")
            Me.columno2 = MyBase.Columns("o2")
            Me.columno3 = MyBase.Columns("o3")
            Me.columno4 = MyBase.Columns("o4")
            Me.columno5 = MyBase.Columns("o5")
            Me.columno6 = MyBase.Columns("o6")
            Me.columno7 = MyBase.Columns("o7")
            Me.columno8 = MyBase.Columns("o8")
            Me.columno9 = MyBase.Columns("o9")
            Me.columno10 = MyBase.Columns("o10")
            Me.columno11 = MyBase.Columns("o11")
            Me.columno12 = MyBase.Columns("o12")
            Me.columno13 = MyBase.Columns("o13")
            Me.columno14 = MyBase.Columns("o14")
            Me.columno15 = MyBase.Columns("o15")
            Me.columno16 = MyBase.Columns("o16")
            Me.columno17 = MyBase.Columns("o17")
            Me.columno18 = MyBase.Columns("o18")
            Me.columno19 = MyBase.Columns("o19")
            Me.columno20 = MyBase.Columns("o20")
            Me.columnAutoPrint = MyBase.Columns("AutoPrint")
            Me.columnCreateFromProcFrm = MyBase.Columns("CreateFromProcFrm")
            Me.columnPageName = MyBase.Columns("PageName")
            Me.columnPageWidth = MyBase.Columns("PageWidth")
            Me.columnPageHeight = MyBase.Columns("PageHeight")
            Me.columnLandscape = MyBase.Columns("Landscape")
        End Sub

    End Class

End Class
