Partial Public Class DyeDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d54() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d54Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d54""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property d55() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.d55Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""d55""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.d55Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e11""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e12""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e13""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e14() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e14Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e14""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e15() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e15Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e15""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e21() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e21Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e21""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e22() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e22Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e22""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e23() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e23Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e23""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e24() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e24Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e24""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e25() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e25Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e25""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e31() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e31Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e31""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e32() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e32Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e32""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e33() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e33Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e33""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e34() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e34Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e34""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e35() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e35Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e35""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e41() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e41Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e41""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e42() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e42Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e42""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e43() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e43Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e43""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property e44() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.e44Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""e44""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.e44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.f1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""f1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.f1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.f2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""f2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.f2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.f3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""f3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.f3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.f4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""f4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.f4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.f5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""f5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.f5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.f6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""f6""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.f6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.f7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""f7""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.f7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.f8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""f8""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.f8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.f9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""f9""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.f9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property g1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.g1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""g1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.g1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property g2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers.g2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Users""中列""g2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.g2Column) = value
            End Set
        End Property

    End Class
    
End Class
