' Strongly typed row classes for a DataSet hold customer, dyestuff and material records, and turn
' each cell into a typed property or a pair of null helpers. Each row keeps a reference to its
' owning typed table, and every accessor reaches its cell through a column object from that table
' rather than by column name or index. The row constructors shown take a DataRowBuilder, so rows
' are created by their table, and the cast that fills the cached table field must run before any
' accessor is used. Reading a string or category cell that holds DBNull raises a
' StrongTypingException, so callers test the matching IsXNull function first. Each SetXNull writes
' DBNull through the same row indexer that ordinary property setters use.
Option Strict Off
Option Explicit On

Partial Public Class DyeDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomerRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Stores DBNull in the address cell through the row indexer, so it goes through the same
        ''' checks, ColumnChanging and ColumnChanged events and row-state change as any other
        ''' assignment. If the column's AllowDBNull is False, the indexer rejects the value with a
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusAddressNull()
            ' Convert.DBNull is the same single instance as DBNull.Value, so DataRow.IsNull
            ' recognizes what is stored here.
            Me(Me.tableCustomer.CusAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True while the contact cell holds DBNull, the state that SetCusContactNull
        ''' produces. Test it before converting the cell's value to a typed value, so that an empty
        ''' cell is handled without an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusContactNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusContactColumn)
        End Function
        
        ''' <summary>
        ''' Pairs with IsCusContactNull. For example, a row with a filled contact reports False from
        ''' that function, and reports True after this call until a non-null value is assigned
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusContactNull()
            Me(Me.tableCustomer.CusContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks only the phone cell. The other contact-style columns (fax, web address, e-mail)
        ''' have their own pairs below, and each answers independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusPhoneNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusPhoneColumn)
        End Function
        
        ''' <summary>
        ''' Clears the phone cell of this row only. If the row was Unchanged, it becomes Modified,
        ''' so the clearing shows up in GetChanges like any edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusPhoneNull()
            Me(Me.tableCustomer.CusPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True for DBNull in the fax cell. A fax cell that holds an empty String is not
        ''' DBNull, so this returns False for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusFaxNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusFaxColumn)
        End Function
        
        ''' <summary>
        ''' Clears the fax cell. The previous value remains available as the Original version until
        ''' AcceptChanges or RejectChanges runs on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusFaxNull()
            Me(Me.tableCustomer.CusFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the CusHttp column. The name is used as it stands, and the check looks
        ''' only at DBNull, not at the content of the text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusHttpNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusHttpColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to the CusHttp cell. When called between BeginEdit and EndEdit, the change
        ''' stays a proposed value until EndEdit commits it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusHttpNull()
            Me(Me.tableCustomer.CusHttpColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the e-mail cell for DBNull. A True result means the cell has no value at all,
        ''' which is different from an empty address string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusEmailNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusEmailColumn)
        End Function
        
        ''' <summary>
        ''' Clears the e-mail cell through the indexer. Any handlers attached to the table's
        ''' column-change events run during this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusEmailNull()
            Me(Me.tableCustomer.CusEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the remarks cell. Remarks are free text here, so an empty string and
        ''' DBNull are two separate states.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusRemarksNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusRemarksColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to the remarks cell of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusRemarksNull()
            Me(Me.tableCustomer.CusRemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The numbered columns CusDefine1 to CusDefine10 each get the same Is/Set pair. Each pair
        ''' touches only its own column, so clearing CusDefine1 leaves CusDefine2 through
        ''' CusDefine10 as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusDefine1Null() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusDefine1Column)
        End Function
        
        ''' <summary>
        ''' Clears CusDefine1 only. Call IsCusDefine1Null afterwards and it returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusDefine1Null()
            Me(Me.tableCustomer.CusDefine1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CusDefine2. It follows the same rule as the first slot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusDefine2Null() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusDefine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusDefine2Null()
            Me(Me.tableCustomer.CusDefine2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CusDefine3. It reads the default row version, so a pending edit is what it
        ''' sees.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusDefine3Null() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusDefine3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusDefine3Null()
            Me(Me.tableCustomer.CusDefine3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CusDefine4 check, independent of the other slots.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusDefine4Null() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusDefine4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusDefine4Null()
            Me(Me.tableCustomer.CusDefine4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CusDefine5 check. A True result is all that this method reports.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusDefine5Null() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusDefine5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusDefine5Null()
            Me(Me.tableCustomer.CusDefine5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CusDefine6 check, with the same DBNull rule as the other slots.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusDefine6Null() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusDefine6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusDefine6Null()
            Me(Me.tableCustomer.CusDefine6Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CusDefine7 check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusDefine7Null() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusDefine7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusDefine7Null()
            Me(Me.tableCustomer.CusDefine7Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CusDefine8 check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusDefine8Null() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusDefine8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusDefine8Null()
            Me(Me.tableCustomer.CusDefine8Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CusDefine9 check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusDefine9Null() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusDefine9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusDefine9Null()
            Me(Me.tableCustomer.CusDefine9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CusDefine10 is the last numbered slot. Its pair follows the same pattern as CusDefine1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusDefine10Null() As Boolean
            Return Me.IsNull(Me.tableCustomer.CusDefine10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusDefine10Null()
            Me(Me.tableCustomer.CusDefine10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The audit columns (creating user and date, modifying user and date) also allow DBNull
        ''' checks. This one tests the creating-user cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateUserNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.CreateUserColumn)
        End Function
        
        ''' <summary>
        ''' Clears the creating-user cell. Nothing here sets the other audit cells at the same time,
        ''' so each must be maintained on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateUserNull()
            Me(Me.tableCustomer.CreateUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The method name keeps the column's exact casing, Createdate, because it matches the
        ''' CreatedateColumn it reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreatedateNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.CreatedateColumn)
        End Function
        
        ''' <summary>
        ''' Clears the creation date. Any code that later reads it as a date must first check
        ''' IsCreatedateNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreatedateNull()
            Me(Me.tableCustomer.CreatedateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the modifying-user cell for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsModifyUserNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.ModifyUserColumn)
        End Function
        
        ''' <summary>
        ''' Clears the modifying-user cell only. The modification date is left as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetModifyUserNull()
            Me(Me.tableCustomer.ModifyUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the modification date cell for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsModifyDateNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.ModifyDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears the modification date. If the row was Unchanged before this call, it becomes
        ''' Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetModifyDateNull()
            Me(Me.tableCustomer.ModifyDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DyestuffRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cast once in the constructor. Every property and null helper reads its
        ''' column objects from this field, so it must be set before any of them run.
        ''' </summary>
        Private tableDyestuff As DyestuffDataTable
        
        ''' <summary>
        ''' Friend access and the DataRowBuilder parameter mean that the DataTable machinery creates
        ''' rows of this type, and other code does not construct them directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table, so Me.Table is only valid after
            ' this call. The cast on the next line depends on that order.
            MyBase.New(rb)
            ' The cast succeeds only when the builder belongs to a DyestuffDataTable. Otherwise an
            ' InvalidCastException is thrown during row creation.
            Me.tableDyestuff = CType(Me.Table,DyestuffDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other getters in this class, DyeID has no Try block, so a DBNull cell raises
        ''' a plain InvalidCastException instead of a StrongTypingException. It also has no
        ''' IsDyeIDNull partner.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DyeID() As Integer
            Get
                ' With Option Strict Off, CType runs the Visual Basic runtime conversion on the
                ' boxed cell value. A stored Int32 comes back unchanged, so a cell holding 42
                ' returns 42.
                Return CType(Me(Me.tableDyestuff.DyeIDColumn),Integer)
            End Get
            Set
                ' The Integer is boxed and stored through the indexer, which raises column-change
                ' events and updates the row state.
                Me(Me.tableDyestuff.DyeIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the code as a String. A DBNull cell cannot convert, so the getter wraps the
        ''' InvalidCastException in a StrongTypingException that names the table and column and
        ''' keeps the original exception as InnerException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DyeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDyestuff.DyeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught. Any other exception from the indexer
                    ' passes through unchanged.
                    Throw New Global.System.Data.StrongTypingException("表""Dyestuff""中列""DyeCode""的值为 DBNull。", e)
                End Try
            End Get
            Set
                ' Stores the given String as it is. To clear the code, use SetDyeCodeNull.
                Me(Me.tableDyestuff.DyeCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read as DyeCode, applied to the model column. A DBNull model throws
        ''' StrongTypingException, so check IsDyeModelNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DyeModel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDyestuff.DyeModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Dyestuff""中列""DyeModel""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDyestuff.DyeModelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of the name. For example, a row whose name was cleared with SetDyeNameNull
        ''' throws here, and IsDyeNameNull returns True for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DyeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDyestuff.DyeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Dyestuff""中列""DyeName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDyestuff.DyeNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of the units text. It follows the same DBNull rule as the other string
        ''' properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DyeUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableDyestuff.DyeUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Dyestuff""中列""DyeUnits""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDyestuff.DyeUnitsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of the remarks. An empty string reads back normally, and only DBNull
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DyeRemarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableDyestuff.DyeRemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Dyestuff""中列""DyeRemarks""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDyestuff.DyeRemarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer property that still guards against DBNull, unlike DyeID. For example, a row
        ''' with no category gives True from IsDyeCategoryNull, and reading this property would
        ''' instead throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DyeCategory() As Integer
            Get
                Try 
                    ' DBNull makes the Integer conversion throw InvalidCastException, which the
                    ' Catch below turns into the typed exception.
                    Return CType(Me(Me.tableDyestuff.DyeCategoryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Dyestuff""中列""DyeCategory""的值为 DBNull。", e)
                End Try
            End Get
            Set
                ' Storing an Integer here does not change CategoryName. The two columns are set
                ' separately.
                Me(Me.tableDyestuff.DyeCategoryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of the modifying user, with the same DBNull rule as the other strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableDyestuff.ModifyUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Dyestuff""中列""ModifyUser""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDyestuff.ModifyUserColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of the creating user. It is maintained separately from ModifyUser.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableDyestuff.CreateUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Dyestuff""中列""CreateUser""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDyestuff.CreateUserColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CategoryName is read like the other string columns of the row. Nothing in this class
        ''' derives it from DyeCategory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategoryName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDyestuff.CategoryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Dyestuff""中列""CategoryName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableDyestuff.CategoryNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Call this before the DyeCode getter. True here means the getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDyeCodeNull() As Boolean
            Return Me.IsNull(Me.tableDyestuff.DyeCodeColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsDyeCodeNull returns True and reading DyeCode throws until a new code
        ''' is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDyeCodeNull()
            Me(Me.tableDyestuff.DyeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading DyeModel.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDyeModelNull() As Boolean
            Return Me.IsNull(Me.tableDyestuff.DyeModelColumn)
        End Function
        
        ''' <summary>
        ''' Clears the model cell through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDyeModelNull()
            Me(Me.tableDyestuff.DyeModelColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading DyeName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDyeNameNull() As Boolean
            Return Me.IsNull(Me.tableDyestuff.DyeNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears the name cell. The row is then marked Modified if it was Unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDyeNameNull()
            Me(Me.tableDyestuff.DyeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading DyeUnits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDyeUnitsNull() As Boolean
            Return Me.IsNull(Me.tableDyestuff.DyeUnitsColumn)
        End Function
        
        ''' <summary>
        ''' Clears the units cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDyeUnitsNull()
            Me(Me.tableDyestuff.DyeUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading DyeRemarks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDyeRemarksNull() As Boolean
            Return Me.IsNull(Me.tableDyestuff.DyeRemarksColumn)
        End Function
        
        ''' <summary>
        ''' Clears the remarks cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDyeRemarksNull()
            Me(Me.tableDyestuff.DyeRemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the only way to detect a missing category without catching an exception. For
        ''' example, a False result means that DyeCategory returns the stored Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDyeCategoryNull() As Boolean
            Return Me.IsNull(Me.tableDyestuff.DyeCategoryColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the Integer category column. The column accepts it unless its
        ''' AllowDBNull is False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDyeCategoryNull()
            Me(Me.tableDyestuff.DyeCategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading ModifyUser.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsModifyUserNull() As Boolean
            Return Me.IsNull(Me.tableDyestuff.ModifyUserColumn)
        End Function
        
        ''' <summary>
        ''' Clears the modifying-user cell only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetModifyUserNull()
            Me(Me.tableDyestuff.ModifyUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading CreateUser.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateUserNull() As Boolean
            Return Me.IsNull(Me.tableDyestuff.CreateUserColumn)
        End Function
        
        ''' <summary>
        ''' Clears the creating-user cell only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateUserNull()
            Me(Me.tableDyestuff.CreateUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading CategoryName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCategoryNameNull() As Boolean
            Return Me.IsNull(Me.tableDyestuff.CategoryNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears the category name without touching DyeCategory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCategoryNameNull()
            Me(Me.tableDyestuff.CategoryNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MaterialRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Same order as the dyestuff row. The base constructor runs first, then the owning
        ''' MaterialDataTable is cached in tableMaterial for the accessors below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaterial = CType(Me.Table,MaterialDataTable)
        End Sub
        
        ''' <summary>
        ''' Like DyeID, Matid reads without a Try block, so a DBNull cell surfaces as a bare
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Matid() As Integer
            Get
                Return CType(Me(Me.tableMaterial.MatidColumn),Integer)
            End Get
            Set
                Me(Me.tableMaterial.MatidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of the material code. DBNull becomes a StrongTypingException that names
        ''' table Material and column MatCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaterial.MatCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Material""中列""MatCode""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMaterial.MatCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of the material name, with the same DBNull rule as MatCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaterial.MatNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Material""中列""MatName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMaterial.MatNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
