Option Strict Off
Option Explicit On

Partial Public Class DyeDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b9””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b11””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b12””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b13””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b14() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b14Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b14””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b21() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b21Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b21””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b22() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b22Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b22””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b23() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b23Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b23””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b24() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b24Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b24””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b31() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b31Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b31””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b32() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b32Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b32””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b33() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b33Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b33””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b34() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b34Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b34””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b41() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b41Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b41””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b42() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b42Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b42””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b43() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b43Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b43””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b44() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b44Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b44””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b51() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b51Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b51””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b52() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b52Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b52””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b53() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b53Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b53””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b53Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b54() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.b54Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““b54””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.b54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c1””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c2””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c3””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c4””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c5””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c6””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c7””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c8””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c9””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c11””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c12””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c13””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c14() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c14Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c14””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c21() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c21Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c21””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c22() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c22Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c22””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c23() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c23Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c23””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c24() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c24Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c24””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c31() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c31Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c31””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c32() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c32Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c32””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property c33() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.c33Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““Users””中列““c33””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.c33Column) = value
            End Set
        End Property
        
    End Class
    
End Class
