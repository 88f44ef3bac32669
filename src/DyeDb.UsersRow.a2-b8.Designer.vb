Partial Public Class DyeDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a11""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a12""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a13""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a14() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a14Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a14""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a21() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a21Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a21""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a22() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a22Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a22""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a23() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a23Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a23""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a24() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a24Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a24""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a31() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a31Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a31""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a32() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a32Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a32""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a33() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a33Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a33""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a34() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a34Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a34""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a41() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a41Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a41""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a42() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a42Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a42""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a43() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a43Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a43""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a44() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a44Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a44""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a51() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a51Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a51""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a52() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a52Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a52""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a53() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a53Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a53""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a53Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a54() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a54Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a54""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a55() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a55Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a55""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a55Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a61() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a61Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a61""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a61Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a62() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a62Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a62""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a62Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a63() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a63Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a63""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a63Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a64() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.a64Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""a64""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.a64Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""b1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""b2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""b3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""b4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""b5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""b6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""b7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""b8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b8Column) = value
            End Set
        End Property
        
    End Class
    
End Class
