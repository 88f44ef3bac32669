Partial Public Class DyeDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of UsersRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnUserCode = MyBase.Columns("UserCode")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnpwd = MyBase.Columns("pwd")
            Me.columna1 = MyBase.Columns("a1")
            Me.columna2 = MyBase.Columns("a2")
            Me.columna3 = MyBase.Columns("a3")
            Me.columna4 = MyBase.Columns("a4")
            Me.columna5 = MyBase.Columns("a5")
            Me.columna6 = MyBase.Columns("a6")
            Me.columna7 = MyBase.Columns("a7")
            Me.columna8 = MyBase.Columns("a8")
            Me.columna9 = MyBase.Columns("a9")
            Me.columna11 = MyBase.Columns("a11")
            Me.columna12 = MyBase.Columns("a12")
            Me.columna13 = MyBase.Columns("a13")
            Me.columna14 = MyBase.Columns("a14")
            Me.columna21 = MyBase.Columns("a21")
            Me.columna22 = MyBase.Columns("a22")
            Me.columna23 = MyBase.Columns("a23")
            Me.columna24 = MyBase.Columns("a24")
            Me.columna31 = MyBase.Columns("a31")
            Me.columna32 = MyBase.Columns("a32")
            Me.columna33 = MyBase.Columns("a33")
            Me.columna34 = MyBase.Columns("a34")
            Me.columna41 = MyBase.Columns("a41")
            Me.columna42 = MyBase.Columns("a42")
            Me.columna43 = MyBase.Columns("a43")
            Me.columna44 = MyBase.Columns("a44")
            Me.columna51 = MyBase.Columns("a51")
            Me.columna52 = MyBase.Columns("a52")
            Me.columna53 = MyBase.Columns("a53")
            Me.columna54 = MyBase.Columns("a54")
            Me.columna55 = MyBase.Columns("a55")
            Me.columna61 = MyBase.Columns("a61")
            Me.columna62 = MyBase.Columns("a62")
            Me.columna63 = MyBase.Columns("a63")
            Me.columna64 = MyBase.Columns("a64")
            Me.columnb1 = MyBase.Columns("b1")
            Me.columnb2 = MyBase.Columns("b2")
            Me.columnb3 = MyBase.Columns("b3")
            Me.columnb4 = MyBase.Columns("b4")
            Me.columnb5 = MyBase.Columns("b5")
            Me.columnb6 = MyBase.Columns("b6")
            Me.columnb7 = MyBase.Columns("b7")
            Me.columnb8 = MyBase.Columns("b8")
            Me.columnb9 = MyBase.Columns("b9")
            Me.columnb11 = MyBase.Columns("b11")
            Me.columnb12 = MyBase.Columns("b12")
            Me.columnb13 = MyBase.Columns("b13")
            Me.columnb14 = MyBase.Columns("b14")
            Me.columnb21 = MyBase.Columns("b21")
            Me.columnb22 = MyBase.Columns("b22")
            Me.columnb23 = MyBase.Columns("b23")
            Me.columnb24 = MyBase.Columns("b24")
            Me.columnb31 = MyBase.Columns("b31")
            Me.columnb32 = MyBase.Columns("b32")
            Me.columnb33 = MyBase.Columns("b33")
            Me.columnb34 = MyBase.Columns("b34")
            Me.columnb41 = MyBase.Columns("b41")
            Me.columnb42 = MyBase.Columns("b42")
            Me.columnb43 = MyBase.Columns("b43")
            Me.columnb44 = MyBase.Columns("b44")
            Me.columnb51 = MyBase.Columns("b51")
            Me.columnb52 = MyBase.Columns("b52")
            Me.columnb53 = MyBase.Columns("b53")
            Me.columnb54 = MyBase.Columns("b54")
            Me.columnc1 = MyBase.Columns("c1")
            Me.columnc2 = MyBase.Columns("c2")
            Me.columnc3 = MyBase.Columns("c3")
            Me.columnc4 = MyBase.Columns("c4")
            Me.columnc5 = MyBase.Columns("c5")
            Me.columnc6 = MyBase.Columns("c6")
            Me.columnc7 = MyBase.Columns("c7")
            Me.columnc8 = MyBase.Columns("c8")
            Me.columnc9 = MyBase.Columns("c9")
            Me.columnc11 = MyBase.Columns("c11")
            Me.columnc12 = MyBase.Columns("c12")
            Me.columnc13 = MyBase.Columns("c13")
            Me.columnc14 = MyBase.Columns("c14")
            Me.columnc21 = MyBase.Columns("c21")
            Me.columnc22 = MyBase.Columns("c22")
            Me.columnc23 = MyBase.Columns("c23")
            Me.columnc24 = MyBase.Columns("c24")
            Me.columnc31 = MyBase.Columns("c31")
            Me.columnc32 = MyBase.Columns("c32")
            Me.columnc33 = MyBase.Columns("c33")
            Me.columnc34 = MyBase.Columns("c34")
            Me.columnc41 = MyBase.Columns("c41")
            Me.columnc42 = MyBase.Columns("c42")
            Me.columnc43 = MyBase.Columns("c43")
            Me.columnc44 = MyBase.Columns("c44")
            Me.columnc51 = MyBase.Columns("c51")
            Me.columnc52 = MyBase.Columns("c52")
            Me.columnc53 = MyBase.Columns("c53")
            Me.columnc54 = MyBase.Columns("c54")
            Me.columnd1 = MyBase.Columns("d1")
            Me.columnd2 = MyBase.Columns("d2")
            Me.columnd3 = MyBase.Columns("d3")
            Me.columnd4 = MyBase.Columns("d4")
            Me.columnd5 = MyBase.Columns("d5")
            Me.columnd6 = MyBase.Columns("d6")
            Me.columnd7 = MyBase.Columns("d7")
            Me.columnd8 = MyBase.Columns("d8")
            Me.columnd9 = MyBase.Columns("d9")
            Me.columnd11 = MyBase.Columns("d11")
            Me.columnd12 = MyBase.Columns("d12")
            Me.columnd13 = MyBase.Columns("d13")
            Me.columnd14 = MyBase.Columns("d14")
            Me.columnd15 = MyBase.Columns("d15")
            Me.columnd21 = MyBase.Columns("d21")
            Me.columnd22 = MyBase.Columns("d22")
            Me.columnd23 = MyBase.Columns("d23")
            Me.columnd24 = MyBase.Columns("d24")
            Me.columnd25 = MyBase.Columns("d25")
            Me.columnd31 = MyBase.Columns("d31")
            Me.columnd32 = MyBase.Columns("d32")
            Me.columnd33 = MyBase.Columns("d33")
            Me.columnd34 = MyBase.Columns("d34")
            Me.columnd35 = MyBase.Columns("d35")
            Me.columnd41 = MyBase.Columns("d41")
            Me.columnd42 = MyBase.Columns("d42")
            Me.columnd43 = MyBase.Columns("d43")
            Me.columnd44 = MyBase.Columns("d44")
            Me.columnd45 = MyBase.Columns("d45")
            Me.columnd51 = MyBase.Columns("d51")
            Me.columnd52 = MyBase.Columns("d52")
            Me.columnd53 = MyBase.Columns("d53")
            Me.columnd54 = MyBase.Columns("d54")
            Me.columnd55 = MyBase.Columns("d55")
            Me.columne1 = MyBase.Columns("e1")
            Me.columne2 = MyBase.Columns("e2")
            Me.columne3 = MyBase.Columns("e3")
            Me.columne4 = MyBase.Columns("e4")
            Me.columne5 = MyBase.Columns("e5")
            Me.columne6 = MyBase.Columns("e6")
            Me.columne7 = MyBase.Columns("e7")
            Me.columne8 = MyBase.Columns("e8")
            Me.columne9 = MyBase.Columns("e9")
            Me.columne11 = MyBase.Columns("e11")
            Me.columne12 = MyBase.Columns("e12")
            Me.columne13 = MyBase.Columns("e13")
            Me.columne14 = MyBase.Columns("e14")
            Me.columne15 = MyBase.Columns("e15")
            Me.columne21 = MyBase.Columns("e21")
            Me.columne22 = MyBase.Columns("e22")
            Me.columne23 = MyBase.Columns("e23")
            Me.columne24 = MyBase.Columns("e24")
            Me.columne25 = MyBase.Columns("e25")
            Me.columne31 = MyBase.Columns("e31")
            Me.columne32 = MyBase.Columns("e32")
            Me.columne33 = MyBase.Columns("e33")
            Me.columne34 = MyBase.Columns("e34")
            Me.columne35 = MyBase.Columns("e35")
            Me.columne41 = MyBase.Columns("e41")
            Me.columne42 = MyBase.Columns("e42")
            Me.columne43 = MyBase.Columns("e43")
            Me.columne44 = MyBase.Columns("e44")
            Me.columnf1 = MyBase.Columns("f1")
            Me.columnf2 = MyBase.Columns("f2")
            Me.columnf3 = MyBase.Columns("f3")
            Me.columnf4 = MyBase.Columns("f4")
            Me.columnf5 = MyBase.Columns("f5")
            Me.columnf6 = MyBase.Columns("f6")
            Me.columnf7 = MyBase.Columns("f7")
            Me.columnf8 = MyBase.Columns("f8")
            Me.columnf9 = MyBase.Columns("f9")
            Me.columng1 = MyBase.Columns("g1")
            Me.columng2 = MyBase.Columns("g2")
            Me.columng3 = MyBase.Columns("g3")
            Me.columng4 = MyBase.Columns("g4")
            Me.columng5 = MyBase.Columns("g5")
            Me.columng6 = MyBase.Columns("g6")
            Me.columng7 = MyBase.Columns("g7")
            Me.columng8 = MyBase.Columns("g8")
            Me.columng9 = MyBase.Columns("g9")
            Me.columno1 = MyBase.Columns("o1")
            Me.columno2 = MyBase.Columns("o2")
            Me.columno3 = MyBase.Columns("o3")
            Me.columno4 = MyBase.Columns("o4")
            Me.columno5 = MyBase.Columns("o5")
            Me.columno6 = MyBase.Columns("o6")
            Me.columno7 = MyBase.Columns("o7")
            Me.columno8 = MyBase.Columns("o8")
            Me.columno9 = MyBase.Columns("o9")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnUserCode = New Global.System.Data.DataColumn("UserCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserCode)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnpwd = New Global.System.Data.DataColumn("pwd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpwd)
            Me.columna1 = New Global.System.Data.DataColumn("a1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna1)
            Me.columna2 = New Global.System.Data.DataColumn("a2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna2)
            Me.columna3 = New Global.System.Data.DataColumn("a3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna3)
            Me.columna4 = New Global.System.Data.DataColumn("a4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna4)
            Me.columna5 = New Global.System.Data.DataColumn("a5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna5)
            Me.columna6 = New Global.System.Data.DataColumn("a6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna6)
            Me.columna7 = New Global.System.Data.DataColumn("a7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna7)
            Me.columna8 = New Global.System.Data.DataColumn("a8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna8)
            Me.columna9 = New Global.System.Data.DataColumn("a9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna9)
            Me.columna11 = New Global.System.Data.DataColumn("a11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna11)
            Me.columna12 = New Global.System.Data.DataColumn("a12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna12)
            Me.columna13 = New Global.System.Data.DataColumn("a13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna13)
            Me.columna14 = New Global.System.Data.DataColumn("a14", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna14)
            Me.columna21 = New Global.System.Data.DataColumn("a21", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna21)
            Me.columna22 = New Global.System.Data.DataColumn("a22", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna22)
            Me.columna23 = New Global.System.Data.DataColumn("a23", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna23)
            Me.columna24 = New Global.System.Data.DataColumn("a24", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna24)
            Me.columna31 = New Global.System.Data.DataColumn("a31", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna31)
            Me.columna32 = New Global.System.Data.DataColumn("a32", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna32)
            Me.columna33 = New Global.System.Data.DataColumn("a33", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna33)
            Me.columna34 = New Global.System.Data.DataColumn("a34", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna34)
            Me.columna41 = New Global.System.Data.DataColumn("a41", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna41)
            Me.columna42 = New Global.System.Data.DataColumn("a42", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna42)
            Me.columna43 = New Global.System.Data.DataColumn("a43", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna43)
            Me.columna44 = New Global.System.Data.DataColumn("a44", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna44)
            Me.columna51 = New Global.System.Data.DataColumn("a51", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna51)
            Me.columna52 = New Global.System.Data.DataColumn("a52", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna52)
            Me.columna53 = New Global.System.Data.DataColumn("a53", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna53)
            Me.columna54 = New Global.System.Data.DataColumn("a54", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna54)
            Me.columna55 = New Global.System.Data.DataColumn("a55", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna55)
            Me.columna61 = New Global.System.Data.DataColumn("a61", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna61)
            Me.columna62 = New Global.System.Data.DataColumn("a62", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna62)
            Me.columna63 = New Global.System.Data.DataColumn("a63", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna63)
            Me.columna64 = New Global.System.Data.DataColumn("a64", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna64)
            Me.columnb1 = New Global.System.Data.DataColumn("b1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb1)
            Me.columnb2 = New Global.System.Data.DataColumn("b2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb2)
            Me.columnb3 = New Global.System.Data.DataColumn("b3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb3)
            Me.columnb4 = New Global.System.Data.DataColumn("b4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb4)
            Me.columnb5 = New Global.System.Data.DataColumn("b5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb5)
            Me.columnb6 = New Global.System.Data.DataColumn("b6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb6)
            Me.columnb7 = New Global.System.Data.DataColumn("b7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb7)
            Me.columnb8 = New Global.System.Data.DataColumn("b8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb8)
            Me.columnb9 = New Global.System.Data.DataColumn("b9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb9)
            Me.columnb11 = New Global.System.Data.DataColumn("b11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb11)
            Me.columnb12 = New Global.System.Data.DataColumn("b12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb12)
            Me.columnb13 = New Global.System.Data.DataColumn("b13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb13)
            Me.columnb14 = New Global.System.Data.DataColumn("b14", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb14)
            Me.columnb21 = New Global.System.Data.DataColumn("b21", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb21)
            Me.columnb22 = New Global.System.Data.DataColumn("b22", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb22)
            Me.columnb23 = New Global.System.Data.DataColumn("b23", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb23)
            Me.columnb24 = New Global.System.Data.DataColumn("b24", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb24)
            Me.columnb31 = New Global.System.Data.DataColumn("b31", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb31)
            Me.columnb32 = New Global.System.Data.DataColumn("b32", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb32)
            Me.columnb33 = New Global.System.Data.DataColumn("b33", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb33)
            Me.columnb34 = New Global.System.Data.DataColumn("b34", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb34)
            Me.columnb41 = New Global.System.Data.DataColumn("b41", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb41)
            Me.columnb42 = New Global.System.Data.DataColumn("b42", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb42)
            Me.columnb43 = New Global.System.Data.DataColumn("b43", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb43)
            Me.columnb44 = New Global.System.Data.DataColumn("b44", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb44)
            Me.columnb51 = New Global.System.Data.DataColumn("b51", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb51)
            Me.columnb52 = New Global.System.Data.DataColumn("b52", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb52)
            Me.columnb53 = New Global.System.Data.DataColumn("b53", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb53)
            Me.columnb54 = New Global.System.Data.DataColumn("b54", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb54)
            Me.columnc1 = New Global.System.Data.DataColumn("c1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc1)
            Me.columnc2 = New Global.System.Data.DataColumn("c2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc2)
            Me.columnc3 = New Global.System.Data.DataColumn("c3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc3)
            Me.columnc4 = New Global.System.Data.DataColumn("c4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc4)
            Me.columnc5 = New Global.System.Data.DataColumn("c5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc5)
            Me.columnc6 = New Global.System.Data.DataColumn("c6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc6)
            Me.columnc7 = New Global.System.Data.DataColumn("c7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc7)
            Me.columnc8 = New Global.System.Data.DataColumn("c8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc8)
            Me.columnc9 = New Global.System.Data.DataColumn("c9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc9)
            Me.columnc11 = New Global.System.Data.DataColumn("c11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc11)
            Me.columnc12 = New Global.System.Data.DataColumn("c12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc12)
            Me.columnc13 = New Global.System.Data.DataColumn("c13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc13)
            Me.columnc14 = New Global.System.Data.DataColumn("c14", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc14)
            Me.columnc21 = New Global.System.Data.DataColumn("c21", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc21)
            Me.columnc22 = New Global.System.Data.DataColumn("c22", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc22)
            Me.columnc23 = New Global.System.Data.DataColumn("c23", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc23)
            Me.columnc24 = New Global.System.Data.DataColumn("c24", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc24)
            Me.columnc31 = New Global.System.Data.DataColumn("c31", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc31)
            Me.columnc32 = New Global.System.Data.DataColumn("c32", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc32)
            Me.columnc33 = New Global.System.Data.DataColumn("c33", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc33)
            Me.columnc34 = New Global.System.Data.DataColumn("c34", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc34)
            Me.columnc41 = New Global.System.Data.DataColumn("c41", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc41)
            Me.columnc42 = New Global.System.Data.DataColumn("c42", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc42)
            Me.columnc43 = New Global.System.Data.DataColumn("c43", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc43)
            Me.columnc44 = New Global.System.Data.DataColumn("c44", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc44)
            Me.columnc51 = New Global.System.Data.DataColumn("c51", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc51)
            Me.columnc52 = New Global.System.Data.DataColumn("c52", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc52)
            Me.columnc53 = New Global.System.Data.DataColumn("c53", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc53)
            Me.columnc54 = New Global.System.Data.DataColumn("c54", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc54)
            Me.columnd1 = New Global.System.Data.DataColumn("d1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd1)
            Me.columnd2 = New Global.System.Data.DataColumn("d2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd2)
            Me.columnd3 = New Global.System.Data.DataColumn("d3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd3)
            Me.columnd4 = New Global.System.Data.DataColumn("d4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd4)
            Me.columnd5 = New Global.System.Data.DataColumn("d5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd5)
            Me.columnd6 = New Global.System.Data.DataColumn("d6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd6)
            Me.columnd7 = New Global.System.Data.DataColumn("d7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd7)
            Me.columnd8 = New Global.System.Data.DataColumn("d8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd8)
            Me.columnd9 = New Global.System.Data.DataColumn("d9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd9)
            Me.columnd11 = New Global.System.Data.DataColumn("d11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd11)
            Me.columnd12 = New Global.System.Data.DataColumn("d12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd12)
            Me.columnd13 = New Global.System.Data.DataColumn("d13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd13)
            Me.columnd14 = New Global.System.Data.DataColumn("d14", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd14)
            Me.columnd15 = New Global.System.Data.DataColumn("d15", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd15)
            Me.columnd21 = New Global.System.Data.DataColumn("d21", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd21)
            Me.columnd22 = New Global.System.Data.DataColumn("d22", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd22)
            Me.columnd23 = New Global.System.Data.DataColumn("d23", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd23)
            Me.columnd24 = New Global.System.Data.DataColumn("d24", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd24)
            Me.columnd25 = New Global.System.Data.DataColumn("d25", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd25)
            Me.columnd31 = New Global.System.Data.DataColumn("d31", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd31)
            Me.columnd32 = New Global.System.Data.DataColumn("d32", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd32)
            Me.columnd33 = New Global.System.Data.DataColumn("d33", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd33)
            Me.columnd34 = New Global.System.Data.DataColumn("d34", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd34)
            Me.columnd35 = New Global.System.Data.DataColumn("d35", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd35)
            Me.columnd41 = New Global.System.Data.DataColumn("d41", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd41)
            Me.columnd42 = New Global.System.Data.DataColumn("d42", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd42)
            Me.columnd43 = New Global.System.Data.DataColumn("d43", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd43)
            Me.columnd44 = New Global.System.Data.DataColumn("d44", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd44)
            Me.columnd45 = New Global.System.Data.DataColumn("d45", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd45)
            Me.columnd51 = New Global.System.Data.DataColumn("d51", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd51)
            Me.columnd52 = New Global.System.Data.DataColumn("d52", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd52)
            Me.columnd53 = New Global.System.Data.DataColumn("d53", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd53)
            Me.columnd54 = New Global.System.Data.DataColumn("d54", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd54)
            Me.columnd55 = New Global.System.Data.DataColumn("d55", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd55)
            Me.columne1 = New Global.System.Data.DataColumn("e1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne1)
            Me.columne2 = New Global.System.Data.DataColumn("e2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne2)
            Me.columne3 = New Global.System.Data.DataColumn("e3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne3)
            Me.columne4 = New Global.System.Data.DataColumn("e4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne4)
            Me.columne5 = New Global.System.Data.DataColumn("e5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne5)
            Me.columne6 = New Global.System.Data.DataColumn("e6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne6)
            Me.columne7 = New Global.System.Data.DataColumn("e7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne7)
            Me.columne8 = New Global.System.Data.DataColumn("e8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne8)
            Me.columne9 = New Global.System.Data.DataColumn("e9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne9)
            Me.columne11 = New Global.System.Data.DataColumn("e11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne11)
            Me.columne12 = New Global.System.Data.DataColumn("e12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne12)
            Me.columne13 = New Global.System.Data.DataColumn("e13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne13)
            Me.columne14 = New Global.System.Data.DataColumn("e14", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne14)
            Me.columne15 = New Global.System.Data.DataColumn("e15", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne15)
            Me.columne21 = New Global.System.Data.DataColumn("e21", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne21)
            Me.columne22 = New Global.System.Data.DataColumn("e22", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne22)
            Me.columne23 = New Global.System.Data.DataColumn("e23", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne23)
            Me.columne24 = New Global.System.Data.DataColumn("e24", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne24)
            Me.columne25 = New Global.System.Data.DataColumn("e25", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne25)
            Me.columne31 = New Global.System.Data.DataColumn("e31", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne31)
            Me.columne32 = New Global.System.Data.DataColumn("e32", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne32)
            Me.columne33 = New Global.System.Data.DataColumn("e33", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne33)
            Me.columne34 = New Global.System.Data.DataColumn("e34", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne34)
            Me.columne35 = New Global.System.Data.DataColumn("e35", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne35)
            Me.columne41 = New Global.System.Data.DataColumn("e41", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne41)
            Me.columne42 = New Global.System.Data.DataColumn("e42", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne42)
            Me.columne43 = New Global.System.Data.DataColumn("e43", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne43)
            Me.columne44 = New Global.System.Data.DataColumn("e44", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne44)
            Me.columnf1 = New Global.System.Data.DataColumn("f1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf1)
            Me.columnf2 = New Global.System.Data.DataColumn("f2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf2)
            Me.columnf3 = New Global.System.Data.DataColumn("f3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf3)
            Me.columnf4 = New Global.System.Data.DataColumn("f4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf4)
            Me.columnf5 = New Global.System.Data.DataColumn("f5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf5)
            Me.columnf6 = New Global.System.Data.DataColumn("f6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf6)
            Me.columnf7 = New Global.System.Data.DataColumn("f7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf7)
            Me.columnf8 = New Global.System.Data.DataColumn("f8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf8)
            Me.columnf9 = New Global.System.Data.DataColumn("f9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf9)
            Me.columng1 = New Global.System.Data.DataColumn("g1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng1)
            Me.columng2 = New Global.System.Data.DataColumn("g2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng2)
            Me.columng3 = New Global.System.Data.DataColumn("g3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng3)
            Me.columng4 = New Global.System.Data.DataColumn("g4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng4)
            Me.columng5 = New Global.System.Data.DataColumn("g5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng5)
            Me.columng6 = New Global.System.Data.DataColumn("g6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng6)
            Me.columng7 = New Global.System.Data.DataColumn("g7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng7)
            Me.columng8 = New Global.System.Data.DataColumn("g8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng8)
            Me.columng9 = New Global.System.Data.DataColumn("g9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng9)
            Me.columno1 = New Global.System.Data.DataColumn("o1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columno1)
            Me.columno2 = New Global.System.Data.DataColumn("o2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columno2)
            Me.columno3 = New Global.System.Data.DataColumn("o3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columno3)
            Me.columno4 = New Global.System.Data.DataColumn("o4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columno4)
            Me.columno5 = New Global.System.Data.DataColumn("o5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columno5)
            Me.columno6 = New Global.System.Data.DataColumn("o6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columno6)
            Me.columno7 = New Global.System.Data.DataColumn("o7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columno7)
            Me.columno8 = New Global.System.Data.DataColumn("o8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columno8)
            Me.columno9 = New Global.System.Data.DataColumn("o9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columno9)
            Me.columnUserID.AutoIncrement = true
            Me.columnUserID.AutoIncrementSeed = -1
            Me.columnUserID.AutoIncrementStep = -1
            Me.columnUserID.AllowDBNull = false
            Me.columnUserID.ReadOnly = true
            Me.columnUserCode.MaxLength = 30
            Me.columnUserName.MaxLength = 30
            Me.columnpwd.MaxLength = 100
            Me.columna1.DefaultValue = false
            Me.columna2.DefaultValue = false
            Me.columna3.DefaultValue = false
            Me.columna4.DefaultValue = false
            Me.columna5.DefaultValue = false
            Me.columna6.DefaultValue = false
            Me.columna7.DefaultValue = false
            Me.columna8.DefaultValue = false
            Me.columna9.DefaultValue = false
            Me.columna11.DefaultValue = false
            Me.columna12.DefaultValue = false
            Me.columna13.DefaultValue = false
            Me.columna14.DefaultValue = false
            Me.columna21.DefaultValue = false
            Me.columna22.DefaultValue = false
            Me.columna23.DefaultValue = false
            Me.columna24.DefaultValue = false
            Me.columna31.DefaultValue = false
            Me.columna32.DefaultValue = false
            Me.columna33.DefaultValue = false
            Me.columna34.DefaultValue = false
            Me.columna41.DefaultValue = false
            Me.columna42.DefaultValue = false
            Me.columna43.DefaultValue = false
            Me.columna44.DefaultValue = false
            Me.columna51.DefaultValue = false
            Me.columna52.DefaultValue = false
            Me.columna53.DefaultValue = false
            Me.columna54.DefaultValue = false
            Me.columna55.DefaultValue = false
            Me.columna61.DefaultValue = false
            Me.columna62.DefaultValue = false
            Me.columna63.DefaultValue = false
            Me.columna64.DefaultValue = false
            Me.columnb1.DefaultValue = false
            Me.columnb2.DefaultValue = false
            Me.columnb3.DefaultValue = false
            Me.columnb4.DefaultValue = false
            Me.columnb5.DefaultValue = false
            Me.columnb6.DefaultValue = false
            Me.columnb7.DefaultValue = false
            Me.columnb8.DefaultValue = false
            Me.columnb9.DefaultValue = false
            Me.columnb11.DefaultValue = false
            Me.columnb12.DefaultValue = false
            Me.columnb13.DefaultValue = false
            Me.columnb14.DefaultValue = false
            Me.columnb21.DefaultValue = false
            Me.columnb22.DefaultValue = false
            Me.columnb23.DefaultValue = false
            Me.columnb24.DefaultValue = false
            Me.columnb31.DefaultValue = false
            Me.columnb32.DefaultValue = false
            Me.columnb33.DefaultValue = false
            Me.columnb34.DefaultValue = false
            Me.columnb41.DefaultValue = false
            Me.columnb42.DefaultValue = false
            Me.columnb43.DefaultValue = false
            Me.columnb44.DefaultValue = false
            Me.columnb51.DefaultValue = false
            Me.columnb52.DefaultValue = false
            Me.columnb53.DefaultValue = false
            Me.columnb54.DefaultValue = false
            Me.columnc1.DefaultValue = false
            Me.columnc2.DefaultValue = false
            Me.columnc3.DefaultValue = false
            Me.columnc4.DefaultValue = false
            Me.columnc5.DefaultValue = false
            Me.columnc6.DefaultValue = false
            Me.columnc7.DefaultValue = false
            Me.columnc8.DefaultValue = false
            Me.columnc9.DefaultValue = false
            Me.columnc11.DefaultValue = false
            Me.columnc12.DefaultValue = false
            Me.columnc13.DefaultValue = false
            Me.columnc14.DefaultValue = false
            Me.columnc21.DefaultValue = false
            Me.columnc22.DefaultValue = false
            Me.columnc23.DefaultValue = false
            Me.columnc24.DefaultValue = false
            Me.columnc31.DefaultValue = false
            Me.columnc32.DefaultValue = false
            Me.columnc33.DefaultValue = false
            Me.columnc34.DefaultValue = false
            Me.columnc41.DefaultValue = false
            Me.columnc42.DefaultValue = false
            Me.columnc43.DefaultValue = false
            Me.columnc44.DefaultValue = false
            Me.columnc51.DefaultValue = false
            Me.columnc52.DefaultValue = false
            Me.columnc53.DefaultValue = false
            Me.columnc54.DefaultValue = false
            Me.columnd1.DefaultValue = false
            Me.columnd2.DefaultValue = false
            Me.columnd3.DefaultValue = false
            Me.columnd4.DefaultValue = false
            Me.columnd5.DefaultValue = false
            Me.columnd6.DefaultValue = false
            Me.columnd7.DefaultValue = false
            Me.columnd8.DefaultValue = false
            Me.columnd9.DefaultValue = false
            Me.columnd11.DefaultValue = false
            Me.columnd12.DefaultValue = false
            Me.columnd13.DefaultValue = false
            Me.columnd14.DefaultValue = false
            Me.columnd15.DefaultValue = false
            Me.columnd21.DefaultValue = false
            Me.columnd22.DefaultValue = false
            Me.columnd23.DefaultValue = false
            Me.columnd24.DefaultValue = false
            Me.columnd25.DefaultValue = false
            Me.columnd31.DefaultValue = false
            Me.columnd32.DefaultValue = false
            Me.columnd33.DefaultValue = false
            Me.columnd34.DefaultValue = false
            Me.columnd35.DefaultValue = false
            Me.columnd41.DefaultValue = false
            Me.columnd42.DefaultValue = false
            Me.columnd43.DefaultValue = false
            Me.columnd44.DefaultValue = false
            Me.columnd45.DefaultValue = false
            Me.columnd51.DefaultValue = false
            Me.columnd52.DefaultValue = false
            Me.columnd53.DefaultValue = false
            Me.columnd54.DefaultValue = false
            Me.columnd55.DefaultValue = false
            Me.columne1.DefaultValue = false
            Me.columne2.DefaultValue = false
            Me.columne3.DefaultValue = false
            Me.columne4.DefaultValue = false
            Me.columne5.DefaultValue = false
            Me.columne6.DefaultValue = false
            Me.columne7.DefaultValue = false
            Me.columne8.DefaultValue = false
            Me.columne9.DefaultValue = false
            Me.columne11.DefaultValue = false
            Me.columne12.DefaultValue = false
            Me.columne13.DefaultValue = false
            Me.columne14.DefaultValue = false
            Me.columne15.DefaultValue = false
            Me.columne21.DefaultValue = false
            Me.columne22.DefaultValue = false
            Me.columne23.DefaultValue = false
            Me.columne24.DefaultValue = false
            Me.columne25.DefaultValue = false
            Me.columne31.DefaultValue = false
            Me.columne32.DefaultValue = false
            Me.columne33.DefaultValue = false
            Me.columne34.DefaultValue = false
            Me.columne35.DefaultValue = false
            Me.columne41.DefaultValue = false
            Me.columne42.DefaultValue = false
            Me.columne43.DefaultValue = false
            Me.columne44.DefaultValue = false
            Me.columnf1.DefaultValue = false
            Me.columnf2.DefaultValue = false
            Me.columnf3.DefaultValue = false
            Me.columnf4.DefaultValue = false
            Me.columnf5.DefaultValue = false
            Me.columnf6.DefaultValue = false
            Me.columnf7.DefaultValue = false
            Me.columnf8.DefaultValue = false
            Me.columnf9.DefaultValue = false
            Me.columng1.DefaultValue = false
            Me.columng2.DefaultValue = false
            Me.columng3.DefaultValue = false
            Me.columng4.DefaultValue = false
            Me.columng5.DefaultValue = false
            Me.columng6.DefaultValue = false
            Me.columng7.DefaultValue = false
            Me.columng8.DefaultValue = false
            Me.columng9.DefaultValue = false
            Me.columno1.DefaultValue = false
            Me.columno2.DefaultValue = false
            Me.columno3.DefaultValue = false
            Me.columno4.DefaultValue = false
            Me.columno5.DefaultValue = false
            Me.columno6.DefaultValue = false
            Me.columno7.DefaultValue = false
            Me.columno8.DefaultValue = false
            Me.columno9.DefaultValue = false
        End Sub
        
    End Class
    
End Class
