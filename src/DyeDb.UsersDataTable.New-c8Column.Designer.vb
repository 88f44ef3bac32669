Option Strict Off
Option Explicit On

Partial Public Class DyeDb
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class UsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of UsersRow)
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnUserCode As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnpwd As Global.System.Data.DataColumn
        
        Private columna1 As Global.System.Data.DataColumn
        
        Private columna2 As Global.System.Data.DataColumn
        
        Private columna3 As Global.System.Data.DataColumn
        
        Private columna4 As Global.System.Data.DataColumn
        
        Private columna5 As Global.System.Data.DataColumn
        
        Private columna6 As Global.System.Data.DataColumn
        
        Private columna7 As Global.System.Data.DataColumn
        
        Private columna8 As Global.System.Data.DataColumn
        
        Private columna9 As Global.System.Data.DataColumn
        
        Private columna11 As Global.System.Data.DataColumn
        
        Private columna12 As Global.System.Data.DataColumn
        
        Private columna13 As Global.System.Data.DataColumn
        
        Private columna14 As Global.System.Data.DataColumn
        
        Private columna21 As Global.System.Data.DataColumn
        
        Private columna22 As Global.System.Data.DataColumn
        
        Private columna23 As Global.System.Data.DataColumn
        
        Private columna24 As Global.System.Data.DataColumn
        
        Private columna31 As Global.System.Data.DataColumn
        
        Private columna32 As Global.System.Data.DataColumn
        
        Private columna33 As Global.System.Data.DataColumn
        
        Private columna34 As Global.System.Data.DataColumn
        
        Private columna41 As Global.System.Data.DataColumn
        
        Private columna42 As Global.System.Data.DataColumn
        
        Private columna43 As Global.System.Data.DataColumn
        
        Private columna44 As Global.System.Data.DataColumn
        
        Private columna51 As Global.System.Data.DataColumn
        
        Private columna52 As Global.System.Data.DataColumn
        
        Private columna53 As Global.System.Data.DataColumn
        
        Private columna54 As Global.System.Data.DataColumn
        
        Private columna55 As Global.System.Data.DataColumn
        
        Private columna61 As Global.System.Data.DataColumn
        
        Private columna62 As Global.System.Data.DataColumn
        
        Private columna63 As Global.System.Data.DataColumn
        
        Private columna64 As Global.System.Data.DataColumn
        
        Private columnb1 As Global.System.Data.DataColumn
        
        Private columnb2 As Global.System.Data.DataColumn
        
        Private columnb3 As Global.System.Data.DataColumn
        
        Private columnb4 As Global.System.Data.DataColumn
        
        Private columnb5 As Global.System.Data.DataColumn
        
        Private columnb6 As Global.System.Data.DataColumn
        
        Private columnb7 As Global.System.Data.DataColumn
        
        Private columnb8 As Global.System.Data.DataColumn
        
        Private columnb9 As Global.System.Data.DataColumn
        
        Private columnb11 As Global.System.Data.DataColumn
        
        Private columnb12 As Global.System.Data.DataColumn
        
        Private columnb13 As Global.System.Data.DataColumn
        
        Private columnb14 As Global.System.Data.DataColumn
        
        Private columnb21 As Global.System.Data.DataColumn
        
        Private columnb22 As Global.System.Data.DataColumn
        
        Private columnb23 As Global.System.Data.DataColumn
        
        Private columnb24 As Global.System.Data.DataColumn
        
        Private columnb31 As Global.System.Data.DataColumn
        
        Private columnb32 As Global.System.Data.DataColumn
        
        Private columnb33 As Global.System.Data.DataColumn
        
        Private columnb34 As Global.System.Data.DataColumn
        
        Private columnb41 As Global.System.Data.DataColumn
        
        Private columnb42 As Global.System.Data.DataColumn
        
        Private columnb43 As Global.System.Data.DataColumn
        
        Private columnb44 As Global.System.Data.DataColumn
        
        Private columnb51 As Global.System.Data.DataColumn
        
        Private columnb52 As Global.System.Data.DataColumn
        
        Private columnb53 As Global.System.Data.DataColumn
        
        Private columnb54 As Global.System.Data.DataColumn
        
        Private columnc1 As Global.System.Data.DataColumn
        
        Private columnc2 As Global.System.Data.DataColumn
        
        Private columnc3 As Global.System.Data.DataColumn
        
        Private columnc4 As Global.System.Data.DataColumn
        
        Private columnc5 As Global.System.Data.DataColumn
        
        Private columnc6 As Global.System.Data.DataColumn
        
        Private columnc7 As Global.System.Data.DataColumn
        
        Private columnc8 As Global.System.Data.DataColumn
        
        Private columnc9 As Global.System.Data.DataColumn
        
        Private columnc11 As Global.System.Data.DataColumn
        
        Private columnc12 As Global.System.Data.DataColumn
        
        Private columnc13 As Global.System.Data.DataColumn
        
        Private columnc14 As Global.System.Data.DataColumn
        
        Private columnc21 As Global.System.Data.DataColumn
        
        Private columnc22 As Global.System.Data.DataColumn
        
        Private columnc23 As Global.System.Data.DataColumn
        
        Private columnc24 As Global.System.Data.DataColumn
        
        Private columnc31 As Global.System.Data.DataColumn
        
        Private columnc32 As Global.System.Data.DataColumn
        
        Private columnc33 As Global.System.Data.DataColumn
        
        Private columnc34 As Global.System.Data.DataColumn
        
        Private columnc41 As Global.System.Data.DataColumn
        
        Private columnc42 As Global.System.Data.DataColumn
        
        Private columnc43 As Global.System.Data.DataColumn
        
        Private columnc44 As Global.System.Data.DataColumn
        
        Private columnc51 As Global.System.Data.DataColumn
        
        Private columnc52 As Global.System.Data.DataColumn
        
        Private columnc53 As Global.System.Data.DataColumn
        
        Private columnc54 As Global.System.Data.DataColumn
        
        Private columnd1 As Global.System.Data.DataColumn
        
        Private columnd2 As Global.System.Data.DataColumn
        
        Private columnd3 As Global.System.Data.DataColumn
        
        Private columnd4 As Global.System.Data.DataColumn
        
        Private columnd5 As Global.System.Data.DataColumn
        
        Private columnd6 As Global.System.Data.DataColumn
        
        Private columnd7 As Global.System.Data.DataColumn
        
        Private columnd8 As Global.System.Data.DataColumn
        
        Private columnd9 As Global.System.Data.DataColumn
        
        Private columnd11 As Global.System.Data.DataColumn
        
        Private columnd12 As Global.System.Data.DataColumn
        
        Private columnd13 As Global.System.Data.DataColumn
        
        Private columnd14 As Global.System.Data.DataColumn
        
        Private columnd15 As Global.System.Data.DataColumn
        
        Private columnd21 As Global.System.Data.DataColumn
        
        Private columnd22 As Global.System.Data.DataColumn
        
        Private columnd23 As Global.System.Data.DataColumn
        
        Private columnd24 As Global.System.Data.DataColumn
        
        Private columnd25 As Global.System.Data.DataColumn
        
        Private columnd31 As Global.System.Data.DataColumn
        
        Private columnd32 As Global.System.Data.DataColumn
        
        Private columnd33 As Global.System.Data.DataColumn
        
        Private columnd34 As Global.System.Data.DataColumn
        
        Private columnd35 As Global.System.Data.DataColumn
        
        Private columnd41 As Global.System.Data.DataColumn
        
        Private columnd42 As Global.System.Data.DataColumn
        
        Private columnd43 As Global.System.Data.DataColumn
        
        Private columnd44 As Global.System.Data.DataColumn
        
        Private columnd45 As Global.System.Data.DataColumn
        
        Private columnd51 As Global.System.Data.DataColumn
        
        Private columnd52 As Global.System.Data.DataColumn
        
        Private columnd53 As Global.System.Data.DataColumn
        
        Private columnd54 As Global.System.Data.DataColumn
        
        Private columnd55 As Global.System.Data.DataColumn
        
        Private columne1 As Global.System.Data.DataColumn
        
        Private columne2 As Global.System.Data.DataColumn
        
        Private columne3 As Global.System.Data.DataColumn
        
        Private columne4 As Global.System.Data.DataColumn
        
        Private columne5 As Global.System.Data.DataColumn
        
        Private columne6 As Global.System.Data.DataColumn
        
        Private columne7 As Global.System.Data.DataColumn
        
        Private columne8 As Global.System.Data.DataColumn
        
        Private columne9 As Global.System.Data.DataColumn
        
        Private columne11 As Global.System.Data.DataColumn
        
        Private columne12 As Global.System.Data.DataColumn
        
        Private columne13 As Global.System.Data.DataColumn
        
        Private columne14 As Global.System.Data.DataColumn
        
        Private columne15 As Global.System.Data.DataColumn
        
        Private columne21 As Global.System.Data.DataColumn
        
        Private columne22 As Global.System.Data.DataColumn
        
        Private columne23 As Global.System.Data.DataColumn
        
        Private columne24 As Global.System.Data.DataColumn
        
        Private columne25 As Global.System.Data.DataColumn
        
        Private columne31 As Global.System.Data.DataColumn
        
        Private columne32 As Global.System.Data.DataColumn
        
        Private columne33 As Global.System.Data.DataColumn
        
        Private columne34 As Global.System.Data.DataColumn
        
        Private columne35 As Global.System.Data.DataColumn
        
        Private columne41 As Global.System.Data.DataColumn
        
        Private columne42 As Global.System.Data.DataColumn
        
        Private columne43 As Global.System.Data.DataColumn
        
        Private columne44 As Global.System.Data.DataColumn
        
        Private columnf1 As Global.System.Data.DataColumn
        
        Private columnf2 As Global.System.Data.DataColumn
        
        Private columnf3 As Global.System.Data.DataColumn
        
        Private columnf4 As Global.System.Data.DataColumn
        
        Private columnf5 As Global.System.Data.DataColumn
        
        Private columnf6 As Global.System.Data.DataColumn
        
        Private columnf7 As Global.System.Data.DataColumn
        
        Private columnf8 As Global.System.Data.DataColumn
        
        Private columnf9 As Global.System.Data.DataColumn
        
        Private columng1 As Global.System.Data.DataColumn
        
        Private columng2 As Global.System.Data.DataColumn
        
        Private columng3 As Global.System.Data.DataColumn
        
        Private columng4 As Global.System.Data.DataColumn
        
        Private columng5 As Global.System.Data.DataColumn
        
        Private columng6 As Global.System.Data.DataColumn
        
        Private columng7 As Global.System.Data.DataColumn
        
        Private columng8 As Global.System.Data.DataColumn
        
        Private columng9 As Global.System.Data.DataColumn
        
        Private columno1 As Global.System.Data.DataColumn
        
        Private columno2 As Global.System.Data.DataColumn
        
        Private columno3 As Global.System.Data.DataColumn
        
        Private columno4 As Global.System.Data.DataColumn
        
        Private columno5 As Global.System.Data.DataColumn
        
        Private columno6 As Global.System.Data.DataColumn
        
        Private columno7 As Global.System.Data.DataColumn
        
        Private columno8 As Global.System.Data.DataColumn
        
        Private columno9 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event UsersRowChanging As UsersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event UsersRowChanged As UsersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event UsersRowDeleting As UsersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event UsersRowDeleted As UsersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Users"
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
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UserCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pwdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpwd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a51Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna51
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a52Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna52
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a53Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna53
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a54Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna54
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a55Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna55
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a61Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna61
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a62Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna62
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a63Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna63
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property a64Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna64
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b51Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb51
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b52Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb52
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b53Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb53
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b54Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb54
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property c8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc8
            End Get
        End Property
        
    End Class
    
End Class
