Option Strict Off
Option Explicit On

Partial Public Class DyeDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c34() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c34Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""c34""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c41() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c41Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""c41""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c42() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c42Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""c42""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c43() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c43Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""c43""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c44() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c44Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""c44""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c51() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c51Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""c51""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c52() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c52Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""c52""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c53() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c53Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""c53""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c53Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c54() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c54Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""c54""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d11""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d12""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d13""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d14() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d14Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d14""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d15() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d15Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d15""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d21() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d21Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d21""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d22() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d22Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d22""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d23() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d23Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d23""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d24() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d24Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d24""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d25() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d25Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d25""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d31() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d31Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d31""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d32() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d32Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d32""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d33() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d33Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d33""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d34() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d34Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d34""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d35() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d35Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d35""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d41() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d41Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d41""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d42() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d42Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d42""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d43() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d43Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d43""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d44() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d44Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d44""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d45() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d45Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d45""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d51() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d51Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d51""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d52() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d52Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d52""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d53() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d53Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d53""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d53Column) = value
            End Set
        End Property
        
    End Class
    
End Class
